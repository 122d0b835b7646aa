' Holds per-instance state (a PDF document reference, the TEMP folder, a template folder path,
' string fields and arrays, a list form and a progress form), and checks that a template folder
' contains all nine numbered PDF files.
Partial Public Class clsStampaModelloSintetico
    Private PDFPrincipale As PDFCreatorPilotLib.PDFDocument4 = Nothing
    Private IDs As String = ""
    ''' <summary>
    ''' Read once, when the instance is created; it is Nothing if the TEMP variable is unset.
    ''' </summary>
    Private StrTmp As String = System.Environment.GetEnvironmentVariable("TEMP")
    Private PathModelli As String = ""
    Dim FrmL As New frmLista
    ''' <summary>
    ''' In Visual Basic the 16 is the upper index, so each of these arrays holds 17 elements,
    ''' indexes 0 to 16.
    ''' </summary>
    Dim CFAZ(16) As String
    Dim CFSPEZZATO(16) As String
    Dim CFAZINTERO As String
    Dim DENOMINAZIONEAZ As String
    Dim NOMEAZ As String
    Dim TELAZ As String
    Dim EMAILAZ As String
    Dim CFINTERMEDIARIO As String
    Dim FiltroSingoloprogessivo As String
    Dim Pagine As Long

    'CODICE CHE GESTISCE LO STATO DI AVANZAMENTO

    Dim frmProg As New frmProgresso

    Dim FIRMA As String
    Dim FIRMAINT As String
    ''' <summary>
    ''' Checks 1.pdf through 9.pdf under Pathm in order and stops at the first missing file; for
    ''' example, if 4.pdf is absent it returns False after four checks.
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Pathm As String) As Boolean
        Dim Bes As Boolean
        Bes = System.IO.File.Exists(Pathm & "\1.pdf")
        If Bes = False Then Return False
        Bes = System.IO.File.Exists(Pathm & "\2.pdf")
        If Bes = False Then Return False
        Bes = System.IO.File.Exists(Pathm & "\3.pdf")
        If Bes = False Then Return False
        Bes = System.IO.File.Exists(Pathm & "\4.pdf")
        If Bes = False Then Return False
        Bes = System.IO.File.Exists(Pathm & "\5.pdf")
        If Bes = False Then Return False
        Bes = System.IO.File.Exists(Pathm & "\6.pdf")
        If Bes = False Then Return False
        Bes = System.IO.File.Exists(Pathm & "\7.pdf")
        If Bes = False Then Return False
        Bes = System.IO.File.Exists(Pathm & "\8.pdf")
        If Bes = False Then Return False
        Bes = System.IO.File.Exists(Pathm & "\9.pdf")
        If Bes = False Then Return False
        ' Bes is always True here, because every False has already returned.
        Return Bes
    End Function

End Class
