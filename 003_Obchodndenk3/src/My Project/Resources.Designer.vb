' The project's own resources: the six pages that Kopirovat_nove_soubory writes beside the exe.
' The pages are embedded as files (Resources\*.htm, named by file name without extension); a .resx
' with Byte() file references would need preserialized resources on this build.

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private Function Soubor(nazev As String) As Byte()
            Using proud As IO.Stream = GetType(Resources).Assembly.GetManifestResourceStream(nazev), pamet As New IO.MemoryStream
                proud.CopyTo(pamet)
                Return pamet.ToArray()
            End Using
        End Function

        Friend ReadOnly Property EcoCal() As Byte()
            Get
                Return Soubor("EcoCal")
            End Get
        End Property

        Friend ReadOnly Property EcoInv() As Byte()
            Get
                Return Soubor("EcoInv")
            End Get
        End Property

        Friend ReadOnly Property EcoMQL() As Byte()
            Get
                Return Soubor("EcoMQL")
            End Get
        End Property

        Friend ReadOnly Property EcoTV() As Byte()
            Get
                Return Soubor("EcoTV")
            End Get
        End Property

        Friend ReadOnly Property Heatmap() As Byte()
            Get
                Return Soubor("Heatmap")
            End Get
        End Property

        Friend ReadOnly Property Heatmap2() As Byte()
            Get
                Return Soubor("Heatmap2")
            End Get
        End Property
    End Module
End Namespace
