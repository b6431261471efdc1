Option Strict On
Public Class frmMain

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        ' All six Rationals exist before the first click because cmdSwitch_Click can run before
        ' Calculate and reads them directly. Calculate updates them in place.
        fraction1 = New Rational()
        fraction2 = New Rational()

        fractionAdd = New Rational()
        fractionSub = New Rational()
        fractionMul = New Rational()
        fractionDiv = New Rational()

        ' Starts at 2 because the output labels first show Rational 1, both in the designer text
        ' and after Calculate. The first Switch click then moves on to Rational 2.
        view = 2
    End Sub

#End Region

#Region " Initialize Variables "

    Private fraction1 As Rational
    Private fraction2 As Rational

    Private fractionAdd As Rational
    Private fractionSub As Rational
    Private fractionMul As Rational
    Private fractionDiv As Rational

    Private view As Integer

#End Region

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for the clipboard, drag-and-drop and common
    ''' dialogs.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmMain())
    End Sub

#Region " Buttons "

    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        ' All four boxes are parsed before either Rational is set, so a bad entry leaves fraction1
        ' and fraction2 unchanged. Empty or non-numeric text throws FormatException.
        Try
            'Reads in all the values entered
            Dim num1 As Integer = Integer.Parse(txtRat1Num.Text)
            Dim denom1 As Integer = Integer.Parse(txtRat1Denom.Text)
            Dim num2 As Integer = Integer.Parse(txtRat2Num.Text)
            Dim denom2 As Integer = Integer.Parse(txtRat2Denom.Text)
            'Sets them to variables to the object
            fraction1.SetRational(num1, denom1)
            fraction2.SetRational(num2, denom2)
            'Adds the numbers based on the entered values
            fractionAdd.AddRational(fraction1, fraction2)

            ' Results are written one operation at a time. If a later step throws, the labels
            ' filled so far keep their new values.
            lblAddNum.Text = Convert.ToString(fractionAdd.num)
            lblAddDenom.Text = Convert.ToString(fractionAdd.denom)

            'Subtract the numbers based on the entered values
            fractionSub.SubRational(fraction1, fraction2)

            lblSubNum.Text = Convert.ToString(fractionSub.num)
            lblSubDenom.Text = Convert.ToString(fractionSub.denom)

            'Multiplies the numbers based on the entered values
            fractionMul.MulRational(fraction1, fraction2)

            lblMulNum.Text = Convert.ToString(fractionMul.num)
            lblMulDenom.Text = Convert.ToString(fractionMul.denom)

            'Divides the numbers based on the entered values
            fractionDiv.DivRational(fraction1, fraction2)

            lblDivNum.Text = Convert.ToString(fractionDiv.num)
            lblDivDenom.Text = Convert.ToString(fractionDiv.denom)

            'Set the values of the initial values of the Double 
            'and String into the Label controls
            lblDoubleOutput.Text = Convert.ToString(fraction1.DoubleRational())
            lblStringOutput.Text = fraction1.StringRational()
            lblDouble.Text = "Double representing Rational 1"
            lblString.Text = "String representing Rational 1"
            view = 2

        Catch ex As FormatException
            'Exceptions and error messages are written here
            MessageBox.Show("Incorrect data entered.", "Format Exception Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As DivideByZeroException
            MessageBox.Show("Divide by Zero Attempted.", "Divide by Zero Exception Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As Exception
            ' This catches OverflowException from Integer.Parse when a value is outside the
            ' Integer range, e.g. 3000000000, or from Rational's arithmetic, and the Exception
            ' Rational raises for 0/0.
            MessageBox.Show(ex.Message, "Exception Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub cmdSwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSwitch.Click
        ' Shows the fraction chosen by view, then advances. View stays in 1 to 6, and 6 wraps back
        ' to 1.
        Select Case view
            Case 1
                lblDouble.Text = "Double representing Rational 1"
                lblString.Text = "String representing Rational 1"

                lblDoubleOutput.Text = Convert.ToString(fraction1.DoubleRational())
                lblStringOutput.Text = fraction1.StringRational()
            Case 2
                lblDouble.Text = "Double representing Rational 2"
                lblString.Text = "String representing Rational 2"

                lblDoubleOutput.Text = Convert.ToString(fraction2.DoubleRational())
                lblStringOutput.Text = fraction2.StringRational()
            Case 3
                lblDouble.Text = "Double representing Addition"
                lblString.Text = "String representing Addition"

                lblDoubleOutput.Text = Convert.ToString(fractionAdd.DoubleRational())
                lblStringOutput.Text = fractionAdd.StringRational()
            Case 4
                lblDouble.Text = "Double representing Subtraction"
                lblString.Text = "String representing Subtraction"

                lblDoubleOutput.Text = Convert.ToString(fractionSub.DoubleRational())
                lblStringOutput.Text = fractionSub.StringRational()
            Case 5
                lblDouble.Text = "Double representing Multiplication"
                lblString.Text = "String representing Multiplication"

                lblDoubleOutput.Text = Convert.ToString(fractionMul.DoubleRational())
                lblStringOutput.Text = fractionMul.StringRational()
            Case 6
                lblDouble.Text = "Double representing Division"
                lblString.Text = "String representing Division"

                lblDoubleOutput.Text = Convert.ToString(fractionDiv.DoubleRational())
                lblStringOutput.Text = fractionDiv.StringRational()
        End Select
        'Increases or switches the view from Rational 1 to 
        'Rational 2 to Rational Add to Rational Sub to 
        'Rational Mul to Rational Div, then back to Rational 1
        If view < 6 Then
            view += 1
        Else
            view = 1
        End If
    End Sub

    Private Sub txtRat1Num_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRat1Num.Enter
        ' Entering any input box blanks the results so they are not shown beside edited inputs.
        ' The Rational fields and view are kept, so Switch still shows the last calculated values.
        ClearForm()
    End Sub

    Private Sub txtRat1Denom_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRat1Denom.Enter
        ClearForm()
    End Sub

    Private Sub txtRat2Num_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRat2Num.Enter
        ClearForm()
    End Sub

    Private Sub txtRat2Denom_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRat2Denom.Enter
        ClearForm()
    End Sub

#End Region

#Region " Clear All "

    Private Sub ClearForm()
        'Clears all values from labels
        lblAddNum.Text = ""
        lblAddDenom.Text = ""

        lblSubNum.Text = ""
        lblSubDenom.Text = ""

        lblMulNum.Text = ""
        lblMulDenom.Text = ""

        lblDivNum.Text = ""
        lblDivDenom.Text = ""

        lblDoubleOutput.Text = ""
        lblStringOutput.Text = ""
    End Sub

#End Region

End Class
