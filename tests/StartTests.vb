Imports System.IO

Public Class StartTests

    <Fact>
    Public Sub ChosenLanguageIsStoredAndTheMainWindowOpensInIt()
        ' Opens Start and Form1 without a link, so the form is disposed in Finally rather than by
        ' TransmitterLink.
        Dim form = TransmitterLink.OpenMainWindow(3)
        Try
            ' Choosing the third language stores only Rdbt3 as checked.
            Assert.Equal({False, False, True, False, False, False},
                         {My.Settings.Rdbt1, My.Settings.Rdbt2, My.Settings.Rdbt3, My.Settings.Rdbt4, My.Settings.Rdbt5, My.Settings.Rdbt6})
            Assert.Equal("Connecter", form.CMDConnect.Text)
            Assert.Equal("Accès Expert", form.CMDfactoryAccess.Text)
            Assert.StartsWith("Lire échantillon 1", form.CMDreadSample1.Text)
            Assert.Equal("Etablir une connexion avec l'amplificateur de mesure, s'assurer que le ComPort correct est sélectionné!",
                         form.ToolTip1.GetToolTip(form.CMDConnect))
        Finally
            form.Dispose()
        End Try
    End Sub

    ' Answers the next file dialog with the path, as a person types it and presses Save or Open.
    Private Shared Sub AnswerFileDialog(path As String)
        ' A Windows Forms timer ticks on the UI thread, so it fires while the dialog's modal loop
        ' is running.
        Dim timer As New Timer() With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ' The dialog is taken to be the open form that has an accept button and isn't
                ' Form1, and each tick returns until such a form appears.
                Dim dialog = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.AcceptButton IsNot Nothing AndAlso Not TypeOf f Is Form1)
                If dialog Is Nothing Then Return
                ' Disposing on the first find answers only one dialog, so each file action needs
                ' its own call.
                timer.Dispose()
                Dim controls = dialog.Controls.OfType(Of Control)()
                ' The editable combo box is the one that takes the file name.
                controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                dialog.AcceptButton.PerformClick()
            End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub SavedSettingsAreReadBackFromTheFile()
        Dim file = Path.Combine(Path.GetTempPath(), "colorsmart-settings-test.txt")
        ' Deleting the file first means the Exists check shows that this run wrote it.
        IO.File.Delete(file)
        Using link As New TransmitterLink()
            Dim form = link.Form
            form.CMDgetTransmitterSettings.PerformClick()
            link.SendFrame(TransmitterLink.SettingsFrame(), Function() form.NUDcleaningDelay.Value = 30)
            form.RDBSingleWavelenght.Checked = True
            ' A file that cannot be written is told of.
            AnswerFileDialog(Path.Combine(Path.GetTempPath(), "no-such-folder", "settings.txt"))
            ' MessagesShownBy skips forms with a combo box, so the file dialog isn't counted and
            ' the 1 is the message about the failed write.
            Assert.Equal(1, TransmitterLink.MessagesShownBy(AddressOf form.CMDsafeToFile.PerformClick))
            AnswerFileDialog(file)
            form.CMDsafeToFile.PerformClick()
            Assert.True(IO.File.Exists(file))

            ' Each control changed here is one that reading the file should restore.
            form.NUDdamp.Value = 3
            form.TBXmeasuringUnit.Text = "NTU"
            form.NUDsample3.Value = 0.1D
            form.NUD_AOzero.Value = 0
            form.CHBXmeasureTransmission.Checked = True
            form.RDBSysFail.Checked = True
            AnswerFileDialog(file)
            form.CMDreadFromFile.PerformClick()

            Assert.Equal(7D, form.NUDdamp.Value)
            Assert.Equal("g/l ", form.TBXmeasuringUnit.Text)
            Assert.Equal(0.6D, form.NUDsample3.Value)
            Assert.Equal(-7D, form.NUD_AOzero.Value)
            Assert.True(form.RDBSingleWavelenght.Checked)
            Assert.False(form.CHBXmeasureTransmission.Checked)
            Assert.True(form.RDBcleaning.Checked)
            Assert.Equal(160D, form.NUDsetMaxRange.Value)
            Assert.Equal(80D, form.NUDsetRange.Value)
            ' The zero signal 3900 came from the settings frame and is read back from the file as
            ' well.
            Assert.Equal("Ref. Signal Reference Ch.: 3900", form.LBLrefSignalRefsCh.Text)

            ' So is a file that holds no settings, and the controls keep theirs.
            IO.File.WriteAllText(file, "")
            AnswerFileDialog(file)
            Assert.Equal(1, TransmitterLink.MessagesShownBy(AddressOf form.CMDreadFromFile.PerformClick))
            ' Damping stays at the 7 set by the earlier read.
            Assert.Equal(7D, form.NUDdamp.Value)
        End Using
    End Sub

End Class
