''' <summary>
''' Checks the two servo forms opened from Form1's menu. Their buttons put the command in
''' LblSendingThis and send it with CR LF; the continuous form's slow boxes turn a spin into a slow
''' turn, and its preset list only fills the text box until Send is pressed. With no port open,
''' neither form shows a message box or sends anything, unlike Form1's Send.
''' </summary>
Public Class ServoTests
    Inherits ProgramOnBoard

    <Fact>
    Public Sub ContinousRotateButtonsSendSpinOrSlowCommands()
        OpenPort()
        Main.ContinousRotateToolStripMenuItem.PerformClick()
        Dim rotate As FrmContinousRotate = Shown(Of FrmContinousRotate)()
        ' Each pair is a button and the command it must both show and send.
        For Each pressed In {(rotate.BtnSpinLeft, "SPIN LEFT"), (rotate.BtnSpinStop, "SPIN STOP"), (rotate.BtnSpinRight, "SPIN RIGHT")}
            pressed.Item1.PerformClick()
            Assert.Equal(pressed.Item2, rotate.LblSendingThis.Text)
            Assert.Equal(pressed.Item2 & vbCr & vbLf, BoardGot())
        Next
        ' With a slow box checked, the same spin button sends SLOW instead of SPIN for its side.
        rotate.ChkBxSlowLeft.Checked = True
        rotate.BtnSpinLeft.PerformClick()
        Assert.Equal("SLOW LEFT" & vbCr & vbLf, BoardGot())
        ' ChkBxSlowLeft is still checked here; only the right button's result is checked.
        rotate.ChkBxSlowRight.Checked = True
        rotate.BtnSpinRight.PerformClick()
        Assert.Equal("SLOW RIGHT" & vbCr & vbLf, BoardGot())
    End Sub

    <Fact>
    Public Sub ContinousRotatePresetFillsTheBoxAndOnlySendSendsIt()
        OpenPort()
        Main.ContinousRotateToolStripMenuItem.PerformClick()
        Dim rotate As FrmContinousRotate = Shown(Of FrmContinousRotate)()
        ' Picking a preset only fills the text box; the empty BoardGot result shows that nothing
        ' went out.
        rotate.LstBxContinousRotate.SelectedItem = "SLOW RIGHT"
        Assert.Equal("SLOW RIGHT", rotate.TxtContinousRotate.Text)
        Assert.Equal("", BoardGot())
        rotate.BtnSend.PerformClick()
        Assert.Equal("SLOW RIGHT", rotate.LblSendingThis.Text)
        Assert.Equal("SLOW RIGHT" & vbCr & vbLf, BoardGot())

        rotate.BtnClear.PerformClick()
        Assert.Equal("", rotate.TxtContinousRotate.Text)
        Assert.Equal("", rotate.LblSendingThis.Text)
        Assert.Equal("", BoardGot())
        rotate.BtnExit.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of FrmContinousRotate)())
    End Sub

    <Fact>
    Public Sub EachStandardServoPositionSendsItsCommand()
        OpenPort()
        Main.MoveServoToolStripMenuItem.PerformClick()
        Dim servo As FrmStandardServo = Shown(Of FrmStandardServo)()
        Assert.Equal("Standard Servo", servo.Text)
        ' The expected commands are the five positions, each matching its button's text, since the
        ' click handler sends that text.
        For Each pressed In {(servo.BtnLeft, "LEFT"), (servo.BtnLeftCenter, "LEFT CENTER"), (servo.BtnCenter, "CENTER"), (servo.BtnRightCenter, "RIGHT CENTER"), (servo.BtnRight, "RIGHT")}
            pressed.Item1.PerformClick()
            Assert.Equal(pressed.Item2, servo.LblSendingThis.Text)
            Assert.Equal(pressed.Item2 & vbCr & vbLf, BoardGot())
        Next
        servo.BtnExit.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of FrmStandardServo)())
    End Sub

    <Fact>
    Public Sub WithNoPortOpenTheServoFormsShowTheCommandAndSendNothing()
        Main.ContinousRotateToolStripMenuItem.PerformClick()
        Dim rotate As FrmContinousRotate = Shown(Of FrmContinousRotate)()
        ' Nothing returned means no message box appeared, yet the label is still set.
        Assert.Null(MessageOf(AddressOf rotate.BtnSpinRight.PerformClick))
        Assert.Equal("SPIN RIGHT", rotate.LblSendingThis.Text)
        Main.MoveServoToolStripMenuItem.PerformClick()
        Dim servo As FrmStandardServo = Shown(Of FrmStandardServo)()
        Assert.Null(MessageOf(AddressOf servo.BtnLeft.PerformClick))
        Assert.Equal("LEFT", servo.LblSendingThis.Text)
        Assert.Equal("", BoardGot())
    End Sub
End Class
