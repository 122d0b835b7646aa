' Stand-in for the Janus ribbon status bar (namespace Janus.Windows.Ribbon), which can't be had
' here: a StatusStrip with left and right panels of commands (labels and hosted controls).
Namespace Janus.Windows.Ribbon

    Public MustInherit Class CommandBase
        ' The status bar that shows the command, if any.
        Friend Barra As RibbonStatusBar

        Public Property Key As String = ""
        Public Property Name As String = ""

        Friend MustOverride Function Voce() As ToolStripItem
    End Class

    ''' <summary>
    ''' A text label. Text given to a label that no status bar shows goes to the shown labels
    ''' with the same Key.
    ''' </summary>
    Public Class LabelCommand
        Inherits CommandBase

        Private ReadOnly mEtichetta As New ToolStripStatusLabel With {.TextAlign = ContentAlignment.MiddleLeft}

        Public Property Text As String
            Get
                Return mEtichetta.Text
            End Get
            Set(ByVal value As String)
                mEtichetta.Text = value
                If Barra Is Nothing Then RibbonStatusBar.ScriviEtichette(Key, value)
            End Set
        End Property

        Public Property ImageKey As String
            Get
                Return mEtichetta.ImageKey
            End Get
            Set(ByVal value As String)
                mEtichetta.ImageKey = value
            End Set
        End Property

        Friend Overrides Function Voce() As ToolStripItem
            Return mEtichetta
        End Function
    End Class

    ''' <summary>Hosts a control (such as a ProgressBar) in the status bar.</summary>
    Public Class ContainerControlCommand
        Inherits CommandBase

        Private mControl As Control
        Private mOspite As ToolStripControlHost
        Private mWidth As Integer = 100
        Private mVisible As Boolean = True

        Public Property Control As Control
            Get
                Return mControl
            End Get
            Set(ByVal value As Control)
                mControl = value
                mOspite = Nothing
                If Barra IsNot Nothing Then Barra.Costruisci()
            End Set
        End Property

        Public Property ControlWidth As Integer
            Get
                Return mWidth
            End Get
            Set(ByVal value As Integer)
                mWidth = value
                If mOspite IsNot Nothing Then mOspite.Width = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                If mOspite IsNot Nothing Then mOspite.Visible = value
                If mControl IsNot Nothing Then mControl.Visible = value
            End Set
        End Property

        Friend Overrides Function Voce() As ToolStripItem
            If mOspite Is Nothing Then
                mOspite = New ToolStripControlHost(If(mControl, New Control())) With {.AutoSize = False, .Width = mWidth, .Visible = mVisible}
            End If
            Return mOspite
        End Function
    End Class

    Public Class CommandBaseCollection
        Implements IEnumerable(Of CommandBase)

        Private ReadOnly mBarra As RibbonStatusBar
        Private ReadOnly mLista As New List(Of CommandBase)

        Friend Sub New(ByVal barra As RibbonStatusBar)
            mBarra = barra
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mLista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As CommandBase
            Get
                Return mLista(index)
            End Get
        End Property

        Public Sub AddRange(ByVal commands() As CommandBase)
            For Each c As CommandBase In commands
                c.Barra = mBarra
                mLista.Add(c)
            Next
            mBarra.Costruisci()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of CommandBase) Implements IEnumerable(Of CommandBase).GetEnumerator
            Return mLista.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mLista.GetEnumerator()
        End Function
    End Class

    Public Class RibbonStatusBar
        Inherits StatusStrip

        Private Shared ReadOnly Barre As New List(Of WeakReference)
        Private ReadOnly mMolla As New ToolStripStatusLabel With {.Spring = True}
        Private mSuperTip As Janus.Windows.Common.JanusSuperTip

        Public Sub New()
            LeftPanelCommands = New CommandBaseCollection(Me)
            RightPanelCommands = New CommandBaseCollection(Me)
            Barre.Add(New WeakReference(Me))
        End Sub

        Public ReadOnly Property LeftPanelCommands As CommandBaseCollection
        Public ReadOnly Property RightPanelCommands As CommandBaseCollection
        ''' <summary>
        ''' Only stored in this stub: the bar draws its text through the StatusStrip's own renderer
        ''' whatever this holds, unlike Janus, where this setting changes how the bar draws its
        ''' text.
        ''' </summary>
        Public Property UseCompatibleTextRendering As Boolean

        Public Property ShowToolTips As Boolean
            Get
                Return ShowItemToolTips
            End Get
            Set(ByVal value As Boolean)
                ShowItemToolTips = value
            End Set
        End Property

        Public ReadOnly Property SuperTipComponent As Janus.Windows.Common.JanusSuperTip
            Get
                If mSuperTip Is Nothing Then mSuperTip = New Janus.Windows.Common.JanusSuperTip()
                Return mSuperTip
            End Get
        End Property

        ' Left commands, a spring, then right commands.
        Friend Sub Costruisci()
            Items.Clear()
            For Each c As CommandBase In LeftPanelCommands
                Items.Add(c.Voce())
            Next
            Items.Add(mMolla)
            For Each c As CommandBase In RightPanelCommands
                Items.Add(c.Voce())
            Next
        End Sub

        Friend Shared Sub ScriviEtichette(ByVal key As String, ByVal text As String)
            If String.IsNullOrEmpty(key) Then Exit Sub
            Barre.RemoveAll(Function(w) Not w.IsAlive)
            For Each w As WeakReference In Barre.ToArray()
                Dim b As RibbonStatusBar = TryCast(w.Target, RibbonStatusBar)
                If b Is Nothing OrElse b.IsDisposed Then Continue For
                For Each c As CommandBase In b.LeftPanelCommands.Concat(b.RightPanelCommands)
                    Dim l As LabelCommand = TryCast(c, LabelCommand)
                    If l IsNot Nothing AndAlso l.Key = key Then l.Text = text
                Next
            Next
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso mSuperTip IsNot Nothing Then mSuperTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
