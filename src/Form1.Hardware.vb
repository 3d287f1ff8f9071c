Imports System.ComponentModel

Partial Public Class Form1
    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the designer components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Это необходимо для конструктора форм Windows Forms.

#Region " AO Calibration "

#End Region

#Region " Settings "

    ''' <summary>
    ''' Sends the cleaning interval as the frame "40:&lt;value&gt;:126:", so an interval of 15 puts
    ''' "40:15:126:" on the port. While the port is closed nothing is sent and CleaningInterval
    ''' keeps its old value.
    ''' </summary>
    Private Sub NUDcleaningIntervall_ValueChanged(sender As Object, e As EventArgs) Handles NUDcleaningIntervall.ValueChanged

        If SerialPort1.IsOpen Then 'если порт открыт то отправляем данные в com порт
            ' Convert.ToInt32 rounds a fractional Decimal to the nearest whole number, with halves
            ' going to even, so 2.5 becomes 2 and 3.5 becomes 4.
            CleaningInterval = Convert.ToInt32(NUDcleaningIntervall.Value)
            ' A failed write is swallowed here; the only visible trace is the label colour set
            ' below from IsOpen.
            Try 'отправка значения уствки в слейва
                ' Storing the Integer in the String array turns it into its decimal text, so the
                ' frame carries digits, not a raw byte.
                SettingsArray1 = {"40", ":", CleaningInterval, ":", termination, ":"}
                Dim SerialData1 As String = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                ' DTR and RTS are raised after every write and stay raised; nothing here lowers
                ' them.
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        ' The colour is picked from IsOpen after the write attempt, so a port that closed during
        ' the write shows red.
        If Not SerialPort1.IsOpen Then 'если порт закрыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen Then 'если порт открыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом
    End Sub
    ''' <summary>
    ''' Same frame as the interval handler with command 41, e.g. a duration of 5 sends "41:5:126:".
    ''' </summary>
    Private Sub NUDcleaningDuration_ValueChanged(sender As Object, e As EventArgs) Handles NUDcleaningDuration.ValueChanged

        If SerialPort1.IsOpen Then 'если порт открыт то отправляем данные в com порт
            CleaningDuration = Convert.ToInt32(NUDcleaningDuration.Value)
            Try 'отправка значения уствки в слейва
                SettingsArray1 = {"41", ":", CleaningDuration, ":", termination, ":"}
                Dim SerialData1 As String = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        If Not SerialPort1.IsOpen Then 'если порт закрыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen Then 'если порт открыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом

    End Sub
    ''' <summary>
    ''' Same frame with command 42, for the cleaning delay.
    ''' </summary>
    Private Sub NUDcleaningDelay_ValueChanged(sender As Object, e As EventArgs) Handles NUDcleaningDelay.ValueChanged

        If SerialPort1.IsOpen Then 'если порт открыт то отправляем данные в com порт
            CleaningDelay = Convert.ToInt32(NUDcleaningDelay.Value)
            Try 'отправка значения уствки в слейва
                SettingsArray1 = {"42", ":", CleaningDelay, ":", termination, ":"}
                Dim SerialData1 As String = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        If Not SerialPort1.IsOpen Then 'если порт закрыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen Then 'если порт открыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом

    End Sub

#End Region

#Region " testval of the AO "
    ''' <summary>
    ''' Showing or hiding the test value box and clearing the calibration boxes happen whether or
    ''' not the port is open; only the "31" frame depends on it.
    ''' </summary>
    Private Sub ChBX_AOtest_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_AOtest.CheckedChanged

        If ChBX_AOtest.Checked = True Then NUD_AOtestValue.Show()
        If ChBX_AOtest.Checked = False Then NUD_AOtestValue.Hide()

        ' All four statements after Then belong to this single-line If. The 4 mA and 20 mA boxes
        ' are cleared and the span and zero boxes hidden only when test mode is switched on.
        ' Clearing a checked box raises its CheckedChanged handler.
        If ChBX_AOtest.Checked = True Then CBXsetAO_4mA.Checked = False : CBXsetAO_20mA.Checked = False : NUD_AOspan.Hide() : NUD_AOzero.Hide()

        If SerialPort1.IsOpen = True Then
            ' Entering test mode sends "31:8:126:", leaving it sends "31:0:126:".
            If ChBX_AOtest.Checked = True Then AOcalPointer = 8 Else AOcalPointer = 0
            Try 'отправка значения уствки в слейва
                SettingsArray1 = {"31", ":", AOcalPointer, ":", termination, ":"}
                Dim SerialData1 As String = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом
    End Sub

    ''' <summary>
    ''' Sends the analog-output test value as "43:&lt;value&gt;:126:", e.g. 12 gives "43:12:126:".
    ''' </summary>
    Private Sub NUD_AOtestValue_ValueChanged(sender As Object, e As EventArgs) Handles NUD_AOtestValue.ValueChanged

        If SerialPort1.IsOpen Then 'если порт открыт то отправляем данные в com порт
            AOtestValue = Convert.ToInt32(NUD_AOtestValue.Value)
            Try 'отправка значения уствки в слейва
                SettingsArray1 = {"43", ":", AOtestValue, ":", termination, ":"}
                Dim SerialData1 As String = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        If Not SerialPort1.IsOpen Then 'если порт закрыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen Then 'если порт открыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом
    End Sub
#End Region

#Region " EEprom Erase "

    ''' <summary>
    ''' Each click sends "44:1:126:" with no confirmation step.
    ''' </summary>
    Private Sub CMDeraseEEprom_Click(sender As Object, e As EventArgs) Handles CMDeraseEEprom.Click

        If SerialPort1.IsOpen Then 'если порт открыт то отправляем данные в com порт
            Dim eraserValue As Byte = 1
            Try 'отправка значения уствки в слейва
                SettingsArray1 = {"44", ":", eraserValue, ":", termination, ":"}
                Dim SerialData1 As String = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        If Not SerialPort1.IsOpen Then 'если порт закрыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen Then 'если порт открыт то индикация этим цветом
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом

    End Sub

#End Region

#Region " Toolbox Events "

    ''' <summary>
    ''' Clearing the calibration boxes here raises their CheckedChanged handlers if they were
    ''' checked.
    ''' </summary>
    Private Sub CMDhardwareTest_Click(sender As Object, e As EventArgs) Handles CMDhardwareTest.Click

        GroupBox1.Hide()
        GroupBox4.Hide()

        GroupBox6.Show()

        CBXsetAO_4mA.Checked = False
        CBXsetAO_20mA.Checked = False

    End Sub

    ''' <summary>
    ''' Unchecking the test and relay boxes raises their handlers. With the port open, leaving the
    ''' test page sends "31:0:126:" if test mode was on, and "45:3:126:" or "46:3:126:" for each
    ''' relay box that was checked.
    ''' </summary>
    Private Sub CMDreturnHardwareSettings_Click(sender As Object, e As EventArgs) Handles CMDreturnHardwareSettings.Click

        GroupBox6.Hide()

        GroupBox1.Show()
        GroupBox4.Show()

        ChBX_AOtest.Checked = False

        ChBX_Rel_1_on.Checked = False
        ChBX_Rel_1_off.Checked = False
        ChBX_Rel_2_on.Checked = False
        ChBX_Rel_2_off.Checked = False

    End Sub

    ''' <summary>
    ''' Relay 1 uses command 45. Value 1 means on, 0 means off, and 3 is sent when a box is cleared
    ''' so that neither is chosen.
    ''' </summary>
    Private Sub ChBX_Rel_1_on_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_Rel_1_on.CheckedChanged

        Dim SerialData1 As String
        Dim valueRelay1 As Byte
        If SerialPort1.IsOpen = True Then
            ' Clearing the off box runs its handler at once. If it was checked, the device first
            ' gets "45:3:126:" and then "45:1:126:" from this handler. The on and off boxes are
            ' kept exclusive only while the port is open; with it closed, both can be checked.
            If ChBX_Rel_1_on.Checked = True Then ChBX_Rel_1_off.Checked = False : valueRelay1 = 1
            If ChBX_Rel_1_on.Checked = False Then valueRelay1 = 3
            Try 'отправка значения уствки в слейва
                SettingsArray1 = {"45", ":", valueRelay1, ":", termination, ":"}
                SerialData1 = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом

    End Sub

    Private Sub ChBX_Rel_1_off_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_Rel_1_off.CheckedChanged

        Dim SerialData1 As String
        Dim valueRelay1 As Byte
        If SerialPort1.IsOpen = True Then
            ' Mirror of the on handler: a checked off box clears on, which first sends
            ' "45:3:126:", then this handler sends "45:0:126:".
            If ChBX_Rel_1_off.Checked = True Then ChBX_Rel_1_on.Checked = False : valueRelay1 = 0
            If ChBX_Rel_1_off.Checked = False Then valueRelay1 = 3
            Try 'отправка значения уствки в слейва
                SettingsArray1 = {"45", ":", valueRelay1, ":", termination, ":"}
                SerialData1 = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом

    End Sub

    ''' <summary>
    ''' Relay 2 uses command 46 with the same values as relay 1.
    ''' </summary>
    Private Sub ChBX_Rel_2_on_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_Rel_2_on.CheckedChanged

        Dim SerialData1 As String
        Dim valueRelay1 As Byte
        If SerialPort1.IsOpen = True Then
            ' As for relay 1, clearing a checked off box first sends "46:3:126:", then this
            ' handler sends "46:1:126:".
            If ChBX_Rel_2_on.Checked = True Then ChBX_Rel_2_off.Checked = False : valueRelay1 = 1
            If ChBX_Rel_2_on.Checked = False Then valueRelay1 = 3
            Try 'отправка значения уствки в слейва
                SettingsArray1 = {"46", ":", valueRelay1, ":", termination, ":"}
                SerialData1 = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        ' Comparison binds tighter than Not, so this is Not (IsOpen = True), true only when the
        ' port is closed.
        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом

    End Sub

    Private Sub ChBX_Rel_2_off_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_Rel_2_off.CheckedChanged

        Dim SerialData1 As String
        Dim valueRelay1 As Byte
        If SerialPort1.IsOpen = True Then
            If ChBX_Rel_2_off.Checked = True Then ChBX_Rel_2_on.Checked = False : valueRelay1 = 0
            If ChBX_Rel_2_off.Checked = False Then valueRelay1 = 3
            Try 'отправка значения уствки в слейва
                SettingsArray1 = {"46", ":", valueRelay1, ":", termination, ":"}
                SerialData1 = SettingsArray1(zero) + SettingsArray1(one) + SettingsArray1(two) + SettingsArray1(three) + SettingsArray1(four) + SettingsArray1(five)
                SerialPort1.Write(SerialData1) 'отправляем данные в ком порт
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try 'отправка значения уствки в слейва
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If 'если порт закрыт то индикация этим цветом
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If 'если порт открыт то индикация этим цветом

    End Sub
#End Region

End Class
