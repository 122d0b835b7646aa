' Stand-in for the outside backup program Redis\ZallaFenBackup.exe, which can't be had here.
' "ZallaFenBackup.exe <program> BACKUP" copies the program's database file to <file>.bak beside it;
' "... RIPRISTINO" copies the backup back. The database is found the way the program's start finds
' it: the <program>\Costanti\Connessione setting, else <program>.db in the folder above this one.
Imports System.IO

Module Backup

    Function Main(ByVal Argomenti As String()) As Integer
        If Argomenti.Length < 2 Then
            Console.Error.WriteLine("Uso: ZallaFenBackup <programma> BACKUP|RIPRISTINO")
            Return 2
        End If
        Dim Programma As String = Argomenti(0)
        Dim Database As String = GetSetting(Programma, "Costanti", "Connessione", "")
        ' Started as "...\Redis\ZallaFenBackup.exe", Mono keeps the backslashes in the location and
        ' cuts the base directory at the last slash, so the folders come from the location, mended.
        Dim Cartella As String = Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, "/"c))
        If Trim$(Database) = "" Then Database = Path.Combine(Path.GetDirectoryName(Cartella), Programma & ".db")
        Database = Database.Replace("\"c, Path.DirectorySeparatorChar)
        Dim Copia As String = Database & ".bak"
        Select Case UCase(Argomenti(1))
            Case "BACKUP"
                File.Copy(Database, Copia, True)
                Console.WriteLine("Salvataggio eseguito: " & Copia)
            Case "RIPRISTINO"
                If Not File.Exists(Copia) Then
                    Console.Error.WriteLine("Nessun salvataggio da ripristinare: " & Copia)
                    Return 1
                End If
                File.Copy(Copia, Database, True)
                Console.WriteLine("Ripristino eseguito: " & Database)
            Case Else
                Console.Error.WriteLine("Operazione sconosciuta: " & Argomenti(1))
                Return 2
        End Select
        Return 0
    End Function

End Module
