''' <summary>
''' Lets the user choose a serial port name and baud rate, then opens or closes the _port object
''' with those settings. On load it fills both lists and reflects _port's current state, enabling
''' only the button that applies. The open and close handlers keep that button pairing in step with
''' _port.
''' </summary>
Public Class FrmPickAPort

    ''' <summary>
    ''' Load form and init components
    ''' </summary>
    ''' <param name="sender">object sender</param>
    ''' <param name="e">Event arguments</param>
    Private Sub FrmPickAPort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Load standard Baud Rates
        CmbBaudRate.Items.Add(2400)
        CmbBaudRate.Items.Add(4800)
        CmbBaudRate.Items.Add(9600)
        CmbBaudRate.Items.Add(19200)
        CmbBaudRate.Items.Add(38400)
        CmbBaudRate.Items.Add(57600)
        CmbBaudRate.Items.Add(115200)

        'Load serial ports
        For Each ComPort As String In My.Computer.Ports.SerialPortNames
            CmbCommPort.Items.Add(ComPort)
        Next

        ' When closed, the form defaults to the first listed port and 2400 baud; when open, it
        ' shows the port's live settings.
        If Not _port.IsOpen Then
            BtnClosePort.Enabled = False
            ' Guarded because a machine may list no serial ports; the baud list is never empty, so
            ' the next line needs no guard.
            If CmbCommPort.Items.Count > 0 Then CmbCommPort.Text = CmbCommPort.Items(0)
            CmbBaudRate.Text = CmbBaudRate.Items(0)
        Else
            BtnOpenPort.Enabled = False
            CmbCommPort.Text = _port.PortName
            CmbBaudRate.Text = _port.BaudRate
        End If

    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub BtnClosePort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClosePort.Click
        BtnClosePort.Enabled = False
        BtnOpenPort.Enabled = True
        _port.Close()
    End Sub

    Private Sub BtnOpenPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpenPort.Click
        If CmbCommPort.SelectedItem IsNot Nothing And CmbBaudRate.SelectedItem IsNot Nothing Then
            If Not _port.IsOpen Then
                Try
                    _port.BaudRate = CmbBaudRate.SelectedItem
                    _port.PortName = CmbCommPort.SelectedItem
                    _port.Open()
                    BtnOpenPort.Enabled = False
                    BtnClosePort.Enabled = True
                Catch ex As Exception
                    MsgBox("Error trying to open the port", MsgBoxStyle.Critical)
                End Try
            End If
        Else
            MsgBox("Select a Port and BaudRate", MsgBoxStyle.Information)
        End If
    End Sub

End Class
