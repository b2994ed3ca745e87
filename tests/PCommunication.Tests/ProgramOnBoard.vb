' The forms share Module1._port, so the tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows Form1 as the program starts it, and holds the board's side of the stand-in's port pair
''' (stubs/board.sh names the program's end in BOARD_PORT and the board's in BOARD_SIDE). Each test
''' ends with every form closed and both ends shut.
''' </summary>
Public MustInherit Class ProgramOnBoard
    Implements IDisposable

    Protected Shared ReadOnly PortName As String = Environment.GetEnvironmentVariable("BOARD_PORT")
    Protected ReadOnly Main As New Form1()
    Protected ReadOnly Board As New SerialPort(Environment.GetEnvironmentVariable("BOARD_SIDE")) With {.ReadTimeout = 3000}

    Protected Sub New()
        Main.Show()
        Board.Open()
        Board.DiscardInBuffer() ' what an earlier, failed test left unread
    End Sub

    ''' <summary>Options > Select Comm Port.</summary>
    Protected Function PickAPort() As FrmPickAPort
        Main.SelectCommPortToolStripMenuItem.PerformClick()
        Return Shown(Of FrmPickAPort)()
    End Function

    ''' <summary>Options > Select Comm Port, the stand-in's port picked, then Open Port.</summary>
    Protected Sub OpenPort()
        Dim pick As FrmPickAPort = PickAPort()
        pick.CmbCommPort.SelectedItem = PortName
        pick.BtnOpenPort.PerformClick()
    End Sub

    Protected Shared Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Runs the action, closing the message box that it shows; returns the box's title and text,
    ''' or Nothing when none was shown.
    ''' </summary>
    Protected Shared Function MessageOf(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim closer As New Timer() With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If box Is Nothing Then Return
                ' Mono's message box draws its text from this field.
                message = box.Text & ": " & box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                box.Close()
            End Sub
        closer.Start()
        action()
        closer.Dispose()
        Return message
    End Function

    ''' <summary>What reached the board within a second, or nothing.</summary>
    Protected Function BoardGot() As String
        PumpWhile(Function() Board.BytesToRead = 0, 1000)
        If Board.BytesToRead = 0 Then Return ""
        Threading.Thread.Sleep(100)
        Return Board.ReadExisting()
    End Function

    ''' <summary>Writes from the board and waits until the program's port has it.</summary>
    Protected Sub BoardSends(ByVal text As String)
        Board.Write(text)
        PumpWhile(Function() Module1._port.BytesToRead < text.Length)
    End Sub

    ''' <summary>Lets the forms run, and the timer tick, while the condition holds, for three seconds unless told otherwise.</summary>
    Protected Shared Sub PumpWhile(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 3000)
        Dim waited As Stopwatch = Stopwatch.StartNew()
        Do While condition() AndAlso waited.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
        Module1._port.Close()
        Board.Close()
    End Sub
End Class
