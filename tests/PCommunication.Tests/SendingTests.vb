''' <summary>
''' Checks what Form1 writes to the board: typed text and picked commands go out with CR LF added,
''' Clear sends nothing, a closed port gives a message instead, and Emergency Stop both sends and
''' reports.
''' </summary>
Public Class SendingTests
    Inherits ProgramOnBoard

    <Fact>
    Public Sub SendWritesTheTypedTextAndItsLineEnding()
        OpenPort()
        Main.TxtSend.Text = "PIN3"
        Main.BtnSend.PerformClick()
        Assert.Equal("PIN3" & vbCr & vbLf, BoardGot())
    End Sub

    <Fact>
    Public Sub PickingACommandFillsLabelAndBoxAndSendsItAtOnceThenClearEmptiesThem()
        OpenPort()
        ' Selecting a list entry sends it at once, with no press of Send.
        Main.LstbxCommandList.SelectedItem = "LEFT CENTER"
        Assert.Equal("LEFT CENTER", Main.LblWhatToSend.Text)
        Assert.Equal("LEFT CENTER", Main.TxtSend.Text)
        Assert.Equal("LEFT CENTER" & vbCr & vbLf, BoardGot())

        Main.BtnClearSend.PerformClick()
        Assert.Equal("", Main.TxtSend.Text)
        Assert.Equal("", Main.LblWhatToSend.Text)
        Assert.Equal("", BoardGot())

        ' The last entry in the command list is SPIN LEFT.
        Main.LstbxCommandList.SelectedIndex = Main.LstbxCommandList.Items.Count - 1
        Assert.Equal("SPIN LEFT" & vbCr & vbLf, BoardGot())
    End Sub

    <Fact>
    Public Sub WithNoPortOpenSendShowsTheMessageAndSendsNothing()
        ' There is no OpenPort here, so Module1._port is shut; only the start of the message is
        ' checked.
        Main.TxtSend.Text = "PIN3"
        Assert.StartsWith("No Communication Port has been detected: NO COMMUNICATION PORT IS DETECTED", MessageOf(AddressOf Main.BtnSend.PerformClick))
        Assert.Equal("", BoardGot())
    End Sub

    <Fact>
    Public Sub EmergencyStopSendsFillsBothBoxesAndShowsItsMessage()
        OpenPort()
        Assert.Equal("EMERGENCY STOP SENT: Emergency Stop", MessageOf(AddressOf Main.BtnEmergencyStop.PerformClick))
        Assert.Equal("EMERGENCY STOP" & vbCr & vbLf, BoardGot())
        Assert.Equal("EMERGENCY STOP SENT", Main.TxtRecieved.Text)
        Assert.Equal("EMERGENCY STOP", Main.TxtSend.Text)
    End Sub
End Class
