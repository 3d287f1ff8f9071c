Imports System.IO.Ports
Imports System.IO

Partial Public Class Form1
    ''' <summary>
    ''' Runs once when the form opens. It hides the expert and service controls, fills every caption
    ''' and tooltip string for the language in Start.LanguagePointer, registers the tooltips, and
    ''' makes sure the data folder exists. The order matters: the language blocks have to finish
    ''' before ToolTip1 is filled further down, because SetToolTip keeps the string it is given at
    ''' that moment.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        ' Hide Textboxes for service
        TBXsettings.Hide()
        ' All six group boxes start hidden. Nothing in this method shows them again, so any menu
        ' button that opens one has to call Show itself.
        GroupBox1.Hide()
        ' GroupBox2 is captioned as the calibration page in every language block below. Neither
        ' this method nor the hardware handlers call Show on it. Only GroupBox1, GroupBox4 and
        ' GroupBox6 are switched by CMDhardwareTest_Click and CMDreturnHardwareSettings_Click.
        GroupBox2.Hide()
        ' GroupBox3 is captioned as the basic settings page. The button with the same caption,
        ' CMDbasicSettings, is disabled further down in this method, so a user click on that
        ' button cannot open this page until something enables the button again.
        GroupBox3.Hide()
        ' CMDhardwareTest_Click hides GroupBox4 together with GroupBox1, and
        ' CMDreturnHardwareSettings_Click shows the two again. Those two handlers always change
        ' both groups as a pair.
        GroupBox4.Hide()
        ' GroupBox5 gets no caption in any language block, and neither of the hardware page
        ' handlers touches it. Its Hide here is its only visibility change in this method.
        GroupBox5.Hide()
        ' GroupBox6 is the page that CMDhardwareTest_Click shows and
        ' CMDreturnHardwareSettings_Click hides. Starting hidden keeps the test page out of view
        ' until the test button is clicked.
        GroupBox6.Hide()
        ' The analog output zero and span fields start hidden along with the groups above.
        NUD_AOzero.Hide()
        ' Hide raises no ValueChanged event. Loading therefore sends no analog-output frame even
        ' though these controls are touched. ChBX_AOtest_CheckedChanged hides both fields again
        ' whenever test mode is switched on.
        NUD_AOspan.Hide()

        ' Even while hidden, this label has its BackColor set red or white by every send handler
        ' in the hardware partial, together with the other two result labels. Its colour therefore
        ' matches theirs whenever it is shown.
        LBLmeasuringResult2AU.Hide()            'CH2 results

        ' The calibration menu button is hidden, but each language block still sets its caption
        ' and the ToolTip1 block registers its tooltip. Both are ready in the chosen language when
        ' it is shown.
        CMDcalMenu.Hide()
        ' As with CMDcalMenu, this button is hidden at load but still receives a caption and a
        ' tooltip below.
        CMDhardwareSettings.Hide()

        ' The label is hidden at load. Its caption is not set in this method.
        LBLcylenix.Hide()                    ' Company information here
        ' LBLphotometry is hidden here. LBLphotometryText is only stored in the language blocks
        ' and is never assigned to this label or to ToolTip1 in this method.
        LBLphotometry.Hide()

        ' CMDbasicSettings stays visible but disabled from load onward. This method never enables
        ' it again.
        CMDbasicSettings.Enabled = False ' disable Basic Setting anchor (test)

        ' The AO test value field starts hidden. The ChBX_AOtest tooltip text below describes the
        ' 0 to 4095 range a user would type into it.
        NUD_AOtestValue.Hide()

        'clear control field background color
        LBLmeasuringResult1.BackColor = Color.White
        ' The background is set on all three result labels, including the hidden one, so every
        ' result field looks the same once shown.
        LBLmeasuringResult2AU.BackColor = Color.White
        ' White is also the colour the serial handlers use for an open port. At load all three
        ' labels show that colour before any port check has run. The first handler that finds the
        ' port closed turns them red.
        LBLUnitDisplay.BackColor = Color.White


        ' Language 1 block. The six language blocks are separate If statements, not ElseIf.
        ' Start.LanguagePointer matches at most one of them, so exactly one block runs for values
        ' 1 to 6. For any other value no block runs: captions keep their designer text and every
        ' ...Text variable keeps whatever it held before this method.
        If Start.LanguagePointer = 1 Then
            ' set text in the control elements
            LBLselectComPort.Text = "Select COM Port"
            ' Load runs before the form is first displayed, so these assignments replace the
            ' designer captions before the user sees them. Setting Text on buttons, labels and
            ' check boxes raises no ValueChanged or CheckedChanged event, so no caption assignment
            ' in these blocks sends a frame to the serial port.
            CMDConnect.Text = "Connect"
            ' The disconnect button's tooltip comes from DisconnectText and is registered in the
            ' ToolTip1 block, after all six language blocks have run.
            CMDdisconnect.Text = "Disconnect"
            ' LBLsetMaxRange is only the caption. The explanatory tooltip for this setting is
            ' NUDsetMaxRangeText, and it goes on NUDsetMaxRange, not on this label.
            LBLsetMaxRange.Text = "Set maximum Range"
            ' LBLsetRange follows the same pattern. Its numeric field NUDsetRange carries
            ' NUDsetRangeText.
            LBLsetRange.Text = "Set measuring Range"
            ' The matching input is the text box TBXmeasuringUnit. Its tooltip text mentions a
            ' four-character limit.
            LBLenterUnit.Text = "Enter measuring Unit"
            ' Caption for damping. NUDdamp carries the tooltip with the 1 to 25 range.
            LBLdamp.Text = "Set Damping"
            ' LBLoffset labels NUDoffset, whose tooltip explains zeroing at zero concentration.
            LBLoffset.Text = "Adjust Zero Offset"
            ' LBLgain labels NUDgain. Its tooltip gives the 0.5 to 2 range.
            LBLgain.Text = "Adjust Gain"
            ' Setpoint caption. NUDsetpoint's tooltip and NUDhysterese's tooltip together describe
            ' the relay switching band.
            LBLsetpoint.Text = "Set Relay Setpoint"
            LBLhysterese.Text = "Set Relay Hysterese"
            ' CMDaccessMesuringScreen gets a caption in all six languages, but the ToolTip1 block
            ' registers no tooltip for it.
            CMDaccessMesuringScreen.Text = "Access Measuring Screen"
            ' LBLlampVoltage captions the field NUDlampVoltage. That field's tooltip carries the
            ' lamp power warning.
            LBLlampVoltage.Text = "Lamp Output"
            ' LBLmeasuringValue is a caption only. No tooltip is registered for it in this method.
            LBLmeasuringValue.Text = "Measuring Values"
            ' The two channel gain captions belong to NUDadjustMeasChSignal and
            ' NUDadjustRefChSignal. Those fields carry the tooltips with target readings.
            LBLadjustMeasSignal.Text = "Adjust Gain Channel 1"
            LBLadjustRefSignal.Text = "Adjust Gain Channel 2"
            ' The caption text of CMDsystemSet is quoted, between dashes, inside CMDsystemSetText
            ' in every language. In some languages, such as the German one, LBLmaxRangeAUText and
            ' TableLayoutPanel7Text quote it too. Renaming this caption in a language means
            ' updating those tooltip strings in the same block.
            CMDsystemSet.Text = "Read Zero Sample"
            ' LBLmaxRangeInAU is the caption label. The AU range tooltip is registered on a
            ' different control, LBLmaxRangeAU.
            LBLmaxRangeInAU.Text = "Maximum Range in Absorption Units (AU)"
            ' Likewise, LBLrawReading is the caption, while LBLrawReadingDisplay carries the raw
            ' reading tooltip.
            LBLrawReading.Text = "Raw Readings"
            ' The four sample button captions are set here. Update_ReadButtonLanguage is called
            ' only after all language blocks and the tooltip block, so any Text it assigns to
            ' these buttons replaces what is set here.
            CMDreadSample1.Text = "Read Sample 1"
            CMDreadSample2.Text = "Read Sample 2"
            CMDreadSample3.Text = "Read Sample 3"
            CMDreadSample4.Text = "Read Sample 4"
            ' LBLaccessCode labels TBXfactoryAccessCode. The tooltip sits on that text box, not on
            ' this label.
            LBLaccessCode.Text = "Enter Access Code"
            ' The expert access button carries CMDfactoryAccessText. That text shares its contact
            ' line with the access code box tooltip.
            CMDfactoryAccess.Text = "Expert Access"
            ' CMDsafeToFile's tooltip suggests a naming scheme for the backup file. This method
            ' builds no file name.
            CMDsafeToFile.Text = "Safe Settings to File"
            CMDreadFromFile.Text = "Read Settings from File"
            ' This button's tooltip variable is GetSettingsText rather than following the
            ' CMD...Text naming that most other buttons use. The pairing is made only in the
            ' SetToolTip call below.
            CMDgetTransmitterSettings.Text = "Get measuring Transmitter Settings"
            ' In each language, CMDeraseEEpromText and CMDreadFromFileText tell the user to write
            ' settings to the transmitter afterwards, and in several languages they name this
            ' button and the basic settings menu by their captions. Check those strings when
            ' changing this caption.
            CMDapplySettings.Text = "Apply Settings to Transmitter"

            ' CHBXmeasureAU and CHBXmeasureTransmission are separate check boxes. Nothing in this
            ' method makes them exclusive of each other.
            CHBXmeasureAU.Text = "Measure Absorption (AU)"

            ' The button keeps its caption even though it stays disabled from load. A disabled
            ' button still shows its text, so the caption has to be set for every language.
            CMDbasicSettings.Text = "Basic Settings"
            ' Hidden at load, but captioned in every language so that it reads correctly once
            ' shown.
            CMDhardwareSettings.Text = "Hardware Settings"
            CMDcalMenu.Text = "Calibration"

            ' RDBSingleWavelenght is spelled this way throughout, both for the control and for
            ' RDBSingleWavelenghtText. Keep the spelling when adding new references.
            RDBSingleWavelenght.Text = "Single Channel Absorption"
            ' The three sensor type options share a container with RDBSingleWavelenght only as far
            ' as their radio button behaviour goes. This method sets captions and tooltips for
            ' them but selects none.
            RDBdualWavelength.Text = "Dual Channel Absorption"
            RDBscatteredLight.Text = "Scattered Light"
            ' GroupBox1, GroupBox2, GroupBox3 and GroupBox6 get captions in every language.
            ' GroupBox4 and GroupBox5 are hidden above but get no caption in this method.
            GroupBox6.Text = "Hardware Test"
            ' GroupBox3 and the CMDbasicSettings button carry the same caption in this language.
            ' The tooltip for the erase button refers to that menu by the same caption.
            GroupBox3.Text = "Basic Settings"
            ' GroupBox2 is captioned as the calibration page. In some other languages its caption
            ' differs from CMDcalMenu's caption, for example in the French and Dutch blocks.
            GroupBox2.Text = "Calibration"
            ' GroupBox1 carries the same text as CMDhardwareSettings. It is the group that
            ' CMDhardwareTest_Click hides and CMDreturnHardwareSettings_Click shows again.
            GroupBox1.Text = "Hardware Settings"

            ' Clicking this button hides GroupBox1 and GroupBox4, shows GroupBox6 and clears both
            ' AO calibration check boxes. Its tooltip, CMDhardwareTestText, is registered below.
            CMDhardwareTest.Text = "Access Hardware Test"

            ' LBLRange2 to LBLHyst2 label the same five quantities as LBLsetRange to LBLhysterese,
            ' with shorter captions. None of these five labels gets a tooltip in this method.
            LBLRange2.Text = "Measuring Range"
            LBLUnit2.Text = "Measuring Unit"
            LBLDamp2.Text = "Damping"
            LBLSetpt2.Text = "Relay Setpoint"
            LBLHyst2.Text = "Relay Hysterese"
            ' Transmission and AU are the two raw measuring modes offered by check boxes. Their
            ' tooltips say no sample calibration is needed in either mode.
            CHBXmeasureTransmission.Text = "Measure Transmisson (%)"

            ' The three cleaning captions carry units (minutes, seconds, seconds). The matching
            ' tooltip texts give maxima of 2880 min, 600 s and 600 s.
            LBLcleaningInterval.Text = "Set Cleaning Interval (Minutes)"
            ' LBLcleaningDuration labels NUDcleaningDuration. When the port is open, its
            ' ValueChanged handler sends command 41 with the rounded value.
            LBLcleaningDuration.Text = "Set Cleaning Duration (Sec.)"
            ' LBLdelayTime labels NUDcleaningDelay, whose ValueChanged handler sends command 42.
            ' The label and field names differ, so search by caption or by the tooltip pairing
            ' when tracing this setting.
            LBLdelayTime.Text = "Set Measuring delay after Cleaning (Sec.)"

            ' The relay function captions name relay 2 in their tooltips. RDBSysFail and
            ' RDBcleaning select what relay 2 does.
            LBLrel4function.Text = "Specify relay function"
            ' RDBSysFail pairs with RDBsysFailText in the ToolTip1 block. RDBcleaning pairs with
            ' RDBcleaningText.
            RDBSysFail.Text = "System fail"
            RDBcleaning.Text = "Cleaning"
            ' Every click on this button sends the erase frame straight away when the port is
            ' open. The only advance warning the user gets is the tooltip CMDeraseEEpromText.
            CMDeraseEEprom.Text = "Erase  EEprom"

            ' Clicking this button unchecks ChBX_AOtest and all four relay test boxes. Each of
            ' those boxes that was checked raises its own handler, which sends a frame when the
            ' port is open.
            CMDreturnHardwareSettings.Text = "Return to Hardware Settings"

            ' The relay test check boxes come in on/off pairs for relays 1 and 2. They get
            ' captions but no tooltip in this method.
            ChBX_Rel_1_on.Text = "Relay 1 on"
            ChBX_Rel_1_off.Text = "Relay 1 off"
            ChBX_Rel_2_on.Text = "Relay 2 on"
            ChBX_Rel_2_off.Text = "Relay 2 off"

            ' ChBX_AOtest gets a caption here and in languages 2 and 3 only.
            ChBX_AOtest.Text = "AO Test"
            ' Both AO calibration check boxes are cleared whenever AO test mode is switched on and
            ' whenever CMDhardwareTest is clicked. Their tooltips tell the user to connect a mA
            ' meter.
            CBXsetAO_4mA.Text = "Calibrate AO Signal 4mA"
            CBXsetAO_20mA.Text = "Calibrate AO Signal 20mA"
            ' LBLselectErrorSignal heads the three RDB_AOonError options. LBLselectAOsignal heads
            ' RDB_0to20 and RDB_4to20, which have no caption set here.
            LBLselectErrorSignal.Text = "Select AO Error Signal"
            LBLselectAOsignal.Text = "Select Analog Out Signal"

            ' There are three error level options: 2 mA, 20 mA and 22 mA. Only the 2 mA and 22 mA
            ' options have tooltip text variables.
            RDB_AOonError2mA.Text = "AO at Error 2mA"
            RDB_AOonError20mA.Text = "AO at Error 20mA"
            RDB_AOonError22mA.Text = "AO at Error 22mA"

            ' set tooltip texts
            ExitText = "Exit progam without safeing data or applying to transmitter?"
            ' ConnectText tells the user to pick the right port first. The port list CBXcomport
            ' has no caption here and gets ComportText as its tooltip.
            ConnectText = "Click to connect to Transmitter, make sure that the correct ComPort is selected!"
            ComportText = "Select the correct ComPort of your connected transmitter."
            DisconnectText = "Disconnect PC from measuring transmitter"
            ' GetSettingsText is registered on CMDgetTransmitterSettings.
            GetSettingsText = "Click to transfer measuring transmitter settings to your PC."

            ' This is a VB multi-line string literal. Every line break and every leading space on
            ' the continuation lines becomes part of the tooltip text, which is why the
            ' continuation lines start at column 0. Indenting them would indent the tooltip.
            NUDsetRangeText = "Set the desired measuring range using the arrow keys or by direct input via keyboard.
Measuring range corresponds to measuring transmitters analog output (0/4-20mA)

Take Notice:
The measuring range must not exceed the calibrated maximum range (calibration menu)."

            ' The four character ASCII limit is stated to the user here only. This method sets no
            ' MaxLength on TBXmeasuringUnit.
            TBXmeasuringUnitText = "Enter your measuring unit.
The measuring unit is limited to four caracters (ASCII)."

            ' The 1 to 25 range appears only in the text. This method sets no Minimum or Maximum
            ' on NUDdamp, so the text and the control limits have to be kept in step by hand.
            NUDdampText = "Set the desired measuring value attenuation using the arrow keys or by direct input using the keyboard. (Values between 1 and 25).
Higher damping leads to more stable measurement results at noisy process conditions."

            ' One statement spanning two physical lines. The break after the first sentence
            ' appears in the tooltip, so the shown text has two lines.
            NUDoffsetText = "Set the desired zero offset using the arrow keys or by direct input using the keyboard.
Zero offset allows to zero the measuring results. Make sure that your sensor measures zero concentration during these procedure."

            ' The 0.5 to 2 gain range is text only here, like the damping range.
            NUDgainText = "Set the desired measuring gain using the arrow keys or by direct input using the keyboard (Values between 0.5 and 2).
Adjust Gain allows a correction of calibration. Make sure that your sensor measures a known concentration close to maximum range, 
change gain until the display of your measuring transmitter shows these concentration."

            ' The second physical line ends with a comma and a trailing space before the break.
            ' Both characters are part of the stored string.
            NUDsetpointText = "Set the desired setpoint value using the arrow keys or by direct input using the keyboard.
Setpoint value defines the switching concentration of the alarm relay in the measuring transmitter, 
alarm will released if concentration exceeds these value."

            ' Worked example of what the text promises: setpoint 100 and hysteresis 5 switch the
            ' alarm on above 105 and reset it below 95.
            NUDhystereseText = "Set the desired hysterese value using the arrow keys or by direct input using the keyboard.
The hysterese value affects the setpoint of alarm relay in the measuring transmitter.
Alarm will released if concentration exceeds setpoint value plus hysterese value.
Alarm reset's if concentration falls below a concentration of setpoint value minus hysterese value."

            ' A single-line literal, so the tooltip shows as one line.
            CMDapplySettingsText = "Click to write all settings you have made into the permanent memory of your measuring transmitter."

            ' The example file name is only advice shown to the user. This method builds no file
            ' name.
            CMDsafeToFileText = "Safes your settings at the harddisc of your computer.
We recommand a combination of serial number of your measuring transmitter plus date as name for the back up file.
Example: AU2019_03250_31_12_2019
This is helpful for identification if you operate more than one measuring transmitter."

            ' The empty continuation line puts a blank line in the tooltip between the import
            ' sentence and "Take Notice:".
            CMDreadFromFileText = "Imports Data from a back up file at the harddisk of your computer.

Take Notice:
Do not forget to apply these settings in the permanent memory of your measuring transmitter."

            ' This only sets the tooltip for the access code box. Checking the code happens
            ' outside this method.
            TBXfactoryAccessCodeText = "Enter correct code to access calibration menu.

Take notice:
Refer to measuring transmitter's manual or contact Obnomex Norvelix GmbH to get the correct access code."

            ' The last line of this text is the same as the last line of TBXfactoryAccessCodeText,
            ' so the access code box and the access button show the same contact advice.
            CMDfactoryAccessText = "Click to access Expert Menus.
Take notice:
Refer to measuring transmitter's manual or contact Obnomex Norvelix GmbH to get the correct access code."

            ' These three short menu texts are registered on CMDbasicSettings, CMDcalMenu and
            ' CMDhardwareSettings. Those buttons are disabled or hidden at load, but they keep the
            ' tooltip for when they are enabled or shown.
            CMDbasicSettingsText = "Click to access Basic Settings menu."
            CMDcalMenuText = "Click to access calibration menu."
            CMDhardwareSettingsText = "Click to access hardware settings menu."

            ' The 5 to 4000 range is text only. Example of the advice in the text: a measuring
            ' range of 500 suggests a maximum range of 1000.
            NUDsetMaxRangeText = "Adjust or enter maximum range (values 5 to 4000).

Take Notice:
We recommend that you set the maximum range to twice the value of your measuring range.
You have to perform a new calibration, in case you change maximum range after calibration.
You can set any measuring range in the borders between zero and maximum range"

            ' Registered on LBLmaxRangeAU, the value display, rather than on the caption label
            ' LBLmaxRangeInAU. The text names the zero sample step by CMDsystemSet's caption.
            LBLmaxRangeAUText = "Maximum physical measuring range in Absorption Units (AU).
Value is calculated during the -Read Zero Sample- procedure."

            ' Registered on LBLrawReadingDisplay, the display control, not on the caption label
            ' LBLrawReading.
            LBLrawReadingDisplayText = "Current measuring values in absorption units (AU).
All other measuring values in different measuring units are calculated from these AU- values."

            ' The zero sample procedure is described as setting both the maximum AU range and the
            ' zero point. TableLayoutPanel7Text below refers back to the same step.
            CMDsystemSetText = "Prepare a calibration liquid with -zero- concentration (clear liquid).
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the -Read Zero Sample- button.

The instrument will calculate the physical maximum measuring range in absorbtion units (AU) and
sets the liquid as zero measuring value."

            ' The texts for samples 1 to 3 differ only in a letter case in the first line. Each is
            ' stored in its own variable and registered on its own button, so editing one does not
            ' change the others.
            CMDreadSample1Text = "Prepare a calibration liquid With the concentration you read at these button.
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the read -sample ...- button.

The AU value of the sample will be measured and shown in control field next to the button.
Proceed with next calibration sample."

            ' Same text as sample 3. Registered on CMDreadSample2.
            CMDreadSample2Text = "Prepare a calibration liquid with the concentration you read at these button.
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the read -sample ...- button.

The AU value of the sample will be measured and shown in control field next to the button.
Proceed with next calibration sample."

            ' Same text as sample 2. Registered on CMDreadSample3.
            CMDreadSample3Text = "Prepare a calibration liquid with the concentration you read at these button.
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the read -sample ...- button.

The AU value of the sample will be measured and shown in control field next to the button.
Proceed with next calibration sample."

            ' Sample 4 is the last of the four, so its text drops the "Proceed with next
            ' calibration sample" line that samples 1 to 3 carry. The other five languages follow
            ' the same pattern.
            CMDreadSample4Text = "Prepare a calibration liquid with the concentration you read at these button.
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the read -sample ...- button.

The AU value of the sample will be measured and shown in control field next to the button."

            ' All four NUDsample texts in this block are identical. Each is stored separately and
            ' registered on its own NumericUpDown, so a change for one sample field must be
            ' repeated for the other three if they are to stay alike.
            NUDsample1Text = "The AU- value in these control field will be generated automatically during calibation,
if you click to the -read sample ...- button left hand from these field.
You can edit these value using the arrow keys or by direct input using the keyboard.
These value represents the absorption of your calibration sample."

            ' Identical to NUDsample1Text. Registered on NUDsample2.
            NUDsample2Text = "The AU- value in these control field will be generated automatically during calibation,
if you click to the -read sample ...- button left hand from these field.
You can edit these value using the arrow keys or by direct input using the keyboard.
These value represents the absorption of your calibration sample."

            ' Identical to NUDsample1Text. Registered on NUDsample3.
            NUDsample3Text = "The AU- value in these control field will be generated automatically during calibation,
if you click to the -read sample ...- button left hand from these field.
You can edit these value using the arrow keys or by direct input using the keyboard.
These value represents the absorption of your calibration sample."

            ' Identical to NUDsample1Text. Registered on NUDsample4.
            NUDsample4Text = "The AU- value in these control field will be generated automatically during calibation,
if you click to the -read sample ...- button left hand from these field.
You can edit these value using the arrow keys or by direct input using the keyboard.
These value represents the absorption of your calibration sample."

            ' The blank line after the first sentence shows as an empty line before "Take
            ' notice:". The tooltip is registered on CHBXmeasureAU.
            CHBXmeasureAUText = "Switches measuring system to raw readings in absorption units (AU).

Take notice:
The measurement in absorption units (AU) a physically determined unit for detecting light absorption,
a further calibration by using calibration samples is not required."


            ' The three sensor type texts are single-line literals. They are registered on the
            ' radio buttons with the matching names.
            RDBSingleWavelenghtText = "Configures the measuring transmitter for connecting single channel absorption sensors."
            RDBdualWavelengthText = "Configures the measuring transmitter for connecting dual channel absorption sensors."
            RDBscatteredLightText = "Configures the measuring transmitter for connecting scattered ligh turbidity sensors."

            ' The text gives two different targets, depending on the detector. A direct light
            ' detector is set at zero concentration for a reading of 3900 to 4000, and a scattered
            ' light detector is set at maximum concentration for 2000 to 2200. The two space
            ' characters before the break on the second line stay in the string.
            NUDadjustMeasChSignalText = "Setting signal amplification for detector (channel 1).
In case a direct light detector is connected, set this value with clear liquid / zero concentration in the sensor so,  
that you get a reading between 3900 and 4000 in the adjacent field.
In case a scattered light detector is connected, set this value by maximum concentration inside the sensor so, 
that you get a reading between 2000 and 2200 in the adjacent field.

Take notice:
A change of amplification will require a new calibration!"


            ' The channel 2 text gives only the direct light case, 3900 to 4000 at zero
            ' concentration. It has no scattered light paragraph.
            NUDadjustRefChSignalText = "Setting signal amplification for detector (channel 2).
Direct light input, set this value with clear liquid / zero concentration in the sensor so,  
that you get a reading between 3900 and 4000 in the adjacent field.

Take notice:
A change of amplification will require a new calibration!"

            ' This tooltip warns that too much lamp power can destroy the lamp. The value itself
            ' is not limited in this method.
            NUDlampVoltageText = "Adjust- / Set- the Lamp- / LED power to the requirements of sensors measuring lamp.

Take notice:
too high power may detroy the measuring Lamp- / LED in your sensor!
Please contact Cylenix if you are not sure about the power requirements."

            ' The 4 mA and 20 mA texts are the same except for the final current. Each is
            ' registered on its own check box.
            CBXsetAO_4mAText = "Select these item and connect a mA- meter to measuring transmitters analog output.
Adjust setting until your meter shows 4mA."

            CBXsetAO_20mAText = "Select these item and connect a mA- meter to measuring transmitters analog output.
Adjust setting until your meter shows 20mA."

            ' RDB_0to20Text and RDB_4to20Text choose the analog output span. Their controls get
            ' tooltips but no caption in this method.
            RDB_0to20Text = "Select these item to set measuring transmitters analog output to 0-20mA"
            ' Registered on RDB_4to20. Its caption comes from the designer, as the comment above
            ' the registration states.
            RDB_4to20Text = "Select these item to set measuring transmitters analog output to 4-20mA"

            ' These two texts cover the 2 mA and 22 mA error levels. The 20 mA option is captioned
            ' but has no matching text.
            RDB_AOonError2mAText = "Select these Item to set measuring transmitters analog output to 2mA to signalize a system fail."
            RDB_AOonError22mAText = "Select these Item to set measuring transmitters analog output to 22mA to signalize a system fail."

            ' This tooltip is attached to a TableLayoutPanel, not an input control. It shows when
            ' the pointer is over the panel's free area.
            TableLayoutPanel7Text = "The Signal values for dark current and maximum intensity current will be generated when proceeding the -Read Zero Sample- function in calibration menu."
            ' These four status strings are not registered as tooltips in this method. Code
            ' outside this method must assign them to labels.
            LBLsystemFail_FailText = "System Fail, Transmission Low!"
            LBLsystemFail_OKText = "System Health OK!"
            LBLalarmStatus_OffText = "Setpoint Relay:  Alarm off!"
            LBLalarmStatus_OnText = "Setpoint Relay:  Alarm on!"

            ' Each of the four list items starts with "- " on its own physical line, so the stored
            ' string holds four lines. The first line has a space before its break.
            LBLphotometryText = "- UV Photometer 
- NIR Photometer
- Color Photometer
- Scattered Light Turbidity Photometer"

            ' A blank line separates the first sentence from "Take notice:" in the stored text.
            ' Registered on CHBXmeasureTransmission.
            CHBXmeasureTransmissionText = "Switches measuring system to raw reading of transmission signals (%).

Take notice:
The transmission measurement (%) is a physically determined unit for detecting light attenuation,
a further calibration by using calibration samples is not required."

            ' 2880 minutes is 48 hours × 60.
            NUDcleaningIntervallText = "Specifies the cleaning interval (relay no. 2) for the sensor.
The maximum cleaning interval is 2880 minutes (48h)."

            ' The stated 600 second maximum is only text. When the port is open,
            ' NUDcleaningDuration_ValueChanged sends whatever whole value the field holds, so a
            ' value of 600 goes out as "41:600:126:".
            NUDcleaningDurationText = "Specifie the cleaning duration.
The maximum cleaning duration is 600 seconds."

            ' Same 600 second maximum for the delay. A value of 600 would be sent by
            ' NUDcleaningDelay_ValueChanged as "42:600:126:".
            NUDcleaningDelayText = "Set delay of the measurement start after cleaning (Sec.).
The maximum delay is 600 seconds."

            ' Both relay 2 function texts are single lines. RDBsysFailText is registered on
            ' RDBSysFail, and RDBcleaningText on RDBcleaning.
            RDBcleaningText = "Specifies relay No. 2 as control relay for a cleaning cycle."
            RDBsysFailText = "Specifies relay no.2 for fault indication."

            ' The erase warning tells the user to re-apply settings afterwards. This method itself
            ' sends nothing to the transmitter.
            CMDeraseEEpromText = "Take notice:
Push Button -Apply Settings to Transmitter- in menu -Basic Settings- after erasing EEproms!
Otherwise the Transmitter will loose it's Settings after Restart / Reset. Erasing takes about 10 seconds"

            ' 4095 is the largest 12-bit count (2^12 − 1). The text relates 0 to 0 mA and 4095 to
            ' about 22 mA.
            ChBX_AOtestText = "Take notice:
The analog output can be checked using the corresponding setting field.
Set the output to any value between 0mA (0) and about 22mA (4095) by using 
the arrow keys or by direct input using the keyboard."

            ' Registered on CMDhardwareTest, the button whose click opens GroupBox6.
            CMDhardwareTestText = "Accessing the menu for testing of the hardware components"
            ' The return button text says the analog output and relays go back to normal
            ' operation. That happens in the button's own handler, not here.
            CMDreturnHardwareSettingsText = "Returns to the previous menu. Sets analog output and relays back to normal operation."

        End If  ' End language set 1 english


        ' Language 2 block. It sets the same members as language 1; keep the two lists aligned
        ' when a control is added.
        If Start.LanguagePointer = 2 Then
            ' German captions. The members are set in the same order as in the English block,
            ' which makes a side-by-side check of the two blocks line by line practical.
            LBLselectComPort.Text = "Wähle COM Port"
            CMDConnect.Text = "Verbinden"
            CMDdisconnect.Text = "Trennen"
            LBLsetMaxRange.Text = "Maximal Messbereich"
            LBLsetRange.Text = "Messbereich"
            LBLenterUnit.Text = "Maßeinheit"
            LBLdamp.Text = "Dämpfung"
            LBLoffset.Text = "Nullpunkt"
            LBLgain.Text = "Steilheit"
            LBLsetpoint.Text = "Relais Schaltpunkt"
            LBLhysterese.Text = "Relais Hysterese"
            CMDaccessMesuringScreen.Text = "Messbildschirm aufrufen"
            LBLlampVoltage.Text = "Intensität Lampe / LED"
            LBLmeasuringValue.Text = "Messwerte"
            LBLadjustMeasSignal.Text = "Verstärkung Kanal 1"
            LBLadjustRefSignal.Text = "Verstärkung Kanal 2"
            ' The German CMDsystemSetText, LBLmaxRangeAUText and TableLayoutPanel7Text all quote
            ' this caption as "-Lese Nullpunkt-". A change here needs the same change in those
            ' strings.
            CMDsystemSet.Text = "Lese Nullpunkt"
            LBLmaxRangeInAU.Text = "Max Messbereich Absorptionseinheiten AU"
            LBLrawReading.Text = "Roh Werte"
            CMDreadSample1.Text = "Lese Probe 1"
            CMDreadSample2.Text = "Lese Probe 2"
            CMDreadSample3.Text = "Lese Probe 3"
            CMDreadSample4.Text = "Lese Probe 4"
            LBLaccessCode.Text = "Eingabe Zugangscode"
            CMDfactoryAccess.Text = "Expertenzugang"
            CMDsafeToFile.Text = "Speichere Parameter In Datei"
            CMDreadFromFile.Text = "Lese Parameter von Datei"
            CMDgetTransmitterSettings.Text = "Messverstärkereinstellungen abrufen"
            ' The German erase tooltip names this button by its caption. Keep the two in step when
            ' editing.
            CMDapplySettings.Text = "Schreibe Einstellungen In Messverstärker"

            ' German caption for the AU check box. Its tooltip is CHBXmeasureAUText from this same
            ' block.
            CHBXmeasureAU.Text = "Absorbtionsmessung (AU)"

            CMDbasicSettings.Text = "Grundeinstellungen"
            CMDhardwareSettings.Text = "Hardware Einstellungen"
            CMDcalMenu.Text = "Kalibrierung"
            RDBSingleWavelenght.Text = "Einkanal Absorption"
            RDBdualWavelength.Text = "Zweikanal Absorption"
            RDBscatteredLight.Text = "Streulichtmessung"
            ' This GroupBox6 caption is the same text as in the English block.
            GroupBox6.Text = "Hardware Test"
            GroupBox3.Text = "Grundeinstellungen"
            GroupBox2.Text = "Kalibrierung"
            GroupBox1.Text = "Hardware Einstellungen"
            ' The German caption of CMDhardwareTest equals GroupBox6's caption, so the button and
            ' the page it opens read alike.
            CMDhardwareTest.Text = "Hardware Test"

            ' The five short measuring screen captions reuse the wording of the longer setting
            ' captions above in this block, for example "Dämpfung" for both LBLdamp and LBLDamp2.
            LBLRange2.Text = "Messbereich"
            LBLUnit2.Text = "Maßeinheit"
            LBLDamp2.Text = "Dämpfung"
            LBLSetpt2.Text = "Relais Schaltpunkt"
            LBLHyst2.Text = "Relais Hysterese"
            CHBXmeasureTransmission.Text = "Transmissionsmessung (%)"


            ' German cleaning captions keep the units in brackets, minutes for the interval and
            ' seconds for the duration and the delay, matching the English block.
            LBLcleaningInterval.Text = "Reinigungsintervall (Minuten)"
            LBLcleaningDuration.Text = "Reinigungsdauer (Sek.)"
            LBLdelayTime.Text = "Messverzögerung nach Reinigung (Sek.)"
            LBLrel4function.Text = "Relaisfunktion spezifizieren"
            RDBSysFail.Text = "Systemfehler"
            RDBcleaning.Text = "Reinigung"
            ' The double space in the EEprom caption matches the other five languages.
            CMDeraseEEprom.Text = "Loesche  EEprom"
            CMDreturnHardwareSettings.Text = "Zurück zu Hardware Einstellungen"


            ' Relay test captions. As in English, changing them raises no CheckedChanged, so no
            ' relay frame is sent during load.
            ChBX_Rel_1_on.Text = "Relais 1 ein"
            ChBX_Rel_1_off.Text = "Relais 1 aus"
            ChBX_Rel_2_on.Text = "Relais 2 ein"
            ChBX_Rel_2_off.Text = "Relais 2 aus"

            ' German is one of the three languages that caption ChBX_AOtest. The text is the same
            ' as the English one.
            ChBX_AOtest.Text = "AO Test"
            CBXsetAO_4mA.Text = "Kalibrierung AO (4mA)"
            CBXsetAO_20mA.Text = "Kalibrierung AO (20mA)"
            LBLselectErrorSignal.Text = "AO Signal bei Fehlermeld."
            LBLselectAOsignal.Text = "AO Signal wählen"

            ' German error level captions. Only the 2 mA and 22 mA options get tooltips below.
            RDB_AOonError2mA.Text = "AO Fehler 2mA"
            RDB_AOonError20mA.Text = "AO Fehler 20mA"
            RDB_AOonError22mA.Text = "AO Fehler 22mA"


            ' set tooltip texts
            ExitText = "Programm wirklich beenden, ohne die Änderungen zu speichern 
oder in den Permanentspeicher des Messverstärkers zu schreiben?"
            ' The German connect text is a single line. It is registered on CMDConnect like the
            ' English one.
            ConnectText = "Verbindung zum Messwertverstärker etablieren, stellen Sie sicher, dass der richtige ComPort ausgewählt ist!"
            ComportText = "Wählen Sie den korrekten ComPort Ihres Messverstärkers aus."
            DisconnectText = "Trennt die Verbindung zwischen PC und Messverstärker."
            GetSettingsText = "Klicken Sie hier, um die Messverstärkereinstellungen auf Ihren PC zu übertragen."


            ' German range text with a blank line before "Hinweis:", matching the English layout.
            NUDsetRangeText = "Stellen Sie den gewünschten Messbereich mittels der Pfeiltasten oder per direkter Eingabe über die Tastatur ein.
Der Messbereich korrespondiert mit dem Analogausgang des Messumformers (0/4-20mA).

Hinweis:
Der Messbereich darf den kalibrierten Maximalbereich (Kalibriermenü) nicht überschreiten!"



            ' German unit text. As in English, the four-character limit is stated only to the
            ' user.
            TBXmeasuringUnitText = "Geben Sie Ihre Maßeinheit ein.
Die Maßeinheit ist auf vier Zeichen (ASCII) begrenzt."

            ' The German damping text gives the same 1 to 25 range as English.
            NUDdampText = "Stellen Sie die gewünschte Messwertdämpfung mittels der Pfeiltasten oder per direkter Eingabe über die Tastatur ein. (Werte zwischen 1 und 25).
Eine höhere Dämpfung führt zu stabileren Messergebnissen unter verrauschten Prozessbedingungen."

            NUDoffsetText = "Stellen Sie die gewünschte Nullpunktverschiebung mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein.
Die Nullpunktverschiebung ermöglicht es, die Messergebnisse auf Null zu setzen. Achten Sie darauf, dass Ihr Sensor während dieses Vorgangs eine Nullkonzentration misst."

            ' The gain limit is written "0,5" with a decimal comma. It is plain text and is never
            ' parsed, so no culture setting changes it.
            NUDgainText = "Stellen Sie die gewünschte Messverstärkung mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein. (Werte zwischen 0,5 und 2).
Das Menü -Steilheit- ermöglicht eine Korrektur der Kalibrierung. Stellen Sie sicher, dass Ihr Sensor eine bekannte Konzentration in der Nähe des maximalen Bereichs misst, 
Ändern Sie die Verstärkung, bis die Anzeige Ihres Messumformers diese Konzentration anzeigt."

            NUDsetpointText = "Stellen Sie den gewünschten Schaltpunkt mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein.
Der -Relais Schaltpunkt- definiert die Schaltkonzentration des Alarmrelais im Messumformer, 
Alarm wird ausgelöst, wenn die Konzentration diesen Wert überschreitet."

            ' German hysteresis text. It describes the same band as English: with setpoint 100 and
            ' hysteresis 5, alarm above 105 and reset below 95.
            NUDhystereseText = "Stellen Sie den gewünschten Hysteresewert mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein.
Der Hysteresewert beeinflusst den Schaltpunkt des Alarmrelais im Messumformer.
Der Alarm wird ausgelöst, wenn die Konzentration den Schaltpunkt plus Hysteresewert überschreitet.
Alarm wird zurückgesetzt, wenn die Konzentration unter eine Konzentration von Schaltpunkt minus Hysteresewert fällt."

            CMDapplySettingsText = "Alle vorgenommenen Einstellungen in den Permanentspeicher Ihres Messumformers schreiben."

            ' The German backup text repeats the English file name example unchanged.
            CMDsafeToFileText = "Speichert Ihre Einstellungen auf der Festplatte Ihres Computers.
Wir empfehlen eine Kombination aus Seriennummer Ihres Messumformers und Datum, als Name für die Sicherungsdatei.
Beispiel: AU2019_03250_31_12_2019
Dies ist hilfreich zur Identifizierung der jeweiligen Sicherungsdatei, wenn Sie mehr als einen Messumformer haben."

            CMDreadFromFileText = "Importiert Daten aus einer Sicherungsdatei von der Festplatte Ihres Computers.

Hinweis:
Vergessen Sie nicht, diese Einstellungen in den Permanentspeicher Ihres Messumformers zu übernehmen."

            ' German access code text. It is registered on TBXfactoryAccessCode, and its last line
            ' is repeated in CMDfactoryAccessText.
            TBXfactoryAccessCodeText = "Geben Sie den korrekten Code ein, um Zugang zu den Experten Menüs zu bekommen.

Hinweis:
Den korrekten Zugangscode finden Sie im Handbuch des Messumformers oder kontaktieren Sie Obnomex Norvelix GmbH."

            ' German expert access text. Unlike the English version, it has a blank line before
            ' "Hinweis:".
            CMDfactoryAccessText = "Aufruf Experten Menüs.

Hinweis:
Den korrekten Zugangscode finden Sie im Handbuch des Messumformers oder kontaktieren Sie Obnomex Norvelix GmbH."

            CMDbasicSettingsText = "Aufruf des Menüs für die Grundeinstellungen."
            CMDcalMenuText = "Aufruf des Kalibriermenüs."
            CMDhardwareSettingsText = "Aufruf des Menüs für die Hardwareeinstellungen."


            ' German maximum range text. It keeps the 5 to 4000 range and the advice of twice the
            ' measuring range.
            NUDsetMaxRangeText = "Stellen Sie den gewünschten Maximal Messbreich mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein (Werte von 5 bis 4000).

Hinweise:
Wir empfehlen, den Maximalbereich auf den doppelten Wert Ihres Messbereichs einzustellen.
Sie müssen eine neue Kalibrierung durchführen, falls Sie nach der Kalibrierung den Maximalbereich ändern.
Sie können jeden Messbereich in den Grenzen zwischen Null- und Maximalbereich einstellen."

            LBLmaxRangeAUText = "Anzeige des maximalen physikalischen Messbereichs in Absorptionseinheiten (AU).
Dieser Wert wird während der -Lese Nullpunkt- Prozedur automatisch berechnet."

            LBLrawReadingDisplayText = "Anzeige des aktuellen Messwerts in Absorbtionseinheiten (AU).
Aus diesen AU-Werten werden alle anderen Messwerte in verschiedenen Maßeinheiten berechnet."

            ' German zero sample procedure. It quotes the CMDsystemSet caption "-Lese Nullpunkt-".
            CMDsystemSetText = "Bereiten Sie eine Kalibrierflüssigkeit mit Null- Konzentration (klare Flüssigkeit) vor.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Schaltfläche -Lese Nullpunkt-.

Das Gerät berechnet den physikalischen Maximalmessbereich in Absorptionseinheiten (AU) und
setzt die Flüssigkeit als Null- Messwert ein."

            ' German sample texts for 1 to 3 are identical and end with the line about the next
            ' sample. Sample 4 omits it, as in English.
            CMDreadSample1Text = "Bereiten Sie eine Kalibrierflüssigkeit mit der Konzentration vor, die Sie auf dieser Taste ablesen können.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Taste -Lese Probe ...-.

Der AU-Wert der Probe wird gemessen und im Kontrollfeld neben der Taste angezeigt.
Mit der nächsten Kalibrierprobe fortfahren."

            CMDreadSample2Text = "Bereiten Sie eine Kalibrierflüssigkeit mit der Konzentration vor, die Sie auf dieser Taste ablesen können.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Taste -Lese Probe ...-.

Der AU-Wert der Probe wird gemessen und im Kontrollfeld neben der Taste angezeigt.
Mit der nächsten Kalibrierprobe fortfahren."

            CMDreadSample3Text = "Bereiten Sie eine Kalibrierflüssigkeit mit der Konzentration vor, die Sie auf dieser Taste ablesen können.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Taste -Lese Probe ...-.

Der AU-Wert der Probe wird gemessen und im Kontrollfeld neben der Taste angezeigt.
Mit der nächsten Kalibrierprobe fortfahren."

            CMDreadSample4Text = "Bereiten Sie eine Kalibrierflüssigkeit mit der Konzentration vor, die Sie auf dieser Taste ablesen können.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Taste -Lese Probe ...-.

Der AU-Wert der Probe wird gemessen und im Kontrollfeld neben der Taste angezeigt."

            ' The four German NUDsample texts are identical, each registered on its own field.
            NUDsample1Text = "Der AU-Wert in diesem Kontrollfeld wird während der Kalibrierung automatisch erzeugt,
wenn Sie auf die Schaltfläche -Lese Probe...- links neben diesem Feld klicken.
Sie können diese Werte mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur bearbeiten.
Dieser Wert stellt die physikalische Absorption Ihrer Kalibrierprobe dar."

            NUDsample2Text = "Der AU-Wert in diesem Kontrollfeld wird während der Kalibrierung automatisch erzeugt,
wenn Sie auf die Schaltfläche -Lese Probe...- links neben diesem Feld klicken.
Sie können diese Werte mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur bearbeiten.
Dieser Wert stellt die physikalische Absorption Ihrer Kalibrierprobe dar."

            NUDsample3Text = "Der AU-Wert in diesem Kontrollfeld wird während der Kalibrierung automatisch erzeugt,
wenn Sie auf die Schaltfläche -Lese Probe...- links neben diesem Feld klicken.
Sie können diese Werte mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur bearbeiten.
Dieser Wert stellt die physikalische Absorption Ihrer Kalibrierprobe dar."

            NUDsample4Text = "Der AU-Wert in diesem Kontrollfeld wird während der Kalibrierung automatisch erzeugt,
wenn Sie auf die Schaltfläche -Lese Probe...- links neben diesem Feld klicken.
Sie können diese Werte mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur bearbeiten.
Dieser Wert stellt die physikalische Absorption Ihrer Kalibrierprobe dar."

            CHBXmeasureAUText = "Umschalten des Messsystem auf Rohwerte in Absorptionseinheiten (AU).

Hinweis:
Die Messung in Absorptionseinheiten (AU) eine physikalisch bestimmte Einheit zum Erfassen der Lichtabsorption,
eine weitere Kalibrierung unter Verwendung von Kalibrierproben ist in diesem Modus nicht erforderlich."

            ' German sensor type texts, one line each.
            RDBSingleWavelenghtText = "Konfiguriert den Messumformer für den Anschluss von einkanaligen Absorptionssensoren."
            RDBdualWavelengthText = "Konfiguriert den Messumformer für den Anschluss von zweikanaligen Absorptionssensoren."
            RDBscatteredLightText = "Konfiguriert den Messumformer für den Anschluss von Streulicht-Trübungssensoren."

            ' German channel 1 gain text. It keeps both targets, 3900 to 4000 for direct light and
            ' 2000 to 2200 for scattered light.
            NUDadjustMeasChSignalText = "Einstellung der Signalverstärkung für den Detektor (Kanal 1).
Falls ein Direktlichtdetektor angeschlossen ist, stellen Sie diesen Wert bei klarer Flüssigkeit / Nullkonzentration im Sensor so ein, 
dass im nebenstehenden Feld ein Messwert zwischen 3900 und 4000 angezeigt wird.
Falls ein Streulichtdetektor angeschlossen ist, stellen Sie diesen Wert bei maximaler Konzentration im Sensor so ein, 
dass Sie im benachbarten Feld einen Messwert zwischen 2000 und 2200 erhalten.

Hinweis:
Eine Änderung der Verstärkung erfordert eine neue Kalibrierung!"


            ' German channel 2 text, with only the direct light target.
            NUDadjustRefChSignalText = "Einstellung der Signalverstärkung für den Detektor (Kanal 2).
Direktlichteingang, stellen Sie diesen Wert bei klarer Flüssigkeit / Nullkonzentration im Sensor so ein, 
dass im nebenstehenden Feld ein Messwert zwischen 3900 und 4000 angezeigt wird.

Hinweis:
Eine Änderung der Verstärkung erfordert eine neue Kalibrierung!"

            ' The first physical line ends with a space before its break, and that space is stored
            ' in the tooltip text.
            NUDlampVoltageText = "Stellen Sie die Lampen- / LED- Leistung mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein. 

Hinweis:
Eine zu hohe Leistung kann die Messlampe / LED in Ihrem Sensor zerstören!
Bitte wenden Sie sich an Cylenix, wenn Sie sich beim Leistungsbedarf der Messlampe Ihres Sensors nicht sicher sind."


            ' German AO calibration texts, differing only in 4 mA versus 20 mA.
            CBXsetAO_4mAText = "Wählen Sie diese Option und schließen Sie ein mA-Meter an den Analogausgang des Messumformers an.
Passen Sie die Einstellung an, bis Ihr Messgerät 4mA anzeigt."

            CBXsetAO_20mAText = "Wählen Sie diese Option und schließen Sie ein mA-Meter an den Analogausgang des Messumformers an.
Passen Sie die Einstellung an, bis Ihr Messgerät 20mA anzeigt."

            ' German texts for the two analog output span options.
            RDB_0to20Text = "Wählen Sie diese Option, um den Analogausgang des Messumformers auf 0-20mA einzustellen."
            RDB_4to20Text = "Wählen Sie diese Option, um den Analogausgang des Messumformers auf 4-20mA einzustellen."

            RDB_AOonError2mAText = "Wählen Sie diese Option, um den Analogausgang des Messumformers zum melden einer Störung auf 2mA zu setzen."
            RDB_AOonError22mAText = "Wählen Sie diese Option, um den Analogausgang des Messumformers zum melden einer Störung auf 22mA zu setzen."

            ' The German panel tooltip quotes "-Lese Nullpunkt-", the German CMDsystemSet caption.
            TableLayoutPanel7Text = "Die Signalwerte für Dunkelstrom und Maximalstrom werden beim Ausführen der Funktion -Lese Nullpunkt- im Kalibriermenü erzeugt."

            ' German status strings. They are stored here, but no SetToolTip call in this method
            ' uses them.
            LBLsystemFail_FailText = "Systemausfall, niedrige Transmission!"
            LBLsystemFail_OKText = "Systemzustand in Ordnung!"
            LBLalarmStatus_OffText = "Sollwert Relais:  Alarm aus!"
            LBLalarmStatus_OnText = "Sollwert Relais:  Alarm ein!"

            ' German photometry list. It is stored only and never shown by this method.
            LBLphotometryText = "- UV Fotometer
- NIR Fotometer
- Farb Fotometer
- Streulicht Trübungsfotometer"

            CHBXmeasureTransmissionText = "Schaltet das Messsystem auf Rohdatenerfassung der Lichttransmisson (%) um.

Hinweis:
Die Transmissionsmessung (%) ist eine physikalisch bestimmte Einheit zur Erfassung der Lichtdämpfung,
eine weitere Kalibrierung unter Verwendung von Kalibrierproben ist nicht erforderlich."

            ' German cleaning interval text, with the same 2880 minute limit.
            NUDcleaningIntervallText = "Spezifiziert das Reinigungsintervall (Relais Nr. 2) für den Sensor.
Das maximale Reinigungsintervall beträgt 2880 Minuten (48h)."

            NUDcleaningDurationText = "Geben Sie die Reinigungsdauer an.
Die maximale Reinigungsdauer beträgt 600 Sekunden."

            NUDcleaningDelayText = "Verzögerung des Messbeginns nach der Reinigung einstellen (Sec.).
Die maximale Verzögerung beträgt 600 Sekunden."

            RDBcleaningText = "Spezifiziert Relais Nr.2 als Steuerungrelais für einen Reinigungszyklus."
            RDBsysFailText = "Spezifiziert Relais Nr.2 zur Fehlermeldung."

            ' The German erase warning quotes the apply button and the basic settings menu by
            ' name.
            CMDeraseEEpromText = "Hinweis:
Betätigen Sie nach dem löschen des EEproms die Schaltfläche -Schreibe Einstellungen in Messverstärker- im Menü -Grundeinstellungen!
Sonst verliert der Messverstärker nach einem Neustart / Reset seine Einstellungen. Der Löschvorgang dauert ca. 10 Sekunden"

            ' The German AO test text keeps the 0 to 4095 mapping to about 0 to 22 mA, but breaks
            ' its lines at a different point than the English one.
            ChBX_AOtestText = "Hinweis:
Der Analogausgang kann mittels des zugehörigen Einstellfelds überprüft werden.
Stellen Sie den Ausgang mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur, auf einen beliebigen Wert
zwischen 0mA (0) und ca. 22mA (4095) ein."

            ' German texts for the hardware test and return buttons, each a single line.
            CMDhardwareTestText = "Wechselt in das Menü zum Testen der Hardware-Komponenten."
            CMDreturnHardwareSettingsText = "Kehrt zum vorherigen Menü zurück. Stellt Analogausgang und Relais auf Normalbetrieb zurück."

        End If ' End choose language 2 

        ' Language 3 block.
        If Start.LanguagePointer = 3 Then
            ' French captions. The members assigned are the same as in the English block.
            LBLselectComPort.Text = "Port de communication"
            CMDConnect.Text = "Connecter"
            CMDdisconnect.Text = "Déconnecter"
            LBLsetMaxRange.Text = "Plage de mesure maximale"
            LBLsetRange.Text = "Plage de mesure"
            LBLenterUnit.Text = "Unité de mesure"
            LBLdamp.Text = "Facteur d'amortissement"
            LBLoffset.Text = "Offset du zéro"
            LBLgain.Text = "Gain"
            LBLsetpoint.Text = "Seuil pour relais"
            LBLhysterese.Text = "hystérésis pour relais"
            CMDaccessMesuringScreen.Text = "Accès à l’écran de mesure"
            LBLlampVoltage.Text = "Intensité Lampe/LED"
            LBLmeasuringValue.Text = "Lectures"
            LBLadjustMeasSignal.Text = "Ajuster le gain du faisceau 1"
            LBLadjustRefSignal.Text = "Ajuster le gain du faisceau 2"
            ' The French CMDsystemSetText, LBLmaxRangeAUText and TableLayoutPanel7Text quote
            ' "Lecture du zéro", the caption set here.
            CMDsystemSet.Text = "Lecture du zéro"
            LBLmaxRangeInAU.Text = "Plage de mesure maximale en AU"
            LBLrawReading.Text = "Signal brut"
            CMDreadSample1.Text = "Lire échantillon 1"
            CMDreadSample2.Text = "Lire échantillon 2"
            CMDreadSample3.Text = "Lire échantillon 3"
            CMDreadSample4.Text = "Lire échantillon 4"
            LBLaccessCode.Text = "Entrez code d'accès"
            CMDfactoryAccess.Text = "Accès Expert"
            ' The French file captions are longer than the English ones. The layout has to fit
            ' these longer texts as well.
            CMDsafeToFile.Text = "Sauvegarde du paramétrage dans un fichier"
            CMDreadFromFile.Text = "Lecture du paramétrage depuis un fichier"
            CMDgetTransmitterSettings.Text = "Obtenir les réglages du transmetteur"
            CMDapplySettings.Text = "Sauvegarde du paramétrage sur le transmetteur"

            ' French caption for the AU check box.
            CHBXmeasureAU.Text = "Mesure d'absorbance (AU)"

            CMDbasicSettings.Text = "Paramètres de base"
            CMDhardwareSettings.Text = "Paramètres du matériel"
            CMDcalMenu.Text = "Étalonnage"

            RDBSingleWavelenght.Text = "Absorption mono faisceau"
            RDBdualWavelength.Text = "Absorption double faisceaux"
            RDBscatteredLight.Text = "Lumière diffusée"
            ' GroupBox6 and CMDhardwareTest share the caption "Test du matériel" in this block.
            GroupBox6.Text = "Test du matériel"
            GroupBox3.Text = "Réglages de base"
            ' Here GroupBox2 reads "Calibrage" while CMDcalMenu reads "Étalonnage". The page and
            ' its button captions need not match.
            GroupBox2.Text = "Calibrage"
            ' GroupBox1's French caption differs from CMDhardwareSettings' caption "Paramètres du
            ' matériel".
            GroupBox1.Text = "Réglages de transmetteur de mesure"
            CMDhardwareTest.Text = "Test du matériel"

            LBLRange2.Text = "Plage de mesure"
            LBLUnit2.Text = "Unité de mesure"
            LBLDamp2.Text = "Facteur d'amortissement"
            LBLSetpt2.Text = "Seuil de commutation"
            LBLHyst2.Text = "Relais hystérésis"
            ' French caption for the transmission check box, with the unit in brackets as in the
            ' other languages.
            CHBXmeasureTransmission.Text = "Mesure de la transmission (%)"


            ' French cleaning captions, keeping the minute and second units.
            LBLcleaningInterval.Text = "Intervalle de nettoyage (minutes)"
            LBLcleaningDuration.Text = "Durée du nettoyage (sec.)"
            LBLdelayTime.Text = "Mesure délai après nettoyage (sec.)"
            LBLrel4function.Text = "Préciser la fonction du relais"
            RDBSysFail.Text = "Défaut"
            RDBcleaning.Text = "Nettoyage"
            ' French erase caption, with the double space shared by all six languages.
            CMDeraseEEprom.Text = "Effacer  EEprom"
            CMDreturnHardwareSettings.Text = "Retour Réglages du transmetteur"

            ' French relay captions keep "on" and "off" from English.
            ChBX_Rel_1_on.Text = "Relais 1 on"
            ChBX_Rel_1_off.Text = "Relais 1 off"
            ChBX_Rel_2_on.Text = "Relais 2 on"
            ChBX_Rel_2_off.Text = "Relais 2 off"

            ' French is the third and last language that captions ChBX_AOtest. Here the text is a
            ' full phrase rather than "AO Test".
            ChBX_AOtest.Text = "Test sortie analogique"
            CBXsetAO_4mA.Text = "Calibrage AO Signal 4mA"
            CBXsetAO_20mA.Text = "Calibrage AO Signal 20mA"
            LBLselectErrorSignal.Text = "Signal AO en cas d’erreur"
            LBLselectAOsignal.Text = "Type de sortie analogique"

            ' French error level captions.
            RDB_AOonError2mA.Text = "AO erreur 2mA"
            RDB_AOonError20mA.Text = "AO erreur 20mA"
            RDB_AOonError22mA.Text = "AO erreur 22mA"


            ' set tooltip texts
            ExitText = "Quitter le programme sans sauvegarder les données ou écrire dans le transmetteur de mesure?"
            ConnectText = "Etablir une connexion avec l'amplificateur de mesure, s'assurer que le ComPort correct est sélectionné!"
            ComportText = "Sélectionner le ComPort correct de votre amplificateur."
            DisconnectText = "Déconnecter la connexion entre le PC et l'amplificateur."
            GetSettingsText = "Cliquer ici pour transférer les réglages de l'amplificateur sur votre PC. "


            ' French range text, with a blank line before "Note:".
            NUDsetRangeText = "Régler la plage de mesure souhaitée à l'aide des flèches ou par saisie directe à l'aide du clavier.
La plage de mesure correspond à la sortie analogique du convertisseur de mesure (0/4-20mA).

Note:
La plage de mesure ne doit pas dépasser la plage maximale étalonnée (menu d'étalonnage)!"


            ' French unit text, again stating the four-character limit only to the user.
            TBXmeasuringUnitText = "Saisir votre unité de mesure.
L'unité est limitée à quatre caractères (ASCII)."

            ' French damping text with the 1 to 25 range.
            NUDdampText = "Régler l'atténuation des valeurs de mesure souhaitée à l'aide des flèches ou par saisie directe au clavier. (Valeurs entre 1 et 25).
Une atténuation plus élevée conduit à des résultats de mesure plus stables dans des conditions de process perturbées."

            NUDoffsetText = "Régler le décalage d'origine souhaité à l'aide des flèches ou par saisie directe au clavier.
Le décalage d'origine permet de mettre les résultats de mesure à zéro. Assurez-vous que votre capteur mesure une concentration nulle pendant ce processus."

            ' The French gain range also uses the decimal comma form "0,5". It is text only.
            NUDgainText = "Régler le gain de mesure désiré à l'aide des flèches ou directement à l'aide du clavier. (Valeurs comprises entre 0,5 et 2).
Le menu Pente vous permet de corriger l'étalonnage. Assurez-vous que votre capteur mesure une concentration connue près de la portée maximale, 
Modifiez le gain jusqu'à ce que l'affichage de votre émetteur indique cette concentration."

            NUDsetpointText = "Régler le seuil désiré à l'aide des flèches ou directement à l'aide du clavier.
Le seuil du relais définit la concentration de commutation du relais d'alarme dans le transmetteur, 
L'alarme se déclenche lorsque la concentration dépasse cette valeur."

            ' French hysteresis text. It brackets "plus" and "moins" with dashes but describes the
            ' same band as the English text.
            NUDhystereseText = "Régler la valeur d'hystérésis souhaitée à l'aide des flèches ou par saisie directe au clavier.
La valeur d'hystérésis influence le point de commutation du relais d'alarme dans le transmetteur.
L'alarme se déclenche lorsque la concentration dépasse le seuil -plus- la valeur d'hystérésis.
L'alarme est remise à zéro si la concentration tombe en dessous d'une concentration du seuil -moins- la valeur d'hystérésis."

            CMDapplySettingsText = "Inscriver tous les réglages dans la mémoire permanente de votre transmetteur."

            ' The French backup text keeps the same example file name as English and German.
            CMDsafeToFileText = "Enregistrer vos paramètres sur le disque dur de votre ordinateur.
Nous recommandons une combinaison du numéro de série de votre émetteur et de la date comme nom du fichier de sauvegarde.
Exemple: AU2019_03250_31_12_2019
Ceci est utile pour identifier le fichier de sauvegarde si vous avez plus d'un transmetteur."

            CMDreadFromFileText = "Importer des données à partir d'un fichier de sauvegarde provenant du disque dur de votre ordinateur.

Note:
N'oubliez pas de transférer ces réglages dans la mémoire permanente de votre émetteur."

            ' The French access code and expert access texts share the same last line, as in the
            ' other languages.
            TBXfactoryAccessCodeText = "Entrer le code correct pour accéder au menu Expert.

Note :
Le code d'accès correct se trouve dans le manuel du transmetteur ou contactez Obnomex Norvelix GmbH."

            CMDfactoryAccessText = "Appeler les menus Experts

Note :
Le code d'accès correct se trouve dans le manuel du transmetteur ou contactez Obnomex Norvelix GmbH."

            CMDbasicSettingsText = "Appeler le menu des paramètres de base."
            CMDcalMenuText = "Appeler le menu d'étalonnage."
            CMDhardwareSettingsText = "Appeler le menu des paramètres du matériel."

            ' French maximum range text, keeping 5 to 4000.
            NUDsetMaxRangeText = "Régler la plage de mesure maximale souhaitée à l'aide des flèches ou par saisie directe au clavier. (Valeurs de 5 à 4000).

Notes :
Nous vous recommandons de régler la plage maximale à deux fois la valeur de votre plage de mesure.
Vous devez effectuer un nouvel étalonnage si vous modifiez la portée maximale après l'étalonnage.
Vous pouvez régler n'importe quelle plage de mesure dans les limites entre zéro et plage maximale."

            LBLmaxRangeAUText = "Afficher de la plage de mesure physique maximale en unités d'absorption (AU).
Cette valeur est calculée automatiquement pendant la procédure -Lecture du zéro-"

            LBLrawReadingDisplayText = "Valeur actuelle mesurée en unités d'absorption (AU).
À partir de ces valeurs AU, toutes les autres valeurs mesurées sont calculées dans différentes unités de mesure."

            ' French zero sample text. The second to last physical line ends with a space before
            ' the break.
            CMDsystemSetText = "Préparer un liquide d'étalonnage à concentration nulle (liquide clair).
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lecture du zéro-.

L'appareil calcule la plage de mesure physique maximale en unités d'absorption (AU) et 
le liquide est utilisé comme valeur de mesure du zéro."

            ' The French sample texts for 1 to 3 are identical. The text for sample 4 drops the
            ' last line.
            CMDreadSample1Text = "Préparer un liquide d'étalonnage avec la concentration que vous pouvez lire sur cette touche.
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lire échantillon...-.

La valeur AU de l'échantillon est mesurée et affichée sur le panneau de commande à côté de la touche.
Poursuivre avec l'échantillon de calibration suivant."

            CMDreadSample2Text = "Préparer un liquide d'étalonnage avec la concentration que vous pouvez lire sur cette touche.
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lire échantillon...-.

La valeur AU de l'échantillon est mesurée et affichée sur le panneau de commande à côté de la touche.
Poursuivre avec l'échantillon de calibration suivant."

            CMDreadSample3Text = "Préparer un liquide d'étalonnage avec la concentration que vous pouvez lire sur cette touche.
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lire échantillon...-.

La valeur AU de l'échantillon est mesurée et affichée sur le panneau de commande à côté de la touche.
Poursuivre avec l'échantillon de calibration suivant."

            CMDreadSample4Text = "Préparer un liquide d'étalonnage avec la concentration que vous pouvez lire sur cette touche.
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lire échantillon...-.

La valeur AU de l'échantillon est mesurée et affichée sur le panneau de commande à côté de la touche."

            ' These texts call the field a check box although the control is a NumericUpDown. Only
            ' the wording differs; the variables are used the same way as in the other languages.
            NUDsample1Text = "La valeur AU dans cette case à cocher est générée automatiquement pendant l'étalonnage,
si vous cliquez sur le bouton -Lire échantillon...- situé à gauche de ce champ.
Vous pouvez éditer ces valeurs à l'aide des flèches ou en les saisissant directement depuis le clavier.
Cette valeur représente l'absorption physique de votre échantillon de calibration."

            NUDsample2Text = "La valeur AU dans cette case à cocher est générée automatiquement pendant l'étalonnage,
si vous cliquez sur le bouton -Lire échantillon...- situé à gauche de ce champ.
Vous pouvez éditer ces valeurs à l'aide des flèches ou en les saisissant directement depuis le clavier.
Cette valeur représente l'absorption physique de votre échantillon de calibration."

            NUDsample3Text = "La valeur AU dans cette case à cocher est générée automatiquement pendant l'étalonnage,
si vous cliquez sur le bouton -Lire échantillon...- situé à gauche de ce champ.
Vous pouvez éditer ces valeurs à l'aide des flèches ou en les saisissant directement depuis le clavier.
Cette valeur représente l'absorption physique de votre échantillon de calibration."

            NUDsample4Text = "La valeur AU dans cette case à cocher est générée automatiquement pendant l'étalonnage,
si vous cliquez sur le bouton -Lire échantillon...- situé à gauche de ce champ.
Vous pouvez éditer ces valeurs à l'aide des flèches ou en les saisissant directement depuis le clavier.
Cette valeur représente l'absorption physique de votre échantillon de calibration."

            CHBXmeasureAUText = "Commutation du système de mesure sur les valeurs brutes en unités d'absorption (AU).

Note :
La mesure en unités d'absorption (AU) est une unité déterminée physiquement pour mesurer l'absorption lumineuse,
dans ce mode, il n'est pas nécessaire d'effectuer d'autres étalonnages à l'aide d'échantillons d'étalonnage."

            ' French sensor type texts.
            RDBSingleWavelenghtText = "Configurer le transmetteur pour le raccordement de capteurs d'absorption à canal unique."
            RDBdualWavelengthText = "Configurer le transmetteur pour le raccordement de capteurs d'absorption à deux canaux."
            RDBscatteredLightText = "Configurer le transmetteur pour le raccordement de capteurs de turbidité à lumière diffusée."

            ' French channel 1 gain text with both target windows.
            NUDadjustMeasChSignalText = "Réglage de l'amplification du signal pour le détecteur (canal 1).
Dans le cas où un détecteur de lumière directe est connecté, régler cette valeur avec un liquide clair / une concentration nulle dans le capteur,  
que vous obtenez une lecture entre 3900 et 4000 dans le champ adjacent.
Si un détecteur de lumière diffuse est connecté, régler cette valeur en fonction de la concentration maximale à l'intérieur du capteur, 
que vous obtenez une lecture entre 2000 et 2200 dans le champ adjacent.

Note :
La modification du gain nécessite un nouveau calibrage!"

            ' French channel 2 text, with the direct light target only.
            NUDadjustRefChSignalText = "Réglage de l'amplification du signal pour le détecteur (canal 2).
Détecteur de lumière directe : régler cette valeur avec un liquide clair / une concentration nulle dans le capteur de manière à ce que,  
que vous obtenez une lecture entre 3900 et 4000 dans le champ adjacent.

Note :
La modification du gain nécessite un nouveau calibrage!"

            ' The French lamp text's first line ends with a space that is kept in the string.
            NUDlampVoltageText = "Régler la puissance de la lampe / LED à l'aide des flèches ou par saisie directe via le clavier. 

Note :
Une puissance trop élevée peut détruire la LED- / lampe de mesure dans votre capteur !
Veuillez contacter Cylenix si vous n'êtes pas sûr de la puissance requise pour la lampe de mesure de votre capteur."


            ' French AO calibration texts, with slightly different wording for the meter in the 4
            ' mA and 20 mA versions.
            CBXsetAO_4mAText = "Sélectionner cette option et connecter un ampèremètre à la sortie analogique du transmetteur.
Régler le réglage jusqu'à ce que le instrument de mesure indique 4mA."

            CBXsetAO_20mAText = "Sélectionner cette option et connecter un mA-mètre à la sortie analogique du transmetteur.
Régler le réglage jusqu'à ce que le instrument de mesure indique 20mA."

            ' French span texts write "0-20 mA" with a space before the unit.
            RDB_0to20Text = "Sélectionner cette option pour régler la sortie analogique du transmetteur sur 0-20 mA."
            RDB_4to20Text = "Sélectionner cette option pour régler la sortie analogique du transmetteur sur 4-20 mA."

            RDB_AOonError2mAText = "Sélectionner cette option pour régler la sortie analogique du transmetteur sur 2mA pour signaler un défaut."
            RDB_AOonError22mAText = "Sélectionner cette option pour régler la sortie analogique du transmetteur sur 22mA pour signaler un défaut."

            ' Unlike the English panel tooltip, this French text spans two physical lines, so the
            ' tooltip shows a line break. The first line ends with a space.
            TableLayoutPanel7Text = "Les valeurs de signal pour le Zero Dark Current et le courant maximum 
sont générées lors de l'exécution de la fonction -Lecture du zéro- dans le menu d'étalonnage."

            ' French status strings, stored for use outside this method.
            LBLsystemFail_FailText = "Panne du système, faible transmission!"
            LBLsystemFail_OKText = "Etat du système OK!"
            LBLalarmStatus_OffText = "Relais de consigne : Alarme désactivée!"
            LBLalarmStatus_OnText = "Relais de consigne : Alarme activée!"

            ' French photometry list, four lines.
            LBLphotometryText = "- photomètre UV
- photomètre NIR
- Photomètre couleur
- Lumière diffusée Photomètre turbidité"

            CHBXmeasureTransmissionText = "Commute le système de mesure sur l'acquisition des données brutes de la transmission lumineuse (%).

Note :
La mesure de transmission (%) est une unité déterminée physiquement pour enregistrer l'atténuation de la lumière,
aucun autre calibrage à l'aide d'échantillons de calibrage n'est nécessaire."

            ' French cleaning texts, with the same 2880 minute and 600 second limits.
            NUDcleaningIntervallText = "Spécifier l'intervalle de nettoyage (relais n°2) du capteur.
L'intervalle maximum de nettoyage est de 2880 minutes (48h)."

            NUDcleaningDurationText = "Spécifier la durée du nettoyage.
Le temps de nettoyage maximum est de 600 secondes."

            NUDcleaningDelayText = "Réglage du retard du début de la mesure après le nettoyage (Sec.).
Le délai maximum est de 600 secondes."

            RDBcleaningText = "Spécifier le relais n° 2 comme relais de contrôle pour un cycle de nettoyage."
            RDBsysFailText = "Spécifier le relais n°2 pour l'indication des défauts."

            ' French erase warning. It keeps the note that erasing takes about 10 seconds.
            CMDeraseEEpromText = "Note :
Appuyez sur le bouton -Ecrire les réglages dans le transmetteur de mesure- dans le menu -Réglages de base- après avoir effacé EEproms !
Sinon, l'émetteur perdra ses réglages après le redémarrage/réinitialisation. L'effacement prend environ 10 secondes."

            ' French AO test text, with the same 0 to 4095 range.
            ChBX_AOtestText = "Note:
La sortie analogique peut être vérifiée en utilisant le champ de réglage correspondant.
Réglez la sortie sur une valeur comprise entre 0mA (0) et environ 22mA (4095) en utilisant 
les flèches ou par saisie directe au clavier."

            ' French hardware test and return texts.
            CMDhardwareTestText = "Accéder au menu pour tester les composants du matériel."
            CMDreturnHardwareSettingsText = "Retour au menu précédent. Remet la sortie analogique et les relais en fonctionnement normal."

        End If ' end choose language 3


        ' Language 4 block.
        If Start.LanguagePointer = 4 Then
            ' Spanish captions. The members assigned are the same as in the English block, apart
            ' from ChBX_AOtest.
            LBLselectComPort.Text = "Seleccione puerto de com"
            CMDConnect.Text = "Conectar"
            CMDdisconnect.Text = "Desconectar"
            LBLsetMaxRange.Text = "Rango de medición máximo"
            LBLsetRange.Text = "Ingrese rango medición"
            LBLenterUnit.Text = "Ingrese unidad medición"
            LBLdamp.Text = "Factor de amortiguamiento"
            LBLoffset.Text = "Compensación cero"
            LBLgain.Text = "Ganancia"
            LBLsetpoint.Text = "Consigna de relé"
            LBLhysterese.Text = "Histéresis de relé"
            CMDaccessMesuringScreen.Text = "Pantalla de medición"
            LBLlampVoltage.Text = "Intensidad de Lámpara / LED"
            LBLmeasuringValue.Text = "Valores de medición"
            LBLadjustMeasSignal.Text = "Ajustar la señal canal 1"
            LBLadjustRefSignal.Text = "Ajustar la señal canal 2"
            ' Spanish zero sample caption. The Spanish CMDsystemSetText and TableLayoutPanel7Text
            ' quote it as "-Leer muestra cero-".
            CMDsystemSet.Text = "Leer muestra cero"
            LBLmaxRangeInAU.Text = "Rango de medición máximo en AU"
            ' This caption includes "SL / DL" after the raw signal wording. It is shown as text
            ' only.
            LBLrawReading.Text = "Señal sin procesar SL / DL"
            CMDreadSample1.Text = "Leer muestra 1"
            CMDreadSample2.Text = "Leer muestra 2"
            CMDreadSample3.Text = "Leer muestra 3"
            CMDreadSample4.Text = "Leer muestra 4"
            LBLaccessCode.Text = "ingrese código de acceso"
            CMDfactoryAccess.Text = "Acceso Experto"
            CMDsafeToFile.Text = "Guardar parámetros en archivo"
            CMDreadFromFile.Text = "Leer parametro del archivo"
            CMDgetTransmitterSettings.Text = "Obtener configuración del transmisor de medición"
            ' The Spanish apply button caption is quoted in the Spanish erase warning, so edit the
            ' two together.
            CMDapplySettings.Text = "Aplicar la configuración al transmisor de medició"

            ' Spanish caption for the AU check box.
            CHBXmeasureAU.Text = "Medida de absorbancia (AU)"

            CMDbasicSettings.Text = "Ajustes Básicos"
            CMDhardwareSettings.Text = "Configuracione de hardware"
            CMDcalMenu.Text = "Calibración"
            RDBSingleWavelenght.Text = "Absorción monocanal"
            RDBdualWavelength.Text = "Absorción dualcanal"
            RDBscatteredLight.Text = "turbidez de luz dispersa"
            ' In this block, GroupBox6 and CMDhardwareTest are both captioned "Test Hardware".
            GroupBox6.Text = "Test Hardware"
            GroupBox3.Text = "Ajustes básicos"
            GroupBox2.Text = "Calibración"
            GroupBox1.Text = "Configuraciones de hardware"
            CMDhardwareTest.Text = "Test Hardware"

            ' Spanish measuring screen labels reuse the wording of the setting captions, for
            ' example "Rango de medición".
            LBLRange2.Text = "Rango de medición"
            LBLUnit2.Text = "Unidad medición"
            LBLDamp2.Text = "Factor de amortiguamiento"
            LBLSetpt2.Text = "Consigna de relé"
            LBLHyst2.Text = "Histéresis de relé"
            CHBXmeasureTransmission.Text = "Medición de la transmisión (%)"


            ' Spanish cleaning captions with minutes and seconds.
            LBLcleaningInterval.Text = "Intervalo de limpieza (minutos)"
            LBLcleaningDuration.Text = "Duración de la limpieza (seg.)"
            LBLdelayTime.Text = "Retraso medición después limpieza (seg.)"
            LBLrel4function.Text = "Función de relé"
            RDBSysFail.Text = "Error sistema"
            RDBcleaning.Text = "Limpieza"
            ' Spanish erase caption, with the double space.
            CMDeraseEEprom.Text = "Borrar  EEprom"
            CMDreturnHardwareSettings.Text = "Volver a Configuraciónes del hardware"

            ' Spanish relay captions keep "on" and "off".
            ChBX_Rel_1_on.Text = "Relé 1 on"
            ChBX_Rel_1_off.Text = "Relé 1 off"
            ChBX_Rel_2_on.Text = "Relé 2 on"
            ChBX_Rel_2_off.Text = "Relé 2 off"

            ' The AO calibration captions follow straight after the relay captions in this block.
            ' ChBX_AOtest.Text is not assigned here.
            CBXsetAO_4mA.Text = "Calibración AO (4mA)"
            CBXsetAO_20mA.Text = "Calibración AO (20mA)"
            LBLselectErrorSignal.Text = "AO Señal de error"
            LBLselectAOsignal.Text = "Seleccione la señal AO"

            ' Spanish error level captions.
            RDB_AOonError2mA.Text = "AO error 2mA"
            RDB_AOonError20mA.Text = "AO error 20mA"
            RDB_AOonError22mA.Text = "AO error 22mA"

            ' set tooltip texts
            ExitText = "¿Salir del programa sin proteger los datos o aplicar al transmisor?"
            ConnectText = "Establezca una conexión con el amplificador de medida, asegúrese de que se ha seleccionado el ComPort correcto."
            ComportText = "Seleccione el puerto ComPort correcto de su amplificador."
            DisconnectText = "Desconecta la conexión entre el PC y el amplificador."
            GetSettingsText = "Haga clic aquí para transferir los parametros del amplificador a su PC."

            ' Spanish range text with a blank line before "Nota:".
            NUDsetRangeText = "Ajustar el rango de medición deseado con las teclas de flechas o mediante entrada directa a través del teclado.
El rango de medición corresponde a la salida analógica del transmisor (0/4-20mA).

Nota:
El rango de medición no debe exceder el rango máximo calibrado (menú de calibración)!"


            ' Spanish unit text. The limit is stated only to the user.
            TBXmeasuringUnitText = "Introduzca su unidad de medida.
La unidad está limitada a cuatro caracteres (ASCII).."

            ' Spanish damping text with the 1 to 25 range.
            NUDdampText = "Ajustar la atenuación del valor de medición deseada mediante las teclas de flechas o mediante entrada directa a través del teclado. (Valores entre 1 y 25).
Una mayor atenuación conduce a resultados de medición más estables en condiciones de proceso ruidosas."

            NUDoffsetText = "Fijar el traslado de origen deseado con las teclas cursoras o mediante entrada directa a través del teclado.
El traslado de origen permite fijar los resultados de la medición a cero. Asegúrese de que el sensor mide una concentración cero durante este proceso."

            ' Spanish gain text with the "0,5" decimal comma form.
            NUDgainText = "Ajustar la ganancia de medición deseada con las teclas de flecha o mediante entrada directa a través del teclado. (Valores entre 0,5 y 2).
El menú Pendiente le permite corregir la calibración. Asegúrese de que el sensor mide una concentración conocida cercana al rango máximo, 
Cambie la ganancia hasta que la pantalla de su transmisor muestre esta concentración."

            NUDsetpointText = "Ajustar el punto de conmutación deseado con las teclas de flecha o mediante entrada directa a través del teclado.
El punto de conmutación del relé define la concentración de conmutación del relé de alarma en el transmisor, 
La alarma se activa cuando la concentración supera este valor."

            ' Spanish hysteresis text, describing the same switching band.
            NUDhystereseText = "Ajustar el valor de histéresis deseado con las teclas de flecha o mediante entrada directa a través del teclado.
El valor de histéresis influye en el punto de conmutación del relé de alarma en el transmisor.
La alarma se activa cuando la concentración supera el punto de conmutación más el valor de histéresis.
La alarma se reinicia si la concentración cae por debajo de una concentración de punto de conmutación menos el valor de histéresis."

            CMDapplySettingsText = "Escriba todos los ajustes en la memoria permanente de su transmisor."

            ' Spanish backup text. Its example file name is only advice shown to the user.
            CMDsafeToFileText = "Guarda la configuración en el disco duro del equipo.
Recomendamos una combinación del número de serie de su transmisor y la fecha como nombre para el archivo de copia de seguridad.
Ejemplo: AU2019_0325_31_12_2019
Esto es útil para identificar el archivo de copia de seguridad si tiene más de un transmisor."

            CMDreadFromFileText = "Importa datos de un archivo de copia de seguridad desde el disco duro de su ordenador.

Nota:
No olvide transferir estos ajustes a la memoria permanente de su transmisor."

            ' The Spanish access code text and expert access text end with the same contact line.
            TBXfactoryAccessCodeText = "Introduzca el código correcto para acceder a menús de expertos.

Nota:
El código de acceso correcto se encuentra en el manual del transmisor o póngase en contacto con Obnomex Norvelix GmbH."

            CMDfactoryAccessText = "Llamar a menús de expertos

Pista:
El código de acceso correcto se encuentra en el manual del transmisor o póngase en contacto con Obnomex Norvelix GmbH."

            CMDbasicSettingsText = "Acceda al menú para la adjustes básica."
            CMDcalMenuText = "Acceda al menú de calibración."
            CMDhardwareSettingsText = "Acceda al menú de configuración del hardware."

            ' Spanish maximum range text, keeping 5 to 4000.
            NUDsetMaxRangeText = "Ajustar el rango de medición máximo deseado con las teclas de flechas o mediante entrada directa a través del teclado. (Valores de 5 a 4000).

Notas:
Recomendamos ajustar el rango máximo al doble del valor de su rango de medición.
Debe realizar una nueva calibración si cambia el rango máximo después de la calibración.
Se puede ajustar cualquier rango de medición dentro de los límites entre el rango cero y el máximo."

            LBLmaxRangeAUText = "Visualización del rango de medición físico máximo en unidades de absorción (AU).
Este valor se calcula automáticamente durante el procedimiento de punto cero."

            LBLrawReadingDisplayText = "Indicación del valor medido actual en unidades de absorción (AU).
A partir de estos valores (AU), todos los demás valores medidos se calculan en unidades diferentes."

            ' Spanish zero sample text, quoting the CMDsystemSet caption.
            CMDsystemSetText = "Preparar un líquido de calibración con concentración cero (líquido claro).
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra cero-.

El instrumento calcula el rango de medición físico máximo en unidades de absorción (AU) y
el líquido se utiliza como valor medido cero."

            ' The Spanish sample texts for 1 to 3 are identical. Sample 4 drops the last line.
            CMDreadSample1Text = "Preparar un líquido de calibración con la concentración que se puede leer en esta tecla.
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra ....-.

El valor AU de la muestra se mide y se visualiza en el panel de control junto al botón.
Continuar con la siguiente muestra de calibración."

            CMDreadSample2Text = "Preparar un líquido de calibración con la concentración que se puede leer en esta tecla.
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra ....-.

El valor AU de la muestra se mide y se visualiza en el panel de control junto al botón.
Continuar con la siguiente muestra de calibración."

            CMDreadSample3Text = "Preparar un líquido de calibración con la concentración que se puede leer en esta tecla.
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra ....-.

El valor AU de la muestra se mide y se visualiza en el panel de control junto al botón.
Continuar con la siguiente muestra de calibración."

            CMDreadSample4Text = "Preparar un líquido de calibración con la concentración que se puede leer en esta tecla.
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra ....-.

El valor AU de la muestra se mide y se visualiza en el panel de control junto al botón."

            ' The four Spanish sample field texts are identical.
            NUDsample1Text = "El valor AU de esta casilla de verificación se genera automáticamente durante la calibración,
si hace clic en el botón -Leer muestra...- a la izquierda de este campo.
Puede editar estos valores utilizando las teclas de flecha o introduciéndolos directamente desde el teclado.
Este valor representa la absorción física de la muestra de calibración."

            NUDsample2Text = "El valor AU de esta casilla de verificación se genera automáticamente durante la calibración,
si hace clic en el botón -Leer muestra...- a la izquierda de este campo.
Puede editar estos valores utilizando las teclas de flecha o introduciéndolos directamente desde el teclado.
Este valor representa la absorción física de la muestra de calibración."

            NUDsample3Text = "El valor AU de esta casilla de verificación se genera automáticamente durante la calibración,
si hace clic en el botón -Leer muestra...- a la izquierda de este campo.
Puede editar estos valores utilizando las teclas de flecha o introduciéndolos directamente desde el teclado.
Este valor representa la absorción física de la muestra de calibración."

            NUDsample4Text = "El valor AU de esta casilla de verificación se genera automáticamente durante la calibración,
si hace clic en el botón -Leer muestra...- a la izquierda de este campo.
Puede editar estos valores utilizando las teclas de flecha o introduciéndolos directamente desde el teclado.
Este valor representa la absorción física de la muestra de calibración."

            CHBXmeasureAUText = "Conmutación del sistema de medición a valores brutos en unidades de absorción (AU).

Nota:
La medición en unidades de absorción (AU) es una unidad determinada físicamente para medir la absorción de la luz,
en este modo no se requiere ninguna otra calibración con muestras de calibración."

            ' Spanish sensor type texts.
            RDBSingleWavelenghtText = "Configura el transmisor para la conexión de sensores de absorción de un solo canal."
            RDBdualWavelengthText = "Configura el transmisor para la conexión de sensores de absorción de dos canales."
            RDBscatteredLightText = "Configura el transmisor para la conexión de sensores de turbidez de luz difusa."

            ' Spanish channel 1 gain text with both target windows.
            NUDadjustMeasChSignalText = "Ajuste de la amplificación de la señal para el detector (canal 1).
En caso de que se conecte un detector de luz directa, ajustar este valor con líquido claro / concentración cero en el sensor así,  
que se obtiene una lectura entre 3900 y 4000 en el campo adyacente.
En caso de que se conecte un detector de luz difusa, establezca este valor por la máxima concentración dentro del sensor así, 
que se obtiene una lectura entre 2000 y 2200 en el campo adyacente.

Nota:
Cambiar la ganancia requiere una nueva calibración!"

            ' Spanish channel 2 text, with the direct light target only.
            NUDadjustRefChSignalText = "Ajuste de la amplificación de la señal para el detector (canal 2).
Detector de luz directa, ajustar este valor con líquido claro / concentración cero en el sensor así,  
que se obtiene una lectura entre 3900 y 4000 en el campo adyacente.

Nota:
El cambio de la ganancia requiere una nueva calibración!"

            ' The Spanish lamp text's first line ends with a space kept in the string.
            NUDlampVoltageText = "Ajuste la alimentación de la lámpara / LED con las teclas de flechas o mediante una entrada directa a través del teclado. 

Nota:
Una potencia demasiado alta puede destruir la lámpara de medición / LED de su sensor!
Póngase en contacto con Cylenix si no está seguro de los requisitos de potencia de la lámpara de medición de su sensor."

            ' Spanish AO calibration texts.
            CBXsetAO_4mAText = "Seleccione esta opción y conecte un medidor de mA a la salida analógica del transmisor.
Ajuste la configuración hasta que su medidor lea 4mA."

            CBXsetAO_20mAText = "Seleccione esta opción y conecte un medidor de mA a la salida analógica del transmisor.
Ajuste la configuración hasta que su medidor lea 20mA."

            ' Spanish span texts.
            RDB_0to20Text = "Seleccione esta opción para ajustar la salida analógica del transmisor a 0-20mA."
            RDB_4to20Text = "Seleccione esta opción para ajustar la salida analógica del transmisor a 4-20mA."

            RDB_AOonError2mAText = "Seleccione esta opción para ajustar la salida analógica del transmisor a 2mA para reportar una falla."
            RDB_AOonError22mAText = "Seleccione esta opción para ajustar la salida analógica del transmisor a 22mA para reportar una falla."

            ' The Spanish panel tooltip quotes "-Leer muestra cero-", the Spanish CMDsystemSet
            ' caption.
            TableLayoutPanel7Text = "Los valores de señal para corriente oscura y corriente máxima se generan al ejecutar la función -Leer muestra cero- en el menú de calibración."

            ' Spanish status strings, stored for use outside this method.
            LBLsystemFail_FailText = "Fallo del sistema, baja transmisión!"
            LBLsystemFail_OKText = "Estado del sistema OK!"
            LBLalarmStatus_OffText = "Relé de valor nominal: ¡Alarma apagada!"
            LBLalarmStatus_OnText = "Relé de valor nominal: ¡Alarma activada!"

            ' Spanish photometry list.
            LBLphotometryText = "- Fotómetro UV
- Fotómetro NIR
- Fotómetro de color
- Luz difusa Fotómetro de turbidez"

            CHBXmeasureTransmissionText = "Conmuta el sistema de medición a la adquisición de datos brutos de la transmisión de luz (%).

Nota:
La medida de transmisión (%) es una unidad determinada físicamente para registrar la atenuación de la luz,
no se requiere ninguna otra calibración utilizando muestras de calibración."

            ' Spanish cleaning texts with the same limits as English.
            NUDcleaningIntervallText = "Especifica el intervalo de limpieza (relé nº 2) para el sensor.
El intervalo máximo de limpieza es de 2880 minutos (48h)."

            NUDcleaningDurationText = "Especifique la duración de la limpieza.
El tiempo máximo de limpieza es de 600 segundos."

            NUDcleaningDelayText = "Ajustar el retraso del inicio de la medición después de la limpieza (Sec.).
El retraso máximo es de 600 segundos."

            RDBcleaningText = "Especifica el relé Nº 2 como un relé de control para un ciclo de limpieza."
            RDBsysFailText = "Especifica el relé nº 2 para la indicación de fallos."

            ' The Spanish erase warning quotes the Spanish apply button caption exactly.
            CMDeraseEEpromText = "Nota:
Pulsar el botón -Aplicar la configuración al transmisor de medició- en el menú -Ajustes básicos- después de borrar los EEproms!
De lo contrario el transmisor perderá sus ajustes después de reiniciar / resetear. El borrado tarda unos 10 segundos"

            ' Spanish AO test text, with the same 0 to 4095 range.
            ChBX_AOtestText = "Nota:
La salida analógica puede ser comprobada usando el campo de ajuste correspondiente.
Ponga la salida a cualquier valor entre 0mA (0) y alrededor de 22mA (4095) usando 
las teclas de flechas o mediante la introducción directa con el teclado."

            ' Spanish hardware test and return texts.
            CMDhardwareTestText = "Accediendo al menú de prueba de los componentes de hardware."
            CMDreturnHardwareSettingsText = "Vuelve al menú anterior. Establece la salida analógica y los relés de vuelta al funcionamiento normal."

        End If ' End language choose 4

        ' Language 5 block.
        If Start.LanguagePointer = 5 Then
            ' Italian captions. The members assigned are the same as in the English block, apart
            ' from ChBX_AOtest.
            LBLselectComPort.Text = "Seleziona porta di COM"
            CMDConnect.Text = "Stabilire"
            CMDdisconnect.Text = "Staccare"
            LBLsetMaxRange.Text = "Inserisci campo di misura massimo"
            LBLsetRange.Text = "Inserisci campo di misura"
            LBLenterUnit.Text = "Inserire l'unità di misura"
            LBLdamp.Text = "Fattore di smorzamento"
            LBLoffset.Text = "Regola l'offset zero"
            LBLgain.Text = "Regola guadagno"
            LBLsetpoint.Text = "Impostare l'setpoint del relè"
            LBLhysterese.Text = "Impostare l'isteresi del relè"
            CMDaccessMesuringScreen.Text = "Schermata di misura"
            LBLlampVoltage.Text = "imposta l'intensità lampada/LED"
            LBLmeasuringValue.Text = "Valori di misurazione"
            LBLadjustMeasSignal.Text = "Regola il segnale canale 1"
            LBLadjustRefSignal.Text = "Regola il segnale canale 2"
            ' Italian zero sample caption. The Italian TableLayoutPanel7Text and CMDsystemSetText
            ' quote it with extra spaces around the dash.
            CMDsystemSet.Text = "Leggere punto zero"
            LBLmaxRangeInAU.Text = "Campo di misura massimo in AU"
            LBLrawReading.Text = "Segnale non elaborato SL/DL"
            CMDreadSample1.Text = "Leggere campione 1"
            CMDreadSample2.Text = "Leggere campione 2"
            CMDreadSample3.Text = "Leggere campione 3"
            CMDreadSample4.Text = "Leggere campione 4"
            LBLaccessCode.Text = "Inserisci codice accesso"
            CMDfactoryAccess.Text = "Accesso Esperto"
            CMDsafeToFile.Text = "Impostazioni sicure su file"
            CMDreadFromFile.Text = "Leggi impostazioni dal file"
            CMDgetTransmitterSettings.Text = "Ottieni impostazioni del trasmettitore misura"
            ' The Italian erase warning quotes this apply button caption exactly.
            CMDapplySettings.Text = "Trasferire le impostazioni sul trasmettitore misura"

            ' Italian caption for the AU check box.
            CHBXmeasureAU.Text = "Misura dell'assorbanza (AU)"

            CMDbasicSettings.Text = "Impostazioni di base"
            CMDhardwareSettings.Text = "Impostazioni hardware"
            CMDcalMenu.Text = "Calibrazione"
            RDBSingleWavelenght.Text = "Assorbimento a canale singolo"
            RDBdualWavelength.Text = "assorbimento a canale doppio"
            RDBscatteredLight.Text = "Torbidità a luce diffusa"
            ' GroupBox6 and CMDhardwareTest share "Test Hardware" in this block.
            GroupBox6.Text = "Test Hardware"
            GroupBox3.Text = "Impostazioni di base"
            ' GroupBox2 reads "Taratura" while CMDcalMenu reads "Calibrazione".
            GroupBox2.Text = "Taratura"
            GroupBox1.Text = "Impostazioni hardware"
            CMDhardwareTest.Text = "Test Hardware"

            ' Italian measuring screen labels.
            LBLRange2.Text = "Campo di misura"
            LBLUnit2.Text = "Unità di misura"
            LBLDamp2.Text = "Fattore di smorzamento"
            LBLSetpt2.Text = "Setpoint del relè"
            LBLHyst2.Text = "Isteresi del relè"
            CHBXmeasureTransmission.Text = "Misura della trasmissione (%)"

            ' Italian cleaning captions with minutes and seconds.
            LBLcleaningInterval.Text = "Intervallo di pulizia (minuti)"
            LBLcleaningDuration.Text = "Durata della pulizia (sec)"
            LBLdelayTime.Text = "Ritardo di misura dopo la pulizia (sec.)"

            LBLrel4function.Text = "Specificare la funzione del relè"
            RDBSysFail.Text = "Errore sist."
            RDBcleaning.Text = "Pulizia"
            ' Italian erase caption, with the double space.
            CMDeraseEEprom.Text = "Cancella  EEprom"
            CMDreturnHardwareSettings.Text = "Ritorno alle impostazioni hardware"

            ' Italian relay captions.
            ChBX_Rel_1_on.Text = "Relè 1 su"
            ChBX_Rel_1_off.Text = "Relè 1 off"
            ChBX_Rel_2_on.Text = "Relè 2 su"
            ChBX_Rel_2_off.Text = "Relè 2 off"

            ' Like language 4, this block does not assign ChBX_AOtest.Text.
            CBXsetAO_4mA.Text = "Calibrazione AO (4mA)"
            CBXsetAO_20mA.Text = "Calibrazione AO (20mA)"
            LBLselectErrorSignal.Text = "Segnale AO in errore"
            LBLselectAOsignal.Text = "Seleziona segnale AO"

            ' Italian error level captions.
            RDB_AOonError2mA.Text = "AO a errore 2mA"
            RDB_AOonError20mA.Text = "AO a errore 20mA"
            RDB_AOonError22mA.Text = "AO a errore 22mA"

            ' set tooltip texts
            ExitText = "Uscire dal programma senza mettere in sicurezza i dati o applicare al trasmettitore?"
            ConnectText = "Stabilire un collegamento con l'amplificatore di misura, assicurarsi che sia stata selezionata la corretta ComPort!"
            ComportText = "Selezionate la corretta ComPort del vostro amplificatore."
            DisconnectText = "Scollega il collegamento tra il PC e l'amplificatore."
            GetSettingsText = "Clicca qui per trasferire le impostazioni dell'amplificatore sul tuo PC."

            ' Italian range text.
            NUDsetRangeText = "Impostare il campo di misura desiderato con i tasti freccia o con l'immissione diretta da tastiera.
Il campo di misura corrisponde all'uscita analogica del trasmettitore (0/4-20mA).

Nota:
Il campo di misura non deve superare il campo massimo tarato (menu di calibrazione)!"

            ' Italian unit text.
            TBXmeasuringUnitText = "Inserire l'unità di misura.
L'unità è limitata a quattro caratteri (ASCII)."

            ' Italian damping text with 1 to 25.
            NUDdampText = "Impostare l'attenuazione desiderata del valore di misura con i tasti freccia o immettendo direttamente da tastiera. (Valori compresi tra 1 e 25).
Una maggiore attenuazione porta a risultati di misura più stabili in condizioni di processo rumorose."

            NUDoffsetText = "Impostare l'offset zero desiderato con i tasti freccia o immettendo direttamente da tastiera.
L'offset zero consente di impostare i risultati di misura a zero. Assicurarsi che il sensore misuri una concentrazione zero durante questo processo."

            ' Italian gain text with the "0,5" decimal comma form.
            NUDgainText = "Impostare il guadagno di misura desiderato con i tasti freccia o immettendo direttamente da tastiera. (Valori compresi tra 0,5 e 2).
Il menu Pendenza consente di correggere la calibrazione. Accertarsi che il sensore misuri una concentrazione nota vicina alla portata massima, 
Cambiare il guadagno finché il display del trasmettitore non mostra questa concentrazione."

            NUDsetpointText = "Impostare il punto d'intervento desiderato con i tasti freccia o con l'immissione diretta da tastiera.
Il punto di commutazione del relè definisce la concentrazione di commutazione del relè di allarme nel trasmettitore, 
L'allarme scatta quando la concentrazione supera questo valore."

            ' Italian hysteresis text.
            NUDhystereseText = "Impostare il valore di isteresi desiderato con i tasti freccia o immettendo direttamente da tastiera.
Il valore di isteresi influenza il punto di commutazione del relè di allarme nel trasmettitore.
L'allarme scatta quando la concentrazione supera il punto di commutazione più il valore di isteresi.
L'allarme viene resettato se la concentrazione scende al di sotto di una concentrazione del punto di commutazione meno il valore di isteresi."

            CMDapplySettingsText = "Scrivere tutte le impostazioni nella memoria permanente del trasmettitore."

            ' Italian backup text. Its example is only advice and is not used to build a name.
            CMDsafeToFileText = "Salva le impostazioni sul disco rigido del computer.
Si consiglia di combinare il numero di serie del trasmettitore e la data come nome del file di backup.
Esempio: AU2019_03250_03250_31_12_2019
Questo è utile per identificare il file di backup se si dispone di più di un trasmettitore."

            CMDreadFromFileText = "Importa i dati da un file di backup dal disco rigido del computer.

Nota:
Non dimenticare di trasferire queste impostazioni nella memoria permanente del trasmettitore."

            ' The Italian access code and expert access texts share their last line.
            TBXfactoryAccessCodeText = "Inserire il codice corretto per accedere ai menu esperti.

Nota:
Il codice di accesso corretto si trova nel manuale del trasmettitore o contattare la Obnomex Norvelix GmbH."

            CMDfactoryAccessText = "Richiamare il menu per esperti.

Nota:
Il codice di accesso corretto si trova nel manuale del trasmettitore o contattare la Obnomex Norvelix GmbH."

            CMDbasicSettingsText = "Richiamare il menu impostazioni di base."
            CMDcalMenuText = "Richiamare il menu di calibrazione."
            CMDhardwareSettingsText = "Richiamare il menu per le impostazioni hardware."

            ' Italian maximum range text, keeping 5 to 4000.
            NUDsetMaxRangeText = "Impostare il campo di misura massimo desiderato con i tasti freccia o immettendo direttamente da tastiera. (Valori da 5 a 4000).

Nota:
Si consiglia di impostare il campo massimo al doppio del valore del proprio campo di misura.
È necessario eseguire una nuova calibrazione se si modifica l'intervallo massimo dopo la calibrazione.
È possibile impostare qualsiasi campo di misura entro i limiti compresi tra lo zero e il campo massimo."

            LBLmaxRangeAUText = "Visualizzazione del campo massimo di misura fisica in unità di assorbimento (AU).
Questo valore viene calcolato automaticamente durante la procedura di azzeramento."

            LBLrawReadingDisplayText = "Visualizzazione del valore attuale misurato in unità di assorbimento (AU)
Da questi valori AU, tutti gli altri valori misurati sono calcolati in unità diverse."

            ' Italian zero sample text, stored in CMDsystemSetText for the zero sample button.
            CMDsystemSetText = "Preparare un liquido di calibrazione a concentrazione zero (liquido trasparente).
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di calibrazione.Proteggere il sensore dalla luce ambientale e fare clic sul pulsante -Leggere il punto zero-.
Proteggere il sensore dalla luce ambientale e fare clic sul pulsante -Leggere il punto zero-.

Lo strumento calcola il campo di misura fisico massimo in unità di assorbimento (AU) e
il liquido viene utilizzato come valore di misura zero."

            ' The Italian sample texts for 1 to 3 are identical. Sample 4 drops the last line.
            CMDreadSample1Text = "Preparare un liquido di taratura con la concentrazione che si può leggere su questo tasto.
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di taratura.
Proteggere il sensore dalla luce ambiente e fare clic sul pulsante -Leggere campione ....-.

Il valore AU del campione viene misurato e visualizzato nel pannello di controllo accanto al pulsante.
Continuare con il prossimo campione di calibrazione."

            CMDreadSample2Text = "Preparare un liquido di taratura con la concentrazione che si può leggere su questo tasto.
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di taratura.
Proteggere il sensore dalla luce ambiente e fare clic sul pulsante -Leggere campione ....-.

Il valore AU del campione viene misurato e visualizzato nel pannello di controllo accanto al pulsante.
Continuare con il prossimo campione di calibrazione."

            CMDreadSample3Text = "Preparare un liquido di taratura con la concentrazione che si può leggere su questo tasto.
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di taratura.
Proteggere il sensore dalla luce ambiente e fare clic sul pulsante -Leggere campione ....-.

Il valore AU del campione viene misurato e visualizzato nel pannello di controllo accanto al pulsante.
Continuare con il prossimo campione di calibrazione."

            CMDreadSample4Text = "Preparare un liquido di taratura con la concentrazione che si può leggere su questo tasto.
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di taratura.
Proteggere il sensore dalla luce ambiente e fare clic sul pulsante -Leggere campione ....-.

Il valore AU del campione viene misurato e visualizzato nel pannello di controllo accanto al pulsante."

            ' The four Italian sample field texts are identical.
            NUDsample1Text = "Il valore AU in questa casella di controllo viene generato automaticamente durante la calibrazione,
se si fa clic sul pulsante -Leggi campione....- a sinistra di questo campo.
È possibile modificare questi valori utilizzando i tasti freccia o inserendoli direttamente dalla tastiera.
Questo valore rappresenta l'assorbimento fisico del campione di calibrazione."

            NUDsample2Text = "Il valore AU in questa casella di controllo viene generato automaticamente durante la calibrazione,
se si fa clic sul pulsante -Leggi campione....- a sinistra di questo campo.
È possibile modificare questi valori utilizzando i tasti freccia o inserendoli direttamente dalla tastiera.
Questo valore rappresenta l'assorbimento fisico del campione di calibrazione."

            NUDsample3Text = "Il valore AU in questa casella di controllo viene generato automaticamente durante la calibrazione,
se si fa clic sul pulsante -Leggi campione....- a sinistra di questo campo.
È possibile modificare questi valori utilizzando i tasti freccia o inserendoli direttamente dalla tastiera.
Questo valore rappresenta l'assorbimento fisico del campione di calibrazione."

            NUDsample4Text = "Il valore AU in questa casella di controllo viene generato automaticamente durante la calibrazione,
se si fa clic sul pulsante -Leggi campione....- a sinistra di questo campo.
È possibile modificare questi valori utilizzando i tasti freccia o inserendoli direttamente dalla tastiera.
Questo valore rappresenta l'assorbimento fisico del campione di calibrazione."

            CHBXmeasureAUText = "Commutazione del sistema di misura su valori grezzi in unità di assorbimento (AU).

Nota:
La misurazione in unità di assorbimento (AU) è un'unità determinata fisicamente per misurare l'assorbimento della luce,
in questa modalità non è necessaria un'ulteriore calibrazione con campioni di calibrazione."

            ' Italian sensor type texts.
            RDBSingleWavelenghtText = "Configura il trasmettitore per il collegamento di sensori di assorbimento a canale singolo."
            RDBdualWavelengthText = "Configura il trasmettitore per il collegamento di sensori di assorbimento a due canali."
            RDBscatteredLightText = "Configura il trasmettitore per il collegamento di sensori di torbidità a luce diffusa."

            ' Italian channel 1 gain text with both target windows.
            NUDadjustMeasChSignalText = "Impostazione dell'amplificazione del segnale per il rivelatore (canale 1).
Se è collegato un rilevatore a luce diretta, impostare questo valore quando il liquido è chiaro / concentrazione zero nel sensore, 
che nel campo adiacente venga visualizzato un valore di misura compreso fra 3900 e 4000.
Se è collegato un rilevatore di luce diffusa, impostare questo valore alla massima concentrazione nel sensore, 
che si ottiene un valore di misura compreso tra 2000 e 2200 nel campo adiacente.

Nota:
Una modifica del guadagno richiede una nuova calibrazione!"

            ' The Italian channel 2 text is shorter than in the other languages and has no blank
            ' line between its first two sentences, but it states the same 3900 to 4000 target.
            NUDadjustRefChSignalText = "Imposta il guadagno del segnale per il rivelatore del canale 2.
Impostare i segnali trasmessi/assorbimento su un valore compreso tra 3900 e 4000 con un liquido trasparente (concentrazione zero) nel sensore. 

Nota:
La modifica del guadagno richiede una nuova calibrazione."

            ' The Italian lamp text's first line ends with a space kept in the string.
            NUDlampVoltageText = "Regolare l'alimentazione della lampada / LED con i tasti freccia o con l'immissione diretta da tastiera. 

Nota:
Una potenza troppo elevata può distruggere la lampada di misurazione / LED nel sensore!
Contattare Cylenix se non si è sicuri della potenza richiesta dalla lampada di misura del proprio sensore."

            ' Italian AO calibration texts.
            CBXsetAO_4mAText = "Selezionare questa opzione e collegare un misuratore di mA all'uscita analogica del trasmettitore.
Regolare l'impostazione fino a quando lo strumento legge 4mA."

            CBXsetAO_20mAText = "Selezionare questa opzione e collegare un misuratore di mA all'uscita analogica del trasmettitore.
Regolare l'impostazione fino a quando lo strumento legge 20mA."

            ' Italian span texts.
            RDB_0to20Text = "Selezionare questa opzione per impostare l'uscita analogica del trasmettitore su 0-20mA."
            RDB_4to20Text = "Selezionare questa opzione per impostare l'uscita analogica del trasmettitore su 4-20mA."

            RDB_AOonError2mAText = "Selezionare questa opzione per impostare l'uscita analogica del trasmettitore su 2mA per segnalare un guasto."
            RDB_AOonError22mAText = "Selezionare questa opzione per impostare l'uscita analogica del trasmettitore su 22mA per segnalare un guasto."

            ' Italian panel tooltip, a single line.
            TableLayoutPanel7Text = "I valori del segnale per la corrente scura e la corrente massima vengono generati durante l'esecuzione della funzione -Leggere punto zero - nel menu di calibrazione."

            ' Italian status strings, stored for use outside this method.
            LBLsystemFail_FailText = "Guasto al sistema, trasmissione bassa!"
            LBLsystemFail_OKText = "Stato del sistema OK!"
            LBLalarmStatus_OffText = "Relè di riferimento: Allarme disattivato!"
            LBLalarmStatus_OnText = "Relè di riferimento: Allarme attivato!"

            ' Italian photometry list.
            LBLphotometryText = "- Fotometro UV
- Fotometro NIR
- Fotometro a colori
- Luce diffusa Fotometro di torbidità"

            CHBXmeasureTransmissionText = "Commuta il sistema di misura su acquisizione dati grezzi della trasmissione luminosa (%).

Nota:
La misura della trasmissione (%) è un'unità determinata fisicamente per la registrazione dell'attenuazione della luce,
non è necessaria un'ulteriore calibrazione con campioni di calibrazione."

            ' Italian cleaning texts with the same limits.
            NUDcleaningIntervallText = "Specifica l'intervallo di pulizia (relè n. 2) per il sensore.
L'intervallo massimo di pulizia è di 2880 minuti (48 ore)."

            NUDcleaningDurationText = "Specificare la durata della pulizia.
Il tempo massimo di pulizia è di 600 secondi."

            NUDcleaningDelayText = "Impostare il ritardo dell'inizio della misura dopo la pulizia (Sec.).
Il ritardo massimo è di 600 secondi."

            RDBcleaningText = "Specifica il relè n. 2 come relè di controllo per un ciclo di pulizia."
            RDBsysFailText = "Specifica il relè n. 2 per l'indicazione di guasto."

            ' Italian erase warning, opening with "Attenzione:".
            CMDeraseEEpromText = "Attenzione:
Premere il pulsante -Trasferire le impostazioni sul trasmettitore misura- nel menu -Impostazioni di base- dopo aver cancellato gli EEproms!
Altrimenti il trasmettitore perderà le sue impostazioni dopo il riavvio/reset. La cancellazione richiede circa 10 secondi"

            ' Italian AO test text, with the same 0 to 4095 range.
            ChBX_AOtestText = "Nota:
L'uscita analogica può essere controllata usando il campo di impostazione corrispondente.
Impostare l'uscita su un valore qualsiasi tra 0mA (0) e circa 22mA (4095) utilizzando 
i tasti freccia o tramite immissione diretta con la tastiera."

            ' Italian hardware test and return texts.
            CMDhardwareTestText = "Accesso al menu per il test dei componenti hardware."
            CMDreturnHardwareSettingsText = "Ritorna al menu precedente. Riporta l'uscita analogica e i relè al funzionamento normale."

        End If


        ' Language 6 block.
        If Start.LanguagePointer = 6 Then
            ' Dutch captions. The members assigned are the same as in the English block, apart
            ' from ChBX_AOtest.
            LBLselectComPort.Text = "Selecteer Communicatiepoort"
            CMDConnect.Text = "Koppelen"
            CMDdisconnect.Text = "Loskoppelen"
            LBLsetMaxRange.Text = "Voer maximale meetbereik in"
            LBLsetRange.Text = "Voer meetbereik in"
            LBLenterUnit.Text = "Selecteer Maateenheid"
            LBLdamp.Text = "Demping"
            LBLoffset.Text = "Zero"
            LBLgain.Text = "Versterkingsfactor"
            LBLsetpoint.Text = "Relais Setpoint"
            LBLhysterese.Text = "Relais Hysterese"
            CMDaccessMesuringScreen.Text = "Toegang meetscherm"
            LBLlampVoltage.Text = "Intensiteit Lamp / LED"
            LBLmeasuringValue.Text = "Meetwaarden"
            LBLadjustMeasSignal.Text = "Stel Kanaal 1 Lichtsignaal in"
            LBLadjustRefSignal.Text = "Stel Kanaal 2 Lichtsignaal in"
            ' Dutch zero sample caption. The Dutch CMDsystemSetText and TableLayoutPanel7Text
            ' refer to it in the zero point step.
            CMDsystemSet.Text = "Lees het nulpunt"
            LBLmaxRangeInAU.Text = "Maximaal meetbereik absorptie-eenheden"
            LBLrawReading.Text = "Onverwerkt Signaal"
            CMDreadSample1.Text = "lees monster 1"
            CMDreadSample2.Text = "lees monster 2"
            CMDreadSample3.Text = "lees monster 3"
            CMDreadSample4.Text = "lees monster 4"
            LBLaccessCode.Text = "Voer de Toegangscode in"
            CMDfactoryAccess.Text = "Expert Toegang"
            CMDsafeToFile.Text = "Sla parameters in file"
            CMDreadFromFile.Text = "Lees Instellingen uit file"
            CMDgetTransmitterSettings.Text = "Lees versterkerinstellingen"
            ' Dutch apply button caption. The Dutch erase warning names the button in its own
            ' wording.
            CMDapplySettings.Text = "Schrijf instellingen in de meetversterker"

            ' Dutch caption for the AU check box.
            CHBXmeasureAU.Text = "Absorptiemeting (AU)"

            CMDbasicSettings.Text = "Basisinstellingen"
            CMDhardwareSettings.Text = "Hardware Instellingen"
            CMDcalMenu.Text = "Kalibrering"
            RDBSingleWavelenght.Text = "enkel kanaal absorptie"
            RDBdualWavelength.Text = "tweekanaals absorptie"
            RDBscatteredLight.Text = "Strooilicht troebelheid meting"
            ' GroupBox6 and CMDhardwareTest carry related captions, "Test Hardware" and "Hardware
            ' Test".
            GroupBox6.Text = "Test Hardware"
            GroupBox3.Text = "Basisinstellingen"
            ' GroupBox2 reads "Ijking" while CMDcalMenu reads "Kalibrering".
            GroupBox2.Text = "Ijking"
            GroupBox1.Text = "Hardware instellingen"
            CMDhardwareTest.Text = "Hardware Test"

            ' Dutch measuring screen labels.
            LBLRange2.Text = "Meetbereik"
            LBLUnit2.Text = "Maateenheid"
            LBLDamp2.Text = "Demping"
            LBLSetpt2.Text = "Relais Setpoint"
            LBLHyst2.Text = "Relais Hysterese"
            CHBXmeasureTransmission.Text = "Transmissiemeting (%)"

            ' Dutch cleaning captions with minutes and seconds.
            LBLcleaningInterval.Text = "Reinigingsinterval (minuten)"
            LBLcleaningDuration.Text = "Reinigingsduur (sec.)"
            LBLdelayTime.Text = "Meetvertraging na reiniging (sec.)"

            LBLrel4function.Text = "Relaisfunctie"
            RDBSysFail.Text = "Systeemfout"
            RDBcleaning.Text = "Reiniging"
            ' Dutch erase caption, with the double space.
            CMDeraseEEprom.Text = "Wis  EEprom"
            CMDreturnHardwareSettings.Text = "Terug naar Hardware-instellingen"

            ' Dutch relay captions, using "aan" and "uit".
            ChBX_Rel_1_on.Text = "Relais 1 aan"
            ChBX_Rel_1_off.Text = "Relais 1 uit"
            ChBX_Rel_2_on.Text = "Relais 2 aan"
            ChBX_Rel_2_off.Text = "Relais 2 uit"

            ' Like languages 4 and 5, this block does not assign ChBX_AOtest.Text.
            CBXsetAO_4mA.Text = "Kalibratie AO (4mA)"
            CBXsetAO_20mA.Text = "Kalibratie AO (20mA)"
            LBLselectErrorSignal.Text = "AO Signaal bij fout"
            LBLselectAOsignal.Text = "Selecteer AO-signaal"

            ' Dutch error level captions.
            RDB_AOonError2mA.Text = "AO fout 2mA"
            RDB_AOonError20mA.Text = "AO fout 20mA"
            RDB_AOonError22mA.Text = "AO fout 22mA"

            ' set tooltip texts
            ExitText = "Programma afsluiten zonder gegevens op te slaan of naar de meetversterker te schrijven?"
            ConnectText = "Maak een verbinding met de meetversterker, zorg ervoor dat de juiste ComPort is geselecteerd!"
            ComportText = "Selecteer de juiste ComPort van uw meetversterker."
            DisconnectText = "Ontkoppelt de verbinding tussen PC en meetversterker."
            GetSettingsText = "Klik hier om de meetversterkerinstellingen over te brengen naar uw PC."

            ' Dutch range text.
            NUDsetRangeText = "Stel het gewenste meetbereik in met de pijltjestoetsen of door directe invoer via het toetsenbord.
Het meetbereik komt overeen met de analoge uitgang van de zender (0/4-20mA).

Opmerking:
Het meetbereik mag het gekalibreerde maximale bereik (kalibratiemenu) niet overschrijden!"

            ' Dutch unit text.
            TBXmeasuringUnitText = "Voer uw meeteenheid in.
De eenheid is beperkt tot vier tekens (ASCII)."

            ' Dutch damping text with 1 to 25.
            NUDdampText = "Stel de gewenste meetwaardedemping in met de pijltjestoetsen of door directe invoer via het toetsenbord. (Waarden tussen 1 en 25).
Hogere demping leidt tot stabielere meetresultaten onder lawaaierige procesomstandigheden."

            NUDoffsetText = "Stel de gewenste nul offset in met de pijltjestoetsen of door directe invoer via het toetsenbord.
De nul offset maakt het mogelijk om de meetresultaten op nul te zetten. Zorg ervoor dat uw sensor tijdens dit proces een nulconcentratie meet."

            ' Dutch gain text with the "0,5" decimal comma form.
            NUDgainText = "Stel de gewenste meetversterking in met de pijltjestoetsen of door directe invoer via het toetsenbord. (Waarden tussen 0,5 en 2).
In het Hellingmenu kunt u de kalibratie corrigeren. Zorg ervoor dat uw sensor een bekende concentratie in de buurt van het maximale bereik meet, 
Wijzig de versterking totdat deze concentratie op het display van uw zender wordt weergegeven."

            NUDsetpointText = "Stel het gewenste schakelpunt in met de pijltjestoetsen of door directe invoer via het toetsenbord.
Het relaisschakelpunt bepaalt de schakelconcentratie van het alarmrelais in de zender, 
Het alarm wordt geactiveerd wanneer de concentratie deze waarde overschrijdt."

            ' Dutch hysteresis text.
            NUDhystereseText = "Stel de gewenste hysteresiswaarde in met de pijltjestoetsen of door directe invoer via het toetsenbord.
De hysteresiswaarde beïnvloedt het schakelpunt van het alarmrelais in de zender.
Het alarm wordt geactiveerd wanneer de concentratie het schakelpunt plus de hysteresiswaarde overschrijdt.
Het alarm wordt gereset als de concentratie onder een concentratie van het schakelpunt minus de hysteresiswaarde daalt."

            CMDapplySettingsText = "Schrijf alle instellingen in het permanente geheugen van uw meetversterker."

            ' Dutch backup text. Its example file name is only advice.
            CMDsafeToFileText = "Slaat uw instellingen op de harde schijf van uw computer op.
Wij adviseren een combinatie van het serienummer van uw meetversterker en de datum als naam voor het back-upbestand.
Voorbeeld: AU2019_03255_31_12_2019
Dit is handig voor het identificeren van het back-upbestand als u meer dan één meetversterker heeft."

            CMDreadFromFileText = "Importeert gegevens van een back-upbestand van de harde schijf van uw computer.

Opmerking:
Vergeet niet deze instellingen over te brengen naar het permanente geheugen van uw meetversterker."

            ' The Dutch access code and expert access texts end with nearly the same contact line.
            TBXfactoryAccessCodeText = "Voer de juiste code in om de expertmenu's te openen.

Opmerking:
De juiste toegangscode vindt u in de handleiding van de meetversterker of neem contact op met Obnomex Norvelix GmbH."

            CMDfactoryAccessText = "Bel expertmenu's.

Opmerking:
De juiste toegangscode vindt u in de handleiding van de zender of neem contact op met Obnomex Norvelix GmbH."

            CMDbasicSettingsText = "Roept het menu voor de basisinstellingen op."
            CMDcalMenuText = "Roep het kalibratiemenu op."
            CMDhardwareSettingsText = "Roep het menu voor de hardware-instellingen op."

            ' Dutch maximum range text, keeping 5 to 4000.
            NUDsetMaxRangeText = "Stel het gewenste maximale meetbereik in met de pijltjestoetsen of door directe invoer via het toetsenbord (waarden van 5 tot 4000).

Opmerkingen:
Wij raden u aan het maximale bereik op tweemaal de waarde van uw meetbereik in te stellen.
U moet een nieuwe kalibratie uitvoeren als u het maximale bereik na de kalibratie wijzigt.
U kunt een willekeurig meetbereik instellen binnen de grenzen tussen nul en maximum bereik."

            LBLmaxRangeAUText = "Weergave van het maximale fysieke meetbereik in absorptie-eenheden (AU).
Deze waarde wordt automatisch berekend tijdens de nulpuntprocedure."

            LBLrawReadingDisplayText = "Weergave van de actuele meetwaarde in absorptie-eenheden (AU).
Op basis van deze AU-waarden worden alle andere meetwaarden in verschillende eenheden berekend."

            ' Dutch zero sample text, stored for the zero sample button.
            CMDsystemSetText = "Bereid een kalibratievloeistof met nulconcentratie (heldere vloeistof).
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op de -Less nulpunt - knop.

Het instrument berekent het maximale fysieke meetbereik in absorptie-eenheden (AU) en
de vloeistof wordt gebruikt als een gemeten waarde van nul."

            ' The Dutch sample texts for 1 to 3 are identical. Sample 4 drops the last line.
            CMDreadSample1Text = "Bereid een kalibratievloeistof voor met de concentratie die u op deze toets kunt aflezen.
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op  -Lees monster ...-.

De AU waarde van het monster wordt gemeten en weergegeven op het bedieningspaneel naast de knop.
Ga verder met het volgende kalibratiemonster."

            CMDreadSample2Text = "Bereid een kalibratievloeistof voor met de concentratie die u op deze toets kunt aflezen.
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op  -Lees monster ...-.

De AU waarde van het monster wordt gemeten en weergegeven op het bedieningspaneel naast de knop.
Ga verder met het volgende kalibratiemonster."

            CMDreadSample3Text = "Bereid een kalibratievloeistof voor met de concentratie die u op deze toets kunt aflezen.
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op  -Lees monster ...-.

De AU waarde van het monster wordt gemeten en weergegeven op het bedieningspaneel naast de knop.
Ga verder met het volgende kalibratiemonster."

            CMDreadSample4Text = "Bereid een kalibratievloeistof voor met de concentratie die u op deze toets kunt aflezen.
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op  -Lees monster ...-.

De AU waarde van het monster wordt gemeten en weergegeven op het bedieningspaneel naast de knop."

            ' The four Dutch sample field texts are identical.
            NUDsample1Text = "De AU waarde in dit selectievakje wordt automatisch gegenereerd tijdens de kalibratie,
als u op de -Lees monster....-knop aan de linkerkant van dit veld klikt.
U kunt deze waarden bewerken met de pijltjestoetsen of door ze rechtstreeks via het toetsenbord in te voeren.
Deze waarde vertegenwoordigt de fysieke absorptie van uw kalibratiemonster."

            NUDsample2Text = "De AU waarde in dit selectievakje wordt automatisch gegenereerd tijdens de kalibratie,
als u op de -Lees monster....-knop aan de linkerkant van dit veld klikt.
U kunt deze waarden bewerken met de pijltjestoetsen of door ze rechtstreeks via het toetsenbord in te voeren.
Deze waarde vertegenwoordigt de fysieke absorptie van uw kalibratiemonster."

            NUDsample3Text = "De AU waarde in dit selectievakje wordt automatisch gegenereerd tijdens de kalibratie,
als u op de -Lees monster....-knop aan de linkerkant van dit veld klikt.
U kunt deze waarden bewerken met de pijltjestoetsen of door ze rechtstreeks via het toetsenbord in te voeren.
Deze waarde vertegenwoordigt de fysieke absorptie van uw kalibratiemonster."

            NUDsample4Text = "De AU waarde in dit selectievakje wordt automatisch gegenereerd tijdens de kalibratie,
als u op de -Lees monster....-knop aan de linkerkant van dit veld klikt.
U kunt deze waarden bewerken met de pijltjestoetsen of door ze rechtstreeks via het toetsenbord in te voeren.
Deze waarde vertegenwoordigt de fysieke absorptie van uw kalibratiemonster."

            CHBXmeasureAUText = "Omschakelen van het meetinstrument naar ruwe waarden in absorptie-eenheden (AU).

Opmerking:
De meting in absorptie-eenheden (AU) is een fysisch bepaalde eenheid voor het meten van de lichtabsorptie,
in deze modus is geen verdere kalibratie met behulp van kalibratiemonsters nodig."

            ' Dutch sensor type texts.
            RDBSingleWavelenghtText = "Configureert de meetinstrument voor de aansluiting van eenkanaalsabsorptiesensoren."
            RDBdualWavelengthText = "Configureert de meetinstrument voor de aansluiting van tweekanaals absorptiesensoren."
            RDBscatteredLightText = "Configureert de meetinstrument voor het aansluiten van strooilicht troebelheidssensoren."

            ' Dutch channel 1 gain text with both target windows.
            NUDadjustMeasChSignalText = "Instellen van de signaalversterking voor de detector (kanaal 1).
Als er een directe lichtdetector is aangesloten, stelt u deze waarde in wanneer de vloeistof helder / nulconcentratie in de sensor is, 
so dat een meetwaarde tussen 3900 en 4000 wordt weergegeven in het aangrenzende veld.
Als er een strooilichtdetector is aangesloten, stelt u deze waarde in op de maximale concentratie in de sensor, 
so dat je een gemeten waarde krijgt tussen 2000 en 2200 in het aangrenzende veld.

Opmerking:
Een verandering van de versterking vereist een nieuwe kalibratie!"

            ' Dutch channel 2 text, with the direct light target only.
            NUDadjustRefChSignalText = "Instellen van de signaalversterking voor de detector (kanaal 2).
Een directe lichtdetector is aangesloten, stelt u deze waarde in wanneer de vloeistof helder / nulconcentratie in de sensor is, 
so dat een meetwaarde tussen 3900 en 4000 wordt weergegeven in het aangrenzende veld.

Opmerking:
Een verandering van de versterking vereist een nieuwe kalibratie!"

            ' The Dutch lamp text's first line ends with a space kept in the string.
            NUDlampVoltageText = "Stel de lamp / LED-voeding in met de pijltjestoetsen of door directe invoer via het toetsenbord. 

Opmerking:
Een te hoog vermogen kan de meetlamp / LED in uw sensor kapot maken!
Neem contact op met Cylenix als u niet zeker bent van het benodigde vermogen van de meetlamp van uw sensor."

            ' Dutch AO calibration texts.
            CBXsetAO_4mAText = "WSelecteer deze optie en sluit een mA meter aan op de analoge uitgang van de meetomvormer.
Pas de instelling aan tot uw meter 4mA aangeeft."

            CBXsetAO_20mAText = "Selecteer deze optie en sluit een mA meter aan op de analoge uitgang van de meetomvormer.
Pas de instelling aan tot uw meter 20mA aangeeft."

            ' Dutch span texts.
            RDB_0to20Text = "Selecteer deze optie om de analoge uitgang van de meetomvormer in te stellen op 0-20mA."
            RDB_4to20Text = "Selecteer deze optie om de analoge uitgang van de meetomvormer in te stellen op 4-20mA."

            RDB_AOonError2mAText = "Selecteer deze optie om de analoge uitgang van de meetomvormer in te stellen op 2mA om een storing te melden."
            RDB_AOonError22mAText = "Selecteer deze optie om de analoge uitgang van de meetomvormer in te stellen op 22mA om een storing te melden."

            ' Dutch panel tooltip, a single line.
            TableLayoutPanel7Text = "De signaalwaarden voor donkere stroom en maximale stroom worden gegenereerd bij het uitvoeren van de functie -Lees  nulpunt - in het kalibratiemenu."
            ' Dutch status strings, stored for use outside this method.
            LBLsystemFail_FailText = "Systeemfout, lage transmissie!"
            LBLsystemFail_OKText = "Systeemstatus OK!"
            LBLalarmStatus_OffText = "Setpointrelais: Alarm uit!"
            LBLalarmStatus_OnText = "Setpoint relais: Alarm aan!"

            ' Dutch photometry list.
            LBLphotometryText = "- UV Fotometer
- NIR Fotometer
- Kleurfotometer
- Strooilicht Troebelheidsfotometer"

            CHBXmeasureTransmissionText = "Schakelt het meetsysteem over op de ruwe data-acquisitie van de lichttransmissie (%).

Opmerking:
De transmissiemeting (%) is een fysisch bepaalde eenheid voor het registreren van de lichtdemping,
er is geen verdere kalibratie met behulp van kalibratiemonsters nodig."

            ' Dutch cleaning texts with the same limits.
            NUDcleaningIntervallText = "Geeft het reinigingsinterval (relais nr. 2) voor de sensor aan.
Het maximale reinigingsinterval is 2880 minuten (48 uur)."

            NUDcleaningDurationText = "Geef de reinigingsduur aan.
De maximale reinigingstijd is 600 seconden."

            NUDcleaningDelayText = "Stel de startvertraging van de meting na de reiniging in (Sec.).
De maximale vertraging is 600 seconden."

            RDBcleaningText = "Specificeert relais nr. 2 als stuurrelais voor een reinigingscyclus."
            RDBsysFailText = "Specificeert relais nr. 2 voor storingsindicatie."

            ' Dutch erase warning, keeping the note of about 10 seconds.
            CMDeraseEEpromText = "Opmerking:
Druk op de knop -Schrijf basisinstellingen in de meetversterker- in het menu -Basisinstellingen- na het wissen van EEproms!
Anders verliest de Meetversterker zijn Instellingen na Herstart / Reset. Wissen duurt ongeveer 10 seconden"

            ' Dutch AO test text, with the same 0 to 4095 range.
            ChBX_AOtestText = "Opmerking:
De analoge uitgang kan worden gecontroleerd met behulp van het bijbehorende instelveld.
Stel de uitgang in op een willekeurige waarde tussen 0mA (0) en ongeveer 22mA (4095) met behulp van 
de pijltjestoetsen of door directe invoer met het toetsenbord"

            ' Dutch hardware test and return texts.
            CMDhardwareTestText = "Toegang tot het menu voor het testen van de hardwarecomponenten."
            CMDreturnHardwareSettingsText = "Keert terug naar het vorige menu. Stelt de analoge uitgang en het relais terug naar de normale werking."

        End If ' End language 6


        ' set tooltip texts in the control elements
        ' due to error in visual studio we have to set them new, what is stupid at best!
        With ToolTip1
            ' set tooltip texts

            .SetToolTip(CMDConnect, ConnectText)
            ' SetToolTip stores the string passed at this moment. Changing any ...Text variable
            ' after this point has no effect on the shown tooltip until SetToolTip is called again
            ' for that control.
            .SetToolTip(CBXcomport, ComportText)
            ' Disconnect button tooltip. Like every registration here, it takes the value the
            ' language block left in DisconnectText.
            .SetToolTip(CMDdisconnect, DisconnectText)

            ' CMDgetTransmitterSettings is paired with GetSettingsText, the one button whose text
            ' variable does not follow its control name.
            .SetToolTip(CMDgetTransmitterSettings, GetSettingsText)

            ' The seven basic setting fields get their tooltips in the same order as their
            ' captions appear in the language blocks.
            .SetToolTip(NUDsetRange, NUDsetRangeText)
            .SetToolTip(TBXmeasuringUnit, TBXmeasuringUnitText)
            .SetToolTip(NUDdamp, NUDdampText)
            .SetToolTip(NUDoffset, NUDoffsetText)
            .SetToolTip(NUDgain, NUDgainText)
            .SetToolTip(NUDsetpoint, NUDsetpointText)
            .SetToolTip(NUDhysterese, NUDhystereseText)

            ' The three file and transfer buttons. Their texts advise applying settings after
            ' reading from a file.
            .SetToolTip(CMDapplySettings, CMDapplySettingsText)
            .SetToolTip(CMDsafeToFile, CMDsafeToFileText)
            .SetToolTip(CMDreadFromFile, CMDreadFromFileText)

            ' The tooltip is registered on the access code text box. CMDfactoryAccess gets its own
            ' text on the next call.
            .SetToolTip(TBXfactoryAccessCode, TBXfactoryAccessCodeText)

            ' CMDfactoryAccess carries its own text, distinct from the access code box above even
            ' though the two share a closing line.
            .SetToolTip(CMDfactoryAccess, CMDfactoryAccessText)
            ' These three menu buttons are disabled or hidden at load. Their tooltips are
            ' registered anyway and stay attached for when the buttons become usable.
            .SetToolTip(CMDbasicSettings, CMDbasicSettingsText)
            .SetToolTip(CMDcalMenu, CMDcalMenuText)
            .SetToolTip(CMDhardwareSettings, CMDhardwareSettingsText)

            ' NUDsetMaxRange takes the range advice. LBLmaxRangeAU and LBLrawReadingDisplay are
            ' display controls, not the caption labels of the same names.
            .SetToolTip(NUDsetMaxRange, NUDsetMaxRangeText)
            .SetToolTip(LBLmaxRangeAU, LBLmaxRangeAUText)
            .SetToolTip(LBLrawReadingDisplay, LBLrawReadingDisplayText)

            ' Zero sample and the four sample buttons. The four sample texts are registered one to
            ' one, so the order here has no effect.
            .SetToolTip(CMDsystemSet, CMDsystemSetText)
            .SetToolTip(CMDreadSample1, CMDreadSample1Text)
            .SetToolTip(CMDreadSample2, CMDreadSample2Text)
            .SetToolTip(CMDreadSample3, CMDreadSample3Text)
            .SetToolTip(CMDreadSample4, CMDreadSample4Text)

            ' Each sample field gets its own variable, even though in each language the four texts
            ' are identical.
            .SetToolTip(NUDsample1, NUDsample1Text)
            .SetToolTip(NUDsample2, NUDsample2Text)
            .SetToolTip(NUDsample3, NUDsample3Text)
            .SetToolTip(NUDsample4, NUDsample4Text)

            ' The AU check box tooltip. The transmission check box is registered further down.
            .SetToolTip(CHBXmeasureAU, CHBXmeasureAUText)

            ' The three sensor type radio buttons.
            .SetToolTip(RDBSingleWavelenght, RDBSingleWavelenghtText)
            .SetToolTip(RDBdualWavelength, RDBdualWavelengthText)
            .SetToolTip(RDBscatteredLight, RDBscatteredLightText)

            ' The two channel gain fields, with their target reading windows.
            .SetToolTip(NUDadjustMeasChSignal, NUDadjustMeasChSignalText)
            .SetToolTip(NUDadjustRefChSignal, NUDadjustRefChSignalText)

            ' The lamp power field carries the warning text.
            .SetToolTip(NUDlampVoltage, NUDlampVoltageText)

            ' The two AO calibration check boxes.
            .SetToolTip(CBXsetAO_4mA, CBXsetAO_4mAText)
            .SetToolTip(CBXsetAO_20mA, CBXsetAO_20mAText)

            ' The 0-20 and 4-20 radio buttons get only tooltips in this method. Their captions
            ' come from the designer.
            .SetToolTip(RDB_0to20, RDB_0to20Text)
            .SetToolTip(RDB_4to20, RDB_4to20Text)

            ' Only two of the three error level options are registered here. RDB_AOonError20mA has
            ' no tooltip set in this method.
            .SetToolTip(RDB_AOonError2mA, RDB_AOonError2mAText)
            .SetToolTip(RDB_AOonError22mA, RDB_AOonError22mAText)

            .SetToolTip(TableLayoutPanel7, TableLayoutPanel7Text)

            ' The transmission mode check box, kept apart from the AU one in this list.
            .SetToolTip(CHBXmeasureTransmission, CHBXmeasureTransmissionText)

            ' RDBSysFail pairs with RDBsysFailText. The tooltip variable uses a lower-case s, and
            ' VB names are case-insensitive, so both spellings refer to the same variable.
            .SetToolTip(RDBSysFail, RDBsysFailText)
            ' The cleaning radio button pairs with RDBcleaningText.
            .SetToolTip(RDBcleaning, RDBcleaningText)

            ' The three cleaning fields are registered in a different order from their captions.
            ' The pairing is by name, so the order here does not matter.
            .SetToolTip(NUDcleaningDelay, NUDcleaningDelayText)
            ' NUDcleaningIntervall is spelled with a double l, and so is its text variable
            ' NUDcleaningIntervallText. Keep that spelling when referring to either.
            .SetToolTip(NUDcleaningIntervall, NUDcleaningIntervallText)
            ' The duration field, whose ValueChanged handler sends command 41.
            .SetToolTip(NUDcleaningDuration, NUDcleaningDurationText)
            ' The erase button's tooltip is the only warning shown before each click sends the
            ' erase frame.
            .SetToolTip(CMDeraseEEprom, CMDeraseEEpromText)


            ' The AO test tooltip is set in all six languages, even where the check box caption is
            ' not.
            .SetToolTip(ChBX_AOtest, ChBX_AOtestText)

            ' The hardware test button and the return button both get tooltips, but the relay and
            ' AO test check boxes inside the test page get none.
            .SetToolTip(CMDhardwareTest, CMDhardwareTestText)
            ' The return button's text promises normal operation. That is done by the button's
            ' click handler unchecking the test and relay boxes.
            .SetToolTip(CMDreturnHardwareSettings, CMDreturnHardwareSettingsText)

            ' Set Language Pointer to user selected language pointer
            LanguagePointerII = Start.LanguagePointer


        End With

        ' This runs once per load, after every caption and tooltip above has been set for the
        ' chosen language.
        Update_ReadButtonLanguage()


        ' Code to ensure that folder: "C:\Cylenix_TURBIsmart\"
        '      exists
        '      if not create it
        Try
            ' The check and the create run on every load. A failure here, such as no write access
            ' to the drive root, is caught so the form still opens.
            If Not Directory.Exists("C:\Cylenix_TURBIsmart\") Then
                ' Directory.CreateDirectory returns without error when the folder already exists,
                ' so the Exists check only skips a call that would do nothing. Any missing parent
                ' folders would also be created.
                Directory.CreateDirectory("C:\Cylenix_TURBIsmart\")
            End If
        Catch ex As Exception
            ' This message is English in every language, and ex.Message comes from the system.
            ' After the message, loading simply ends and the form is usable without the folder.
            MsgBox("Cannot create folder   C:\Cylenix_TURBIsmart " + ex.Message)
        End Try

    End Sub

End Class
