' Test helper: a database made from the shipped schema in a folder of its own by the program's own
' start routine, with the PDF templates beside it, as the program lays them out.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Archivio
    Implements IDisposable

    Public ReadOnly Cartella As String
    Public ReadOnly File As String
    Public ReadOnly StringaConnessione As String
    Public ReadOnly Base As ADODB.Connection

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        If Environ("TEMP") = "" Then Environment.SetEnvironmentVariable("TEMP", Path.GetTempPath())
        Cartella = Path.Combine(Path.GetTempPath(), "cu2018-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Cartella)
        Dim Sorgente As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Modelli")
        For Each Pdf As String In Directory.GetFiles(Sorgente, "*.pdf", SearchOption.AllDirectories)
            Dim Destinazione As String = Path.Combine(Cartella, "Modelli", Pdf.Substring(Sorgente.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(Destinazione))
            IO.File.Copy(Pdf, Destinazione)
        Next
        File = Path.Combine(Cartella, "CU2018.db")
        CU2018.basModulo.CartellaDtb = File
        CU2018.basAvvio.ApriDatabase(File)
        StringaConnessione = CU2018.basModulo.StringaConnessioneDB
        Base = CU2018.basModulo.Base
    End Sub

    ' Adds one row to a table through a recordset, the way the program writes; returns the row's ID.
    Public Function Aggiungi(ByVal Tabella As String, ByVal ParamArray Valori() As Object) As Object
        Dim R As New ADODB.Recordset
        R.Open("SELECT * FROM " & Tabella & " WHERE 1=0", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        R.AddNew()
        For i As Integer = 0 To Valori.Length - 1 Step 2
            R.Fields(CStr(Valori(i))).Value = Valori(i + 1)
        Next
        R.Update()
        Aggiungi = If(Tabella = "AB_FRONTESPIZIO", R.Fields("ID").Value, Nothing)
        R.Close()
    End Function

    ' The text of a PDF, through poppler's pdftotext.
    Public Shared Function TestoPdf(ByVal Pdf As String) As String
        Dim Info As New ProcessStartInfo("pdftotext", "-layout """ & Pdf & """ -")
        Info.UseShellExecute = False
        Info.RedirectStandardOutput = True
        Using P As Process = Process.Start(Info)
            Dim Testo As String = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return Testo
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Base.Close()
        Try
            Directory.Delete(Cartella, True)
        Catch
        End Try
    End Sub

End Class
