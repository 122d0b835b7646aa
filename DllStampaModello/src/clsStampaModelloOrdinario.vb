' Holds class-level state for building PDF output and checks that a folder holds the page
' templates 1.pdf to 13.pdf. The fields set up at construction include working strings, 17-slot
' arrays and a list form and a progress form, each created with every instance.
Imports PDFCreatorPilotLib
Imports ADODB
Imports System.Text.Encoding
Imports System.IO
Imports ZallaFenGestioneErrore.clsGestioneErrore
Imports System.Drawing.Text

Partial Public Class clsStampaModelloOrdinario
    Dim PDFPrincipale As PDFCreatorPilotLib.PDFDocument4 = Nothing
    Dim IDs As String = ""
    ''' <summary>
    ''' Reads the TEMP environment variable once per instance; the value is Nothing if that variable
    ''' is not set.
    ''' </summary>
    Dim StrTmp As String = Environment.GetEnvironmentVariable("TEMP")
    Dim PathModelli As String = ""
    Dim FrmL As New frmLista
    ''' <summary>
    ''' VB array bounds are inclusive, so CFAZ(16) and CFSPEZZATO(16) each hold 17 slots, indexed 0
    ''' to 16.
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
    Dim frmProg As New frmProgresso
    Dim FIRMA As String
    Dim FIRMAINT As String

    ''' <summary>
    ''' Returns True only when all thirteen numbered files exist under Pathm, checking in order 1 to
    ''' 13 and stopping at the first missing file.
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Pathm As String) As Boolean
        ' Starting at False means every early Exit Function below returns False.
        ControllaEsistenzaModelli = False
        If System.IO.File.Exists(Pathm & "\1.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\2.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\3.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\4.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\5.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\6.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\7.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\8.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\9.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\10.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\11.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\12.pdf") = False Then
            Exit Function
        End If
        If System.IO.File.Exists(Pathm & "\13.pdf") = False Then
            Exit Function
        End If

        ControllaEsistenzaModelli = True
    End Function


End Class
