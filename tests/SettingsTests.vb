''' <summary>
''' Checks how Form1 writes settings changed in its controls. On a connected window each change here
''' produces one command, with the value scaled to the unit it travels in, and a closed port gets
''' nothing. TakeCommands first clears what connecting wrote, so WaitForCommands compares only the
''' output of the changes. The class also checks that wrong access codes keep the expert menus
''' hidden, and that readings and the maximum range feed the calibration samples and the read-button
''' texts.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub BasicSettingsGoOutScaledAndNothingWhileThePortIsClosed()
        Using link As New TransmitterLink()
            Dim form = link.Form
            link.TakeCommands()
            form.NUDdamp.Value = 12
            form.NUDoffset.Value = -2.5D
            form.NUDgain.Value = 1.5D
            form.NUDsetpoint.Value = 50.5D
            form.NUDhysterese.Value = 2.5D
            ' Damping 12 goes out as it is, offset -2.5 as -2.5 × 100 + 5000 = 4750, gain 1.5 in
            ' thousandths as 1500, setpoint 50.5 in tenths as 505, and hysterese 2.5 in hundredths
            ' as 250.
            Assert.Equal("7:12:126:8:4750:126:9:1500:126:10:505:126:11:250:126:", link.WaitForCommands("11:250:126:"))
            Assert.Equal({"12", CStr(50.5D), CStr(2.5D)}, {form.LBLDamp3.Text, form.LBLSetpt3.Text, form.LBLHyst3.Text})
            Assert.Equal(Color.White, form.LBLmeasuringResult1.BackColor)

            ' Once disconnected, further changes must write nothing and the result labels turn
            ' red.
            form.CMDdisconnect.PerformClick()
            link.WaitForCommands("38:1:126:")
            form.NUDdamp.Value = 9
            ' TakeCommands waits 200 ms before reading, so a late write would still show up here.
            Assert.Equal("", link.TakeCommands())
            Assert.Equal({Color.Red, Color.Red, Color.Red}, {form.LBLmeasuringResult1.BackColor, form.LBLmeasuringResult2AU.BackColor, form.LBLUnitDisplay.BackColor})
        End Using
    End Sub

    <Fact>
    Public Sub OnlyTheAccessCodeShowsTheExpertMenus()
        Using link As New TransmitterLink()
            Dim form = link.Form
            form.CMDgetTransmitterSettings.PerformClick()
            ' A wrong code and an empty one both leave the menus hidden and clear the box.
            For Each wrongCode In {"1234", ""}
                form.TBXfactoryAccessCode.Text = wrongCode
                form.CMDfactoryAccess.PerformClick()
                Assert.False(form.CMDcalMenu.Visible)
                Assert.False(form.CMDhardwareSettings.Visible)
                Assert.Equal("", form.TBXfactoryAccessCode.Text)
            Next
            link.OpenExpertMenus()
            Assert.True(form.CMDcalMenu.Visible)
            Assert.True(form.CMDhardwareSettings.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ReadSampleTakesTheRawReadingAndSendsIt()
        Using link As New TransmitterLink()
            Dim form = link.Form
            link.OpenExpertMenus()
            form.CMDcalMenu.PerformClick()
            ' The raw reading 734 comes in thousandths of an AU.
            link.SendFrame(TransmitterLink.MeasurementFrame(5000, 734, 2000, 2100, 1200), Function() form.LBLmeasuringResult1.Text = "50")
            link.TakeCommands()
            form.CMDreadSample2.PerformClick()
            ' Read Sample 2 copies the current 0.734 AU into sample 2 and sends it with command 13
            ' as 734.
            Assert.Equal(0.734D, form.NUDsample2.Value)
            Assert.Equal("13:734:126:", link.WaitForCommands("13:734:126:"))
        End Using
    End Sub

    <Fact>
    Public Sub MaximumRangeSendsTheConcentrationsAndTheReadButtonsShowThem()
        ' Language 2 gives the German button texts checked below.
        Using link As New TransmitterLink(2)
            Dim form = link.Form
            form.TBXmeasuringUnit.Text = "mg/l"
            link.TakeCommands()
            form.NUDsetMaxRange.Value = 200
            ' Maximum range 200 is split into quarters, 50, 100, 150 and 200, sent with commands
            ' 24 to 27, and then the range itself goes out in tenths as 2000.
            Assert.Equal("24:50:126:25:100:126:26:150:126:27:200:126:6:2000:126:", link.WaitForCommands("6:2000:126:"))
            Assert.Equal({"Lese Probe 1: 50 mg/l", "Lese Probe 2: 100 mg/l", "Lese Probe 3: 150 mg/l", "Lese Probe 4: 200 mg/l"},
                         {form.CMDreadSample1.Text, form.CMDreadSample2.Text, form.CMDreadSample3.Text, form.CMDreadSample4.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ChannelGainsAndLampOutputGoOutAsTheyAre()
        Using link As New TransmitterLink()
            Dim form = link.Form
            link.TakeCommands()
            form.NUDadjustMeasChSignal.Value = 150
            form.NUDadjustRefChSignal.Value = 140
            form.NUDlampVoltage.Value = 2500
            ' Unlike the basic settings, these values go out unscaled.
            Assert.Equal("16:150:126:17:140:126:18:2500:126:", link.WaitForCommands("18:2500:126:"))
        End Using
    End Sub

End Class
