Imports System.Globalization

Module BasCostanti

    ''' <summary>
    ''' Sample print: set by IniziaStampa when CU2018.sln sits beside the program, never reset.
    ''' </summary>
    Public Prova As Boolean

    ''' <summary>
    ''' The library's own connection to the CU2018 database, opened by ApriDataBase at the start of
    ''' IniziaStampa and closed at its end.
    ''' </summary>
    Public Base As ADODB.Connection

    Public Sub ApriDataBase(ByVal StringaConnessione As String)
        Base = New ADODB.Connection
        Base.Open(StringaConnessione)
    End Sub

    ''' <summary>
    ''' Amount in Italian style (1.234,50) with the given decimals, padded on the left to Lunghezza
    ''' characters so that it ends at the right edge of its box in the monospaced font. The value may
    ''' come with a decimal point or comma. Empty, zero and Nothing give "" (the box stays blank);
    ''' text that is not a number is only right-aligned. A longer result is not cut.
    ''' </summary>
    Public Function FormattaADestra(ByVal Valore As String, ByVal Lunghezza As Integer, ByVal Decimali As Integer) As String
        Dim Testo As String = Trim(Valore & "")
        Dim Numero As Double
        Dim Separatore As Integer
        Dim Formato As NumberFormatInfo

        If Testo = "" Then Return ""

        ' The last point or comma is the decimal separator when it occurs once; the others group
        ' thousands. Both "1234.5" and "1234,5" give 1234,50.
        Separatore = Testo.LastIndexOfAny(New Char() {"."c, ","c})
        If Separatore >= 0 Then
            If Testo.IndexOf(Testo(Separatore)) = Separatore Then
                Testo = Testo.Substring(0, Separatore).Replace(".", "").Replace(",", "") & "." & Testo.Substring(Separatore + 1)
            Else
                Testo = Testo.Replace(".", "").Replace(",", "")
            End If
        End If

        If Not Double.TryParse(Testo, NumberStyles.Float, CultureInfo.InvariantCulture, Numero) Then
            Return Trim(Valore).PadLeft(Lunghezza)
        End If
        Numero = Math.Round(Numero, Decimali, MidpointRounding.AwayFromZero)
        If Numero = 0 Then Return ""

        Formato = New NumberFormatInfo
        Formato.NumberDecimalSeparator = ","
        Formato.NumberGroupSeparator = "."
        Return Numero.ToString("N" & Decimali, Formato).PadLeft(Lunghezza)
    End Function

    ''' <summary>
    ''' "X" for a true value (True, "True", a nonzero number such as "1", or "X"), otherwise "".
    ''' </summary>
    Public Function DaBooleanAX(ByVal Valore As Object) As String
        Dim Testo As String
        Dim Vero As Boolean

        If Valore Is Nothing OrElse IsDBNull(Valore) Then Return ""
        If TypeOf Valore Is Boolean Then
            If Valore Then Return "X"
            Return ""
        End If
        Testo = Trim(CStr(Valore))
        If UCase(Testo) = "X" Then Return "X"
        If IsNumeric(Testo) Then
            If Val(Testo) <> 0 Then Return "X"
            Return ""
        End If
        If Boolean.TryParse(Testo, Vero) AndAlso Vero Then Return "X"
        Return ""
    End Function

End Module
