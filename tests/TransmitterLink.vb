Imports System.IO
Imports System.Text
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the tests share: the main window opened through Start as the program opens it, the
' message loop run while waiting, and a pty link on which the test plays the transmitter.
Public Class TransmitterLink
    Implements IDisposable

    ' The program's end of the link, a name that Mono's port list shows.
    Public Const PortName As String = "/dev/ttyUSB97"
    Private ReadOnly TransmitterEnd As String = Path.Combine(Path.GetTempPath(), "ttyUSB97-test")
    Private ReadOnly Socat As Process
    Private ReadOnly Writer As FileStream
    Private ReadOnly Received As New StringBuilder()
    Public ReadOnly Form As Form1

    ' Makes the link, opens the main window in the language and connects it to the link.
    Public Sub New(Optional language As Integer = 1)
        RemoveLinks()
        Socat = Process.Start("socat", "pty,raw,echo=0,link=" & PortName & " pty,raw,echo=0,link=" & TransmitterEnd)
        Assert.True(WaitFor(Function() File.Exists(PortName) AndAlso File.Exists(TransmitterEnd)))
        Dim reader As New FileStream(TransmitterEnd, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Writer = New FileStream(TransmitterEnd, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Call New Thread(Sub() ReadCommands(reader)) With {.IsBackground = True}.Start()
        Form = OpenMainWindow(language)
        Form.CBXcomport.SelectedItem = PortName
        Form.CMDConnect.PerformClick()
        Assert.True(Form.SerialPort1.IsOpen)
    End Sub

    ' Start as the program shows it: the language button checked, then Confirm opens Form1.
    Public Shared Function OpenMainWindow(language As Integer) As Form1
        Dim start As Start = My.MyProject.Forms.Start
        start.Show()
        Dim buttons = {start.RadioButton1, start.RadioButton2, start.RadioButton3, start.RadioButton4, start.RadioButton5, start.RadioButton6}
        buttons(language - 1).Checked = True
        start.CMDlanguage.PerformClick()
        Return Application.OpenForms.OfType(Of Form1)().Last()
    End Function

    ' Runs the message loop, and so Form1's Timer1, until the condition holds or 5 s pass.
    Public Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim watch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(20)
        Loop While watch.ElapsedMilliseconds < 5000
        Return False
    End Function

    Private Sub ReadCommands(reader As Stream)
        Dim buffer(255) As Byte
        Try
            Do
                Dim count = reader.Read(buffer, 0, buffer.Length)
                If count = 0 Then Return
                SyncLock Received
                    Received.Append(Encoding.ASCII.GetString(buffer, 0, count))
                End SyncLock
            Loop
        Catch ex As IOException
        End Try
    End Sub

    ' All that the program has written since the last call.
    Public Function TakeCommands() As String
        Thread.Sleep(200)
        SyncLock Received
            Dim commands = Received.ToString()
            Received.Clear()
            Return commands
        End SyncLock
    End Function

    ' Waits until the program has written the text, then takes all it has written.
    Public Function WaitForCommands(expected As String) As String
        Dim commands As String = ""
        WaitFor(Function()
                    SyncLock Received
                        commands = Received.ToString()
                    End SyncLock
                    Return commands.Contains(expected)
                End Function)
        Assert.Contains(expected, commands)
        Return TakeCommands()
    End Function

    ' Writes one frame as the transmitter does, then lets Form1 read it.
    Public Sub SendFrame(frame As Byte(), received As Func(Of Boolean))
        Writer.Write(frame, 0, frame.Length)
        Writer.Flush()
        Assert.True(WaitFor(received))
    End Sub

    ' Get Settings shows the Basic Settings and the menu buttons; the access code from README
    ' then opens the expert menus.
    Public Sub OpenExpertMenus()
        Form.CMDgetTransmitterSettings.PerformClick()
        WaitForCommands("30:1:126:")
        Form.TBXfactoryAccessCode.Text = "7319"
        Form.CMDfactoryAccess.PerformClick()
    End Sub

    ' Ends the link as a pulled cable does: the program's writes then fail.
    Public Sub DropLink()
        Socat.Kill()
        Socat.WaitForExit()
    End Sub

    ' Runs the action and clicks away each message or question that it shows, as a person does;
    ' tells how many there were. File dialogs are left to the test.
    Public Shared Function MessagesShownBy(action As Action) As Integer
        Dim shown As New HashSet(Of Form)
        Dim watchdog As New System.Windows.Forms.Timer() With {.Interval = 300}
        AddHandler watchdog.Tick,
            Sub()
                For Each message In Application.OpenForms.OfType(Of Form)().Where(Function(f) Not TypeOf f Is Form1 AndAlso Not f.Controls.OfType(Of ComboBox)().Any()).ToList()
                    shown.Add(message)
                    message.Close()
                Next
            End Sub
        watchdog.Start()
        action()
        watchdog.Dispose()
        Return shown.Count
    End Function

    ' Values low-order byte first, two bytes each.
    Public Shared Function LowHigh(ParamArray values As Integer()) As Byte()
        Return values.SelectMany(Function(value) {CByte(value And 255), CByte(value >> 8)}).ToArray()
    End Function

    ' Range 80, unit "g/l ", damping 7, offset 1.25, gain 1.2, setpoint 40, hysterese 2.5, maximum
    ' range 160, samples 0.2 to 0.8 AU for 40 to 160, unit shown, dual channel, channel gains 100
    ' and 110, lamp 1500, AO zero -7 and span 1.1, 0-20 mA with 2 mA on error, zero signals 3900
    ' and 3910, dark currents 11 and 13, maximum range 2.5 AU, cleaning every 120 min for 20 s with
    ' 30 s delay.
    Public Shared Function SettingsFrame() As Byte()
        Dim frame As New List(Of Byte) From {94}
        frame.AddRange(LowHigh(800))
        frame.AddRange({103, 47, 108, 32, 7}.Select(Function(value) CByte(value)))
        frame.AddRange(LowHigh(5125, 1200, 400, 250, 1600, 200, 400, 600, 800, 40, 80, 120, 160))
        frame.AddRange({0, 2, 100, 110}.Select(Function(value) CByte(value)))
        frame.AddRange(LowHigh(1500))
        frame.Add(120)
        frame.AddRange(LowHigh(1100))
        frame.AddRange({0, 2}.Select(Function(value) CByte(value)))
        frame.AddRange(LowHigh(3900, 3910, 11, 13, 2500))
        frame.Add(1)
        frame.AddRange(LowHigh(120, 20, 30))
        Return frame.ToArray()
    End Function

    ' The measured value in hundredths, the raw reading in thousandths of an AU, the two channel
    ' signals and the lamp output in hundredths.
    Public Shared Function MeasurementFrame(value As Integer, rawAU As Integer, channel1 As Integer, channel2 As Integer, lamp As Integer) As Byte()
        Return {CByte(1)}.Concat(BitConverter.GetBytes(value)).Concat(LowHigh(rawAU, channel1, channel2, lamp)).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        If Not Socat.HasExited Then DropLink()
        RemoveLinks()
    End Sub

    Private Sub RemoveLinks()
        File.Delete(PortName)
        File.Delete(TransmitterEnd)
    End Sub

End Class
