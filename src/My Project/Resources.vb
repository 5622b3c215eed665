Namespace My.Resources

    ''' <summary>
    ''' The project's resources, embedded in the assembly by DilutionCalc.vbproj.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        ''' <summary>
        ''' The logo art is missing: Resources\logo_evrebex.png is a blank placeholder image.
        ''' </summary>
        Friend ReadOnly Property logo_evrebex() As Global.System.Drawing.Bitmap
            Get
                Return New Global.System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("logo_evrebex.png"))
            End Get
        End Property
    End Module
End Namespace
