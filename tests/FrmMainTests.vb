Imports System.Windows.Forms
Imports RationalExceptions
Imports Xunit

' Drives the form as a user would: the form is created and shown as Main does, text is typed into
' the boxes and the buttons are clicked.
Public Class FrmMainTests

    ''' <summary>
    ''' Builds a fresh form, fills all four input boxes and clicks Calculate once; the form comes
    ''' back still open, so each test owns it and disposes of it through Using.
    ''' </summary>
    Private Shared Function Calculated(ByVal num1 As String, ByVal denom1 As String, ByVal num2 As String, ByVal denom2 As String) As frmMain
        Dim form As New frmMain()
        ' Showing comes first because PerformClick and Focus act only on controls that can be
        ' selected, which the controls of a form never shown cannot be.
        form.Show()
        form.txtRat1Num.Text = num1
        form.txtRat1Denom.Text = denom1
        form.txtRat2Num.Text = num2
        form.txtRat2Denom.Text = denom2
        form.cmdCalculate.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub CalculateShowsReducedResultsAndRational1()
        ' -6/4 reduces to -3/2; with 1/3 that gives -9/6+2/6 = -7/6, -9/6-2/6 = -11/6, a product
        ' of -3/6 = -1/2 and a quotient of -3/2 × 3 = -9/2.
        Using form As frmMain = Calculated("-6", "4", "1", "3")
            Assert.Equal({"-7", "6", "-11", "6", "-1", "2", "-9", "2", "-1.5", "-3/2"},
                {form.lblAddNum.Text, form.lblAddDenom.Text, form.lblSubNum.Text, form.lblSubDenom.Text,
                 form.lblMulNum.Text, form.lblMulDenom.Text, form.lblDivNum.Text, form.lblDivDenom.Text,
                 form.lblDoubleOutput.Text, form.lblStringOutput.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SwitchCyclesThroughAllSixFractions()
        Using form As frmMain = Calculated("1", "2", "1", "4")
            ' A new Calculate after a Switch shows Rational 1 under its own headings and restarts the cycle.
            form.cmdSwitch.PerformClick()
            form.cmdCalculate.PerformClick()
            Assert.Equal("Double representing Rational 1|String representing Rational 1", form.lblDouble.Text & "|" & form.lblString.Text)
            Dim seen As New List(Of String)
            ' Six clicks walk through Rational 2, Addition, Subtraction, Multiplication and
            ' Division, then back to Rational 1; the quotient 1/2 ÷ 1/4 shows as 2/1, keeping its
            ' denominator of one.
            For i As Integer = 1 To 6
                form.cmdSwitch.PerformClick()
                seen.Add(form.lblDouble.Text & "|" & form.lblString.Text & "|" & form.lblDoubleOutput.Text & "|" & form.lblStringOutput.Text)
            Next
            Assert.Equal({
                "Double representing Rational 2|String representing Rational 2|0.25|1/4",
                "Double representing Addition|String representing Addition|0.75|3/4",
                "Double representing Subtraction|String representing Subtraction|0.25|1/4",
                "Double representing Multiplication|String representing Multiplication|0.125|1/8",
                "Double representing Division|String representing Division|2|2/1",
                "Double representing Rational 1|String representing Rational 1|0.5|1/2"}, seen)
        End Using
    End Sub

    <Fact>
    Public Sub EnteringAnInputBoxBlanksTheResults()
        Using form As frmMain = Calculated("1", "2", "1", "4")
            ' Focus raises the box's Enter event, which works here only because the helper already
            ' showed the form.
            form.txtRat2Denom.Focus()
            For Each result As Label In {form.lblAddNum, form.lblAddDenom, form.lblSubNum, form.lblSubDenom,
                                         form.lblMulNum, form.lblMulDenom, form.lblDivNum, form.lblDivDenom,
                                         form.lblDoubleOutput, form.lblStringOutput}
                ' All ten result labels must be empty, the double and string outputs as well as
                ' the fraction parts.
                Assert.Equal("", result.Text)
            Next
        End Using
    End Sub

End Class
