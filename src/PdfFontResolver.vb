Imports PdfSharp.Fonts

''' <summary>
''' Gives PDFsharp the font files of the faces pdf.vb names. Outside Windows PDFsharp finds no
''' system font by itself, so every face is read from Liberation Sans, metric-compatible with Arial.
''' </summary>
Public Class PdfFontResolver
    Implements IFontResolver

    Private Const Cartella As String = "/usr/share/fonts/truetype/liberation/"

    Public Function ResolveTypeface(ByVal familyName As String, ByVal isBold As Boolean, ByVal isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Dim stile As String = If(isBold, "Bold", "") & If(isItalic, "Italic", "")
        Return New FontResolverInfo("LiberationSans-" & If(stile = "", "Regular", stile))
    End Function

    Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
        Return IO.File.ReadAllBytes(Cartella & faceName & ".ttf")
    End Function
End Class
