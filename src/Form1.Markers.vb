' Holds byte-valued selection and marker state fields for the form, and its constructor builds the
' designer-created controls.
Partial Public Class Form1
    Private AUselector As Byte = 0 'Buttons readout TAB


    Private MerkerButtonGetSetting As Byte = 0 'Button GetSetting
    Private MarkerDataSafed As Byte = 0
    ''' <summary>
    ''' Declared without a type, so this field is an Object holding a boxed integer 0.
    ''' </summary>
    Dim MarkerDataTransfered = 0

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
