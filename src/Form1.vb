' Declares the state of a partial Windows Forms class that its designer attribute marks as
' generated, with the serial-port namespace imported for the rest of the class. Most setting and
' reading fields are Decimal or Integer values, and many are declared beside a pair of Byte fields
' named for their high and low halves. Frame bytes that have arrived only in part gather in
' RxPending, and a long run of String fields, one per control-like name, holds display texts.
' Apart from the constants and RxPending, no field gets a value here, so each starts at its type's
' default: zero, or Nothing for the strings and the array.
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim CalibrationPointer As Integer

    ' Array indexes and values of the frames, and 126, the byte that ends each frame.
    Const zero As Byte = 0
    Const one As Byte = 1
    Const two As Byte = 2
    Const three As Byte = 3
    Const four As Byte = 4
    Const five As Byte = 5
    Const termination As Byte = 126

    '**************************************************************************************SetupParameters**************************************************************************************************
    Dim MaximumRange As Decimal
    Dim Range As Decimal
    ''' <summary>
    ''' Range1 is an Integer beside the Decimal Range, so moving a value between them with CInt
    ''' rounds to the nearest whole number with ties to even, for example 2.5 gives 2 and 3.5 gives
    ''' 4.
    ''' </summary>
    Dim Range1 As Integer
    Dim MaxRangeInAU As Decimal
    ''' <summary>
    ''' Damping has no byte pair, so as a Byte it holds only 0 to 255, and a larger value overflows
    ''' on conversion.
    ''' </summary>
    Dim Damping As Byte
    Dim Offset As Decimal
    Dim Setpoint As Decimal
    ''' <summary>
    ''' Each byte of a HighByte/LowByte pair holds 0 to 255, so a value kept in a pair can take at
    ''' most 65,536 whole-number steps, and any fraction in a Decimal such as Setpoint is lost once
    ''' it is reduced to the pair.
    ''' </summary>
    Dim SetpointHighByte As Byte
    Dim SetpointLowByte As Byte
    Dim Hysterese As Decimal
    Dim LowByteOffset As Byte
    Dim HighByteOffset As Byte
    Dim LowByteHysterese As Byte
    Dim HighByteHysterese As Byte

    Dim ReceivedMeasuringValue As Decimal
    ''' <summary>
    ''' This value is a Double, unlike the Decimal measuring values around it, so assigning between
    ''' them carries Double's binary rounding; for example, 0.1 is not held exactly.
    ''' </summary>
    Dim ReceivedMeasuringValueII As Double
    Dim ReceivedRawMeasuringValue As Decimal
    Dim ReceivedRawMeasuringValueHighByte As Byte
    Dim ReceivedRawMeasuringValueLowByte As Byte
    Dim ReceivedRawMeasChSignal As Decimal
    Dim ReceivedRawMeasChSignalHighByte As Byte
    Dim ReceivedRawMeasChSignalLowByte As Byte
    Dim ReceivedRawRefChSignal As Decimal
    Dim ReceivedRawRefChSignalHighByte As Byte
    Dim ReceivedRawRefChSignalLowByte As Byte

    Dim AOselector As Byte
    Dim AOcalPointer As Byte
    Dim AOzero As Byte
    ''' <summary>
    ''' Only AOspan is an Integer with its own byte pair (AOspanHighByte and AOspanLowByte), while
    ''' AOzero, AOselector and AOonError are single Bytes limited to 0 to 255.
    ''' </summary>
    Dim AOspan As Integer
    Dim AOonError As Byte

    Dim MeasuringMode As Byte

    '********************************************************************* CalMenu *****************************************************************

    Dim GainLampVoltage As Integer
    Dim ReceivedLampVoltage As Decimal
    Dim ReceivedLampVoltageHighByte As Byte
    Dim ReceivedLampVoltageLowByte As Byte

    ''' <summary>
    ''' ReceivedUnit is an Integer rebuilt from or split into its two byte fields, so it keeps whole
    ''' numbers only.
    ''' </summary>
    Dim ReceivedUnit As Integer
    Dim ReceivedUnitHighByte As Byte
    Dim ReceivedUnitLowByte As Byte

    Dim Sample1 As Decimal
    Dim Sample2 As Decimal
    Dim Sample3 As Decimal
    Dim Sample4 As Decimal

    Dim Concentration1 As Integer
    Dim Concentration2 As Integer
    Dim Concentration3 As Integer
    Dim Concentration4 As Integer

    ''' <summary>
    ''' The array is declared without a size, so it stays Nothing until assigned, and indexing it
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Dim SettingsArray1() As String

    Dim Gain As Decimal
    Dim GainMeasChSignal As Byte
    Dim GainRefChSignal As Byte

    Dim LanguagePointerII As Byte

    Dim Passwort As String
    ' The access code to the expert menus, as the transmitter's manual gives it.
    Const AccessCode As String = "7319"

    ''' <summary>
    ''' Four single-byte unit fields sit beside the String fields TransferUnit and UnitComplete, so
    ''' any move between the two forms needs an explicit character or byte conversion.
    ''' </summary>
    Dim Unit1 As Byte
    Dim Unit2 As Byte
    Dim Unit3 As Byte
    Dim Unit4 As Byte

    Dim TransferUnit As String
    Dim UnitComplete As String

    Dim DataTransfer As String

    Dim RefChannelZeroSignal As Integer
    Dim MeasChannelZeroSignal As Integer
    Dim RefChDarkCurrent As Integer
    Dim MeasChDarkCurrent As Integer

    Dim StopByte As Byte
    ' The bytes of a received frame that has come only in part.
    ReadOnly RxPending As New List(Of Byte)


    Dim CacheMaximumRange As Decimal
    Dim CacheRange As Decimal

    Dim RDB1 As Byte
    Dim RDB2 As Byte
    Dim RDB3 As Byte
    Dim RDB4 As Byte
    Dim RDB5 As Byte
    Dim RDB6 As Byte
    Dim RDB7 As Byte
    Dim RDB8 As Byte

    Dim CHBX1 As Byte
    Dim CHBX2 As Byte

    Dim MaxRangeInAUhighByte As Byte
    Dim MaxRangeInAUlowByte As Byte

    Dim MeasChDarkCurrentHighByte As Byte
    Dim MeasChDarkCurrentLowByte As Byte
    Dim RefChDarkCurrentHighByte As Byte
    Dim RefChDarkCurrentLowByte As Byte

    Dim MeasChannelZeroSignalLowByte As Byte
    Dim MeasChannelZeroSignalHighByte As Byte
    Dim RefChannelZeroSignalLowByte As Byte
    Dim RefChannelZeroSignalHighByte As Byte

    Dim RangeHighByte As Byte
    Dim RangeLowByte As Byte

    Dim OffsetHighByte As Byte
    Dim OffsetLowByte As Byte

    Dim GainHighByte As Byte
    Dim GainLowByte As Byte

    Dim HystereseHighByte As Byte
    Dim HystereseLowByte As Byte

    Dim MaximumRangeHighByte As Byte
    Dim MaximumRangeLowByte As Byte

    Dim Sample1HighByte As Byte
    Dim Sample1LowByte As Byte
    Dim Sample2HighByte As Byte
    Dim Sample2LowByte As Byte
    Dim Sample3HighByte As Byte
    Dim Sample3LowByte As Byte
    Dim Sample4HighByte As Byte
    Dim Sample4LowByte As Byte

    Dim Concentration1HighByte As Byte
    Dim Concentration1LowByte As Byte
    Dim Concentration2HighByte As Byte
    Dim Concentration2LowByte As Byte
    Dim Concentration3HighByte As Byte
    Dim Concentration3LowByte As Byte
    Dim Concentration4HighByte As Byte
    Dim Concentration4LowByte As Byte

    Dim GainLampVoltageHighByte As Byte
    Dim GainLampVoltageLowByte As Byte

    Dim AOspanHighByte As Byte
    Dim AOspanLowByte As Byte

    ''' <summary>
    ''' These texts are kept one per control name and stay Nothing until assigned, so a control
    ''' given one of them before then shows an empty caption.
    ''' </summary>
    Dim ExitText As String
    Dim ConnectText As String
    Dim ComportText As String
    Dim DisconnectText As String
    Dim GetSettingsText As String

    Dim NUDsetRangeText As String
    Dim TBXmeasuringUnitText As String
    Dim NUDdampText As String
    Dim NUDoffsetText As String
    Dim NUDgainText As String
    Dim NUDsetpointText As String
    Dim NUDhystereseText As String
    Dim CMDapplySettingsText As String

    Dim CMDsafeToFileText As String
    Dim CMDreadFromFileText As String

    Dim TBXfactoryAccessCodeText As String
    Dim CMDfactoryAccessText As String

    Dim CMDbasicSettingsText As String
    Dim CMDcalMenuText As String
    Dim CMDhardwareSettingsText As String

    Dim NUDsetMaxRangeText As String
    Dim LBLmaxRangeAUText As String

    Dim LBLrawReadingDisplayText As String

    Dim CMDreadSample1Text As String
    Dim CMDreadSample2Text As String
    Dim CMDreadSample3Text As String
    Dim CMDreadSample4Text As String
    Dim NUDsample1Text As String
    Dim NUDsample2Text As String
    Dim NUDsample3Text As String
    Dim NUDsample4Text As String

    Dim CHBXmeasureAUText As String
    Dim RDBSingleWavelenghtText As String
    Dim RDBdualWavelengthText As String
    Dim RDBscatteredLightText As String

    Dim NUDadjustMeasChSignalText As String
    Dim NUDadjustRefChSignalText As String
    Dim NUDlampVoltageText As String
    Dim CBXsetAO_4mAText As String
    Dim CBXsetAO_20mAText As String
    Dim CMDsystemSetText As String

    Dim RDB_0to20Text As String
    Dim RDB_4to20Text As String
    Dim RDB_AOonError2mAText As String
    Dim RDB_AOonError22mAText As String
    Dim TableLayoutPanel7Text As String

    Dim AOtestValue As Integer
    Dim LBLsystemFail_FailText As String
    Dim LBLsystemFail_OKText As String
    Dim LBLalarmStatus_OffText As String
    Dim LBLalarmStatus_OnText As String
    Dim LBLphotometryText As String
    Dim CHBXmeasureTransmissionText As String


    Dim MarkerSystemFailORcleaning As Byte
    ''' <summary>
    ''' Interval, duration and delay are Integers, each with its own byte pair, unlike the
    ''' single-Byte marker declared just above them.
    ''' </summary>
    Dim CleaningInterval As Integer
    Dim CleaningIntervalHighByte As Byte
    Dim CleaningIntervalLowByte As Byte
    Dim CleaningDuration As Integer
    Dim CleaningDurationHighByte As Byte
    Dim CleaningDurationLowByte As Byte
    Dim CleaningDelay As Integer
    Dim CleaningDelayHighByte As Byte
    Dim CleaningDelayLowByte As Byte
    Dim RDBcleaningText As String
    Dim RDBsysFailText As String
    Dim NUDcleaningIntervallText As String
    Dim NUDcleaningDurationText As String
    Dim NUDcleaningDelayText As String
    Dim CMDeraseEEpromText As String
    Dim ChBX_AOtestText As String
    Dim CMDhardwareTestText As String
    Dim CMDreturnHardwareSettingsText As String

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

End Class
