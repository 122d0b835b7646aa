Module basAvvio

    ' Start of the program: finds the database (path from the CU2018\Costanti\Connessione setting,
    ' by default CU2018.db beside the program), creates it from the shipped schema CU2018.sql when it
    ' is missing, opens Base and shows the company list. The process ends when its last form closes.
    <STAThread()>
    Public Sub Main()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Threading.Thread.CurrentThread.CurrentUICulture = Threading.Thread.CurrentThread.CurrentCulture
        ' The print library saves its pages under %TEMP%, which a Linux desktop doesn't set.
        If Environ("TEMP") = "" Then Environment.SetEnvironmentVariable("TEMP", IO.Path.GetTempPath())
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        CartellaDtb = GetSetting("CU2018", "Costanti", "Connessione", "")
        If Trim$(CartellaDtb) = "" Then CartellaDtb = Application.StartupPath & "\CU2018.db"
        ApriDatabase(CartellaDtb)

        AddHandler Application.Idle, AddressOf ChiudiSenzaFinestre
        frmInputAzienda.Show()
        Application.Run()
    End Sub

    Public Sub ApriDatabase(ByVal Percorso As String)
        Dim Nuovo As Boolean = Not System.IO.File.Exists(Percorso)
        StringaConnessioneDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Percorso & ";Persist Security Info=False;"
        Base = New ADODB.Connection
        Base.ConnectionString = StringaConnessioneDB
        Base.Open()
        If Nuovo Then Base.Execute(System.IO.File.ReadAllText(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CU2018.sql")))
    End Sub

    Private Sub ChiudiSenzaFinestre(ByVal sender As Object, ByVal e As EventArgs)
        If Application.OpenForms.Count = 0 Then Application.ExitThread()
    End Sub

End Module
