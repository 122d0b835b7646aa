' Test helper: answers, in order, the message boxes that the program's code opens while a test
' drives its forms, and keeps their texts. Other modal forms get the answer of a function.
Public Class Risposte
    Implements IDisposable

    Private WithEvents Orologio As New Timer With {.Interval = 50}
    Private ReadOnly Coda As New Queue(Of DialogResult)
    Public ReadOnly Messaggi As New List(Of String)
    Public Finestra As Func(Of Form, Boolean)

    Public Sub New(ByVal ParamArray Risposte() As DialogResult)
        For Each R As DialogResult In Risposte
            Coda.Enqueue(R)
        Next
        Orologio.Start()
    End Sub

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        For Each F As Form In New ArrayList(Application.OpenForms)
            If Not F.Visible Then Continue For
            If F.GetType().Name = "MessageBoxForm" Then
                Messaggi.Add(CStr(F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F)))
                F.DialogResult = If(Coda.Count > 0, Coda.Dequeue(), DialogResult.OK)
                Exit For
            ElseIf F.Modal AndAlso Finestra IsNot Nothing AndAlso Finestra(F) Then
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Stop()
        Orologio.Dispose()
    End Sub

End Class
