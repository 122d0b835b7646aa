' Stand-in for the Janus command bars (namespace Janus.Windows.UI.CommandBars), which can't be had
' here. The manager holds the master commands; bars and context menus hold instances that carry
' only a Key and show the master's text, image, enabled and visible state. Menu bar, toolbar and
' context menu are ToolStrips; clicking an item raises CommandClick with the master command.
Namespace Janus.Windows.UI.CommandBars

    Public Enum CommandType
        Command
        Separator
        All
    End Enum

    Public Enum CommandStyle
        [Default]
        ImageOnly
        ImageAndText
    End Enum

    Public Enum CommandBarType
        ToolBar
        MenuBar
    End Enum

    Public Enum View
        Standard
    End Enum

    Public Class CommandEventArgs
        Inherits EventArgs

        Public Sub New(ByVal command As UICommand)
            Me.Command = command
        End Sub

        Public ReadOnly Property Command As UICommand
    End Class

    Public Class UICommand
        Private mText As String = ""
        Private mEnabled As InheritableBoolean
        Private mVisible As InheritableBoolean
        ' Set for the master commands held by a manager.
        Friend Manager As UICommandManager

        Public Sub New()
            Commands = New UICommandCollection(Nothing)
        End Sub

        Public Sub New(ByVal key As String)
            Me.New()
            Me.Key = key
        End Sub

        Public Property Key As String = ""
        Public Property Name As String = ""
        Public Property ToolTipText As String = ""
        Public Property ImageIndex As Integer = -1
        Public Property Shortcut As Shortcut = Shortcut.None
        Public Property CommandStyle As CommandStyle
        Public Property CommandType As CommandType
        ''' <summary>Sub-menu commands.</summary>
        Public ReadOnly Property Commands As UICommandCollection

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = value
                Cambiato()
            End Set
        End Property

        Public Property Enabled As InheritableBoolean
            Get
                Return mEnabled
            End Get
            Set(ByVal value As InheritableBoolean)
                mEnabled = value
                Cambiato()
            End Set
        End Property

        Public Property Visible As InheritableBoolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As InheritableBoolean)
                mVisible = value
                Cambiato()
            End Set
        End Property

        Private Sub Cambiato()
            If Manager IsNot Nothing Then Manager.Aggiorna()
        End Sub
    End Class

    Public Class UICommandCollection
        Implements IEnumerable(Of UICommand)

        Private ReadOnly mManager As UICommandManager
        Private ReadOnly mLista As New List(Of UICommand)

        Friend Sub New(ByVal manager As UICommandManager)
            mManager = manager
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mLista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UICommand
            Get
                Return mLista(index)
            End Get
        End Property

        ''' <summary>The command with this key, or Nothing.</summary>
        Default Public ReadOnly Property Item(ByVal key As String) As UICommand
            Get
                Return mLista.Find(Function(c) String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Sub Add(ByVal command As UICommand)
            If mManager IsNot Nothing Then command.Manager = mManager
            mLista.Add(command)
        End Sub

        Public Sub AddRange(ByVal commands() As UICommand)
            For Each c As UICommand In commands
                Add(c)
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of UICommand) Implements IEnumerable(Of UICommand).GetEnumerator
            Return mLista.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mLista.GetEnumerator()
        End Function
    End Class

    ' Makes the ToolStrip items of command instances and keeps them in step with their masters.
    Friend Module VociComandi

        Friend Function Crea(ByVal cmd As UICommand, ByVal mgr As UICommandManager, ByVal menu As Boolean, ByVal stile As CommandStyle, ByVal solleva As Action(Of UICommand)) As ToolStripItem
            Dim m As UICommand = Master(cmd, mgr)
            If cmd.CommandType = CommandType.Separator OrElse m.CommandType = CommandType.Separator Then Return New ToolStripSeparator()
            Dim figli As UICommandCollection = If(cmd.Commands.Count > 0, cmd.Commands, m.Commands)
            Dim voce As ToolStripItem
            If menu OrElse figli.Count > 0 Then
                Dim dd As ToolStripDropDownItem
                If menu Then dd = New ToolStripMenuItem() Else dd = New ToolStripDropDownButton()
                For Each f As UICommand In figli
                    dd.DropDownItems.Add(Crea(f, mgr, True, stile, solleva))
                Next
                voce = dd
            Else
                voce = New ToolStripButton()
            End If
            Dim mi As ToolStripMenuItem = TryCast(voce, ToolStripMenuItem)
            If mi IsNot Nothing AndAlso m.Shortcut <> Shortcut.None Then
                Dim k As Keys = CType(m.Shortcut, Keys)
                mi.ShortcutKeyDisplayString = If((k And Keys.Control) = Keys.Control, "Ctrl+", "") & (k And Keys.KeyCode).ToString()
            End If
            voce.Tag = cmd
            If figli.Count = 0 Then AddHandler voce.Click, Sub(sender As Object, e As EventArgs) solleva(m)
            Aggiorna(voce, mgr)
            If Not menu Then
                Dim s As CommandStyle = If(cmd.CommandStyle <> CommandStyle.Default, cmd.CommandStyle, If(m.CommandStyle <> CommandStyle.Default, m.CommandStyle, stile))
                voce.DisplayStyle = If(s = CommandStyle.ImageOnly AndAlso voce.Image IsNot Nothing, ToolStripItemDisplayStyle.Image, ToolStripItemDisplayStyle.ImageAndText)
            End If
            Return voce
        End Function

        Friend Function Master(ByVal cmd As UICommand, ByVal mgr As UICommandManager) As UICommand
            Dim m As UICommand = Nothing
            If mgr IsNot Nothing AndAlso cmd.Key <> "" Then m = mgr.Commands(cmd.Key)
            Return If(m, cmd)
        End Function

        Friend Sub Aggiorna(ByVal voce As ToolStripItem, ByVal mgr As UICommandManager)
            Dim cmd As UICommand = TryCast(voce.Tag, UICommand)
            If cmd Is Nothing OrElse TypeOf voce Is ToolStripSeparator Then Exit Sub
            Dim m As UICommand = Master(cmd, mgr)
            voce.Text = If(cmd.Text <> "", cmd.Text, m.Text)
            voce.ToolTipText = If(cmd.ToolTipText <> "", cmd.ToolTipText, m.ToolTipText)
            voce.Enabled = cmd.Enabled <> InheritableBoolean.False AndAlso m.Enabled <> InheritableBoolean.False
            voce.Visible = cmd.Visible <> InheritableBoolean.False AndAlso m.Visible <> InheritableBoolean.False
            Dim i As Integer = If(cmd.ImageIndex >= 0, cmd.ImageIndex, m.ImageIndex)
            If voce.Image Is Nothing AndAlso mgr IsNot Nothing AndAlso mgr.ImageList IsNot Nothing AndAlso i >= 0 AndAlso i < mgr.ImageList.Images.Count Then
                voce.Image = mgr.ImageList.Images(i)
            End If
            Dim dd As ToolStripDropDownItem = TryCast(voce, ToolStripDropDownItem)
            If dd IsNot Nothing Then
                For Each f As ToolStripItem In dd.DropDownItems
                    Aggiorna(f, mgr)
                Next
            End If
        End Sub

    End Module

    ''' <summary>Holds the master commands; their Enabled/Visible changes show on every bar and menu.</summary>
    Public Class UICommandManager
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private mContenitore As Control
        Private mEditContextMenu As UIContextMenu

        Public Sub New()
            Commands = New UICommandCollection(Me)
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public ReadOnly Property Commands As UICommandCollection
        Public ReadOnly Property CommandBars As New List(Of UICommandBar)
        Public ReadOnly Property ContextMenus As New List(Of UIContextMenu)
        Public Property TopRebar As UIRebar
        Public Property BottomRebar As UIRebar
        Public Property LeftRebar As UIRebar
        Public Property RightRebar As UIRebar
        Public Property ImageList As ImageList
        Public Property Id As Guid
        Public Property BuiltInTextsData As String = ""
        Public Property ShowAddRemoveButton As InheritableBoolean
        Public Property ShowCustomizeButton As InheritableBoolean
        ''' <summary>
        ''' VisualStyle is only stored, and nothing in this stub reads it, whereas the real command
        ''' manager draws its bars and menus in the style chosen here.
        ''' </summary>
        Public Property VisualStyle As VisualStyle

        Public ReadOnly Property EditContextMenu As UIContextMenu
            Get
                If mEditContextMenu Is Nothing Then mEditContextMenu = New UIContextMenu()
                Return mEditContextMenu
            End Get
        End Property

        ''' <summary>The form whose keys run the commands' shortcuts.</summary>
        Public Property ContainerControl As Control
            Get
                Return mContenitore
            End Get
            Set(ByVal value As Control)
                Dim f As Form = TryCast(mContenitore, Form)
                If f IsNot Nothing Then RemoveHandler f.KeyDown, AddressOf Tasto
                mContenitore = value
                f = TryCast(value, Form)
                If f IsNot Nothing Then
                    f.KeyPreview = True
                    AddHandler f.KeyDown, AddressOf Tasto
                End If
            End Set
        End Property

        Public Sub SetContextMenu(ByVal control As Control, ByVal contextMenu As UIContextMenu)
            control.ContextMenuStrip = contextMenu
        End Sub

        Friend Sub Aggiorna()
            For Each b As UICommandBar In CommandBars
                b.Aggiorna()
            Next
            For Each c As UIContextMenu In ContextMenus
                c.Aggiorna()
            Next
        End Sub

        ' A shortcut runs its command unless the focus is in a box where the key edits text.
        Private Sub Tasto(ByVal sender As Object, ByVal e As KeyEventArgs)
            Dim c As Control = CType(sender, Form).ActiveControl
            While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
                c = CType(c, ContainerControl).ActiveControl
            End While
            If TypeOf c Is TextBoxBase OrElse TypeOf c Is ComboBox OrElse TypeOf c Is UpDownBase Then Exit Sub
            For Each m As UICommand In Commands
                If m.Shortcut = Shortcut.None OrElse CType(m.Shortcut, Keys) <> e.KeyData Then Continue For
                If m.Enabled = InheritableBoolean.False OrElse m.Visible = InheritableBoolean.False Then Exit Sub
                For Each b As UICommandBar In CommandBars
                    If b.Solleva(m) Then Exit For
                Next
                e.Handled = True
                e.SuppressKeyPress = True
                Exit Sub
            Next
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Menu bar (CommandBarType.MenuBar) or toolbar showing the commands of a manager.</summary>
    Public Class UICommandBar
        Inherits ToolStrip
        Implements System.ComponentModel.ISupportInitialize

        Public Event CommandClick(ByVal sender As Object, ByVal e As CommandEventArgs)

        Private mCostruita As Boolean
        Private mShowToolTips As InheritableBoolean

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Commands = New UICommandCollection(Nothing)
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Public ReadOnly Property Commands As UICommandCollection
        Public Property CommandManager As UICommandManager
        Public Property CommandBarType As CommandBarType
        Public Property CommandsStyle As CommandStyle
        Public Property FullRow As Boolean
        Public Property Key As String = ""
        Public Property LockCommandBar As InheritableBoolean
        Public Property RowIndex As Integer
        Public Property ShowCustomizeButton As InheritableBoolean
        Public Property AllowClose As InheritableBoolean
        Public Property Animation As DropDownAnimation
        ''' <summary>
        ''' VisualStyle is kept but never used when the bar is built or drawn, unlike the real
        ''' command bar, whose look follows this setting.
        ''' </summary>
        Public Property VisualStyle As VisualStyle

        Public Property ShowToolTips As InheritableBoolean
            Get
                Return mShowToolTips
            End Get
            Set(ByVal value As InheritableBoolean)
                mShowToolTips = value
                ShowItemToolTips = value <> InheritableBoolean.False
            End Set
        End Property

        Friend Sub Costruisci()
            mCostruita = True
            Items.Clear()
            For Each c As UICommand In Commands
                Items.Add(Crea(c, CommandManager, CommandBarType = CommandBarType.MenuBar, CommandsStyle, AddressOf SollevaVoce))
            Next
        End Sub

        Friend Sub Aggiorna()
            For Each v As ToolStripItem In Items
                VociComandi.Aggiorna(v, CommandManager)
            Next
        End Sub

        Private Sub SollevaVoce(ByVal cmd As UICommand)
            RaiseEvent CommandClick(Me, New CommandEventArgs(cmd))
        End Sub

        ''' <summary>Raises CommandClick if someone handles it.</summary>
        Friend Function Solleva(ByVal cmd As UICommand) As Boolean
            If CommandClickEvent Is Nothing Then Return False
            SollevaVoce(cmd)
            Return True
        End Function

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            If Not mCostruita Then Costruisci()
            MyBase.OnHandleCreated(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Costruisci()
        End Sub
    End Class

    Public Class UIContextMenu
        Inherits ContextMenuStrip
        Implements System.ComponentModel.ISupportInitialize

        Public Event CommandClick(ByVal sender As Object, ByVal e As CommandEventArgs)

        Private mCostruito As Boolean

        Public Sub New()
            Commands = New UICommandCollection(Nothing)
        End Sub

        Public ReadOnly Property Commands As UICommandCollection
        Public Property CommandManager As UICommandManager
        Public Property Key As String = ""
        Public Property View As View
        Public Property VisualStyle As VisualStyle

        Friend Sub Costruisci()
            mCostruito = True
            Items.Clear()
            For Each c As UICommand In Commands
                Items.Add(Crea(c, CommandManager, True, CommandStyle.Default, AddressOf SollevaVoce))
            Next
        End Sub

        Friend Sub Aggiorna()
            For Each v As ToolStripItem In Items
                VociComandi.Aggiorna(v, CommandManager)
            Next
        End Sub

        Private Sub SollevaVoce(ByVal cmd As UICommand)
            RaiseEvent CommandClick(Me, New CommandEventArgs(cmd))
        End Sub

        Protected Overrides Sub OnOpening(ByVal e As System.ComponentModel.CancelEventArgs)
            If Not mCostruito Then Costruisci()
            e.Cancel = False
            MyBase.OnOpening(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Costruisci()
        End Sub
    End Class

    ''' <summary>Docked strip that stacks its command bars by RowIndex and takes their height.</summary>
    Public Class UIRebar
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Public Property CommandManager As UICommandManager
        Public ReadOnly Property CommandBars As New List(Of UICommandBar)
        Public Property VisualStyle As VisualStyle

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim b As ToolStrip = TryCast(e.Control, ToolStrip)
            If b IsNot Nothing Then
                b.Dock = DockStyle.None
                b.AutoSize = False
            End If
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim y As Integer = 0
            For Each b As UICommandBar In Controls.OfType(Of UICommandBar)().OrderBy(Function(x) x.RowIndex)
                Dim h As Integer = b.GetPreferredSize(Size.Empty).Height
                b.SetBounds(0, y, ClientSize.Width, h)
                y += h
            Next
            If Controls.Count > 0 AndAlso (Dock = DockStyle.Top OrElse Dock = DockStyle.Bottom) AndAlso Height <> y Then Height = y
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

End Namespace
