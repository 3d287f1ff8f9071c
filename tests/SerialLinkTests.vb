''' <summary>
''' Plays the transmitter's side of the serial link against the real main window. Each test opens a
''' TransmitterLink, which connects Form1 to a pty pair, then clicks buttons or sets controls and
''' checks the commands Form1 writes, each written as number, value and 126 with colons between
''' them. Frames written back through SendFrame are read by Form1 while WaitFor runs the message
''' loop, and the assertions then check the controls they filled. WaitForCommands clears everything
''' received once the expected text shows up, so a later wait only sees later output. TakeCommands
''' drops earlier output before the step under test.
''' </summary>
Public Class SerialLinkTests

    <Fact>
    Public Sub ConnectThenDisconnectSends38AndGivesTheButtonsBack()
        Using link As New TransmitterLink()
            Dim form = link.Form
            ' The constructor has already connected, so Connect and the port choice are locked and
            ' only Disconnect is offered.
            Assert.False(form.CMDConnect.Enabled)
            Assert.True(form.CMDdisconnect.Enabled)
            Assert.False(form.CBXcomport.Enabled)
            form.CMDdisconnect.PerformClick()
            ' WaitForCommands returns everything received, so Equal also proves that disconnecting
            ' wrote nothing but command 38.
            Assert.Equal("38:1:126:", link.WaitForCommands("38:1:126:"))
            Assert.False(form.SerialPort1.IsOpen)
            Assert.True(form.CMDConnect.Enabled)
            Assert.False(form.CMDdisconnect.Enabled)
            Assert.True(form.CBXcomport.Enabled)
            Assert.False(form.CMDgetTransmitterSettings.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub GetSettingsSends30AndTheSettingsFrameFillsTheControls()
        Using link As New TransmitterLink()
            Dim form = link.Form
            form.CMDgetTransmitterSettings.PerformClick()
            Assert.Equal("30:1:126:", link.WaitForCommands("30:1:126:"))
            ' The cleaning delay is the last value in the frame, with its low byte at index 60, so
            ' the test waits until it shows 30 before checking the rest.
            link.SendFrame(TransmitterLink.SettingsFrame(), Function() form.NUDcleaningDelay.Value = 30)
            ' Values arrive scaled: range 800 in tenths gives 80, offset 5125 gives (5125 - 5000)
            ' / 100 = 1.25, gain 1200 in thousandths gives 1.2, and setpoint 400 in tenths gives
            ' 40.
            Assert.Equal(80D, form.NUDsetRange.Value)
            Assert.Equal("g/l ", form.TBXmeasuringUnit.Text)
            Assert.Equal({7D, 1.25D, 1.2D, 40D, 2.5D, 160D}, {form.NUDdamp.Value, form.NUDoffset.Value, form.NUDgain.Value, form.NUDsetpoint.Value, form.NUDhysterese.Value, form.NUDsetMaxRange.Value})
            Assert.Equal({0.2D, 0.4D, 0.6D, 0.8D}, {form.NUDsample1.Value, form.NUDsample2.Value, form.NUDsample3.Value, form.NUDsample4.Value})
            Assert.True(form.RDBdualWavelength.Checked)
            ' AO zero travels as the single byte 120 and shows as 120 - 127 = -7, and AO span 1100
            ' in thousandths gives 1.1.
            Assert.Equal({100D, 110D, 1500D, -7D, 1.1D}, {form.NUDadjustMeasChSignal.Value, form.NUDadjustRefChSignal.Value, form.NUDlampVoltage.Value, form.NUD_AOzero.Value, form.NUD_AOspan.Value})
            Assert.True(form.RDB_0to20.Checked)
            Assert.True(form.RDB_AOonError2mA.Checked)
            Assert.Equal("Dark Current Meas. Ch.: 13", form.LBLdarkCurrentCh1.Text)
            Assert.Equal(CStr(2.5D), form.LBLmaxRangeAU.Text)
            Assert.True(form.RDBcleaning.Checked)
            Assert.Equal({120D, 20D}, {form.NUDcleaningIntervall.Value, form.NUDcleaningDuration.Value})
            Assert.True(form.GroupBox3.Visible)

            ' A frame that comes in two pieces, read apart, is read whole.
            Dim frame = TransmitterLink.SettingsFrame()
            ' Index 60 is the low byte of the cleaning delay, so 31 tells this frame apart from
            ' the first one.
            frame(60) = 31
            Dim pause = Stopwatch.StartNew()
            ' Only the first 30 of the 62 bytes go out, and the message loop runs for over 300 ms,
            ' so Form1's timer meets the partial frame before the rest arrives.
            link.SendFrame(frame.Take(30).ToArray(), Function() pause.ElapsedMilliseconds > 300)
            link.SendFrame(frame.Skip(30).ToArray(), Function() form.NUDcleaningDelay.Value = 31)
            ' The measuring label stays empty, so neither piece was shown as a measurement
            ' reading.
            Assert.Equal("", form.LBLmeasuringResult1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MeasurementFrameShowsReadingsAlarmAndSystemFail()
        Using link As New TransmitterLink()
            Dim form = link.Form
            form.TBXmeasuringUnit.Text = "mg/l"
            form.NUDsetpoint.Value = 40
            form.NUDhysterese.Value = 2.5D
            ' Value 4500 is in hundredths, so the reading shows 45, which is above setpoint 40
            ' plus hysterese 2.5 = 42.5 and switches the alarm on.
            link.SendFrame(TransmitterLink.MeasurementFrame(4500, 734, 2000, 2100, 1200), Function() form.LBLmeasuringResult1.Text = "45")
            Assert.Equal("mg/l", form.LBLUnitDisplay.Text)
            ' The raw reading 734 is in thousandths of an AU, giving 0.734.
            Assert.Equal(CStr(0.734D) & " AU", form.LBLrawReadingDisplay.Text)
            Assert.Equal("Signal Ch1: 2000", form.LBLsignalCh1.Text)
            Assert.Equal("Signal CH2: 2100", form.LBLsignalCh2.Text)
            ' Lamp output 1200 is in hundredths, giving 12.
            Assert.Equal("Lamp output: 12", form.LBLlampVoltage1.Text)
            Assert.Equal("Setpoint Relay:  Alarm on!", form.LBLalarmStatus.Text)
            Assert.Equal("System Health OK!", form.LBLsystemFail.Text)
            ' Inside setpoint ± hysterese the alarm stays as it was; below it goes off.
            link.SendFrame(TransmitterLink.MeasurementFrame(3900, 734, 2000, 2100, 1200), Function() form.LBLmeasuringResult1.Text = "39")
            Assert.Equal("Setpoint Relay:  Alarm on!", form.LBLalarmStatus.Text)
            ' 37 is below 37.5, so the alarm goes off, and channel 2 at only 3 makes the
            ' system-fail label report low transmission.
            link.SendFrame(TransmitterLink.MeasurementFrame(3700, 734, 2000, 3, 1200), Function() form.LBLmeasuringResult1.Text = "37")
            Assert.Equal("Setpoint Relay:  Alarm off!", form.LBLalarmStatus.Text)
            Assert.Equal("System Fail, Transmission Low!", form.LBLsystemFail.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ApplySettingsSendsTheZeroSignalsThen33()
        Using link As New TransmitterLink()
            Dim form = link.Form
            form.CMDgetTransmitterSettings.PerformClick()
            link.SendFrame(TransmitterLink.SettingsFrame(), Function() form.NUDcleaningDelay.Value = 30)
            ' Drops the 30 request, so only the output of the apply step is compared.
            link.TakeCommands()
            form.CMDapplySettings.PerformClick()
            ' The zero signals 3900 and 3910 and the dark currents 11 and 13 from the settings
            ' frame each go out with their own command, and 33 comes last; Equal checks this exact
            ' order.
            Assert.Equal("34:3900:126:35:3910:126:36:11:126:37:13:126:33:1:126:", link.WaitForCommands("33:1:126:"))
        End Using
    End Sub

    <Fact>
    Public Sub ReadZeroSampleSends5AndTheCalibrationFrameFillsTheSignals()
        Using link As New TransmitterLink()
            Dim form = link.Form
            ' Reading the zero sample needs the calibration menu, which only the expert menus
            ' offer.
            link.OpenExpertMenus()
            form.CMDcalMenu.PerformClick()
            form.CMDsystemSet.PerformClick()
            Assert.Equal("5:1:126:", link.WaitForCommands("5:1:126:"))
            ' The calibration frame puts the high-order byte first.
            Dim frame As Byte() = {35, 14, 216, 15, 10, 0, 10, 0, 12, 9, 146}
            ' After the first byte 35, the bytes 14 and 216 give 14 × 256 + 216 = 3800 and 15 and
            ' 10 give 3850, then come 10 and 12, and 9 and 146 give 2450, shown as 2.45 AU; the
            ' test waits on that last value.
            link.SendFrame(frame, Function() form.LBLmaxRangeAU.Text = CStr(2.45D))
            Assert.Equal("Ref. Signal Reference Ch.: 3800", form.LBLrefSignalRefsCh.Text)
            Assert.Equal("Ref. Signal Measuring Ch.: 3850", form.LBLrefSignalMeasCh.Text)
            Assert.Equal("Dark Current Ref. Ch.: 10", form.LBLdarkCurrentCh2.Text)
            Assert.Equal("Dark Current Meas. Ch.: 12", form.LBLdarkCurrentCh1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MeasuringScreenShowsTheReceivedSettings()
        Using link As New TransmitterLink()
            Dim form = link.Form
            form.CMDgetTransmitterSettings.PerformClick()
            link.SendFrame(TransmitterLink.SettingsFrame(), Function() form.NUDcleaningDelay.Value = 30)
            ' The measuring screen replaces GroupBox3 with GroupBox5 and shows the received range
            ' as 0 to 80.
            form.CMDaccessMesuringScreen.PerformClick()
            Assert.True(form.GroupBox5.Visible)
            Assert.False(form.GroupBox3.Visible)
            Assert.Equal({"0 - 80", "7", "40", CStr(2.5D)}, {form.LBLRange3.Text, form.LBLDamp3.Text, form.LBLSetpt3.Text, form.LBLHyst3.Text})
        End Using
    End Sub

    <Fact>
    Public Sub HardwareSettingsSendTheirCommands()
        Using link As New TransmitterLink()
            Dim form = link.Form
            link.OpenExpertMenus()
            form.CMDhardwareSettings.PerformClick()
            ' Drops what opening the menu wrote, so each wait below only sees output from the
            ' control it changes.
            link.TakeCommands()
            form.CHBXmeasureAU.Checked = True
            ' These four checks use Contains, not Equal, so other commands written by the same
            ' change do not fail the test.
            Assert.Contains("23:1:126:", link.WaitForCommands("23:1:126:"))
            form.RDBscatteredLight.Checked = True
            Assert.Contains("29:3:126:", link.WaitForCommands("29:3:126:"))
            form.RDB_4to20.Checked = True
            Assert.Contains("21:4:126:", link.WaitForCommands("21:4:126:"))
            form.RDB_AOonError20mA.Checked = True
            Assert.Contains("22:20:126:", link.WaitForCommands("22:20:126:"))
            form.CBXsetAO_4mA.Checked = True
            form.NUD_AOzero.Value = 5
            ' Checking the 4 mA box sends 31 with 4 first, then AO zero 5 goes out offset by 127
            ' as 132.
            Assert.Equal("31:4:126:20:132:126:", link.WaitForCommands("20:132:126:"))
            form.CBXsetAO_20mA.Checked = True
            form.NUD_AOspan.Value = 1.2D
            ' Here 31 with 0 comes before 31 with 20, then span 1.2 goes out in thousandths as
            ' 1200.
            Assert.Equal("31:0:126:31:20:126:19:1200:126:", link.WaitForCommands("19:1200:126:"))
        End Using
    End Sub

    <Fact>
    Public Sub HardwareTestSendsItsCommands()
        Using link As New TransmitterLink()
            Dim form = link.Form
            link.OpenExpertMenus()
            form.CMDhardwareSettings.PerformClick()
            form.CMDhardwareTest.PerformClick()
            link.TakeCommands()
            form.RDBcleaning.Checked = True
            Assert.Contains("39:1:126:", link.WaitForCommands("39:1:126:"))
            form.NUDcleaningIntervall.Value = 15
            form.NUDcleaningDuration.Value = 25
            form.NUDcleaningDelay.Value = 5
            ' Cleaning interval, duration and delay go out unscaled, one command each, in the
            ' order they were set.
            Assert.Equal("40:15:126:41:25:126:42:5:126:", link.WaitForCommands("42:5:126:"))
            form.ChBX_AOtest.Checked = True
            form.NUD_AOtestValue.Value = 2048
            ' Turning on the AO test sends 31 with 8 before the test value 2048.
            Assert.Equal("31:8:126:43:2048:126:", link.WaitForCommands("43:2048:126:"))
            form.CMDeraseEEprom.PerformClick()
            Assert.Equal("44:1:126:", link.WaitForCommands("44:1:126:"))
            form.ChBX_Rel_1_on.Checked = True
            form.ChBX_Rel_2_off.Checked = True
            ' Relay 1 on sends 46's neighbour 45 with 1, and relay 2 off sends 46 with 0.
            Assert.Equal("45:1:126:46:0:126:", link.WaitForCommands("46:0:126:"))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingAfterATransferSends38WithoutAsking()
        Using link As New TransmitterLink()
            Dim form = link.Form
            form.CMDgetTransmitterSettings.PerformClick()
            form.CMDapplySettings.PerformClick()
            ' The wait for 33 makes sure both the get and the apply were written before the window
            ' closes.
            link.WaitForCommands("33:1:126:")
            ' No message or question appears, yet closing still writes 38 before the form is
            ' disposed.
            Assert.Equal(0, TransmitterLink.MessagesShownBy(AddressOf form.Close))
            Assert.Equal("38:1:126:", link.WaitForCommands("38:1:126:"))
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyThatFailsLeavesTheExitQuestion()
        Using link As New TransmitterLink()
            Dim form = link.Form
            ' Killing socat ends the pty pair, so the writes made by apply fail.
            link.DropLink()
            form.CMDapplySettings.PerformClick()
            ' The question is clicked away, so the window stays open.
            Assert.Equal(1, TransmitterLink.MessagesShownBy(AddressOf form.Close))
            Assert.False(form.IsDisposed)
        End Using
    End Sub

End Class
