Namespace My.Resources

    ' The program's images, embedded in the assembly as PNG files.
    ' LogoKlein.png is a blank placeholder: the art of the logo is missing.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Friend ReadOnly Property LogoKlein() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("LogoKlein.png"))
            End Get
        End Property

    End Module

End Namespace
