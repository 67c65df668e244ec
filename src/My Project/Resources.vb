Namespace My.Resources
    ''' <summary>The project's own resources: the images embedded in SGEN3.exe.</summary>
    Friend Module Resources
        ''' <summary>The About window's background, a blank placeholder image.</summary>
        Friend ReadOnly Property Nyu() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("SGEN3.Nyu.png"))
            End Get
        End Property
    End Module
End Namespace
