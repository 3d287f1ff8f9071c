Imports System.IO.Ports
Imports System.Threading.Thread
Imports System.Math
Imports System.IO
Imports System.ComponentModel

Partial Public Class Form1
    ''' <summary>
    ''' Collects all settings into one colon-separated line in TBXsettings and writes it to the
    ''' chosen file. TBXsettings serves only as a buffer and is emptied afterwards.
    ''' </summary>
    Private Sub CMDsafeToFile_Click(sender As Object, e As EventArgs) Handles CMDsafeToFile.Click


        ' ALL SETTINGS Save to File for further use
        '##############################################################################################################################
        TBXsettings.Clear()                     ' deletes the TexBox  -TEST TexBox not visible

        ' Load values before safe to file
        ' Radio Button values load before safe to file
        If RDBSingleWavelenght.Checked = True Then
            ' Each option is stored as 1 or 0. On load only a value of 1 checks the control;
            ' anything else unchecks it.
            RDB1 = &H1
        Else
            RDB1 = &H0
        End If
        '*******************************************************************************
        If RDBdualWavelength.Checked = True Then
            RDB2 = &H1
        Else
            RDB2 = &H0
        End If
        '*******************************************************************************
        If RDBscatteredLight.Checked = True Then
            RDB3 = &H1
        Else
            RDB3 = &H0
        End If
        '*******************************************************************************
        If RDB_0to20.Checked = True Then
            RDB4 = &H1
        Else
            RDB4 = &H0
        End If
        '*******************************************************************************
        If RDB_4to20.Checked = True Then
            RDB5 = &H1
        Else
            RDB5 = &H0
        End If
        '*******************************************************************************
        If RDB_AOonError2mA.Checked = True Then
            RDB6 = &H1
        Else
            RDB6 = &H0
        End If
        ' *******************************************************************************
        If RDB_AOonError20mA.Checked = True Then
            RDB8 = &H1
        Else
            RDB8 = &H0
        End If
        '*******************************************************************************
        If RDB_AOonError22mA.Checked = True Then
            RDB7 = &H1
        Else
            RDB7 = &H0
        End If
        '*******************************************************************************

        ' Check Box values load before safe to file
        If CHBXmeasureAU.Checked = True Then
            CHBX1 = &H1
        Else
            CHBX1 = &H0
        End If
        '*******************************************************************************
        If CHBXmeasureTransmission.Checked = True Then
            CHBX2 = &H1
        Else
            CHBX2 = &H0
        End If

        ' Markers and cleaning values before safe to  file
        '*******************************************************************************
        If RDBcleaning.Checked = True Then
            MarkerSystemFailORcleaning = &H1
        Else
            MarkerSystemFailORcleaning = &H0
        End If
        '*******************************************************************************
        If RDBSysFail.Checked = True Then
            ' This block overrides the one above it. The stored marker is 0 only when RDBSysFail
            ' is checked and 1 in every other case, so RDBcleaning's own state has no effect on
            ' the saved value.
            MarkerSystemFailORcleaning = &H0
        Else
            MarkerSystemFailORcleaning = &H1
        End If
        '*******************************************************************************

        ' ********************************************************************************************************
        SettingsArray1 = New String() {NUDsetMaxRange.Value, ":", TBXmeasuringUnit.Text, ":", NUDdamp.Value, ":", NUDoffset.Value, ":", NUDgain.Value, ":", NUDsetpoint.Value, ":", NUDhysterese.Value, ":", NUDadjustMeasChSignal.Value, ":", NUDadjustRefChSignal.Value, ":", NUDlampVoltage.Value, ":", NUD_AOzero.Value, ":", NUD_AOspan.Value,
                                            ":", RefChannelZeroSignal, ":", MeasChannelZeroSignal, ":", RefChDarkCurrent, ":", MeasChDarkCurrent, ":", RDB1, ":", RDB2, ":", RDB3, ":", RDB4, ":", RDB5, ":", RDB6, ":", RDB7, ":", NUDsetRange.Value,
                                            ":", CHBX1, ":", NUDsample1.Value, ":", NUDsample2.Value, ":", NUDsample3.Value, ":", NUDsample4.Value, ":", MaxRangeInAU, ":", CHBX2, ":", MarkerSystemFailORcleaning, ":", NUDcleaningIntervall.Value, ":", NUDcleaningDuration.Value, ":", NUDcleaningDelay.Value, ":", RDB8, ":"}
        ' Numeric values become text with the current culture's decimal separator and are parsed
        ' back the same way on load. A file must be read under the same regional setting it was
        ' written with to keep its numbers.
        TBXsettings.Clear()
        ' The array holds 72 entries: 36 fields, each followed by ":". The file text therefore
        ' ends with a colon, and Split on load returns 37 parts with the last one empty. A field's
        ' load index is its array index divided by two, e.g. RDB8 at entry 70 is read back as
        ' values(35).
        TBXsettings.Text = SettingsArray1(0) & SettingsArray1(1) & SettingsArray1(2) & SettingsArray1(3) & SettingsArray1(4) & SettingsArray1(5) _
                           & SettingsArray1(6) & SettingsArray1(7) & SettingsArray1(8) & SettingsArray1(9) & SettingsArray1(10) & SettingsArray1(11) _
                           & SettingsArray1(12) & SettingsArray1(13) & SettingsArray1(14) & SettingsArray1(15) & SettingsArray1(16) & SettingsArray1(17) _
                           & SettingsArray1(18) & SettingsArray1(19) & SettingsArray1(20) & SettingsArray1(21) & SettingsArray1(22) & SettingsArray1(23) _
                           & SettingsArray1(24) & SettingsArray1(25) & SettingsArray1(26) & SettingsArray1(27) & SettingsArray1(28) & SettingsArray1(29) _
                           & SettingsArray1(30) & SettingsArray1(31) & SettingsArray1(32) & SettingsArray1(33) & SettingsArray1(34) & SettingsArray1(35) _
                           & SettingsArray1(36) & SettingsArray1(37) & SettingsArray1(38) & SettingsArray1(39) & SettingsArray1(40) & SettingsArray1(41) _
                           & SettingsArray1(42) & SettingsArray1(43) & SettingsArray1(44) & SettingsArray1(45) & SettingsArray1(46) & SettingsArray1(47) _
                           & SettingsArray1(48) & SettingsArray1(49) & SettingsArray1(50) & SettingsArray1(51) & SettingsArray1(52) & SettingsArray1(53) _
                           & SettingsArray1(54) & SettingsArray1(55) & SettingsArray1(56) & SettingsArray1(57) & SettingsArray1(58) & SettingsArray1(59) _
                           & SettingsArray1(60) & SettingsArray1(61) & SettingsArray1(62) & SettingsArray1(63) & SettingsArray1(64) & SettingsArray1(65) _
                           & SettingsArray1(66) & SettingsArray1(67) & SettingsArray1(68) & SettingsArray1(69) & SettingsArray1(70) & SettingsArray1(71)

        ' *************************************************************************************************************

        ' ALL SETTINGS Save to file
        '##############################################################################################################################
        Try
            Dim path As String                                              ' create String for filename
            SaveFileDialog1.InitialDirectory = "C:\Cylenix_TURBIsmart\"  ' sets the Inicial directory
            SaveFileDialog1.Filter = "ConfigFiles |*.txt"                           ' show purticular filetype *.txt
            SaveFileDialog1.FilterIndex = 1                                 ' index to 1
            SaveFileDialog1.FileName = ""                                   ' filename to ""
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then          ' opens the windows save file selection to get the Filename
                path = SaveFileDialog1.FileName                             ' the path store the typed filename

                ' False overwrites rather than appends, so each file holds exactly one settings
                ' record.
                My.Computer.FileSystem.WriteAllText(path, TBXsettings.Text, False) ' writes textBox which constain all the values to File

                MarkerDataSafed = 1 ' Marklers data Safed without any change
            End If
        Catch ex As Exception
            MsgBox("Cannot write file to disk. Original error: " & ex.Message)  ' shows error massage
        End Try
        TBXsettings.Clear()                 ' deletes the content of the TexBox

    End Sub

    ''' <summary>
    ''' Reads a settings file into the controls and variables, then sends the max range in AU to the
    ''' device. Nothing is loaded or sent unless the dialog returns OK.
    ''' </summary>
    Private Sub CMDreadFromFile_Click(sender As Object, e As EventArgs) Handles CMDreadFromFile.Click

        TBXsettings.Clear()                             ' deletes the TexBox

        '##############################################################################################################################
        OpenFileDialog1.InitialDirectory = "C:\Cylenix_TURBIsmart\"                      ' setrs the initial Drectury
        OpenFileDialog1.Filter = "ConfigFiles |*.txt"                                        ' shows filterd *.txt files
        OpenFileDialog1.FilterIndex = 1                                                      ' filter 1
        OpenFileDialog1.FileName = ""                                                        ' fiename to ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then                               ' opens openFile Dialog box

            Try
                ' The probe stream is closed before ReadAllText opens the file again by name.
                Dim settingsStream As Stream = OpenFileDialog1.OpenFile()
                If (settingsStream IsNot Nothing) Then
                    settingsStream.Close()

                    TBXsettings.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)  ' shows the content of the File

                End If

                Dim openedStream As Stream = OpenFileDialog1.OpenFile()
                If (openedStream IsNot Nothing) Then
                    openedStream.Close()       ' closes the FileStream
                End If

                Dim values As String()                      ' creates a String variable
                ' Split has no quoting, so a colon inside the measuring-unit text would become an
                ' extra field and shift every later index by one.
                values = Split(TBXsettings.Text, ":")         ' splits the content of the File(TBXsetting.text) to multible variables located between the ":" char
                ' The file must hold at least 36 fields in exactly the save order. A shorter file
                ' makes the first missing index throw, and the Catch below shows the error. Any
                ' change to the field order on one side must be mirrored on the other.
                NUDsetMaxRange.Value = values(0)                        ' sets the values to its places
                TBXmeasuringUnit.Text = values(1)
                NUDdamp.Value = values(2)
                NUDoffset.Value = values(3)
                NUDgain.Value = values(4)
                NUDsetpoint.Value = values(5)
                NUDhysterese.Value = values(6)
                NUDadjustMeasChSignal.Value = values(7)
                NUDadjustRefChSignal.Value = values(8)
                NUDlampVoltage.Value = values(9)
                NUD_AOzero.Value = values(10)
                NUD_AOspan.Value = values(11)
                ' The four calibration values are kept in variables and shown on labels only;
                ' there is no input control for them.
                RefChannelZeroSignal = values(12)
                MeasChannelZeroSignal = values(13)
                RefChDarkCurrent = values(14)
                MeasChDarkCurrent = values(15)
                RDB1 = values(16)
                RDB2 = values(17)
                RDB3 = values(18)
                RDB4 = values(19)
                RDB5 = values(20)
                RDB6 = values(21)
                RDB7 = values(22)
                NUDsetRange.Value = values(23)
                CHBX1 = values(24)
                NUDsample1.Value = values(25)
                NUDsample2.Value = values(26)
                NUDsample3.Value = values(27)
                NUDsample4.Value = values(28)
                MaxRangeInAU = values(29)
                CHBX2 = values(30)
                MarkerSystemFailORcleaning = values(31)
                NUDcleaningIntervall.Value = values(32)
                NUDcleaningDuration.Value = values(33)
                NUDcleaningDelay.Value = values(34)
                ' RDB8 (20 mA) is the last field, not beside RDB6 and RDB7, and save writes it
                ' last as well.
                RDB8 = values(35)
                ' read only vaues. These are labels, not NudBox
                LBLrefSignalRefsCh.Text = "Ref. Signal Reference Ch.: " & RefChannelZeroSignal
                LBLrefSignalMeasCh.Text = "Ref. Signal Measuring Ch.: " & MeasChannelZeroSignal
                LBLdarkCurrentCh2.Text = "Dark Current Ref. Ch.: " & RefChDarkCurrent
                LBLdarkCurrentCh1.Text = "Dark Current Meas. Ch.: " & MeasChDarkCurrent

                '*******************************************************************************
                If RDB1 = &H1 Then
                    RDBSingleWavelenght.Checked = True
                Else
                    RDBSingleWavelenght.Checked = False
                End If
                ' *******************************************************************************
                If RDB2 = &H1 Then
                    RDBdualWavelength.Checked = True
                Else
                    RDBdualWavelength.Checked = False
                End If
                ' *******************************************************************************
                If RDB3 = &H1 Then
                    RDBscatteredLight.Checked = True
                Else
                    RDBscatteredLight.Checked = False
                End If
                ' *******************************************************************************
                If RDB4 = &H1 Then
                    RDB_0to20.Checked = True
                Else
                    RDB_0to20.Checked = False
                End If
                ' *******************************************************************************
                If RDB5 = &H1 Then
                    RDB_4to20.Checked = True
                Else
                    RDB_4to20.Checked = False
                End If
                ' *******************************************************************************
                If RDB6 = &H1 Then
                    RDB_AOonError2mA.Checked = True
                Else
                    RDB_AOonError2mA.Checked = False
                End If
                ' *******************************************************************************
                If RDB8 = &H1 Then
                    RDB_AOonError20mA.Checked = True
                Else
                    RDB_AOonError20mA.Checked = False
                End If
                ' *******************************************************************************
                If RDB7 = &H1 Then
                    RDB_AOonError22mA.Checked = True
                Else
                    RDB_AOonError22mA.Checked = False
                End If
                ' *******************************************************************************

                ' Read Checkboxes from File and set it back by start up reading the file at program start
                If CHBX1 = &H1 Then
                    CHBXmeasureAU.Checked = True
                Else
                    CHBXmeasureAU.Checked = False
                End If
                ' *******************************************************************************
                If CHBX2 = &H1 Then
                    CHBXmeasureTransmission.Checked = True
                Else
                    CHBXmeasureTransmission.Checked = False
                End If
                ' System Fail/Cleaning
                ' ********************************************************************************
                If MarkerSystemFailORcleaning = 0 Then
                    RDBSysFail.Checked = True
                    TLPcleaningParameter.Hide()
                Else
                    RDBcleaning.Checked = False
                    TLPcleaningParameter.Show()
                End If
                ' ********************************************************************************
                If MarkerSystemFailORcleaning = 1 Then
                    RDBcleaning.Checked = True
                    TLPcleaningParameter.Show()
                Else
                    RDBcleaning.Checked = False
                    TLPcleaningParameter.Hide()
                End If

            Catch Exi As Exception
                MsgBox("Cannot read file from disk. Original error: " & Exi.Message)     ' shows error massage
            End Try

            Try

                ' Writing serial port values max range and Unit (max. 18 bytes)
                ' new unit is loaded via serial port
                ' The AU value depands on the measuring unit selected in the Config file
                SettingsArray1 = New String() {32, ":", MaxRangeInAU, ":", termination, ":"}     ' writes the visible component to the UPU4
                ' Built as "32:<MaxRangeInAU>:126:", e.g. "32:2.5:126:". The decimal separator
                ' follows the current culture.
                Dim tempString1 As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                ' Write throws if the port is closed, and the empty Catch then also skips the
                ' label update below. LBLmaxRangeAU only changes after a frame was sent.
                SerialPort1.Write(tempString1)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

                ' display the max. range if loaded from file
                LBLmaxRangeAU.Text = MaxRangeInAU


            Catch ex2 As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Selects single-wavelength mode (1) and shows the AU, transmission and max-range-in-AU
    ''' controls. While the port is closed nothing is sent and no control changes; only the label
    ''' colours are updated.
    ''' </summary>
    Private Sub RDBSingleWavelenght_CheckedChanged(sender As Object, e As EventArgs) Handles RDBSingleWavelenght.CheckedChanged
        ' If the Button is Cliced a String is written to serial port and send to UPU4
        '***********************************************************************************     
        If SerialPort1.IsOpen = True Then                                    ' if serial port is open

            If RDBSingleWavelenght.Checked = True Then                  ' if button is checded
                MeasuringMode = 1                                   ' =1 single wavelength
                CMDsystemSet.Show()
                TableLayoutPanel3.Show()
                CHBXmeasureAU.Show()
                TableLayoutPanel8.Show()                                        ' Show condition of transmission y/n
                CHBXmeasureTransmission.Show()
                LBLmaxRangeAU.Show()
                LBLmaxRangeInAU.Show()
            End If

            ' This handler also runs when the button is unchecked. MeasuringMode is then left
            ' unchanged, and its current value is sent again.
            Try
                ' Frames are plain text of the form code:value:126:, with numbers written as
                ' decimal digits. Code 29 carries the measuring mode, e.g. dual wavelength gives
                ' "29:2:126:".
                SettingsArray1 = New String() {29, ":", MeasuringMode, ":", termination, ":"}                      ' prepaire the Byte to Serial Port to be sent
                Dim Writetempstring As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(Writetempstring)                                    ' writes the Byte to Serial port
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception 'ErrorMessage
            End Try
        End If
        '***********************************************************************************

        ' Result labels are red if serial port closed (not in use)
        '***********************************************************************************
        If SerialPort1.IsOpen = False Then
            ' Colours are set after the send attempt: red while the port is closed, white while it
            ' is open.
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
    ''' Selects dual-wavelength mode (2). Transmission is unchecked and its panel hidden, because it
    ''' is not offered in this mode.
    ''' </summary>
    Private Sub RDBdualWavelength_CheckedChanged(sender As Object, e As EventArgs) Handles RDBdualWavelength.CheckedChanged
        ' If the Button is Cliced a String is written to serial port and send to UPU4
        '***********************************************************************************     
        If SerialPort1.IsOpen = True Then                                    ' if serial port is open

            If RDBdualWavelength.Checked = True Then                  ' if button is checded
                MeasuringMode = 2                                   ' =2 dual wavelength
                CHBXmeasureAU.Show()    ' show AU ckeckBox
                CMDsystemSet.Show()
                TableLayoutPanel3.Show()
                TableLayoutPanel8.Hide()
                LBLmaxRangeAU.Show()
                LBLmaxRangeInAU.Show()
                ' Unchecking raises CHBXmeasureTransmission's CheckedChanged if it was checked.
                CHBXmeasureTransmission.Checked = False

            End If

            Try
                SettingsArray1 = New String() {29, ":", MeasuringMode, ":", termination, ":"}                      ' prepaire the Byte to Serial Port to be sent
                Dim Writetempstring As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(Writetempstring)                                    ' writes the Byte to Serial port
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception 'ErrorMessage
            End Try
        End If
        '***********************************************************************************

        ' Result labels are red if serial port closed (not in use)
        '***********************************************************************************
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
    ''' Selects scattered-light mode (3). AU is forced off, and the AU result and max-range-in-AU
    ''' labels are hidden.
    ''' </summary>
    Private Sub RDBscatteredLight_CheckedChanged(sender As Object, e As EventArgs) Handles RDBscatteredLight.CheckedChanged
        ' If the Button is Cliced a String is written to serial port and send to UPU4
        '***********************************************************************************     
        If SerialPort1.IsOpen = True Then                                    ' if serial port is open

            If RDBscatteredLight.Checked = True Then                  ' if button is checded
                MeasuringMode = 3                                   ' =3 scattered light
                ' If AU was checked, this raises CHBXmeasureAU_CheckedChanged. That handler
                ' restores the cached range values, shows TableLayoutPanel8 and sends "23:0:126:"
                ' before this handler sends "29:3:126:".
                CHBXmeasureAU.Checked = False
                ' These hides run after AU has been unchecked, so they win over the Show calls
                ' made by the AU handler.
                CMDsystemSet.Hide()
                TableLayoutPanel3.Hide()
                TableLayoutPanel8.Hide()
                CHBXmeasureTransmission.Checked = False
                CHBXmeasureAU.Checked = False
                LBLmeasuringResult2AU.Hide()
                LBLmeasuringResult1.Show()
                LBLUnitDisplay.Show()
                LBLmaxRangeAU.Hide()
                LBLmaxRangeInAU.Hide()
            End If

            Try
                SettingsArray1 = New String() {29, ":", MeasuringMode, ":", termination, ":"}                      ' prepaire the Byte to Serial Port to be sent
                Dim Writetempstring As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(Writetempstring)                                    ' writes the Byte to Serial port
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception 'ErrorMessage
            End Try
        End If
        '***********************************************************************************

        ' Result labels are red if serial port closed (not in use)
        '***********************************************************************************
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
    ''' Sends the analog-output error current of 2 mA with code 22. Nothing is sent while the port
    ''' is closed.
    ''' </summary>
    Private Sub RDB_AOonError2mA_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_AOonError2mA.CheckedChanged
        ' If the Button is Cliced a String is written to serial port and send to UPU4
        '***********************************************************************************     
        If SerialPort1.IsOpen = True Then                                    ' if serial port is open
            If RDB_AOonError2mA.Checked = True Then                  ' if button is checded
                ' &H2, &H14 and &H16 are 2, 20 and 22, so the value sent equals the error current
                ' in mA, e.g. "22:20:126:" for 20 mA.
                AOonError = &H2
            End If

            ' Also reached when this button is unchecked. AOonError keeps its last value, and that
            ' value is sent again.
            Try
                SettingsArray1 = New String() {22, ":", AOonError, ":", termination, ":"}                      ' prepaire the Byte to Serial Port to be sent
                Dim Writetempstring As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(Writetempstring)                                    ' writes the Byte to Serial port
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception 'ErrorMessage
            End Try
        End If
        '***********************************************************************************

        ' Result labels are red if serial port closed (not in use)
        '***********************************************************************************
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
    ''' Same frame as the 2 mA handler, carrying 20.
    ''' </summary>
    Private Sub RDB_AOonError20mA_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_AOonError20mA.CheckedChanged
        ' If the Button is Cliced a String is written to serial port and send to UPU4
        '***********************************************************************************     
        If SerialPort1.IsOpen = True Then                                    ' if serial port is open
            If RDB_AOonError20mA.Checked = True Then                  ' if button is checded
                AOonError = &H14
            End If

            Try
                SettingsArray1 = New String() {22, ":", AOonError, ":", termination, ":"}                      ' prepaire the Byte to Serial Port to be sent
                Dim Writetempstring As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(Writetempstring)                                    ' writes the Byte to Serial port
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception 'ErrorMessage
            End Try
        End If
        '***********************************************************************************

        ' Result labels are red if serial port closed (not in use)
        '***********************************************************************************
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
    ''' Same frame as the 2 mA handler, carrying 22.
    ''' </summary>
    Private Sub RDB_AOonError22mA_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_AOonError22mA.CheckedChanged
        ' If the Button is Cliced a String is written to serial port and send to UPU4
        '***********************************************************************************     
        If SerialPort1.IsOpen = True Then                                    ' if serial port is open
            If RDB_AOonError22mA.Checked = True Then                  ' if button is checded
                AOonError = &H16
            End If

            Try
                SettingsArray1 = New String() {22, ":", AOonError, ":", termination, ":"}                      ' prepaire the Byte to Serial Port to be sent
                Dim Writetempstring As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(Writetempstring)                                    ' writes the Byte to Serial port
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception 'ErrorMessage
            End Try
        End If
        '***********************************************************************************

        ' Result labels are red if serial port closed (not in use)
        '***********************************************************************************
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
    ''' Switches both the display and the device between AU and the plain unit. A code 23 frame is
    ''' sent on check and on uncheck alike.
    ''' </summary>
    Private Sub CHBXmeasureAU_CheckedChanged(sender As Object, e As EventArgs) Handles CHBXmeasureAU.CheckedChanged
        ' If the Button is Cliced a String is written to serial port and send to UPU4
        '***********************************************************************************     
        If SerialPort1.IsOpen = True Then                                    ' if serial port is open
            ' maximum range set to min. 0.1AU
            ' in case of the max. range was less 0.1AU 0.1AU will be written to UPU4
            If MaximumRange < 0.1 Then
                ' Values below 0.1 are raised to 0.1, e.g. 0.05 becomes 0.1.
                MaximumRange = 0.1
            End If
            ' Reset before the branches, so the frame below carries 1 only when AU is checked:
            ' "23:1:126:" selects AU, and "23:0:126:" deselects it.
            AUselector = &H0                             ' &0 = not selected
            If CHBXmeasureAU.Checked = True Then

                ' The current max range and range are cached below before being overwritten with
                ' MaxRangeInAU, so that unchecking AU can restore them. Keep the caching ahead of
                ' the overwrite.
                CHBXmeasureTransmission.Checked = False   'Deascticate transmiisionselct if AU selected
                ' Save the actual max range value 
                CacheMaximumRange = NUDsetMaxRange.Value
                ' Save the actual range value
                CacheRange = NUDsetRange.Value
                TableLayoutPanel8.Hide()
                AUselector = &H1             ' &1 = selected
                LBLsetMaxRange.Hide()
                NUDsetMaxRange.Hide()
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
                LBLmeasuringResult1.Hide()
                LBLmeasuringResult2AU.Show()
                LBLUnitDisplay.Show()                       ' write the Unit Text (AU)
                LBLUnitDisplay.Text = "AU"
                LBLunit3.Text = "AU"
                ' Select the standard 
                ' Transmission/scattered light to AU
                NUDsetMaxRange.Value = MaxRangeInAU
                ' MaxRangeInAU must lie within both controls' Minimum and Maximum. An out-of-range
                ' Value assignment throws, and these lines are not inside the Try below.
                NUDsetRange.Value = MaxRangeInAU
            End If

            ' Display GUI values in terms of AU
            ' or % TRANS or NTU if checkbox "CHBXmeasureAU" is deselected
            If CHBXmeasureAU.Checked = False Then
                AUselector = &H0             ' &0 = not selected

                TableLayoutPanel8.Show()
                LBLsetMaxRange.Show()
                NUDsetMaxRange.Show()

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
                ' Select the standard 
                ' Transmission/scattered light to AU
                NUDsetMaxRange.Value = CacheMaximumRange
                ' Restores the values cached when AU was last checked. If AU was never checked in
                ' this run, the caches still hold their initial values.
                NUDsetRange.Value = CacheRange

            End If
            ' Runs after the uncheck branch, so in dual-wavelength mode it hides TableLayoutPanel8
            ' again after the branch above showed it.
            If CHBXmeasureAU.Checked = False And RDBdualWavelength.Checked = True Then      ' Seletc unit in terms of AU
                CHBXmeasureTransmission.Hide()                                              '' Transmission & scattered light not availabe
                TableLayoutPanel8.Hide()
            End If

            Try
                SettingsArray1 = New String() {23, ":", AUselector, ":", termination, ":"}                      ' prepaire the Byte to Serial Port to be sent
                Dim Writetempstring As String = SettingsArray1(zero) & SettingsArray1(one) & SettingsArray1(two) & SettingsArray1(three) & SettingsArray1(four) & SettingsArray1(five)
                SerialPort1.Write(Writetempstring)                                    ' writes the Byte to Serial port
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception 'ErrorMessage
            End Try
        End If
        '***********************************************************************************

        ' Result labels are red if serial port closed (not in use)
        '***********************************************************************************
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

End Class
