' Stand-in for the outside PDF library PDFCreatorPilotLib (PDFDocument4, PDFDocument4Class, fontCharset),
' which can't be had here. It hands the work on to PDFsharp 6.2.4 (MIT): open a template or a saved
' file, write text at points from the top-left of the page, append the pages of other files, save.
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

Public Enum fontCharset
    DEFAULT_CHARSET = 1
    fcDEFAULT_CHARSET = 1
    FC_DEFAULT = 1
    fontDefault = 1
End Enum

Public Class PDFDocument4

    Private Documento As New PdfDocument
    Private ReadOnly Fonts As New List(Of KeyValuePair(Of String, XFontStyleEx))
    Private FontCorrente As XFont
    Private Grafica As XGraphics
    Private PaginaGrafica As PdfPage

    Public Sub New()
        If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New MonospaceFontResolver
    End Sub

    ' The licence data has no effect: no key is made or checked.
    Public Sub SetLicenseData(ByVal name As String, ByVal key As String)
    End Sub

    ' Loads a PDF file (a template page or a saved file) as the current document.
    Public Sub Open(ByVal fileName As String, Optional ByVal password As String = "")
        Dim Nuovo As PdfDocument = Leggi(fileName, password, PdfDocumentOpenMode.Modify)
        ChiudiGrafica()
        Documento = Nuovo
    End Sub

    ' Returns a font id for UseFont; the charset has no effect (every font writes Unicode text).
    Public Function AddFont(ByVal name As String, Optional ByVal bold As Boolean = False, Optional ByVal italic As Boolean = False, Optional ByVal underline As Boolean = False, Optional ByVal strikeout As Boolean = False, Optional ByVal charset As fontCharset = fontCharset.DEFAULT_CHARSET) As Integer
        Dim Stile As XFontStyleEx = XFontStyleEx.Regular
        If bold Then Stile = Stile Or XFontStyleEx.Bold
        If italic Then Stile = Stile Or XFontStyleEx.Italic
        If underline Then Stile = Stile Or XFontStyleEx.Underline
        If strikeout Then Stile = Stile Or XFontStyleEx.Strikeout
        Fonts.Add(New KeyValuePair(Of String, XFontStyleEx)(name, Stile))
        Return Fonts.Count
    End Function

    Public Sub UseFont(ByVal fontId As Integer, ByVal size As Integer)
        Dim Font As KeyValuePair(Of String, XFontStyleEx) = Fonts(fontId - 1)
        FontCorrente = New XFont(Font.Key, size, Font.Value)
    End Sub

    ' Writes text on the last page: x, y in points from the top-left corner, y grows downwards and
    ' is the text's baseline. A document without pages gets a blank A4 page first.
    Public Sub ShowTextAt(ByVal x As Integer, ByVal y As Integer, ByVal text As String)
        If String.IsNullOrEmpty(text) Then Exit Sub
        If FontCorrente Is Nothing Then Throw New InvalidOperationException("No font selected: call AddFont and UseFont first.")
        If Documento.PageCount = 0 Then Documento.AddPage().Size = PdfSharp.PageSize.A4
        Dim Pagina As PdfPage = Documento.Pages(Documento.PageCount - 1)
        If Grafica Is Nothing OrElse PaginaGrafica IsNot Pagina Then
            ChiudiGrafica()
            Grafica = XGraphics.FromPdfPage(Pagina, XGraphicsPdfPageOptions.Append)
            PaginaGrafica = Pagina
        End If
        Grafica.DrawString(text, FontCorrente, XBrushes.Black, x, y, XStringFormats.BaseLineLeft)
    End Sub

    ' Writes the document to fileName; openAfterSave is not used (the callers always pass False).
    Public Sub SaveToFile(ByVal fileName As String, ByVal openAfterSave As Boolean)
        ChiudiGrafica()
        Using Flusso As New FileStream(fileName, FileMode.Create, FileAccess.Write)
            Documento.Save(Flusso, False)
        End Using
    End Sub

    ' Appends the pages of another PDF file to the current document.
    Public Sub Append(ByVal fileName As String, ByVal password As String)
        Dim Altro As PdfDocument = Leggi(fileName, password, PdfDocumentOpenMode.Import)
        ChiudiGrafica()
        For Each Pagina As PdfPage In Altro.Pages
            Documento.AddPage(Pagina)
        Next
    End Sub

    ' The file is read whole, so it stays free for the caller to delete or overwrite.
    Private Shared Function Leggi(ByVal fileName As String, ByVal password As String, ByVal modo As PdfDocumentOpenMode) As PdfDocument
        Dim Flusso As New MemoryStream(File.ReadAllBytes(fileName))
        If String.IsNullOrEmpty(password) Then Return PdfReader.Open(Flusso, modo)
        Return PdfReader.Open(Flusso, password, modo)
    End Function

    Private Sub ChiudiGrafica()
        If Grafica IsNot Nothing Then Grafica.Dispose()
        Grafica = Nothing
        PaginaGrafica = Nothing
    End Sub

End Class

Public Class PDFDocument4Class
    Inherits PDFDocument4
End Class
