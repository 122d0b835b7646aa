' Stand-in for the Janus UI controls (namespaces Janus.Windows.UI, .UI.Dock, .UI.Tab and
' .UI.StatusBar), which can't be had here: tab control and status bar built on the Windows Forms
' controls, and the shared enums.
Namespace Janus.Windows.UI

    Public Enum VisualStyle
        OfficeXP
        Office2003
        Office2007
        Office2010
        VS2005
        TabletPC
        TabControl
    End Enum

    ''' <summary>Default takes the value from the owner (for commands: from the master command).</summary>
    Public Enum InheritableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum DropDownAnimation
        System
    End Enum

End Namespace

Namespace Janus.Windows.UI.Dock

    Public Enum PanelVisualStyle
        OfficeXP2
        Office2003
        Office2007
    End Enum

End Namespace

Namespace Janus.Windows.UI.Tab

    Public Enum TabVisualStyle
        Office2003
        Office2007
        OneNote
    End Enum

    Public Class TabEventArgs
        Inherits EventArgs

        Public Sub New(ByVal page As UITabPage)
            Me.Page = page
        End Sub

        Public ReadOnly Property Page As UITabPage
    End Class

    ''' <summary>The pages of a UITab, found by position or by Key.</summary>
    Public Class UITabPageCollection
        Private ReadOnly mPagine As TabControl.TabPageCollection

        Friend Sub New(ByVal pagine As TabControl.TabPageCollection)
            mPagine = pagine
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mPagine.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UITabPage
            Get
                Return TryCast(mPagine(index), UITabPage)
            End Get
        End Property

        ''' <summary>The page whose Key is key (not its Name), or Nothing.</summary>
        Default Public ReadOnly Property Item(ByVal key As String) As UITabPage
            Get
                For Each p As TabPage In mPagine
                    Dim u As UITabPage = TryCast(p, UITabPage)
                    If u IsNot Nothing AndAlso String.Equals(u.Key, key, StringComparison.OrdinalIgnoreCase) Then Return u
                Next
                Return Nothing
            End Get
        End Property

        Public Sub Add(ByVal page As UITabPage)
            mPagine.Add(page)
        End Sub

        Public Sub AddRange(ByVal pages() As UITabPage)
            mPagine.AddRange(pages)
        End Sub
    End Class

    ''' <summary>TabControl whose disabled pages can't be chosen by the user.</summary>
    Public Class UITab
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As TabEventArgs)

        Private mDaCodice As Boolean

        Public Sub New()
            TabPages = New UITabPageCollection(MyBase.TabPages)
        End Sub

        Public Shadows ReadOnly Property TabPages As UITabPageCollection
        ''' <summary>
        ''' Only stored in this stub: the pages are drawn as plain Windows Forms tabs whatever style
        ''' is set, unlike the Janus tab, whose look follows this style.
        ''' </summary>
        Public Property VisualStyle As TabVisualStyle

        Public Shadows Property SelectedTab As TabPage
            Get
                Return MyBase.SelectedTab
            End Get
            Set(ByVal value As TabPage)
                Seleziona(value)
            End Set
        End Property

        Friend Sub Seleziona(ByVal page As TabPage)
            mDaCodice = True
            Try
                MyBase.SelectedTab = page
            Finally
                mDaCodice = False
            End Try
        End Sub

        Protected Overrides Sub OnSelecting(ByVal e As TabControlCancelEventArgs)
            If Not mDaCodice AndAlso e.TabPage IsNot Nothing AndAlso Not e.TabPage.Enabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedTabChanged(Me, New TabEventArgs(TryCast(MyBase.SelectedTab, UITabPage)))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UITabPage
        Inherits TabPage

        Public Property Key As String = ""

        ''' <summary>Setting True selects this page in its parent tab.</summary>
        Public Property Selected As Boolean
            Get
                Dim t As TabControl = TryCast(Parent, TabControl)
                Return t IsNot Nothing AndAlso t.SelectedTab Is Me
            End Get
            Set(ByVal value As Boolean)
                If Not value Then Exit Property
                If TypeOf Parent Is UITab Then
                    CType(Parent, UITab).Seleziona(Me)
                ElseIf TypeOf Parent Is TabControl Then
                    CType(Parent, TabControl).SelectedTab = Me
                End If
            End Set
        End Property
    End Class

End Namespace

Namespace Janus.Windows.UI.StatusBar

    Public Enum StatusBarPanelType
        Text
        ProgressBar
    End Enum

    ''' <summary>A panel of UIStatusBar: a text label or a progress bar.</summary>
    Public Class UIStatusBarPanel
        Private mVoce As ToolStripItem
        Private mText As String = ""
        Private mVisible As Boolean = True
        Private mWidth As Integer = 100
        Private mAutoSize As StatusBarPanelAutoSize = StatusBarPanelAutoSize.None
        Private mMin As Integer
        Private mMax As Integer = 100
        Private mValore As Integer

        Public Property Key As String = ""
        ''' <summary>
        ''' Kept but never applied in this stub, so no panel border is drawn in this color, unlike
        ''' the Janus status bar, which draws panel borders in it.
        ''' </summary>
        Public Property BorderColor As Color
        Public Property PanelType As StatusBarPanelType

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = value
                Aggiorna()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                Aggiorna()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return mWidth
            End Get
            Set(ByVal value As Integer)
                mWidth = value
                Aggiorna()
            End Set
        End Property

        Public Property AutoSize As StatusBarPanelAutoSize
            Get
                Return mAutoSize
            End Get
            Set(ByVal value As StatusBarPanelAutoSize)
                mAutoSize = value
                Aggiorna()
            End Set
        End Property

        Public Property ProgressBarMinValue As Integer
            Get
                Return mMin
            End Get
            Set(ByVal value As Integer)
                mMin = value
                If mMax < mMin Then mMax = mMin
                Aggiorna()
            End Set
        End Property

        Public Property ProgressBarMaxValue As Integer
            Get
                Return mMax
            End Get
            Set(ByVal value As Integer)
                mMax = value
                If mMin > mMax Then mMin = mMax
                Aggiorna()
            End Set
        End Property

        ''' <summary>Kept within ProgressBarMinValue..ProgressBarMaxValue.</summary>
        Public Property ProgressBarValue As Integer
            Get
                Return mValore
            End Get
            Set(ByVal value As Integer)
                mValore = value
                Aggiorna()
            End Set
        End Property

        Friend Function Voce() As ToolStripItem
            If mVoce Is Nothing Then
                If PanelType = StatusBarPanelType.ProgressBar Then
                    mVoce = New ToolStripProgressBar()
                Else
                    mVoce = New ToolStripStatusLabel With {.TextAlign = ContentAlignment.MiddleLeft}
                End If
                Aggiorna()
            End If
            Return mVoce
        End Function

        Private Sub Aggiorna()
            mValore = Math.Max(mMin, Math.Min(mMax, mValore))
            If mVoce Is Nothing Then Exit Sub
            mVoce.Visible = mVisible
            Dim barra As ToolStripProgressBar = TryCast(mVoce, ToolStripProgressBar)
            If barra IsNot Nothing Then
                barra.Minimum = 0
                barra.Maximum = mMax
                barra.Minimum = mMin
                barra.Value = mValore
                barra.Width = mWidth
            Else
                Dim etichetta As ToolStripStatusLabel = CType(mVoce, ToolStripStatusLabel)
                etichetta.Text = mText
                etichetta.Spring = (mAutoSize = StatusBarPanelAutoSize.Spring)
                If Not etichetta.Spring Then
                    etichetta.AutoSize = False
                    etichetta.Width = mWidth
                End If
            End If
        End Sub
    End Class

    Public Class UIStatusBarPanelCollection
        Private ReadOnly mBarra As UIStatusBar
        Private ReadOnly mLista As New List(Of UIStatusBarPanel)

        Friend Sub New(ByVal barra As UIStatusBar)
            mBarra = barra
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mLista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UIStatusBarPanel
            Get
                Return mLista(index)
            End Get
        End Property

        Public Sub AddRange(ByVal panels() As UIStatusBarPanel)
            For Each p As UIStatusBarPanel In panels
                mLista.Add(p)
                mBarra.Items.Add(p.Voce())
            Next
        End Sub
    End Class

    Public Class UIStatusBar
        Inherits StatusStrip

        Public Sub New()
            Panels = New UIStatusBarPanelCollection(Me)
        End Sub

        Public ReadOnly Property Panels As UIStatusBarPanelCollection
        ''' <summary>
        ''' Only stored in this stub: the bar keeps the StatusStrip look whatever style is set,
        ''' unlike the Janus status bar, whose look follows this style.
        ''' </summary>
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

End Namespace
