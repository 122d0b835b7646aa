' Declares the form's flags and six public OleDb adapter and dataset pairs, all created empty, and
' builds and disposes the form's designer components.
Imports Janus.Windows.GridEX
Imports Chilkat
Imports System.Data.OleDb

Partial Public Class frmModello

    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    Private ControllaUscita As Boolean = True

    Dim InviaFile As Boolean = False
    Dim ControlloFormaleScrittoLog As Boolean = False

    ''' <summary>
    ''' Each adapter pairs with the dataset below it; both are public.
    ''' </summary>
    Public daD As New OleDbDataAdapter
    Public dsD As New DataSet

    Public daG1 As New OleDbDataAdapter
    Public dsG1 As New DataSet

    Public daG2 As New OleDbDataAdapter
    Public dsG2 As New DataSet

    Public daG3 As New OleDbDataAdapter
    Public dsG3 As New DataSet

    Public daH As New OleDbDataAdapter
    Public dsH As New DataSet

    Public daL As New OleDbDataAdapter
    Public dsL As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base form dispose even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
