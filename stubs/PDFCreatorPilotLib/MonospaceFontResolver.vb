' Part of the stand-in for PDFCreatorPilotLib: PDFsharp's font resolver. The library always asks for
' "Lucida Console", which Linux lacks; every family is served by the monospaced DejaVu Sans Mono from
' Debian's package fonts-dejavu-core, read at run time. Bold and italic are simulated by PDFsharp.
Imports System.IO
Imports PdfSharp.Fonts

Friend Class MonospaceFontResolver
    Implements IFontResolver

    Private Const NomeFace As String = "DejaVuSansMono"
    Private Const FileFont As String = "/usr/share/fonts/truetype/dejavu/DejaVuSansMono.ttf"
    Private Shared Dati As Byte()

    Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Return New FontResolverInfo(NomeFace, bold, italic)
    End Function

    Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
        If Dati Is Nothing Then
            If Not File.Exists(FileFont) Then Throw New FileNotFoundException("Font missing (Debian package fonts-dejavu-core): " & FileFont, FileFont)
            Dati = File.ReadAllBytes(FileFont)
        End If
        Return Dati
    End Function

End Class
