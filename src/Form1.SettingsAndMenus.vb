Imports System.IO.Ports

Partial Public Class Form1
#Region "CheckedChange"

    Private Sub CHBXmeasureTransmission_CheckedChanged(sender As Object, e As EventArgs) Handles CHBXmeasureTransmission.CheckedChanged
        If SerialPort1.IsOpen = True Then
            ' This reset comes first so that the unchecked path sends zero with command 23.
            AUselector = zero
            If CHBXmeasureTransmission.Checked = True Then
                ' The ranges are cached before they are overwritten with 100, so that unchecking
                ' can restore them. The cache holds whatever was last stored and is restored on
                ' every uncheck.
                CacheMaximumRange = NUDsetMaxRange.Value
                CacheRange = NUDsetRange.Value
                CHBXmeasureAU.Checked = False
                TableLayoutPanel3.Hide()
                ' This is assigned after the AU box is unchecked. Whatever that box's handler does
                ' to AUselector, command 23 carries two in transmission mode.
                AUselector = two
                CMDreadSample1.Hide()
                NUDsample1.Hide()
                CMDreadSample2.Hide()
                NUDsample2.Hide()
                CMDreadSample3.Hide()
                NUDsample3.Hide()
                CMDreadSample4.Hide()
                NUDsample4.Hide()
                LBLgain.Hide()
                NUDgain.Hide()
                LBLenterUnit.Hide()
                TBXmeasuringUnit.Hide()
                LBLmeasuringResult2AU.Hide()
                LBLmeasuringResult1.Show()
                LBLUnitDisplay.Show()
                LBLsetMaxRange.Hide()
                NUDsetMaxRange.Hide()
                LBLUnitDisplay.Text = "%" : LBLunit3.Text = "%"
                ' Setting NUDsetRange raises NUDsetRange_ValueChanged. That handler clamps to
                ' MaximumRange, not to NUDsetMaxRange, and sends command 28 before this handler
                ' sends command 23.
                NUDsetMaxRange.Value = 100
                NUDsetRange.Value = 100
            End If
            If CHBXmeasureTransmission.Checked = False Then
                AUselector = zero
                TableLayoutPanel3.Show()
                CMDreadSample1.Show()
                NUDsample1.Show()
                CMDreadSample2.Show()
                NUDsample2.Show()
                CMDreadSample3.Show()
                NUDsample3.Show()
                CMDreadSample4.Show()
                NUDsample4.Show()
                LBLgain.Show()
                NUDgain.Show()
                LBLenterUnit.Show()
                TBXmeasuringUnit.Show()
                LBLmeasuringResult2AU.Hide()
                LBLmeasuringResult1.Show()
                LBLUnitDisplay.Show()
                LBLsetMaxRange.Show()
                NUDsetMaxRange.Show()
                ' Restoring NUDsetRange raises its ValueChanged handler again, so command 28 with
                ' the restored range goes out before command 23.
                NUDsetMaxRange.Value = CacheMaximumRange
                NUDsetRange.Value = CacheRange
            End If
            Try
                Dim MessageString As String 'message to send via bluetooth
                ' Every send in this file uses this frame layout: command, ":", data, ":",
                ' termination, ":", joined in that order. The & operator turns numeric data into
                ' its text form before it is written.
                SettingsArray1 = {"23", ":", AUselector, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        ' The label colours follow IsOpen as read at the end of the handler, not whether the write
        ' succeeded.
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub CMDsystemSet_Click(sender As Object, e As EventArgs) Handles CMDsystemSet.Click
        If SerialPort1.IsOpen = True Then
            ' Command 5 always carries 1 as its data.
            Dim SystemSetNumber As Integer = 1
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"5", ":", SystemSetNumber, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then                                           'sets backcolour of different labels back to white
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUD_AOspan_ValueChanged(sender As Object, e As EventArgs) Handles NUD_AOspan.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' Writing Value inside its own ValueChanged raises this handler again. A clamped entry
            ' therefore sends the span twice, both times as 750.
            If NUD_AOspan.Value < 0.75 Then                            'limit of span adj
                NUD_AOspan.Value = 0.75D
            End If
            ' The span is sent in thousandths as a whole number: 0.75 gives 750, 1.2 gives 1200.
            AOspan = (1000 * NUD_AOspan.Value)
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"19", ":", AOspan, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then                                           'sets backcolour of different labels back to white
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>function sends changed value of zero to transmitter</summary>
    Private Sub NUD_AOzero_ValueChanged(sender As Object, e As EventArgs) Handles NUD_AOzero.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The offset keeps the value non-negative on the wire for inputs down to -127: -10
            ' goes out as 117, 0 as 127, 5 as 132.
            AOzero = NUD_AOzero.Value + 127                            'adding 127 to the value to reduce the need of data bytes in frame
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"20", ":", AOzero, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then                                           'sets backcolour of different labels back to white
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>function set pointer for mA-calibration</summary>
    Private Sub CBXsetAO_4mA_CheckedChanged(sender As Object, e As EventArgs) Handles CBXsetAO_4mA.CheckedChanged          'if setAO_4mA is clicket set pointer to 4 to set the correct calibration
        ' The zero-offset input is visible only while the 4 mA box is checked.
        If CBXsetAO_4mA.Checked Then                      'determins which calibration is selected       
            NUD_AOzero.Show()
        Else
            NUD_AOzero.Hide()
        End If
        If CBXsetAO_4mA.Checked = True Then                      'determins which calibration is selected
            ' Unchecking the 20 mA box here raises its handler, which sends command 31 with
            ' pointer zero while the port is open. That send happens before this handler sends 4
            ' below, so the last pointer the device gets is 4.
            CBXsetAO_20mA.Checked = False
            ChBX_AOtest.Checked = False
            NUD_AOtestValue.Hide()
        End If
        If SerialPort1.IsOpen = True Then
            If CBXsetAO_4mA.Checked = True Then
                AOcalPointer = 4
            Else : AOcalPointer = zero
            End If
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"31", ":", AOcalPointer, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>function set pointer for mA-calibration</summary>
    Private Sub CBXsetAO_20mA_CheckedChanged(sender As Object, e As EventArgs) Handles CBXsetAO_20mA.CheckedChanged          'if setAO_20mA is clicket set pointer to 20 to set the correct calibration
        ' The span input is visible only while the 20 mA box is checked.
        If CBXsetAO_20mA.Checked Then                      'determins which calibration is selected
            NUD_AOspan.Show()
        Else
            NUD_AOspan.Hide()
        End If
        If CBXsetAO_20mA.Checked = True Then                      'determins which calibration is selected
            ' This mirrors the 4 mA handler. Unchecking the 4 mA box first sends pointer zero from
            ' its handler, then this handler sends 20, so the last frame carries 20.
            CBXsetAO_4mA.Checked = False
            ChBX_AOtest.Checked = False
            NUD_AOtestValue.Hide()
        End If
        If SerialPort1.IsOpen = True Then
            If CBXsetAO_20mA.Checked = True Then
                AOcalPointer = 20
            Else : AOcalPointer = zero
            End If
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"31", ":", AOcalPointer, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub


    Private Sub RDB_0to20_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_0to20.CheckedChanged
        If SerialPort1.IsOpen = True Then
            ' CheckedChanged also fires for the radio button being unchecked, so switching the
            ' output type runs both handlers and sends command 21 twice. The handler of the
            ' unchecked button resends AOselector as it stands.
            If RDB_0to20.Checked = True Then
                AOselector = 0
            End If
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"21", ":", AOselector, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub RDB_4to20_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_4to20.CheckedChanged
        If SerialPort1.IsOpen = True Then
            ' CheckedChanged also fires for the radio button being unchecked, so switching the
            ' output type runs both handlers and sends command 21 twice. The handler of the
            ' unchecked button resends AOselector as it stands.
            If RDB_4to20.Checked = True Then
                AOselector = 4
            End If
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"21", ":", AOselector, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    Private Sub NUDsetRange_ValueChanged(sender As Object, e As EventArgs) Handles NUDsetRange.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The clamp is against the MaximumRange field. The assignment re-raises this handler,
            ' which then sends the clamped value.
            If NUDsetRange.Value > MaximumRange Then
                NUDsetRange.Value = MaximumRange
            End If
            Range = NUDsetRange.Value
            ' Hysteresis may be at most a fifth of the range, so a range of 50 allows up to 10.
            ' Lowering Maximum below the current value makes NumericUpDown lower that value as
            ' well.
            NUDhysterese.Maximum = Range * 0.2
            NUDsetpoint.Maximum = Range
            LBLRange3.Text = "0 - " & Range
            ' Scaling happens after the limits and the label are set, because those use the
            ' unscaled range. The device gets the range times ten, so 50 goes out as 500.
            Range = Range * 10
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"28", ":", Range, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDdamp_ValueChanged(sender As Object, e As EventArgs) Handles NUDdamp.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The damping goes out as it is, e.g. "7:5:126:".
            Damping = NUDdamp.Value
            LBLDamp3.Text = Damping
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"7", ":", Damping, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDoffset_ValueChanged(sender As Object, e As EventArgs) Handles NUDoffset.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The offset goes out in hundredths shifted by 50: 0.00 as 5000, -2.50 as 4750.
            Dim offsetValue As Integer = (NUDoffset.Value + 50) * 100
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"8", ":", offsetValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDgain_ValueChanged(sender As Object, e As EventArgs) Handles NUDgain.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The gain goes out in thousandths: 1.5 as 1500.
            Dim gainValue As Integer = NUDgain.Value * 1000
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"9", ":", gainValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDsetpoint_ValueChanged(sender As Object, e As EventArgs) Handles NUDsetpoint.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The setpoint goes out in tenths: 50.5 as 505.
            Dim setpointValue As Integer = NUDsetpoint.Value * 10
            LBLSetpt3.Text = NUDsetpoint.Value
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"10", ":", setpointValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDhysterese_ValueChanged(sender As Object, e As EventArgs) Handles NUDhysterese.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The hysterese goes out in hundredths: 2.5 as 250.
            Dim hystereseValue As Integer = NUDhysterese.Value * 100
            LBLHyst3.Text = NUDhysterese.Value
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"11", ":", hystereseValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDsample1_ValueChanged(sender As Object, e As EventArgs) Handles NUDsample1.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' Sample 1 goes out in thousandths of an AU: 0.734 as 734.
            Dim sampleValue As Integer = NUDsample1.Value * 1000
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"12", ":", sampleValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDsample2_ValueChanged(sender As Object, e As EventArgs) Handles NUDsample2.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' Sample 2 in thousandths of an AU, as sample 1.
            Dim sampleValue As Integer = NUDsample2.Value * 1000
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"13", ":", sampleValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDsample3_ValueChanged(sender As Object, e As EventArgs) Handles NUDsample3.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' Sample 3 in thousandths of an AU, as sample 1.
            Dim sampleValue As Integer = NUDsample3.Value * 1000
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"14", ":", sampleValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDsample4_ValueChanged(sender As Object, e As EventArgs) Handles NUDsample4.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' Sample 4 in thousandths of an AU, as sample 1.
            Dim sampleValue As Integer = NUDsample4.Value * 1000
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"15", ":", sampleValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDadjustMeasChSignal_ValueChanged(sender As Object, e As EventArgs) Handles NUDadjustMeasChSignal.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The gain of channel 1 goes out as it is, e.g. "16:128:126:".
            Dim gainChannelValue As Integer = NUDadjustMeasChSignal.Value
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"16", ":", gainChannelValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDadjustRefChSignal_ValueChanged(sender As Object, e As EventArgs) Handles NUDadjustRefChSignal.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The gain of channel 2 goes out as it is.
            Dim gainChannelValue As Integer = NUDadjustRefChSignal.Value
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"17", ":", gainChannelValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub NUDlampVoltage_ValueChanged(sender As Object, e As EventArgs) Handles NUDlampVoltage.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' The lamp / LED output goes out as it is, e.g. "18:2000:126:".
            Dim lampValue As Integer = NUDlampVoltage.Value
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"18", ":", lampValue, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub CMDreadSample1_Click(sender As Object, e As EventArgs) Handles CMDreadSample1.Click
        ' The current raw reading in AU becomes sample 1; NUDsample1 sends it on.
        NUDsample1.Value = ReceivedRawMeasuringValue
    End Sub

    Private Sub CMDreadSample2_Click(sender As Object, e As EventArgs) Handles CMDreadSample2.Click
        ' The current raw reading in AU becomes sample 2; NUDsample2 sends it on.
        NUDsample2.Value = ReceivedRawMeasuringValue
    End Sub

    Private Sub CMDreadSample3_Click(sender As Object, e As EventArgs) Handles CMDreadSample3.Click
        ' The current raw reading in AU becomes sample 3; NUDsample3 sends it on.
        NUDsample3.Value = ReceivedRawMeasuringValue
    End Sub

    Private Sub CMDreadSample4_Click(sender As Object, e As EventArgs) Handles CMDreadSample4.Click
        ' The current raw reading in AU becomes sample 4; NUDsample4 sends it on.
        NUDsample4.Value = ReceivedRawMeasuringValue
    End Sub

#End Region

#Region "Menu"

    ''' <summary>pushbutton function for get current settings from measuring device</summary>
    Private Sub CMDgetTransmitterSettings_Click(sender As Object, e As EventArgs) Handles CMDgetTransmitterSettings.Click          'this function enables variables to be transfered 
        If SerialPort1.IsOpen Then
            ' Command 30 always carries 1 as its data.
            Dim getDataTransmitterNumber As Integer = 1
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"30", ":", getDataTransmitterNumber, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
            ' The setting boxes are shown on the first press with the port open.
            ' MerkerButtonGetSetting stays one after that, so later presses only send the request.
            If MerkerButtonGetSetting = zero Then
                GroupBox3.Show()
                GroupBox4.Show()
            End If
            MerkerButtonGetSetting = one
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then                                           'sets backcolour of different labels back to white
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub


    ''' <summary>send variables values to measuring device and saves it on eeprom</summary>
    Private Sub CMDapplySettings_Click(sender As Object, e As EventArgs) Handles CMDapplySettings.Click
        'puŝbutton function which triggers the variabes to be send to device
        If SerialPort1.IsOpen Then
            ' dataFill is the data for command 33, the last frame of the apply sequence.
            Dim dataFill As Byte = one 'one is an byte which is the sendet to the hardware (terminationbyte datafill and checksum in one byte byte:0x7e)
            Dim MessageString As String 'message to send via bluetooth

            Try

                SettingsArray1 = {"34", ":", RefChannelZeroSignal, ":", termination, ":"} 'sends refernce channel zero signal as data
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True

                SettingsArray1 = {"35", ":", MeasChannelZeroSignal, ":", termination, ":"} 'sends measuring channel zero signal as data
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True

                SettingsArray1 = {"36", ":", RefChDarkCurrent, ":", termination, ":"} 'sends reference channel dark current as data
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True

                SettingsArray1 = {"37", ":", MeasChDarkCurrent, ":", termination, ":"} 'sends measuring channel dark current as data
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True

                ' Command 33 marks the end of the transfer and has to stay after 34 to 37. If any
                ' write throws, the rest of the sequence, including 33, is skipped.
                SettingsArray1 = {"33", ":", dataFill, ":", termination, ":"} 'transfer of variables complete
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
                ' Set only once 33 has gone out. FormClosing reads it and then closes without
                ' asking.
                MarkerDataTransfered = one
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then                                           'sets backcolour of different labels back to white
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub CMDbasicSettings_Click(sender As Object, e As EventArgs) Handles CMDbasicSettings.Click
        GroupBox1.Hide()
        GroupBox2.Hide()
        GroupBox3.Show()
        GroupBox5.Hide()
        LBLcylenix.Hide()
        LBLphotometry.Hide()
        CMDConnect.Show()
        CMDdisconnect.Show()
        CMDaccessMesuringScreen.Show()
        CBXcomport.Show()
        LBLselectComPort.Show()
        LBLaccessCode.Show()
        CMDfactoryAccess.Show()
        TBXfactoryAccessCode.Show()
        CMDreadFromFile.Show()
        CMDgetTransmitterSettings.Show()
        CMDbasicSettings.Enabled = False
        CMDcalMenu.Enabled = True
        CMDhardwareSettings.Enabled = True
        ' Unchecking these boxes raises their handlers, so any box that was checked sends command
        ' 31 with pointer zero while the port is open. Leaving this menu therefore always ends
        ' with pointer zero on the device.
        ChBX_AOtest.Checked = False                'A0 current calibration buttons set to unchecked to disable the button state in other menus
        CBXsetAO_4mA.Checked = False
        CBXsetAO_20mA.Checked = False
    End Sub

    Private Sub CMDfactoryAccess_Click(sender As Object, e As EventArgs) Handles CMDfactoryAccess.Click
        ' The access code from the transmitter's manual shows the expert menus; any other entry
        ' leaves them hidden and clears the box.
        Passwort = TBXfactoryAccessCode.Text
        If Passwort = AccessCode Then
            CMDcalMenu.Show()
            CMDhardwareSettings.Show()
        Else
            TBXfactoryAccessCode.Clear()
        End If
    End Sub

    Private Sub CMDcalMenu_Click(sender As Object, e As EventArgs) Handles CMDcalMenu.Click
        GroupBox1.Hide()
        GroupBox3.Hide()
        GroupBox2.Show()
        CMDConnect.Hide()
        CMDdisconnect.Hide()
        CBXcomport.Hide()
        LBLselectComPort.Hide()
        CMDgetTransmitterSettings.Hide()
        CMDbasicSettings.Enabled = True
        CMDcalMenu.Enabled = False
        CMDhardwareSettings.Enabled = True
        ' As in the basic-settings handler, any calibration box that was checked sends pointer
        ' zero on the way out.
        ChBX_AOtest.Checked = False               'A0 current calibration buttons set to unchecked to disable the button state in other menus
        CBXsetAO_4mA.Checked = False
        CBXsetAO_20mA.Checked = False
    End Sub

    Private Sub CMDhardwareSettings_Click(sender As Object, e As EventArgs) Handles CMDhardwareSettings.Click
        GroupBox2.Hide()
        GroupBox3.Hide()
        GroupBox1.Show()
        CMDConnect.Hide()
        CMDdisconnect.Hide()
        CBXcomport.Hide()
        LBLselectComPort.Hide()
        ' As in the basic-settings handler, any calibration box that was checked sends pointer
        ' zero on the way out.
        CBXsetAO_4mA.Checked = False                'A0 current calibration buttons set to unchecked to disable the button state in other menus
        CBXsetAO_20mA.Checked = False
        ChBX_AOtest.Checked = False
        CMDgetTransmitterSettings.Hide()
        CMDbasicSettings.Enabled = True
        CMDcalMenu.Enabled = True
        CMDhardwareSettings.Enabled = False
        ' Visibility is decided from the check boxes first. The MeasuringMode checks below run
        ' last and override it: mode 3 hides both panels, and mode 2 hides panel 8 even when the
        ' AU box is unchecked.
        If CHBXmeasureAU.Checked Then
            TableLayoutPanel8.Hide()
        Else
            TableLayoutPanel8.Show()
        End If
        If CHBXmeasureTransmission.Checked Then
            TableLayoutPanel3.Hide()
        Else
            TableLayoutPanel3.Show()
        End If
        If MeasuringMode = 3 Then                      'hides lables which are not needed
            TableLayoutPanel3.Hide()
            TableLayoutPanel8.Hide()
        End If
        If MeasuringMode = 2 Then                      'hides lables which are not needed
            TableLayoutPanel8.Hide()
        End If
    End Sub

    Private Sub CMDaccessMesuringScreen_Click(sender As Object, e As EventArgs) Handles CMDaccessMesuringScreen.Click        'shows the measuring screen
        GroupBox2.Hide()
        GroupBox3.Hide()
        GroupBox1.Hide()
        CMDdisconnect.Hide()
        CMDConnect.Hide()
        CBXcomport.Hide()
        LBLselectComPort.Hide()
        CMDgetTransmitterSettings.Hide()
        CMDreadFromFile.Hide()
        CMDcalMenu.Hide()
        CMDhardwareSettings.Hide()
        CMDfactoryAccess.Hide()
        LBLaccessCode.Hide()
        TBXfactoryAccessCode.Hide()
        ' As in the basic-settings handler, any calibration box that was checked sends pointer
        ' zero on the way out.
        CBXsetAO_4mA.Checked = False               'A0 current calibration buttons set to unchecked to disable the button state in other menus
        CBXsetAO_20mA.Checked = False
        ChBX_AOtest.Checked = False
        GroupBox5.Show()
        LBLcylenix.Show()
        LBLphotometry.Text = LBLphotometryText
        LBLphotometry.Show()
        CMDbasicSettings.Enabled = True
        ' The basic-settings button is re-enabled as the way back, and its handler shows this
        ' button again.
        CMDaccessMesuringScreen.Hide()
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' digitalPortLed is the data for command 38 and is the same on both close paths.
        Dim digitalPortLed As Byte = one
        ' Either marker lets the form close without a prompt. Command 38 is sent on every close
        ' that is not cancelled. SerialPort.Write on a closed port throws
        ' InvalidOperationException, which is caught here, so a lost connection does not stop the
        ' form from closing.
        If MarkerDataSafed Or MarkerDataTransfered = one Then

            Try
                Dim MessageString As String
                SettingsArray1 = {"38", ":", digitalPortLed, ":", termination, ":"} 'set digital out
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        Else

            ' Only Yes lets the form close. No sets e.Cancel and leaves the form open with nothing
            ' sent.
            Dim result As MsgBoxResult = MsgBox(ExitText, MsgBoxStyle.YesNo, Me.Text)
            If result = MsgBoxResult.Yes Then
                Try

                    Dim MessageString As String
                    SettingsArray1 = {"38", ":", digitalPortLed, ":", termination, ":"} 'set digital out
                    MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                    SerialPort1.Write(MessageString)
                    SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
                Catch ex As Exception
                End Try

            Else : e.Cancel = True
            End If
        End If

    End Sub
#End Region

#Region "RadioButtonChanged"

    Private Sub RDBSysFail_CheckedChanged(sender As Object, e As EventArgs) Handles RDBSysFail.CheckedChanged
        If RDBSysFail.Checked Then
            TLPcleaningParameter.Hide()
            MarkerSystemFailORcleaning = zero
        End If
        ' This send also runs when the button has just been unchecked, resending
        ' MarkerSystemFailORcleaning unchanged. Switching between failure and cleaning therefore
        ' sends command 39 twice.
        If SerialPort1.IsOpen = True Then
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"39", ":", MarkerSystemFailORcleaning, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then                                           'sets backcolour of different labels back to white
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    Private Sub RDBcleaning_CheckedChanged(sender As Object, e As EventArgs) Handles RDBcleaning.CheckedChanged
        If RDBcleaning.Checked Then
            TLPcleaningParameter.Show()
            MarkerSystemFailORcleaning = one
        End If

        ' This send also runs when the button has just been unchecked, resending
        ' MarkerSystemFailORcleaning unchanged. Switching between failure and cleaning therefore
        ' sends command 39 twice.
        If SerialPort1.IsOpen = True Then
            Try
                Dim MessageString As String 'message to send via bluetooth
                SettingsArray1 = {"39", ":", MarkerSystemFailORcleaning, ":", termination, ":"} 'set command, set data , set termination byte
                MessageString = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five) 'combines the data
                SerialPort1.Write(MessageString)                                                                                          ' sending data to transmitter
                SerialPort1.DtrEnable = True : SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If
        If Not SerialPort1.IsOpen Then                                   'sets backcolour of different labels to red when bluetooth connection is lost
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then                                           'sets backcolour of different labels back to white
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If

    End Sub

#End Region

End Class
