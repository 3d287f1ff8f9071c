' Connects the form to the transmitter over a serial port, decodes the frames it sends and sends
' settings back as short text commands. The port list is filled at load, and choosing a port
' enables Connect. Connect opens the port at 115200 baud and starts Timer1; Disconnect sends
' command 38 and closes the port. Incoming bytes reach SerialPort1_DataReceived from the port
' event or from Timer1_Tick, and a frame that has come only in part waits in RxPending between
' calls. The handler tells settings, calibration and measurement frames apart by their first byte
' and writes the decoded values into shared fields and controls. Changing the unit text or the
' maximum range sends SerialPort1 commands made of a command number, a value and the termination,
' separated by colons; setting those controls from a received settings frame raises the same
' handlers.
Imports System.Convert
Imports System.IO.Ports
Partial Public Class Form1
    ''***********************************************
    '' Einlesen und CB befüllen der Comports
    Private Sub ComPorts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' GetPortNames returns the names the system reports, in no set order; an empty array
        ' leaves the list empty and skips the padding and sort below.
        Dim ComPortNames As String() = System.IO.Ports.SerialPort.GetPortNames()
        CBXcomport.Items.Clear()
        Dim port As String
        If ComPortNames.Length > 0 Then
            For i = 0 To ComPortNames.Length - 1
                ' Single-digit names get a space after "COM" so the string sort puts them ahead of
                ' two-digit ones: "COM10", "COM3" sort as "COM 3", "COM10". Names that do not begin
                ' with "COM", such as /dev/ttyUSB0 under Mono, are listed as they are.
                If ComPortNames(i).StartsWith("COM") AndAlso CInt(ComPortNames(i).Substring(3)) < 10 Then
                    ComPortNames(i) = "COM " + ComPortNames(i).Substring(3)
                End If
            Next
            ' The sort works on the padded names, so the padding must happen before it and be
            ' undone after it.
            System.Array.Sort(ComPortNames)
            For i = 0 To ComPortNames.Length - 1
                ' The space is removed again so each entry is the exact name that Connect copies
                ' from CBXcomport.Text into PortName: "COM 3" becomes "COM3".
                If ComPortNames(i).StartsWith("COM") Then ComPortNames(i) = "COM" + ComPortNames(i).Substring(3).Trim()
            Next
        End If
        For Each port In ComPortNames
            CBXcomport.Items.Add(port)
        Next port

        ' Disconnect, Connect and Get Settings all stay off until a port is chosen; choosing one
        ' enables Connect.
        CMDdisconnect.Enabled = False
        CMDConnect.Enabled = False
        CMDgetTransmitterSettings.Enabled = False
    End Sub
    '*****************************************************************************
    Private Sub CBXcomport_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBXcomport.SelectedIndexChanged
        ' Any non-empty choice enables Connect; Disconnect stays off until the port has been
        ' opened.
        If CBXcomport.SelectedItem <> "" Then
            CMDConnect.Enabled = True
            CMDdisconnect.Enabled = False
        End If
    End Sub
    '*****************************************************************************
    Private Sub CMD_Connect_Click(sender As Object, e As EventArgs) Handles CMDConnect.Click
        'Connect to SerialPort
        CMDapplySettings.Enabled = True
        ' The buttons switch to the connected state before the port opens; if any step throws, the
        ' Catch puts the buttons, Timer1 and the port list back to the disconnected state.
        Try

            'changes button states
            CMDConnect.Enabled = False
            CMDdisconnect.Enabled = True
            CBXcomport.Enabled = False
            CMDgetTransmitterSettings.Enabled = True
            Timer1.Enabled = True
            'select and open comport
            SerialPort1.PortName = CBXcomport.Text
            ' PortName and BaudRate are set while the port is still closed; Open then uses them.
            SerialPort1.BaudRate = 115200

            SerialPort1.Open()
            ' DTR and RTS are raised once the port is open; each send in this file raises them
            ' again after writing.
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

            ' A read or write that waits more than 10 seconds throws a TimeoutException, which the
            ' callers' Catch blocks pass over.
            SerialPort1.WriteTimeout = 10000
            SerialPort1.ReadTimeout = 10000

        Catch ex As Exception

            ' ex.Message is added so the user sees why the port could not be opened, e.g. because
            ' it is already in use.
            MessageBox.Show("Can Not open Comport, select active Comport first! " + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CMDConnect.Enabled = True
            CMDdisconnect.Enabled = False
            CMDgetTransmitterSettings.Enabled = False
            CMDapplySettings.Enabled = False
            Timer1.Enabled = False
            CBXcomport.Enabled = True
        End Try

    End Sub
    ''' <summary>
    ''' Hides GroupBox3 and GroupBox4, tells the transmitter the link is ending and returns the
    ''' buttons to the disconnected state, with Connect enabled for the port still chosen.
    ''' </summary>
    Private Sub CMD_Disconnect_Click(sender As Object, e As EventArgs) Handles CMDdisconnect.Click
        GroupBox3.Hide()
        GroupBox4.Hide()
        MerkerButtonGetSetting = 0 'zurücksetzen Button Get Settings
        RxPending.Clear() ' a frame cut off by the disconnect is dropped

        'Disconnect  from SerialPort
        Dim USBactionSelector As Byte = 1
        Try
            ' Command 38 with value 1 is sent before the port closes; if the port is already gone,
            ' the write throws and the empty Catch lets the disconnect go on.
            SettingsArray1 = New String() {"38", ":", USBactionSelector, ":", termination, ":"}

            Dim USBsetingString As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
            SerialPort1.Write(USBsetingString)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True
        Catch ex As Exception
        End Try

        ' Timer1 is stopped first, so no further tick polls the port once it is closed.
        Timer1.Enabled = False
        CMDConnect.Enabled = True
        CMDdisconnect.Enabled = False
        CMDgetTransmitterSettings.Enabled = False
        CMDapplySettings.Enabled = False
        CBXcomport.Enabled = True

        SerialPort1.Close()

    End Sub
    '***********************************************************************************************
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Mono never raises DataReceived, so the timer reads what the transmitter has sent. A link
        ' that has dropped throws here, as the writes do, and is passed over.
        Try
            If SerialPort1.IsOpen = True AndAlso SerialPort1.BytesToRead > 0 Then
                ' The handler does not use its event arguments, so Nothing is passed; it reads
                ' whatever bytes are buffered at that moment.
                SerialPort1_DataReceived(SerialPort1, Nothing)
            End If
        Catch ex As Exception
        End Try
    End Sub
    '***********************************************************************************************
    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        'read data from serial port
        Try
            Dim ByteCount As Integer
            If SerialPort1.IsOpen = True Then

                ' The port raises this event on its worker thread; the labels and inputs below are
                ' written on the form's own thread.
                If Me.InvokeRequired Then
                    ' BeginInvoke queues the same handler on the form's thread and returns at
                    ' once, so the worker thread does not wait for the form; the queued call reads
                    ' the bytes itself.
                    Me.BeginInvoke(New SerialDataReceivedEventHandler(AddressOf SerialPort1_DataReceived), sender, e)
                    Exit Sub
                End If

                ' The bytes already buffered follow those of a frame that has come only in part.
                ByteCount = RxPending.Count + SerialPort1.BytesToRead
                Dim I As Integer
                Dim receivedValueTotal As Decimal

                'resets the data array
                Dim RxData(0 To ByteCount + 1) As Byte

                ' RxData is 1-based: index 0 is unused and the header lands at 1, so the byte
                ' positions below match positions in the frame. Index ByteCount + 1 stays zero.
                If ByteCount > 0 Then
                    ' Bytes kept from earlier calls go first, starting at index 1, and fresh bytes
                    ' follow them; e.g. 8 kept bytes fill 1 to 8 and the port's bytes start at 9.
                    RxPending.CopyTo(RxData, 1)
                    For I = RxPending.Count + 1 To ByteCount
                        ' Only the count taken before the loop is read; bytes that arrive
                        ' meanwhile stay in the port for the next event or tick.
                        RxData(I) = CByte(SerialPort1.ReadByte())
                    Next
                    ' RxPending is emptied here; if the frame is still short, its bytes are put
                    ' back just below.
                    RxPending.Clear()

                    ' A frame is parsed once its last byte is there: byte 62 of the settings frame
                    ' (header 94), 11 of the calibration frame (35), 13 of a measurement frame (1).
                    ' Until then its bytes wait for the rest. A piece ending in 129 does not wait,
                    ' nor one that starts with no such header.
                    Dim FrameLength As Integer = If(RxData(1) = 94, 62, If(RxData(1) = 35, 11, If(RxData(1) = 1, 13, 0)))
                    ' Example: a measurement frame that arrives as 8 bytes and then 5 is stored
                    ' after the first call (8 < 13) and parsed in the second, where ByteCount is 8
                    ' + 5 = 13.
                    If ByteCount < FrameLength AndAlso RxData(ByteCount) <> 129 Then
                        For I = 1 To ByteCount
                            RxPending.Add(RxData(I))
                        Next
                        Exit Sub
                    End If


                    ' Every header other than 94 and 35 is decoded as a measurement frame, not
                    ' just header 1.
                    If RxData(1) <> 94 Then
                        If RxData(1) <> 35 Then 'measuring data 1 (Header)
                            ' Bytes 2 to 5 form a 32-bit integer in the machine's byte order,
                            ' least significant first on little-endian hardware, holding the value
                            ' times 100: bytes 57, 48, 0, 0 give 12345, shown as 123.45.
                            receivedValueTotal = BitConverter.ToInt32(RxData, 2)
                            ReceivedMeasuringValueII = receivedValueTotal 'Messwerte als Speicher

                            LBLmeasuringResult1.Text = receivedValueTotal / 100

                            ' AUselector comes from byte 35 of the last settings frame: 0 shows
                            ' UnitComplete, 1 shows AU, 2 shows %, and any other value leaves the
                            ' labels as they were.
                            If AUselector = 0 Then
                                LBLUnitDisplay.Text = UnitComplete
                                LBLunit3.Text = UnitComplete
                            End If
                            If AUselector = 1 Then
                                LBLUnitDisplay.Text = "AU"
                                LBLunit3.Text = "AU"
                            End If
                            If AUselector = 2 Then
                                LBLUnitDisplay.Text = "%"
                                LBLunit3.Text = "%"
                            End If

                            ' The alarm compares against the numeric inputs as they stand now,
                            ' which may differ from the values last received.
                            Setpoint = NUDsetpoint.Value
                            Hysterese = NUDhysterese.Value

                            ' Between the two thresholds the status keeps its last text and
                            ' colours, which gives the hysteresis: with setpoint 50 and hysteresis
                            ' 2, 47.9 switches it off, 52.1 switches it on and 50 leaves it
                            ' unchanged.
                            If receivedValueTotal / 100 < (Setpoint - Hysterese) Then
                                LBLalarmStatus.Text = LBLalarmStatus_OffText
                                LBLalarmStatus.BackColor = Color.Green
                                LBLalarmStatus.ForeColor = Color.White
                            End If

                            If receivedValueTotal / 100 > (Setpoint + Hysterese) Then
                                LBLalarmStatus.Text = LBLalarmStatus_OnText
                                LBLalarmStatus.BackColor = Color.Yellow
                                LBLalarmStatus.ForeColor = Color.Black
                            End If

                            ' In this frame each 16-bit value has its less significant byte first:
                            ' the byte held in the field named HighByte is the low part, and the
                            ' one in LowByte is multiplied by 256. Bytes 232 and 3 give 3 × 256 +
                            ' 232 = 1000, shown as 1 after dividing by 1000.
                            ReceivedRawMeasuringValueHighByte = RxData(6)
                            ReceivedRawMeasuringValueLowByte = RxData(7)
                            ReceivedRawMeasuringValue = (256 * ReceivedRawMeasuringValueLowByte) Or ReceivedRawMeasuringValueHighByte
                            ReceivedRawMeasuringValue = ReceivedRawMeasuringValue / 1000

                            ' Modes 1 and 2 show the raw reading with the AU suffix, mode 3 shows
                            ' the bare number, and any other mode leaves the label unchanged.
                            If MeasuringMode < 3 Then
                                LBLrawReadingDisplay.Text = ReceivedRawMeasuringValue & " AU"
                            End If

                            If MeasuringMode = 3 Then
                                LBLrawReadingDisplay.Text = ReceivedRawMeasuringValue
                            End If

                            LBLmeasuringResult2AU.Text = receivedValueTotal / 100

                            ' Bytes 10 and 11 carry the reference channel and bytes 8 and 9 the
                            ' measuring channel; each value is written to two labels.
                            ReceivedRawRefChSignalHighByte = RxData(10)
                            ReceivedRawRefChSignalLowByte = RxData(11)
                            ReceivedRawRefChSignal = (256 * ReceivedRawRefChSignalLowByte) Or ReceivedRawRefChSignalHighByte
                            LBLsignalCh2.Text = "Signal CH2: " & ReceivedRawRefChSignal
                            LBLch2Signal.Text = "Signal CH2: " & ReceivedRawRefChSignal

                            ReceivedRawMeasChSignalHighByte = RxData(8)
                            ReceivedRawMeasChSignalLowByte = RxData(9)
                            ReceivedRawMeasChSignal = (256 * ReceivedRawMeasChSignalLowByte) Or ReceivedRawMeasChSignalHighByte
                            LBLsignalCh1.Text = "Signal Ch1: " & ReceivedRawMeasChSignal
                            LBLch1Signal.Text = "Signal Ch1: " & ReceivedRawMeasChSignal

                            ReceivedLampVoltageHighByte = RxData(12)
                            ReceivedLampVoltageLowByte = RxData(13)
                            ReceivedLampVoltage = (256 * ReceivedLampVoltageLowByte) Or ReceivedLampVoltageHighByte
                            ' The lamp value comes in hundredths, so 1250 is shown as 12.5.
                            LBLlampVoltage1.Text = "Lamp output: " & ReceivedLampVoltage / 100

                            ' In mode 1 the measuring channel is set to 5, above the limit of 4,
                            ' so only the reference channel can raise a system fail.
                            If MeasuringMode = 1 Then
                                ReceivedRawMeasChSignal = 5
                            End If
                            ' A channel below 4 marks a system fail, and OK is shown only when
                            ' both are at least 4; the two checks are exact opposites, so exactly
                            ' one applies.
                            If ReceivedRawRefChSignal < 4 Or ReceivedRawMeasChSignal < 4 Then
                                LBLsystemFail.Text = LBLsystemFail_FailText
                                LBLsystemFail.BackColor = Color.Red
                                LBLsystemFail.ForeColor = Color.Black
                            End If
                            If (ReceivedRawRefChSignal >= 4) And (ReceivedRawMeasChSignal >= 4) Then
                                LBLsystemFail.Text = LBLsystemFail_OKText
                                LBLsystemFail.BackColor = Color.Green
                                LBLsystemFail.ForeColor = Color.White
                            End If

                            RxData(1) = 0

                        Else

                            ' StopByte is the last byte read; a piece ending in 129 is not
                            ' decoded, and none of the labels below change for it.
                            StopByte = RxData(ByteCount)
                            If StopByte <> 129 Then 'break of send 2 Header

                                ' MULTI-POINT CALIBRATION

                                ''get settings calibration array from serial port
                                ' RawWerte auslesen
                                RefChannelZeroSignalHighByte = RxData(3)
                                ' Unlike the measurement and settings frames, this frame puts the
                                ' more significant byte first: byte 2 is multiplied by 256 and
                                ' byte 3 is added, so 1 and 44 give 300.
                                RefChannelZeroSignalLowByte = RxData(2)
                                RefChannelZeroSignal = (256 * RefChannelZeroSignalLowByte) Or RefChannelZeroSignalHighByte
                                LBLrefSignalRefsCh.Text = "Ref. Signal Reference Ch.: " & RefChannelZeroSignal

                                MeasChannelZeroSignalHighByte = RxData(5)
                                MeasChannelZeroSignalLowByte = RxData(4)
                                ' Multiplication binds tighter than Or, so this reads as (256 ×
                                ' low) Or high, the same as the parenthesised lines.
                                MeasChannelZeroSignal = 256 * MeasChannelZeroSignalLowByte Or MeasChannelZeroSignalHighByte
                                LBLrefSignalMeasCh.Text = "Ref. Signal Measuring Ch.: " & MeasChannelZeroSignal

                                RefChDarkCurrentHighByte = RxData(7)
                                RefChDarkCurrentLowByte = RxData(6)
                                RefChDarkCurrent = 256 * RefChDarkCurrentLowByte Or RefChDarkCurrentHighByte
                                LBLdarkCurrentCh2.Text = "Dark Current Ref. Ch.: " & RefChDarkCurrent

                                MeasChDarkCurrentHighByte = RxData(9)
                                MeasChDarkCurrentLowByte = RxData(8)
                                MeasChDarkCurrent = (256 * MeasChDarkCurrentLowByte) Or MeasChDarkCurrentHighByte
                                LBLdarkCurrentCh1.Text = "Dark Current Meas. Ch.: " & MeasChDarkCurrent

                                MaxRangeInAUhighByte = RxData(11)
                                MaxRangeInAUlowByte = RxData(10)
                                MaxRangeInAU = (256 * MaxRangeInAUlowByte) Or MaxRangeInAUhighByte
                                ' Bytes 10 and 11 hold the maximum range in thousandths: 2500 is
                                ' shown as 2.5.
                                MaxRangeInAU = MaxRangeInAU / 1000
                                LBLmaxRangeAU.Text = MaxRangeInAU
                                RxData(1) = 0
                            End If

                        End If

                    Else
                        ' As with the calibration frame, a settings piece ending in 129 is not
                        ' decoded.
                        StopByte = RxData(ByteCount)
                        If StopByte <> 129 Then 'break of send 2 Header
                            'get settings from serial port
                            Unit1 = RxData(4)
                            ' Bytes 4 to 7 are four character codes forming the unit text. Writing
                            ' it to TBXmeasuringUnit raises TextChanged, which sends the unit back
                            ' as commands 1 to 4 when the text differs and the port is open.
                            Unit2 = RxData(5)
                            Unit3 = RxData(6)
                            Unit4 = RxData(7)
                            UnitComplete = Chr(Unit1) & Chr(Unit2) & Chr(Unit3) & Chr(Unit4)
                            TBXmeasuringUnit.Text = UnitComplete

                            Damping = RxData(8)
                            ' Assigning a Value outside a control's Minimum and Maximum throws,
                            ' and the outer Catch then drops the rest of the frame, so the order
                            ' of these steps decides which settings still get shown.
                            NUDdamp.Value = Damping
                            LBLDamp3.Text = Damping

                            OffsetHighByte = RxData(9)
                            OffsetLowByte = RxData(10)
                            ' From here on, each 16-bit value has its less significant byte first,
                            ' as in the measurement frame.
                            Offset = (256 * OffsetLowByte) Or OffsetHighByte
                            ' The offset is sent in hundredths, shifted by 50: 5000 gives 0, 5250
                            ' gives 2.5 and 0 gives −50.
                            Offset = CDec(Offset / 100 - 50.0)
                            NUDoffset.Value = Offset

                            GainHighByte = RxData(11)
                            GainLowByte = RxData(12)
                            Gain = (256 * GainLowByte) Or GainHighByte
                            ' Gain is in thousandths: 1500 gives 1.5.
                            Gain = Gain / 1000
                            NUDgain.Value = Gain

                            SetpointHighByte = RxData(13)
                            SetpointLowByte = RxData(14)
                            Setpoint = (256 * SetpointLowByte) Or SetpointHighByte
                            ' The setpoint is in tenths, so 505 gives 50.5; NUDsetpoint, which the
                            ' alarm check reads, gets the same value.
                            Setpoint = Setpoint / 10
                            LBLSetpt3.Text = Setpoint
                            NUDsetpoint.Value = Setpoint

                            HystereseHighByte = RxData(15)
                            HystereseLowByte = RxData(16)
                            Hysterese = (256 * HystereseLowByte) Or HystereseHighByte
                            ' Hysteresis is in hundredths: 250 gives 2.5.
                            Hysterese = Hysterese / 100
                            LBLHyst3.Text = Hysterese
                            NUDhysterese.Value = Hysterese

                            MaximumRangeHighByte = RxData(17)
                            MaximumRangeLowByte = RxData(18)
                            MaximumRange = (256 * MaximumRangeLowByte) Or MaximumRangeHighByte
                            ' The maximum range is in tenths, matching the times-10 value that
                            ' NUDsetMaxRange_ValueChanged sends. Setting NUDsetMaxRange raises
                            ' that handler, which, with the port open, recomputes and sends the
                            ' concentrations and the range and limits NUDhysterese and
                            ' NUDsetpoint.
                            MaximumRange = MaximumRange / 10
                            NUDsetMaxRange.Value = MaximumRange

                            Sample1HighByte = RxData(19)
                            Sample1LowByte = RxData(20)
                            Sample1 = (256 * Sample1LowByte) Or Sample1HighByte
                            ' The four sample readings are in thousandths: 1234 gives 1.234.
                            Sample1 = Sample1 / 1000
                            NUDsample1.Value = Sample1

                            Sample2HighByte = RxData(21)
                            Sample2LowByte = RxData(22)
                            Sample2 = (256 * Sample2LowByte) Or Sample2HighByte
                            Sample2 = Sample2 / 1000
                            NUDsample2.Value = Sample2

                            Sample3HighByte = RxData(23)
                            Sample3LowByte = RxData(24)
                            Sample3 = (256 * Sample3LowByte) Or Sample3HighByte
                            Sample3 = Sample3 / 1000
                            NUDsample3.Value = Sample3

                            Sample4HighByte = RxData(25)
                            Sample4LowByte = RxData(26)
                            Sample4 = (256 * Sample4LowByte) Or Sample4HighByte
                            Sample4 = Sample4 / 1000
                            NUDsample4.Value = Sample4

                            Concentration1HighByte = RxData(27)
                            Concentration1LowByte = RxData(28)
                            ' The concentrations are kept as sent, without scaling; they are read
                            ' after NUDsetMaxRange is set, so they replace the values its handler
                            ' computed.
                            Concentration1 = 256 * Concentration1LowByte Or Concentration1HighByte

                            Concentration2HighByte = RxData(29)
                            Concentration2LowByte = RxData(30)
                            Concentration2 = 256 * Concentration2LowByte Or Concentration2HighByte

                            Concentration3HighByte = RxData(31)
                            Concentration3LowByte = RxData(32)
                            Concentration3 = 256 * Concentration3LowByte Or Concentration3HighByte

                            Concentration4HighByte = RxData(33)
                            Concentration4LowByte = RxData(34)
                            Concentration4 = 256 * Concentration4LowByte Or Concentration4HighByte

                            ' Byte 35 sets the display unit: 0 clears both boxes, 1 checks the AU
                            ' box and 2 the transmission box; the measurement frame labels its
                            ' value from AUselector.
                            AUselector = RxData(35)
                            If AUselector = 0 Then
                                CHBXmeasureAU.Checked = False
                                CHBXmeasureTransmission.Checked = False
                            End If
                            If AUselector = 1 Then
                                CHBXmeasureAU.Checked = True
                                CHBXmeasureTransmission.Checked = False
                            End If
                            If AUselector = 2 Then
                                CHBXmeasureAU.Checked = False
                                CHBXmeasureTransmission.Checked = True
                            End If

                            ' Byte 36 picks one of three measuring modes; the measurement frame
                            ' uses MeasuringMode for the raw-reading suffix and the channel check.
                            MeasuringMode = RxData(36)
                            If MeasuringMode = 1 Then
                                RDBSingleWavelenght.Checked = True
                            End If
                            If MeasuringMode = 2 Then
                                RDBdualWavelength.Checked = True
                            End If
                            If MeasuringMode = 3 Then
                                RDBscatteredLight.Checked = True
                            End If

                            ' Bytes 37 and 38 are single-byte channel gains; bytes 39 and 40 form
                            ' a 16-bit lamp setting.
                            GainMeasChSignal = RxData(37)
                            NUDadjustMeasChSignal.Value = GainMeasChSignal

                            GainRefChSignal = RxData(38)
                            NUDadjustRefChSignal.Value = GainRefChSignal

                            GainLampVoltageHighByte = RxData(39)
                            GainLampVoltageLowByte = RxData(40)
                            GainLampVoltage = 256 * GainLampVoltageLowByte Or GainLampVoltageHighByte
                            NUDlampVoltage.Value = GainLampVoltage

                            AOzero = RxData(41)
                            ' AOzero is sent offset by 127, so 127 shows as 0 and 120 as −7.
                            NUD_AOzero.Value = AOzero - 127

                            AOspanHighByte = RxData(42)
                            AOspanLowByte = RxData(43)
                            AOspan = 256 * AOspanLowByte Or AOspanHighByte
                            ' AOspan is in thousandths: 1050 shows as 1.05.
                            NUD_AOspan.Value = CDec(AOspan / 1000)

                            ' Byte 44 = 0 selects RDB_0to20 and 4 selects RDB_4to20; any other
                            ' value leaves both buttons as they were.
                            AOselector = RxData(44)
                            If AOselector = 0 Then
                                RDB_0to20.Checked = True
                            End If
                            If AOselector = 4 Then
                                RDB_4to20.Checked = True
                            End If

                            ' Byte 45 checks one of three buttons for the values 22, 20 and 2; any
                            ' other value checks none.
                            AOonError = RxData(45)
                            If AOonError = 22 Then
                                RDB_AOonError22mA.Checked = True
                            End If
                            If AOonError = 20 Then
                                RDB_AOonError20mA.Checked = True
                            End If
                            If AOonError = 2 Then
                                RDB_AOonError2mA.Checked = True
                            End If

                            ' Bytes 46 to 55 repeat the five values of the calibration frame, here
                            ' with the less significant byte first.
                            RefChannelZeroSignalHighByte = RxData(46)
                            RefChannelZeroSignalLowByte = RxData(47)
                            RefChannelZeroSignal = (256 * RefChannelZeroSignalLowByte) Or RefChannelZeroSignalHighByte
                            LBLrefSignalRefsCh.Text = "Ref. Signal Reference Ch.: " & RefChannelZeroSignal

                            MeasChannelZeroSignalHighByte = RxData(48)
                            MeasChannelZeroSignalLowByte = RxData(49)
                            MeasChannelZeroSignal = 256 * MeasChannelZeroSignalLowByte Or MeasChannelZeroSignalHighByte
                            LBLrefSignalMeasCh.Text = "Ref. Signal Measuring Ch.: " & MeasChannelZeroSignal

                            RefChDarkCurrentHighByte = RxData(50)
                            RefChDarkCurrentLowByte = RxData(51)
                            RefChDarkCurrent = 256 * RefChDarkCurrentLowByte Or RefChDarkCurrentHighByte
                            LBLdarkCurrentCh2.Text = "Dark Current Ref. Ch.: " & RefChDarkCurrent

                            MeasChDarkCurrentHighByte = RxData(52)
                            MeasChDarkCurrentLowByte = RxData(53)
                            MeasChDarkCurrent = (256 * MeasChDarkCurrentLowByte) Or MeasChDarkCurrentHighByte
                            LBLdarkCurrentCh1.Text = "Dark Current Meas. Ch.: " & MeasChDarkCurrent

                            MaxRangeInAUhighByte = RxData(54)
                            MaxRangeInAUlowByte = RxData(55)
                            MaxRangeInAU = (256 * MaxRangeInAUlowByte) Or MaxRangeInAUhighByte
                            MaxRangeInAU = MaxRangeInAU / 1000
                            LBLmaxRangeAU.Text = MaxRangeInAU

                            ' The range sits in bytes 2 and 3, right after the header, but is
                            ' decoded last; it is in tenths, so 1000 shows as "0 - 100".
                            RangeHighByte = RxData(2)
                            RangeLowByte = RxData(3)
                            Range = (256 * RangeLowByte) Or RangeHighByte
                            Range = Range / 10
                            LBLRange3.Text = "0 - " & Range
                            NUDsetRange.Value = Range


                            ' Byte 56 = 1 checks RDBcleaning and 0 checks RDBSysFail; any other
                            ' value changes neither.
                            MarkerSystemFailORcleaning = RxData(56)
                            If MarkerSystemFailORcleaning = 1 Then
                                RDBcleaning.Checked = True
                            End If
                            If MarkerSystemFailORcleaning = 0 Then
                                RDBSysFail.Checked = True
                            End If

                            CleaningIntervalHighByte = RxData(57)
                            CleaningIntervalLowByte = RxData(58)
                            ' Cleaning interval, duration and delay are whole 16-bit values
                            ' written to their inputs unscaled; byte 62 is the last byte of the
                            ' frame.
                            CleaningInterval = 256 * CleaningIntervalLowByte Or CleaningIntervalHighByte
                            NUDcleaningIntervall.Value = CleaningInterval

                            CleaningDurationHighByte = RxData(59)
                            CleaningDurationLowByte = RxData(60)
                            CleaningDuration = 256 * CleaningDurationLowByte Or CleaningDurationHighByte
                            NUDcleaningDuration.Value = CleaningDuration

                            CleaningDelayHighByte = RxData(61)
                            CleaningDelayLowByte = RxData(62)
                            CleaningDelay = 256 * CleaningDelayLowByte Or CleaningDelayHighByte
                            NUDcleaningDelay.Value = CleaningDelay

                            RxData(1) = 0

                        End If

                    End If

                End If

            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Sends the unit text to the transmitter as four one-character commands and colours the result
    ''' labels by whether the port is open. It also runs when a settings frame writes the received
    ''' unit into the text box.
    ''' </summary>
    Private Sub TBXmeasuringUnit_TextChanged(sender As Object, e As EventArgs) Handles TBXmeasuringUnit.TextChanged
        UnitComplete = TBXmeasuringUnit.Text
        ' These locals hide the class fields of the same names, so the character fields that the
        ' settings frame fills are left unchanged here.
        Dim Unit1 As Char
        Dim Unit2 As Char
        Dim Unit3 As Char
        Dim Unit4 As Char
        Dim Unit5 As Integer
        If SerialPort1.IsOpen = True Then
            Try

                ' An empty text is sent as four spaces, and shorter texts are padded with spaces
                ' to four characters, e.g. "kg" becomes codes 107, 103, 32 and 32.
                If UnitComplete = "" Then
                    UnitComplete = "    "
                End If
                Unit5 = UnitComplete.Length

                If Unit5 = 4 Then
                    Unit1 = UnitComplete(0)
                    Unit2 = UnitComplete(1)
                    Unit3 = UnitComplete(2)
                    Unit4 = UnitComplete(3)
                End If
                If Unit5 = 3 Then
                    Unit1 = UnitComplete(0)
                    Unit2 = UnitComplete(1)
                    Unit3 = UnitComplete(2)
                    Unit4 = " "
                End If
                If Unit5 = 2 Then
                    Unit1 = UnitComplete(0)
                    Unit2 = UnitComplete(1)
                    Unit3 = " "
                    Unit4 = " "
                End If
                If Unit5 = 1 Then
                    Unit1 = UnitComplete(0)
                    Unit2 = " "
                    Unit3 = " "
                    Unit4 = " "
                End If


                ' Asc gives each character's code in the system's ANSI code page, and CByte stores
                ' it as one byte.
                Dim measurementUnit1 As Byte = CByte(Asc(Unit1))
                Dim measurementUnit2 As Byte = CByte(Asc(Unit2))
                Dim measurementUnit3 As Byte = CByte(Asc(Unit3))
                Dim measurementUnit4 As Byte = CByte(Asc(Unit4))

                'send USB package no1
                SettingsArray1 = New String() {"1", ":", measurementUnit1, ":", termination, ":"}
                ' Commands 1 to 4 each carry one character code, so "kg" goes out as four messages
                ' beginning "1:107:", "2:103:", "3:32:" and "4:32:".
                TransferUnit = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(TransferUnit)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

                SettingsArray1 = New String() {"2", ":", measurementUnit2, ":", termination, ":"}
                TransferUnit = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(TransferUnit)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

                SettingsArray1 = New String() {"3", ":", measurementUnit3, ":", termination, ":"}
                TransferUnit = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(TransferUnit)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

                SettingsArray1 = New String() {"4", ":", measurementUnit4, ":", termination, ":"}
                TransferUnit = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(TransferUnit)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception

            End Try
        End If

        ' A red background on the result labels shows the port is closed and white shows it is
        ' open; the same check ends NUDsetMaxRange_ValueChanged.
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Clamps the maximum range to 5 through 4000, recomputes and sends the calibration
    ''' concentrations, updates the Read Sample buttons, limits hysteresis and setpoint, and sends
    ''' the range as command 6. While the port is closed, only the label colours change.
    ''' </summary>
    Private Sub NUDsetMaxRange_ValueChanged(sender As Object, e As EventArgs) Handles NUDsetMaxRange.ValueChanged

        If SerialPort1.IsOpen = True Then
            ' Writing a clamped Value raises this handler again, and the nested call sends with
            ' the clamped value; the outer call then goes on and sends it once more.
            If NUDsetMaxRange.Value < 5 Then
                NUDsetMaxRange.Value = 5
            End If
            If NUDsetMaxRange.Value > 4000 Then
                NUDsetMaxRange.Value = 4000
            End If

            MaximumRange = NUDsetMaxRange.Value
            Calculate_Transfer_ConcentrationValues()
            Update_ReadButtonLanguage()


            ' The hysteresis may be at most a fifth of the range, so a range of 200 allows 40; the
            ' setpoint may reach the full range.
            NUDhysterese.Maximum = CDec(MaximumRange * 0.2)
            NUDsetpoint.Maximum = MaximumRange

            ' The transmitter takes the range in tenths, so 200 is sent as "6:2000:"; the shared
            ' field is divided back afterwards so other code sees the displayed value.
            MaximumRange = MaximumRange * 10
            Try
                SettingsArray1 = New String() {"6", ":", MaximumRange, ":", termination, ":"}
                Dim transferMessage As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(transferMessage)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception
            End Try

            MaximumRange = MaximumRange / 10

        End If


        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' Derives the four calibration concentrations from MaximumRange and, with the port open, sends
    ''' them, so callers must set MaximumRange first.
    ''' </summary>
    Private Sub Calculate_Transfer_ConcentrationValues()
        ' The four calibration samples are a quarter, a half, three quarters and all of the
        ' maximum range, as whole numbers: maximum range 200 gives 50, 100, 150 and 200.
        Concentration1 = MaximumRange * 1 / 4
        Concentration2 = MaximumRange * 2 / 4
        Concentration3 = MaximumRange * 3 / 4
        Concentration4 = MaximumRange * 4 / 4
        If SerialPort1.IsOpen = True Then
            Try
                ' Commands 24 to 27 carry concentrations 1 to 4, e.g. "24:50:126:".
                SettingsArray1 = New String() {"24", ":", Concentration1, ":", termination, ":"}
                Dim transferMessage As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(transferMessage)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

                SettingsArray1 = New String() {"25", ":", Concentration2, ":", termination, ":"}
                transferMessage = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(transferMessage)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

                SettingsArray1 = New String() {"26", ":", Concentration3, ":", termination, ":"}
                transferMessage = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(transferMessage)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

                SettingsArray1 = New String() {"27", ":", Concentration4, ":", termination, ":"}
                transferMessage = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(transferMessage)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub Update_ReadButtonLanguage()
        ' Each Read Sample button shows the concentration of the sample to prepare, in the chosen
        ' language, e.g. "Read Sample 1: 50 mg/l".
        Dim readSampleText As String = "Read Sample "
        ' LanguagePointerII values 2 to 6 pick German, French, Spanish, Italian and Dutch texts;
        ' any other value keeps English.
        If LanguagePointerII = 2 Then readSampleText = "Lese Probe "
        If LanguagePointerII = 3 Then readSampleText = "Lire échantillon "
        If LanguagePointerII = 4 Then readSampleText = "Leer muestra "
        If LanguagePointerII = 5 Then readSampleText = "Leggere campione "
        If LanguagePointerII = 6 Then readSampleText = "lees monster "
        ' Each button's text uses Concentration1 to Concentration4 and UnitComplete as they are
        ' when this runs.
        CMDreadSample1.Text = readSampleText & "1: " & Concentration1 & " " & UnitComplete
        CMDreadSample2.Text = readSampleText & "2: " & Concentration2 & " " & UnitComplete
        CMDreadSample3.Text = readSampleText & "3: " & Concentration3 & " " & UnitComplete
        CMDreadSample4.Text = readSampleText & "4: " & Concentration4 & " " & UnitComplete
    End Sub

End Class
