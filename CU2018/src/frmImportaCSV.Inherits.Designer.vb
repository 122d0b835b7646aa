Partial Class frmImportaCSV
    Inherits System.Windows.Forms.Form

End Class
