' Stand-in for the photometric measuring transmitter, a device that is not rebuilt here, and no
' part of the program. It starts socat, which makes a pty pair: the program's end is a link under
' /dev that Mono's port list shows (/dev/ttyUSB42, or the first argument), this stand-in reads and
' writes the other end. It prints each frame "command:value:126:" that the program writes and
' keeps every value, answers 30 (get settings) with the settings frame and 5 (Read Zero Sample)
' with the calibration frame, puts its values back to its defaults on 44 (erase EEPROM), and about
' once a second sends a measurement frame from a simulated sample, whose absorbance in AU is typed
' in while it runs.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Threading

Module Transmitter

    ' Each value the program has sent, by command, as the frames carry it; 32, the maximum range
    ' in AU, is kept in thousandths like the other scaled values.
    ReadOnly Values As New Dictionary(Of Integer, Decimal)
    ' The settings frame from its byte 2 on: the command whose value stands there, and its width.
    ReadOnly SettingsLayout As Integer(,) = {{28, 2}, {1, 1}, {2, 1}, {3, 1}, {4, 1}, {7, 1}, {8, 2}, {9, 2}, {10, 2}, {11, 2},
        {6, 2}, {12, 2}, {13, 2}, {14, 2}, {15, 2}, {24, 2}, {25, 2}, {26, 2}, {27, 2}, {23, 1}, {29, 1}, {16, 1}, {17, 1},
        {18, 2}, {20, 1}, {19, 2}, {21, 1}, {22, 1}, {34, 2}, {35, 2}, {36, 2}, {37, 2}, {32, 2}, {39, 1}, {40, 2}, {41, 2},
        {42, 2}}
    ' The values at the start and after an erase: range 100 of maximum 200 mg/l, damping 5, offset
    ' 0, gain 1, setpoint 50, hysterese 2, samples 0.25 to 1 AU for 50 to 200 mg/l, channel gains
    ' 128, lamp 2000, AO 4-20 mA with 22 mA on error, and the zero signals of a clear sample.
    ReadOnly Defaults As Integer(,) = {{1, 109}, {2, 103}, {3, 47}, {4, 108}, {6, 2000}, {7, 5}, {8, 5000}, {9, 1000},
        {10, 500}, {11, 200}, {12, 250}, {13, 500}, {14, 750}, {15, 1000}, {16, 128}, {17, 128}, {18, 2000}, {19, 1000},
        {20, 127}, {21, 4}, {22, 22}, {23, 0}, {24, 50}, {25, 100}, {26, 150}, {27, 200}, {28, 1000}, {29, 1}, {32, 2993},
        {34, 3920}, {35, 3950}, {36, 15}, {37, 12}, {39, 0}, {40, 60}, {41, 30}, {42, 10}}
    ' Channel signals with a clear sample, and the dark currents of the two detectors.
    Const MeasChannelClear As Double = 3950
    Const RefChannelClear As Double = 3920
    Const MeasChannelDark As Integer = 12
    Const RefChannelDark As Integer = 15

    ' The absorbance of the sample in the sensor, in AU.
    Dim SampleAbsorbance As Double
    ' Frames waiting to be written. A measurement is only queued while nothing waits, so that
    ' nothing piles up while the program's end of the link is closed.
    ReadOnly Outbox As New Queue(Of Byte())

    Sub Main(args As String())
        Dim programLink As String = If(args.Length > 0, args(0), "/dev/ttyUSB42")
        Dim ownLink As String = Path.Combine(Path.GetTempPath(), Path.GetFileName(programLink) & "-transmitter")
        Dim socat As Process = Process.Start("socat", "pty,raw,echo=0,link=" & programLink & " pty,raw,echo=0,link=" & ownLink)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() socat.Kill()
        While Not File.Exists(ownLink)
            Thread.Sleep(100)
        End While
        SetDefaults()
        Dim reader As New FileStream(ownLink, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Dim writer As New FileStream(ownLink, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Call New Thread(Sub() ReadFrames(reader)) With {.IsBackground = True}.Start()
        Call New Thread(Sub() WriteFrames(writer)) With {.IsBackground = True}.Start()
        Call New Thread(AddressOf Measure) With {.IsBackground = True}.Start()
        Console.WriteLine("Transmitter stand-in on " & programLink & ". Type the sample's absorbance in AU and press Enter; Ctrl+C ends.")
        Do
            Dim line As String = Console.ReadLine()
            If line Is Nothing Then Thread.Sleep(Timeout.Infinite)
            Dim absorbance As Double
            If Double.TryParse(line.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, absorbance) Then
                SampleAbsorbance = absorbance
                Console.WriteLine("sample absorbance " & absorbance.ToString(CultureInfo.InvariantCulture) & " AU")
            End If
        Loop
    End Sub

    Sub SetDefaults()
        SyncLock Values
            Values.Clear()
            For i = 0 To Defaults.GetLength(0) - 1
                Values(Defaults(i, 0)) = Defaults(i, 1)
            Next
        End SyncLock
    End Sub

    Sub ReadFrames(link As Stream)
        Dim received As String = ""
        Dim buffer(255) As Byte
        Do
            Dim count As Integer = link.Read(buffer, 0, buffer.Length)
            If count = 0 Then Thread.Sleep(100)
            received &= Encoding.ASCII.GetString(buffer, 0, count)
            ' Each frame is "command:value:126:"; what follows the last whole one waits for more.
            Dim parts As String() = received.Split(":"c)
            Dim frames As Integer = (parts.Length - 1) \ 3
            For i = 0 To frames - 1
                Receive(parts(3 * i), parts(3 * i + 1), parts(3 * i + 2))
            Next
            received = String.Join(":", parts, 3 * frames, parts.Length - 3 * frames)
        Loop
    End Sub

    Sub Receive(command As String, value As String, termination As String)
        Console.WriteLine("received " & command & ":" & value & ":" & termination & ":")
        Dim number As Integer
        Dim data As Decimal
        If termination <> "126" OrElse Not Integer.TryParse(command, number) OrElse
           Not Decimal.TryParse(value.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, data) Then Return
        If number = 32 Then data *= 1000
        SyncLock Values
            Values(number) = data
        End SyncLock
        If number = 30 Then Send(SettingsFrame(), False)
        If number = 5 Then ReadZeroSample()
        If number = 44 Then SetDefaults()
    End Sub

    Function SettingsFrame() As Byte()
        Dim frame As New List(Of Byte) From {94}
        SyncLock Values
            For i = 0 To SettingsLayout.GetLength(0) - 1
                Dim value As Integer = CInt(Math.Round(Values(SettingsLayout(i, 0))))
                ' Two-byte values go low-order byte first.
                frame.Add(CByte(value And 255))
                If SettingsLayout(i, 1) = 2 Then frame.Add(CByte((value >> 8) And 255))
            Next
        End SyncLock
        frame.Add(126)
        Return frame.ToArray()
    End Function

    ' The zero signals are the channel signals of the sample in the sensor now; the maximum range
    ' in AU is the absorbance at which the measuring channel falls to 4, where the program reports
    ' a system fail.
    Sub ReadZeroSample()
        Dim measSignal As Integer = MeasChannelSignal()
        Dim refSignal As Integer = RefChannelSignal()
        Dim maxRangeInAU As Integer = CInt(1000 * Math.Log10(Math.Max(measSignal - MeasChannelDark, 4) / 4))
        SyncLock Values
            Values(34) = refSignal
            Values(35) = measSignal
            Values(36) = RefChannelDark
            Values(37) = MeasChannelDark
            Values(32) = maxRangeInAU
        End SyncLock
        ' The calibration frame puts the high-order byte first.
        Dim frame As New List(Of Byte) From {35}
        For Each value In {refSignal, measSignal, RefChannelDark, MeasChannelDark, maxRangeInAU}
            frame.Add(CByte((value >> 8) And 255))
            frame.Add(CByte(value And 255))
        Next
        frame.Add(126)
        Send(frame.ToArray(), False)
    End Sub

    Function MeasChannelSignal() As Integer
        Return CInt(MeasChannelClear * 10 ^ (-SampleAbsorbance))
    End Function

    ' The reference channel sees half the sample's absorbance.
    Function RefChannelSignal() As Integer
        Return CInt(RefChannelClear * 10 ^ (-SampleAbsorbance / 2))
    End Function

    Sub Measure()
        Do
            Thread.Sleep(1000)
            Dim measSignal As Integer = MeasChannelSignal()
            Dim refSignal As Integer = RefChannelSignal()
            Dim rawAU, measuredValue, lampOutput As Double
            SyncLock Values
                ' The raw reading in AU against the measuring channel's zero signal.
                rawAU = Math.Min(Math.Max(0, Math.Log10(Values(35) / Math.Max(measSignal, 1))), 65.535)
                ' 23 selects AU (1), transmission in % (2), or else the calibrated concentration.
                If Values(23) = 1 Then
                    measuredValue = rawAU
                ElseIf Values(23) = 2 Then
                    measuredValue = 100 * 10 ^ (-rawAU)
                Else
                    measuredValue = Concentration(rawAU) * Values(9) / 1000 + (Values(8) / 100 - 50)
                End If
                ' The lamp output in % of its largest setting, 4094.
                lampOutput = 100 * Values(18) / 4094
            End SyncLock
            Dim frame As New List(Of Byte) From {1}
            frame.AddRange(BitConverter.GetBytes(CInt(Math.Round(measuredValue * 100))))
            For Each value In {CInt(rawAU * 1000), measSignal, refSignal, CInt(lampOutput * 100)}
                frame.Add(CByte(value And 255))
                frame.Add(CByte((value >> 8) And 255))
            Next
            frame.Add(126)
            Send(frame.ToArray(), True)
        Loop
    End Sub

    ' Straight lines through the four (sample AU, concentration) pairs, extended past the ends.
    Function Concentration(absorbance As Double) As Double
        Dim points = Enumerable.Range(0, 4).Select(Function(i) New With {.AU = Values(12 + i) / 1000, .Value = Values(24 + i)}).OrderBy(Function(p) p.AU).ToList()
        Dim segment As Integer = 0
        While segment < 2 AndAlso absorbance > points(segment + 1).AU
            segment += 1
        End While
        Dim low = points(segment)
        Dim high = points(segment + 1)
        If high.AU = low.AU Then Return low.Value
        Return low.Value + (absorbance - low.AU) * (high.Value - low.Value) / (high.AU - low.AU)
    End Function

    Sub Send(frame As Byte(), onlyIfIdle As Boolean)
        SyncLock Outbox
            If onlyIfIdle AndAlso Outbox.Count > 0 Then Return
            Outbox.Enqueue(frame)
            Monitor.Pulse(Outbox)
        End SyncLock
    End Sub

    ' Each frame goes out whole and then a pause, because the program parses each chunk it reads
    ' from that chunk's first byte.
    Sub WriteFrames(link As Stream)
        Do
            Dim frame As Byte()
            SyncLock Outbox
                While Outbox.Count = 0
                    Monitor.Wait(Outbox)
                End While
                frame = Outbox.Peek()
            End SyncLock
            link.Write(frame, 0, frame.Length)
            link.Flush()
            SyncLock Outbox
                Outbox.Dequeue()
            End SyncLock
            Thread.Sleep(300)
        Loop
    End Sub

End Module
