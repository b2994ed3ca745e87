''' <summary>
''' Drives the port picker opened from Form1's menu and checks its effect on the shared
''' Module1._port: the rates and ports it offers, opening and closing, how it reshows a port that is
''' already open, and the messages for an empty choice or a port that will not open.
''' </summary>
Public Class PickAPortTests
    Inherits ProgramOnBoard

    <Fact>
    Public Sub ListsRatesAndPortsThenOpensReshowsAndClosesThePort()
        Dim pick As FrmPickAPort = PickAPort()
        Assert.Equal({2400, 4800, 9600, 19200, 38400, 57600, 115200}, pick.CmbBaudRate.Items.Cast(Of Integer)())
        Assert.Equal(My.Computer.Ports.SerialPortNames, pick.CmbCommPort.Items.Cast(Of String)())
        Assert.Contains(PortName, pick.CmbCommPort.Items.Cast(Of String)())
        ' Before any choice is made, the first listed port and the lowest rate are shown, and
        ' Close Port is off.
        Assert.Equal(pick.CmbCommPort.Items(0), pick.CmbCommPort.Text)
        Assert.Equal("2400", pick.CmbBaudRate.Text)
        Assert.False(pick.BtnClosePort.Enabled)

        pick.CmbCommPort.SelectedItem = PortName
        pick.CmbBaudRate.SelectedItem = 9600
        pick.BtnOpenPort.PerformClick()
        Assert.True(Module1._port.IsOpen)
        Assert.Equal(PortName, Module1._port.PortName)
        Assert.Equal(9600, Module1._port.BaudRate)
        Assert.False(pick.BtnOpenPort.Enabled)
        Assert.True(pick.BtnClosePort.Enabled)

        ' After Exit the port stays open, so the reshown picker takes its name and rate from it
        ' and keeps Open Port off.
        pick.BtnExit.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of FrmPickAPort)())
        pick = PickAPort()
        Assert.Equal(PortName, pick.CmbCommPort.Text)
        Assert.Equal("9600", pick.CmbBaudRate.Text)
        Assert.False(pick.BtnOpenPort.Enabled)

        pick.BtnClosePort.PerformClick()
        Assert.False(Module1._port.IsOpen)
        Assert.True(pick.BtnOpenPort.Enabled)
        Assert.False(pick.BtnClosePort.Enabled)
    End Sub

    <Fact>
    Public Sub OpenPortWithNothingPickedAsksForAPortAndRate()
        Dim pick As FrmPickAPort = PickAPort()
        ' Clearing the port choice makes Open Port show a message titled PCommunication and leave
        ' the port shut.
        pick.CmbCommPort.SelectedIndex = -1
        Assert.Equal("PCommunication: Select a Port and BaudRate", MessageOf(AddressOf pick.BtnOpenPort.PerformClick))
        Assert.False(Module1._port.IsOpen)
        Assert.True(pick.BtnOpenPort.Enabled)
    End Sub

    <Fact>
    Public Sub APortThatWillNotOpenIsReportedAndCanBeTriedAgain()
        Dim pick As FrmPickAPort = PickAPort()
        pick.CmbCommPort.Items.Add("/dev/ttyUSB-none")
        pick.CmbCommPort.SelectedItem = "/dev/ttyUSB-none"
        Assert.Equal("PCommunication: Error trying to open the port", MessageOf(AddressOf pick.BtnOpenPort.PerformClick))
        Assert.False(Module1._port.IsOpen)
        ' Open Port stays enabled after a failed open, which is what lets the retry below go
        ' through.
        Assert.True(pick.BtnOpenPort.Enabled)

        pick.CmbCommPort.SelectedItem = PortName
        pick.BtnOpenPort.PerformClick()
        Assert.True(Module1._port.IsOpen)
    End Sub
End Class
