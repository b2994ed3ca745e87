' Main window of a serial control panel, where buttons, a command list and menu items write text
' commands to the shared port in Module1 (_port, SendTheText) and show the replies. Most actions
' first check that the port is open and otherwise show the same warning box. Receiving starts by
' sending RCTIME and discarding buffered input. Timer1 then polls ReadExisting on each tick until
' the clear button sends STOP and stops the timer. Menu items open FrmPickAPort, FrmStandardServo
' and FrmContinousRotate.
Imports PCommunication.Module1 'The Module, where all the action happens

Public Class Form1

    Private Sub SelectCommPortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmPickAPort.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub GrBxRecieving_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrBxRecieving.Enter

    End Sub

    ''' <summary>
    ''' Resets receiving: empties the box, brings back the start button so polling can be restarted,
    ''' sends STOP and halts Timer1 so later ticks no longer overwrite the box.
    ''' </summary>
    Private Sub BtnClearRecieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearRecieve.Click
        TxtRecieved.Text = "" 'clear the text
        BtnStartRecieveTimer.Text = "Start data Timer"
        SendTheText("STOP")
        BtnStartRecieveTimer.Visible = True
        Timer1.Stop()
        Timer1.Enabled = False
    End Sub

    Private Sub BtnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSend.Click 'sends the text
        If Module1._port.IsOpen Then
            ' WriteLine adds the port's NewLine after the text, so with the default NewLine the
            ' command ends in a carriage return followed by a line feed.
            _port.WriteLine(TxtSend.Text & vbCr) 'write the line 'text' to the openport
        Else
            MsgBox("NO COMMUNICATION PORT IS DETECTED" & vbCrLf & vbLf & "PLEASE TRY AGAIN" & vbCrLf & "SEE THE OPTIONS MENU", MsgBoxStyle.OkOnly, "No Communication Port has been detected")
        End If
    End Sub

    Private Sub BtnClearSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearSend.Click
        TxtSend.Text = ""
        LblWhatToSend.Text = ""
    End Sub

    Private Sub MoveServoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmStandardServo.Show()
    End Sub

    ''' <summary>
    ''' The chosen item goes straight out as soon as it is selected. Picking the already-selected
    ''' item raises no SelectedIndexChanged, so resending it needs BtnSend.
    ''' </summary>
    Private Sub LstbxCommandList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstbxCommandList.SelectedIndexChanged 'Sends whats selected in the listbox
        LblWhatToSend.Text = LstbxCommandList.SelectedItem
        TxtSend.Text = LblWhatToSend.Text
        If Module1._port.IsOpen Then
            Module1.SendTheText(LblWhatToSend.Text)
        Else
            MsgBox("NO COMMUNICATION PORT IS DETECTED" & vbCrLf & vbLf & "PLEASE TRY AGAIN" & vbCrLf & "SEE THE OPTIONS MENU", MsgBoxStyle.OkOnly, "No Communication Port has been detected")
        End If
    End Sub


    Private Sub BtnRecieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRecieve.Click 'Debug button, to peak and see whats recieved
        If Module1._port.IsOpen Then
            ' ReadExisting removes what it returns from the input buffer, so text taken here is no
            ' longer there for the timer to read.
            TxtRecieved.Text = Module1._port.ReadExisting
        Else
            MsgBox("NO COMMUNICATION PORT IS DETECTED" & vbCrLf & vbLf & "PLEASE TRY AGAIN" & vbCrLf & "SEE THE OPTIONS MENU", MsgBoxStyle.OkOnly, "No Communication Port has been detected")
        End If
    End Sub

    Private Sub ContinousRotateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmContinousRotate.Show()
    End Sub

    Private Sub BtnStartRecieveTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStartRecieveTimer.Click 'Enables eh Timer
        If Module1._port.IsOpen Then
            SendTheText("RCTIME")
            ' Clearing the input buffer right after RCTIME drops bytes already waiting, so the box
            ' only shows data that arrives afterwards.
            Module1._port.DiscardInBuffer()
            TxtRecieved.Text = ""
            Timer1.Enabled = True
            Timer1.Start()
            ' Hiding the button blocks a second start until BtnClearRecieve shows it again.
            BtnStartRecieveTimer.Visible = False
        Else
            MsgBox("NO COMMUNICATION PORT IS DETECTED" & vbCrLf & vbLf & "PLEASE TRY AGAIN" & vbCrLf & "SEE THE OPTIONS MENU", MsgBoxStyle.OkOnly, "No Communication Port has been detected")
        End If
    End Sub

    ''' <summary>
    ''' Each tick replaces the box with only the bytes received since the previous read, not a
    ''' running history. A tick with nothing buffered gets an empty string and blanks the box.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Module1._port.IsOpen Then
            TxtRecieved.Text = Module1._port.ReadExisting
        End If
    End Sub

    Private Sub BtnEmergencyStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEmergencyStop.Click
        If Module1._port.IsOpen Then
            SendTheText("EMERGENCY STOP")
            TxtRecieved.Text = "EMERGENCY STOP SENT"
            TxtSend.Text = "EMERGENCY STOP"
            ' The message text is the button's own caption.
            MsgBox(BtnEmergencyStop.Text, MsgBoxStyle.OkOnly, "EMERGENCY STOP SENT")
        Else
            MsgBox("NO COMMUNICATION PORT IS DETECTED" & vbCrLf & vbLf & "PLEASE TRY AGAIN" & vbCrLf & "SEE THE OPTIONS MENU", MsgBoxStyle.OkOnly, "No Communication Port has been detected")
        End If
    End Sub

    Private Sub RCTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("What the ???")
    End Sub

    Private Sub MoveServoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveServoToolStripMenuItem.Click
        FrmStandardServo.Show()
    End Sub

    Private Sub ContinousRotateToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinousRotateToolStripMenuItem.Click
        FrmContinousRotate.Show()
    End Sub

    Private Sub SelectCommPortToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectCommPortToolStripMenuItem.Click
        FrmPickAPort.Show()
    End Sub

    ''' <summary>
    ''' End stops the program at once, and open forms do not get their closing events.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Repeats the steps of BtnStartRecieveTimer_Click, so starting from the menu or the button
    ''' leaves the same state.
    ''' </summary>
    Private Sub RCTimeToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RCTimeToolStripMenuItem.Click
        If Module1._port.IsOpen Then
            SendTheText("RCTIME")
            Module1._port.DiscardInBuffer()
            TxtRecieved.Text = ""
            Timer1.Enabled = True
            Timer1.Start()
            BtnStartRecieveTimer.Visible = False
        Else
            MsgBox("NO COMMUNICATION PORT IS DETECTED" & vbCrLf & vbLf & "PLEASE TRY AGAIN" & vbCrLf & "SEE THE OPTIONS MENU", MsgBoxStyle.OkOnly, "No Communication Port has been detected")
        End If
    End Sub
End Class
