''' <summary>
''' Lets the user pick one of six interface languages and remembers that choice between runs. Each
''' radio button's CheckedChanged handler sets LanguagePointer to its number, relabels the form's
''' label, button and text box in that language, and writes the button's checked state to user
''' settings. Start_Load reads those settings back, and the confirm button opens Form1 in place of
''' this form.
''' </summary>
Public Class Start

    ''' <summary>
    ''' Holds 1 to 6 to match RadioButton1 to RadioButton6, and stays 0 until a handler below sees
    ''' its button checked.
    ''' </summary>
    Public LanguagePointer As Integer

    Private Sub Start_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Restoring a stored True changes Checked, which raises that button's CheckedChanged
        ' handler, so the texts and LanguagePointer are applied again and the setting is re-saved.
        RadioButton1.Checked = My.Settings.Rdbt1
        RadioButton2.Checked = My.Settings.Rdbt2
        RadioButton3.Checked = My.Settings.Rdbt3
        RadioButton4.Checked = My.Settings.Rdbt4
        RadioButton5.Checked = My.Settings.Rdbt5
        RadioButton6.Checked = My.Settings.Rdbt6

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Only the newly checked button sets texts; for example, choosing RadioButton3 gives
        ' LanguagePointer 3 and French captions.
        If RadioButton1.Checked = True Then
            LanguagePointer = 1
            LBLlanguage.Text = "Select Language"
            CMDlanguage.Text = "Confirm and Procced"
            TBXsoftware.Text = "Configuration Software"
        End If
        ' Kept outside the If so that a button being unchecked also runs this and stores False,
        ' leaving only the current choice stored as True.
        My.Settings.Rdbt1 = RadioButton1.Checked
        ' Saving at once persists the choice even if the program ends before this form closes;
        ' Reload then re-reads the stored values.
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            LanguagePointer = 2
            LBLlanguage.Text = "Sprache Wählen"
            CMDlanguage.Text = "Bestätigen und fortfahren"
            TBXsoftware.Text = "Konfigurationssoftware"

        End If
        My.Settings.Rdbt2 = RadioButton2.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            LanguagePointer = 3
            LBLlanguage.Text = "Choisir la langue"
            CMDlanguage.Text = "Confirmer et continuer"
            TBXsoftware.Text = "Logiciel de configuration"
        End If
        My.Settings.Rdbt3 = RadioButton3.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            LanguagePointer = 4
            LBLlanguage.Text = "Seleccione el idioma"
            CMDlanguage.Text = "Confirmar y continuar"
            TBXsoftware.Text = "Software de configuración"
        End If
        My.Settings.Rdbt4 = RadioButton4.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            LanguagePointer = 5
            LBLlanguage.Text = "Seleziona la lingua"
            CMDlanguage.Text = "Conferma e continua"
            TBXsoftware.Text = "Software di configurazione"
        End If
        My.Settings.Rdbt5 = RadioButton5.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            LanguagePointer = 6
            LBLlanguage.Text = "Selecteer taal"
            CMDlanguage.Text = "Bevestig en ga verder"
            TBXsoftware.Text = "Configuratiesoftware"
        End If
        My.Settings.Rdbt6 = RadioButton6.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub CMDlanguage_Click(sender As Object, e As EventArgs) Handles CMDlanguage.Click

        ' The new form is shown before this one closes, so the confirmed choice carries on without
        ' a window gap.
        Dim mainForm As New Form1
        mainForm.Show()
        Me.Close()

    End Sub
End Class
