''' <summary>
''' Checks of Italian tax codes and VAT numbers, and the birth data a personal tax code carries.
''' </summary>
Module basControlliCF

    ' Layout of a 16-character personal code: surname and name letters, year, month letter, day
    ' (+40 for women), cadastral code of the birth town, check letter. Digits of year, day and town
    ' may be replaced by the letters of OMOCODIA when two people would get the same code.
    Private Const SCHEMA_CF As String = "[A-Z][A-Z][A-Z][A-Z][A-Z][A-Z][0-9LMNPQRSTUV][0-9LMNPQRSTUV][ABCDEHLMPRST][0-9LMNPQRSTUV][0-9LMNPQRSTUV][A-Z][0-9LMNPQRSTUV][0-9LMNPQRSTUV][0-9LMNPQRSTUV][A-Z]"
    Private Const OMOCODIA As String = "LMNPQRSTUV"
    Private Const MESI As String = "ABCDEHLMPRST"
    ' Value of each character in an odd position (1st, 3rd ...) for the check letter, for A..Z and
    ' for the digits 0..9 (a digit counts as the letter in the same place: 0 as A, 1 as B ...).
    Private ReadOnly VALORI_DISPARI() As Integer = {1, 0, 5, 7, 9, 13, 15, 17, 19, 21, 2, 4, 18, 20, 11, 3, 6, 8, 12, 14, 16, 10, 22, 25, 24, 23}

    ''' <summary>
    ''' True for a valid tax code: a 16-character personal code whose last letter matches the check
    ''' letter and whose month and day exist, or an 11-digit code of a company checked as a VAT
    ''' number. Empty or any other text gives False. Case and surrounding spaces are ignored.
    ''' </summary>
    Public Function CheckCodFiscale(ByVal CF As String) As Boolean
        Dim Codice As String = UCase(Trim(CF & ""))

        If Len(Codice) = 11 AndAlso Codice Like "###########" Then Return CheckPartitaIVA(Codice, "IT")
        If Not StrutturaValida(Codice) Then Return False

        Return CarattereControllo(Codice) = Mid(Codice, 16, 1)
    End Function

    ''' <summary>
    ''' True for a valid Italian VAT number: 11 digits, not all zero, the last one the check digit of
    ''' the first ten (digits in even places doubled, less 9 when above 9). Another country's number
    ''' is only required to be present.
    ''' </summary>
    Public Function CheckPartitaIVA(ByVal PIVA As String, ByVal Nazione As String) As Boolean
        Dim Codice As String = Trim(PIVA & "")
        Dim Somma As Integer = 0
        Dim Cifra As Integer
        Dim i As Integer

        If UCase(Trim(Nazione & "")) <> "IT" AndAlso Trim(Nazione & "") <> "" Then Return Codice <> ""
        If Not Codice Like "###########" OrElse Codice = "00000000000" Then Return False

        For i = 1 To 10
            Cifra = CInt(Mid(Codice, i, 1))
            If i Mod 2 = 0 Then
                Cifra = Cifra * 2
                If Cifra > 9 Then Cifra = Cifra - 9
            End If
            Somma = Somma + Cifra
        Next

        Return (10 - Somma Mod 10) Mod 10 = CInt(Mid(Codice, 11, 1))
    End Function

    ''' <summary>
    ''' Name of the birth town, from the cadastral code in positions 12-15 looked up in _COMUNI; ""
    ''' when the code is not a personal one or the town is unknown (e.g. a foreign country "Z...").
    ''' </summary>
    Public Function ComuneNascitaDaCodiceFiscale(ByVal CF As String) As String
        Dim Codice As String = UCase(Trim(CF & ""))

        If Not StrutturaValida(Codice) Then Return ""
        Return CercaComune("COMUNE", "CODICECOMUNE", Mid(SenzaOmocodia(Codice), 12, 4))
    End Function

    ''' <summary>
    ''' Birth date as "dd/mm/yyyy" ("" when the code is not a personal one or the date does not
    ''' exist). The code holds two year digits: the century is the one that does not put the birth
    ''' after 2018, e.g. "85" gives 1985 and "05" gives 2005.
    ''' </summary>
    Public Function DataNascitaDaCodiceFicale(ByVal CF As String) As String
        Dim Codice As String = UCase(Trim(CF & ""))
        Dim Anno As Integer
        Dim Mese As Integer
        Dim Giorno As Integer

        If Not StrutturaValida(Codice) Then Return ""
        Codice = SenzaOmocodia(Codice)

        Anno = 2000 + CInt(Mid(Codice, 7, 2))
        If Anno > 2018 Then Anno = Anno - 100
        Mese = InStr(MESI, Mid(Codice, 9, 1))
        Giorno = CInt(Mid(Codice, 10, 2)) Mod 40
        If Giorno < 1 OrElse Giorno > Date.DaysInMonth(Anno, Mese) Then Return ""

        Return Format(Giorno, "00") & "/" & Format(Mese, "00") & "/" & Anno
    End Function

    ''' <summary>
    ''' "F" when the day of birth is above 40, "M" otherwise; "" when the code is not a personal one.
    ''' </summary>
    Public Function SessoDaCodiceFiscale(ByVal CF As String) As String
        Dim Codice As String = UCase(Trim(CF & ""))

        If Not StrutturaValida(Codice) Then Return ""
        If CInt(Mid(SenzaOmocodia(Codice), 10, 2)) > 40 Then Return "F"
        Return "M"
    End Function

    ''' <summary>
    ''' True when Codice has the layout of a personal code and a day of 1-31 or 41-71.
    ''' </summary>
    Private Function StrutturaValida(ByVal Codice As String) As Boolean
        Dim Giorno As Integer

        If Len(Codice) <> 16 OrElse Not Codice Like SCHEMA_CF Then Return False
        Giorno = CInt(Mid(SenzaOmocodia(Codice), 10, 2))
        Return (Giorno >= 1 AndAlso Giorno <= 31) OrElse (Giorno >= 41 AndAlso Giorno <= 71)
    End Function

    ''' <summary>
    ''' The code with the OMOCODIA letters of year, day and town turned back into digits.
    ''' </summary>
    Private Function SenzaOmocodia(ByVal Codice As String) As String
        Dim Caratteri() As Char = Codice.ToCharArray()

        For Each Posizione As Integer In New Integer() {7, 8, 10, 11, 13, 14, 15}
            If InStr(OMOCODIA, Caratteri(Posizione - 1)) > 0 Then
                Caratteri(Posizione - 1) = CStr(InStr(OMOCODIA, Caratteri(Posizione - 1)) - 1)
            End If
        Next

        Return New String(Caratteri)
    End Function

    ''' <summary>
    ''' Check letter of the first 15 characters: odd places count by VALORI_DISPARI, even places by
    ''' their order (A and 0 = 0 ... Z = 25); the remainder of the sum by 26 gives the letter.
    ''' </summary>
    Private Function CarattereControllo(ByVal Codice As String) As String
        Dim Somma As Integer = 0
        Dim Carattere As String
        Dim Ordine As Integer
        Dim i As Integer

        For i = 1 To 15
            Carattere = Mid(Codice, i, 1)
            If IsNumeric(Carattere) Then
                Ordine = CInt(Carattere)
            Else
                Ordine = Asc(Carattere) - Asc("A")
            End If
            If i Mod 2 = 1 Then
                Somma = Somma + VALORI_DISPARI(Ordine)
            Else
                Somma = Somma + Ordine
            End If
        Next

        Return Chr(Asc("A") + Somma Mod 26)
    End Function

End Module
