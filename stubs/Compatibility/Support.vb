' Stand-in for the Support module of Microsoft.VisualBasic.Compatibility.VB6, the VB6 compatibility
' library that is not to be had here: only what GeoKoord calls.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ' 1440 twips make an inch; the screen is taken at 96 dpi, so 15 twips make a pixel.
        Private Const twipsPerPixel As Double = 1440 / 96

        Public Function Format(ByVal expression As Object, Optional ByVal style As String = "") As String
            Return Strings.Format(expression, style)
        End Function

        Public Function TwipsToPixelsX(ByVal x As Double) As Double
            Return x / twipsPerPixel
        End Function

        Public Function TwipsToPixelsY(ByVal y As Double) As Double
            Return y / twipsPerPixel
        End Function

    End Module

End Namespace
