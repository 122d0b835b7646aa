''' <summary>
''' Progress window: the print code writes the stage and the page count in its caption.
''' </summary>
Public Class frmProgresso

End Class
