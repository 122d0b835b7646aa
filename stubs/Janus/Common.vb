' Stand-in for the Janus super tip (namespace Janus.Windows.Common), which can't be had here:
' a ToolTip that shows the settings' header as its title above the text.
Namespace Janus.Windows.Common

    Public Class SuperTipSettings
        Public Property HeaderText As String = ""
        Public Property Text As String = ""
        ''' <summary>
        ''' Stored only: this stub draws no header image and uses no image list, showing just the
        ''' header as title; the real super tip also shows the header image.
        ''' </summary>
        Public Property HeaderImage As Image
        Public Property ImageListProvider As Object
    End Class

    Public Class JanusSuperTip
        Inherits System.ComponentModel.Component

        Private ReadOnly mSuggerimento As New ToolTip()
        Private ReadOnly mImpostazioni As New Dictionary(Of Control, SuperTipSettings)

        Public Sub New()
            AddHandler mSuggerimento.Popup, AddressOf Suggerimento_Popup
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Property ImageList As ImageList

        Public Property AutoPopDelay As Integer
            Get
                Return mSuggerimento.AutoPopDelay
            End Get
            Set(ByVal value As Integer)
                mSuggerimento.AutoPopDelay = value
            End Set
        End Property

        Public Sub SetSuperTip(ByVal control As Control, ByVal settings As SuperTipSettings)
            mImpostazioni(control) = settings
            mSuggerimento.SetToolTip(control, If(settings Is Nothing, Nothing, settings.Text))
        End Sub

        Private Sub Suggerimento_Popup(ByVal sender As Object, ByVal e As PopupEventArgs)
            Dim s As SuperTipSettings = Nothing
            mSuggerimento.ToolTipTitle = If(e.AssociatedControl IsNot Nothing AndAlso mImpostazioni.TryGetValue(e.AssociatedControl, s) AndAlso s IsNot Nothing, s.HeaderText, "")
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then mSuggerimento.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
