''' <summary>
''' Checks reading replies from the board: the Recieve button shows what is buffered, and the timer,
''' started by button or by the RCTime menu, sends RCTIME and then shows only replies that arrive
''' after it, until Clear sends STOP.
''' </summary>
Public Class RecievingTests
    Inherits ProgramOnBoard

    <Fact>
    Public Sub RecieveShowsWhatTheBoardSent()
        OpenPort()
        BoardSends("1234")
        Main.BtnRecieve.PerformClick()
        Assert.Equal("1234", Main.TxtRecieved.Text)
    End Sub

    <Fact>
    Public Sub StartRecieveTimerShowsOnlyLaterRepliesUntilClear()
        StartsTheTimer(AddressOf Main.BtnStartRecieveTimer.PerformClick)
        ' The next tick has nothing new, and blanks the box.
        PumpWhile(Function() Main.TxtRecieved.Text <> "")
        Assert.Equal("", Main.TxtRecieved.Text)

        Main.BtnClearRecieve.PerformClick()
        Assert.Equal("", Main.TxtRecieved.Text)
        Assert.Equal("STOP" & vbCr & vbLf, BoardGot())
        Assert.False(Main.Timer1.Enabled)
        Assert.True(Main.BtnStartRecieveTimer.Visible)
    End Sub

    <Fact>
    Public Sub RCTimeMenuStartsTheTimerTheSameWay()
        StartsTheTimer(AddressOf Main.RCTimeToolStripMenuItem.PerformClick)
    End Sub

    Private Sub StartsTheTimer(ByVal start As Action)
        OpenPort()
        ' OLD is waiting before the start, so the empty box afterwards shows that earlier input is
        ' dropped.
        BoardSends("OLD")
        start()
        Assert.Equal("RCTIME" & vbCr & vbLf, BoardGot())
        Assert.Equal("", Main.TxtRecieved.Text)
        Assert.False(Main.BtnStartRecieveTimer.Visible)
        Assert.True(Main.Timer1.Enabled)
        Assert.Equal(500, Main.Timer1.Interval)

        ' The running timer reads the port itself, so the wait is on the text box rather than on
        ' the port's byte count as in BoardSends.
        Board.Write("250")
        PumpWhile(Function() Main.TxtRecieved.Text = "")
        Assert.Equal("250", Main.TxtRecieved.Text)
    End Sub
End Class
