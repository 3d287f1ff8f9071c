Namespace My

    ' The Visual Basic application framework starts the program with Start, the language choice.
    ' Start closes itself once it has shown Form1, so the program ends when all forms are closed.
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        ' The default instance, so that Form1_Load reads Start.LanguagePointer from this form.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.COLORsmart_Config_130.Start
        End Sub

    End Class

End Namespace
