' Declares part of a Windows Forms form class: the controls other code in the assembly can reach,
' including command-bar commands, edit boxes, radio buttons, file and folder dialogs, labels and a
' timer, plus a few private values that persist between event handlers of the same form instance.
Imports System.Data
Imports System.Data.OleDb
Imports ADODB
Imports CU2018.ClsCT
Imports CU2018.ClsSezione4
Imports CU2018.ClsModello
Imports Chilkat
Imports CU2018.Costanti
Imports System.IO
Imports CU2018.cEsiti

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets methods with a Handles clause receive its control's events, and
    ''' assigning a different object to the field moves those handlers to that object; Friend makes
    ''' the control reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents txtFIRMAST As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtFIRMASTINT As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialogCartellaSingoliFile As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Separator7 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdRichiamaD1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRichiamaD2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRichiamaD As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents lblDATACREAZIONEMOD As System.Windows.Forms.Label
    Friend WithEvents cmdRichiamaD3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents optTIPO_IMPEGNO_2 As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optTIPO_IMPEGNO_1 As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents cmdStampaSingoloModello2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdStampaModello1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdStampaSingoloModello1 As Janus.Windows.UI.CommandBars.UICommand
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can update this form's
    ''' controls directly.
    ''' </summary>
    Friend WithEvents TimerErroreiClassi As System.Windows.Forms.Timer
    Friend WithEvents Separator8 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator9 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblEVENTIECCEZIONALI As System.Windows.Forms.Label
    Friend WithEvents cmdImportaPercipienti1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdImportaPercipienti As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents lblNL As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label

    ''' <summary>
    ''' Holds Nothing until some code assigns it, so any code that reads it first must allow for
    ''' that.
    ''' </summary>
    Private TipoModello As String

    Private QH As Boolean
    Private QG As Boolean
    Private QL As Boolean

    ''' <summary>
    ''' Holds zero until assigned.
    ''' </summary>
    Private NPROG As Long

End Class
