Public Class FrmStandardServo

    ''' <summary>
    ''' Each position button sends its own text, one of the servo positions in Form1's command list.
    ''' </summary>
    Private Sub BtnPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLeft.Click, BtnLeftCenter.Click, BtnCenter.Click, BtnRightCenter.Click, BtnRight.Click
        LblSendingThis.Text = CType(sender, System.Windows.Forms.Button).Text
        SendTheText(LblSendingThis.Text)
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Close()
    End Sub
End Class
