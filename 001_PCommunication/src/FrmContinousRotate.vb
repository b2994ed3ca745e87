''' <summary>
''' Maps each button to a fixed rotation command or to the typed text. The command is first written
''' to the text box, then copied to the sending label, and the label's text is passed to SendTheText
''' in the shared module. It is sent only while the shared serial port is open. The slow check boxes
''' pick the slow or spin variant of each direction.
''' </summary>
Public Class FrmContinousRotate

    Private Sub BtnSpinLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSpinLeft.Click
        ' The check box is read only when the button is clicked, so ticking it on its own sends
        ' nothing.
        If ChkBxSlowLeft.Checked Then
            TxtContinousRotate.Text = "SLOW LEFT"
        Else
            TxtContinousRotate.Text = "SPIN LEFT"
        End If
        LblSendingThis.Text = TxtContinousRotate.Text
        ' The label still shows the command when nothing is sent.
        If _port.IsOpen Then
            SendTheText(LblSendingThis.Text)
        End If
    End Sub

    Private Sub BtnSpinStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSpinStop.Click
        TxtContinousRotate.Text = "SPIN STOP"
        LblSendingThis.Text = TxtContinousRotate.Text
        If _port.IsOpen Then
            SendTheText(LblSendingThis.Text)
        End If
    End Sub

    Private Sub BtnSpinRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSpinRight.Click
        If ChkBxSlowRight.Checked Then
            TxtContinousRotate.Text = "SLOW RIGHT"
        Else
            TxtContinousRotate.Text = "SPIN RIGHT"
        End If
        LblSendingThis.Text = TxtContinousRotate.Text
        If _port.IsOpen Then
            SendTheText(LblSendingThis.Text)
        End If
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Close()
    End Sub

    Private Sub LstBxContinousRotate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstBxContinousRotate.SelectedIndexChanged
        ' Picking a list entry only fills the text box; nothing reaches the port until Send is
        ' clicked.
        TxtContinousRotate.Text = LstBxContinousRotate.SelectedItem
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Clearing touches only the two displays, and no command is written to the port.
        TxtContinousRotate.Text = ""
        LblSendingThis.Text = ""
    End Sub

    Private Sub BtnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSend.Click
        ' Send transmits the text box contents as they stand, whether typed by hand or chosen from
        ' the list.
        LblSendingThis.Text = TxtContinousRotate.Text
        If _port.IsOpen Then
            SendTheText(LblSendingThis.Text)
        End If

    End Sub
End Class
