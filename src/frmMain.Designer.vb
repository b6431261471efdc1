Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblNote1 As System.Windows.Forms.Label
    Friend WithEvents cmdSwitch As System.Windows.Forms.Button
    Friend WithEvents lblStringOutput As System.Windows.Forms.Label
    Friend WithEvents lblDoubleOutput As System.Windows.Forms.Label
    Friend WithEvents lblString As System.Windows.Forms.Label
    Friend WithEvents lblDouble As System.Windows.Forms.Label
    Friend WithEvents lblDivDenom As System.Windows.Forms.Label
    Friend WithEvents lblDivNum As System.Windows.Forms.Label
    Friend WithEvents lblDiv As System.Windows.Forms.Label
    Friend WithEvents lblDivDash As System.Windows.Forms.Label
    Friend WithEvents lblMulDenom As System.Windows.Forms.Label
    Friend WithEvents lblMulNum As System.Windows.Forms.Label
    Friend WithEvents lblMul As System.Windows.Forms.Label
    Friend WithEvents lblMulDash As System.Windows.Forms.Label
    Friend WithEvents lblSubDenom As System.Windows.Forms.Label
    Friend WithEvents lblSubNum As System.Windows.Forms.Label
    Friend WithEvents lblSub As System.Windows.Forms.Label
    Friend WithEvents lblSubDash As System.Windows.Forms.Label
    Friend WithEvents lblAddDenom As System.Windows.Forms.Label
    Friend WithEvents lblAddNum As System.Windows.Forms.Label
    Friend WithEvents lblAdd As System.Windows.Forms.Label
    Friend WithEvents lblAddDash As System.Windows.Forms.Label
    Friend WithEvents lblRational2 As System.Windows.Forms.Label
    Friend WithEvents lblRational1 As System.Windows.Forms.Label
    Friend WithEvents lblDenominator As System.Windows.Forms.Label
    Friend WithEvents lblNumerator As System.Windows.Forms.Label
    Friend WithEvents lblDash2 As System.Windows.Forms.Label
    Friend WithEvents lblDash1 As System.Windows.Forms.Label
    Friend WithEvents cmdCalculate As System.Windows.Forms.Button
    Friend WithEvents txtRat2Denom As System.Windows.Forms.TextBox
    Friend WithEvents txtRat2Num As System.Windows.Forms.TextBox
    Friend WithEvents txtRat1Denom As System.Windows.Forms.TextBox
    Friend WithEvents txtRat1Num As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblNote1 = New System.Windows.Forms.Label()
        Me.cmdSwitch = New System.Windows.Forms.Button()
        Me.lblStringOutput = New System.Windows.Forms.Label()
        Me.lblDoubleOutput = New System.Windows.Forms.Label()
        Me.lblString = New System.Windows.Forms.Label()
        Me.lblDouble = New System.Windows.Forms.Label()
        Me.lblDivDenom = New System.Windows.Forms.Label()
        Me.lblDivNum = New System.Windows.Forms.Label()
        Me.lblDiv = New System.Windows.Forms.Label()
        Me.lblDivDash = New System.Windows.Forms.Label()
        Me.lblMulDenom = New System.Windows.Forms.Label()
        Me.lblMulNum = New System.Windows.Forms.Label()
        Me.lblMul = New System.Windows.Forms.Label()
        Me.lblMulDash = New System.Windows.Forms.Label()
        Me.lblSubDenom = New System.Windows.Forms.Label()
        Me.lblSubNum = New System.Windows.Forms.Label()
        Me.lblSub = New System.Windows.Forms.Label()
        Me.lblSubDash = New System.Windows.Forms.Label()
        Me.lblAddDenom = New System.Windows.Forms.Label()
        Me.lblAddNum = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.lblAddDash = New System.Windows.Forms.Label()
        Me.lblRational2 = New System.Windows.Forms.Label()
        Me.lblRational1 = New System.Windows.Forms.Label()
        Me.lblDenominator = New System.Windows.Forms.Label()
        Me.lblNumerator = New System.Windows.Forms.Label()
        Me.lblDash2 = New System.Windows.Forms.Label()
        Me.lblDash1 = New System.Windows.Forms.Label()
        Me.cmdCalculate = New System.Windows.Forms.Button()
        Me.txtRat2Denom = New System.Windows.Forms.TextBox()
        Me.txtRat2Num = New System.Windows.Forms.TextBox()
        Me.txtRat1Denom = New System.Windows.Forms.TextBox()
        Me.txtRat1Num = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblNote1
        '
        Me.lblNote1.Location = New System.Drawing.Point(24, 304)
        Me.lblNote1.Name = "lblNote1"
        Me.lblNote1.Size = New System.Drawing.Size(152, 40)
        Me.lblNote1.TabIndex = 79
        Me.lblNote1.Text = "Note: This button is to prove that Rational objects can be seen in other event me" & _
        "thods."
        '
        'cmdSwitch
        '
        Me.cmdSwitch.Location = New System.Drawing.Point(184, 304)
        Me.cmdSwitch.Name = "cmdSwitch"
        Me.cmdSwitch.Size = New System.Drawing.Size(72, 32)
        Me.cmdSwitch.TabIndex = 78
        Me.cmdSwitch.Text = "Switch"
        '
        'lblStringOutput
        '
        Me.lblStringOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStringOutput.Location = New System.Drawing.Point(24, 272)
        Me.lblStringOutput.Name = "lblStringOutput"
        Me.lblStringOutput.Size = New System.Drawing.Size(144, 24)
        Me.lblStringOutput.TabIndex = 77
        Me.lblStringOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDoubleOutput
        '
        Me.lblDoubleOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDoubleOutput.Location = New System.Drawing.Point(24, 240)
        Me.lblDoubleOutput.Name = "lblDoubleOutput"
        Me.lblDoubleOutput.Size = New System.Drawing.Size(144, 24)
        Me.lblDoubleOutput.TabIndex = 76
        Me.lblDoubleOutput.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblString
        '
        Me.lblString.Location = New System.Drawing.Point(184, 280)
        Me.lblString.Name = "lblString"
        Me.lblString.Size = New System.Drawing.Size(176, 16)
        Me.lblString.TabIndex = 75
        Me.lblString.Text = "String representing Rational 1"
        Me.lblString.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDouble
        '
        Me.lblDouble.Location = New System.Drawing.Point(184, 248)
        Me.lblDouble.Name = "lblDouble"
        Me.lblDouble.Size = New System.Drawing.Size(176, 16)
        Me.lblDouble.TabIndex = 74
        Me.lblDouble.Text = "Double representing Rational 1"
        Me.lblDouble.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDivDenom
        '
        Me.lblDivDenom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDivDenom.Location = New System.Drawing.Point(264, 192)
        Me.lblDivDenom.Name = "lblDivDenom"
        Me.lblDivDenom.Size = New System.Drawing.Size(56, 24)
        Me.lblDivDenom.TabIndex = 73
        Me.lblDivDenom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDivNum
        '
        Me.lblDivNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDivNum.Location = New System.Drawing.Point(264, 152)
        Me.lblDivNum.Name = "lblDivNum"
        Me.lblDivNum.Size = New System.Drawing.Size(56, 24)
        Me.lblDivNum.TabIndex = 72
        Me.lblDivNum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDiv
        '
        Me.lblDiv.Location = New System.Drawing.Point(264, 128)
        Me.lblDiv.Name = "lblDiv"
        Me.lblDiv.Size = New System.Drawing.Size(56, 16)
        Me.lblDiv.TabIndex = 71
        Me.lblDiv.Text = "/"
        Me.lblDiv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDivDash
        '
        Me.lblDivDash.Location = New System.Drawing.Point(264, 176)
        Me.lblDivDash.Name = "lblDivDash"
        Me.lblDivDash.Size = New System.Drawing.Size(56, 16)
        Me.lblDivDash.TabIndex = 70
        Me.lblDivDash.Text = "---------------"
        Me.lblDivDash.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMulDenom
        '
        Me.lblMulDenom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMulDenom.Location = New System.Drawing.Point(184, 192)
        Me.lblMulDenom.Name = "lblMulDenom"
        Me.lblMulDenom.Size = New System.Drawing.Size(56, 24)
        Me.lblMulDenom.TabIndex = 69
        Me.lblMulDenom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMulNum
        '
        Me.lblMulNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMulNum.Location = New System.Drawing.Point(184, 152)
        Me.lblMulNum.Name = "lblMulNum"
        Me.lblMulNum.Size = New System.Drawing.Size(56, 24)
        Me.lblMulNum.TabIndex = 68
        Me.lblMulNum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMul
        '
        Me.lblMul.Location = New System.Drawing.Point(184, 128)
        Me.lblMul.Name = "lblMul"
        Me.lblMul.Size = New System.Drawing.Size(56, 16)
        Me.lblMul.TabIndex = 67
        Me.lblMul.Text = "*"
        Me.lblMul.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMulDash
        '
        Me.lblMulDash.Location = New System.Drawing.Point(184, 176)
        Me.lblMulDash.Name = "lblMulDash"
        Me.lblMulDash.Size = New System.Drawing.Size(56, 16)
        Me.lblMulDash.TabIndex = 66
        Me.lblMulDash.Text = "---------------"
        Me.lblMulDash.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSubDenom
        '
        Me.lblSubDenom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSubDenom.Location = New System.Drawing.Point(104, 192)
        Me.lblSubDenom.Name = "lblSubDenom"
        Me.lblSubDenom.Size = New System.Drawing.Size(56, 24)
        Me.lblSubDenom.TabIndex = 65
        Me.lblSubDenom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubNum
        '
        Me.lblSubNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSubNum.Location = New System.Drawing.Point(104, 152)
        Me.lblSubNum.Name = "lblSubNum"
        Me.lblSubNum.Size = New System.Drawing.Size(56, 24)
        Me.lblSubNum.TabIndex = 64
        Me.lblSubNum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSub
        '
        Me.lblSub.Location = New System.Drawing.Point(104, 128)
        Me.lblSub.Name = "lblSub"
        Me.lblSub.Size = New System.Drawing.Size(56, 16)
        Me.lblSub.TabIndex = 63
        Me.lblSub.Text = "-"
        Me.lblSub.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSubDash
        '
        Me.lblSubDash.Location = New System.Drawing.Point(104, 176)
        Me.lblSubDash.Name = "lblSubDash"
        Me.lblSubDash.Size = New System.Drawing.Size(56, 16)
        Me.lblSubDash.TabIndex = 62
        Me.lblSubDash.Text = "---------------"
        Me.lblSubDash.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAddDenom
        '
        Me.lblAddDenom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAddDenom.Location = New System.Drawing.Point(24, 192)
        Me.lblAddDenom.Name = "lblAddDenom"
        Me.lblAddDenom.Size = New System.Drawing.Size(56, 24)
        Me.lblAddDenom.TabIndex = 61
        Me.lblAddDenom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAddNum
        '
        Me.lblAddNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAddNum.Location = New System.Drawing.Point(24, 152)
        Me.lblAddNum.Name = "lblAddNum"
        Me.lblAddNum.Size = New System.Drawing.Size(56, 24)
        Me.lblAddNum.TabIndex = 60
        Me.lblAddNum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAdd
        '
        Me.lblAdd.Location = New System.Drawing.Point(24, 128)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(56, 16)
        Me.lblAdd.TabIndex = 59
        Me.lblAdd.Text = "+"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAddDash
        '
        Me.lblAddDash.Location = New System.Drawing.Point(24, 176)
        Me.lblAddDash.Name = "lblAddDash"
        Me.lblAddDash.Size = New System.Drawing.Size(56, 16)
        Me.lblAddDash.TabIndex = 58
        Me.lblAddDash.Text = "---------------"
        Me.lblAddDash.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRational2
        '
        Me.lblRational2.Location = New System.Drawing.Point(104, 16)
        Me.lblRational2.Name = "lblRational2"
        Me.lblRational2.Size = New System.Drawing.Size(56, 16)
        Me.lblRational2.TabIndex = 57
        Me.lblRational2.Text = "Rational 2"
        Me.lblRational2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRational1
        '
        Me.lblRational1.Location = New System.Drawing.Point(24, 16)
        Me.lblRational1.Name = "lblRational1"
        Me.lblRational1.Size = New System.Drawing.Size(56, 16)
        Me.lblRational1.TabIndex = 56
        Me.lblRational1.Text = "Rational 1"
        Me.lblRational1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDenominator
        '
        Me.lblDenominator.Location = New System.Drawing.Point(176, 80)
        Me.lblDenominator.Name = "lblDenominator"
        Me.lblDenominator.Size = New System.Drawing.Size(72, 24)
        Me.lblDenominator.TabIndex = 55
        Me.lblDenominator.Text = "denominator"
        Me.lblDenominator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumerator
        '
        Me.lblNumerator.Location = New System.Drawing.Point(176, 40)
        Me.lblNumerator.Name = "lblNumerator"
        Me.lblNumerator.Size = New System.Drawing.Size(72, 24)
        Me.lblNumerator.TabIndex = 54
        Me.lblNumerator.Text = "numerator"
        Me.lblNumerator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDash2
        '
        Me.lblDash2.Location = New System.Drawing.Point(104, 64)
        Me.lblDash2.Name = "lblDash2"
        Me.lblDash2.Size = New System.Drawing.Size(56, 16)
        Me.lblDash2.TabIndex = 53
        Me.lblDash2.Text = "---------------"
        Me.lblDash2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDash1
        '
        Me.lblDash1.Location = New System.Drawing.Point(24, 64)
        Me.lblDash1.Name = "lblDash1"
        Me.lblDash1.Size = New System.Drawing.Size(56, 16)
        Me.lblDash1.TabIndex = 52
        Me.lblDash1.Text = "---------------"
        Me.lblDash1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdCalculate
        '
        Me.cmdCalculate.Location = New System.Drawing.Point(264, 64)
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.Size = New System.Drawing.Size(72, 32)
        Me.cmdCalculate.TabIndex = 50
        Me.cmdCalculate.Text = "Calculate"
        '
        'txtRat2Denom
        '
        Me.txtRat2Denom.Location = New System.Drawing.Point(104, 80)
        Me.txtRat2Denom.Name = "txtRat2Denom"
        Me.txtRat2Denom.Size = New System.Drawing.Size(56, 20)
        Me.txtRat2Denom.TabIndex = 49
        Me.txtRat2Denom.Text = ""
        Me.txtRat2Denom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRat2Num
        '
        Me.txtRat2Num.Location = New System.Drawing.Point(104, 40)
        Me.txtRat2Num.Name = "txtRat2Num"
        Me.txtRat2Num.Size = New System.Drawing.Size(56, 20)
        Me.txtRat2Num.TabIndex = 48
        Me.txtRat2Num.Text = ""
        Me.txtRat2Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRat1Denom
        '
        Me.txtRat1Denom.Location = New System.Drawing.Point(24, 80)
        Me.txtRat1Denom.Name = "txtRat1Denom"
        Me.txtRat1Denom.Size = New System.Drawing.Size(56, 20)
        Me.txtRat1Denom.TabIndex = 47
        Me.txtRat1Denom.Text = ""
        Me.txtRat1Denom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRat1Num
        '
        Me.txtRat1Num.Location = New System.Drawing.Point(24, 40)
        Me.txtRat1Num.Name = "txtRat1Num"
        Me.txtRat1Num.Size = New System.Drawing.Size(56, 20)
        Me.txtRat1Num.TabIndex = 46
        Me.txtRat1Num.Text = ""
        Me.txtRat1Num.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(376, 349)
        Me.Controls.Add(Me.lblNote1)
        Me.Controls.Add(Me.cmdSwitch)
        Me.Controls.Add(Me.lblStringOutput)
        Me.Controls.Add(Me.lblDoubleOutput)
        Me.Controls.Add(Me.lblString)
        Me.Controls.Add(Me.lblDouble)
        Me.Controls.Add(Me.lblDivDenom)
        Me.Controls.Add(Me.lblDivNum)
        Me.Controls.Add(Me.lblDiv)
        Me.Controls.Add(Me.lblDivDash)
        Me.Controls.Add(Me.lblMulDenom)
        Me.Controls.Add(Me.lblMulNum)
        Me.Controls.Add(Me.lblMul)
        Me.Controls.Add(Me.lblMulDash)
        Me.Controls.Add(Me.lblSubDenom)
        Me.Controls.Add(Me.lblSubNum)
        Me.Controls.Add(Me.lblSub)
        Me.Controls.Add(Me.lblSubDash)
        Me.Controls.Add(Me.lblAddDenom)
        Me.Controls.Add(Me.lblAddNum)
        Me.Controls.Add(Me.lblAdd)
        Me.Controls.Add(Me.lblAddDash)
        Me.Controls.Add(Me.lblRational2)
        Me.Controls.Add(Me.lblRational1)
        Me.Controls.Add(Me.lblDenominator)
        Me.Controls.Add(Me.lblNumerator)
        Me.Controls.Add(Me.lblDash2)
        Me.Controls.Add(Me.lblDash1)
        Me.Controls.Add(Me.cmdCalculate)
        Me.Controls.Add(Me.txtRat2Denom)
        Me.Controls.Add(Me.txtRat2Num)
        Me.Controls.Add(Me.txtRat1Denom)
        Me.Controls.Add(Me.txtRat1Num)
        Me.Name = "frmMain"
        Me.Text = "Rational Exceptions"
        Me.ResumeLayout(False)

    End Sub

End Class
