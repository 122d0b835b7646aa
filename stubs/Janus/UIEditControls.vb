' Stand-in for the Janus edit controls (namespace Janus.Windows.EditControls), which can't be had
' here: check box, radio button, group box, button and text/value combo box built on the Windows
' Forms controls.
Namespace Janus.Windows.EditControls

    Public Enum TextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum ComboStyle
        Combo
        DropDownList
    End Enum

    Public Class UICheckBox
        Inherits CheckBox

        ''' <summary>
        ''' VisualStyle is only stored here, and nothing in this stub reads it, so every control
        ''' keeps the plain Windows Forms look. In Janus the style decides how the control is drawn.
        ''' </summary>
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

    Public Class UIRadioButton
        Inherits RadioButton

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize

        Public Property TextAlignment As TextAlignment
        Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Button with the image before the text and a tooltip of its own.</summary>
    Public Class UIButton
        Inherits Button

        Private mSuggerimento As ToolTip
        Private mToolTipText As String = ""
        Private mAllineamento As TextAlignment = TextAlignment.Center

        Public Sub New()
            ImageAlign = ContentAlignment.MiddleLeft
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public Property ToolTipText As String
            Get
                Return mToolTipText
            End Get
            Set(ByVal value As String)
                mToolTipText = value
                If mSuggerimento Is Nothing Then mSuggerimento = New ToolTip()
                mSuggerimento.SetToolTip(Me, value)
            End Set
        End Property

        Public Property TextHorizontalAlignment As TextAlignment
            Get
                Return mAllineamento
            End Get
            Set(ByVal value As TextAlignment)
                mAllineamento = value
                Select Case value
                    Case TextAlignment.Near : TextAlign = ContentAlignment.MiddleLeft
                    Case TextAlignment.Far : TextAlign = ContentAlignment.MiddleRight
                    Case Else : TextAlign = ContentAlignment.MiddleCenter
                End Select
            End Set
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso mSuggerimento IsNot Nothing Then mSuggerimento.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class UIFormatStyle
        Public Property Alpha As Integer
    End Class

    ''' <summary>An item of UIComboBox: the text shown and the value it stands for.</summary>
    Public Class UIComboBoxItem
        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String, ByVal value As Object)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String = ""
        Public Property Value As Object
        Public Property IsSeparator As Boolean
        Public ReadOnly Property FormatStyle As New UIFormatStyle

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class UIComboBoxItemCollection
        Private ReadOnly mLista As ComboBox.ObjectCollection

        Friend Sub New(ByVal lista As ComboBox.ObjectCollection)
            mLista = lista
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mLista.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UIComboBoxItem
            Get
                Return CType(mLista(index), UIComboBoxItem)
            End Get
        End Property

        Public Sub Add(ByVal text As String, ByVal value As Object)
            mLista.Add(New UIComboBoxItem(text, value))
        End Sub

        Public Sub AddRange(ByVal items() As UIComboBoxItem)
            mLista.AddRange(items)
        End Sub

        Public Sub Clear()
            mLista.Clear()
        End Sub
    End Class

    ''' <summary>ComboBox of text/value items; SelectedValue selects by value.</summary>
    Public Class UIComboBox
        Inherits ComboBox

        Private mComboStyle As ComboStyle = ComboStyle.DropDownList

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Items = New UIComboBoxItemCollection(MyBase.Items)
        End Sub

        Public Shadows ReadOnly Property Items As UIComboBoxItemCollection
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public Property ComboStyle As ComboStyle
            Get
                Return mComboStyle
            End Get
            Set(ByVal value As ComboStyle)
                mComboStyle = value
                DropDownStyle = If(value = ComboStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        ''' <summary>
        ''' The selected item's Value, or Nothing. Setting it selects the first item whose Value
        ''' matches: numbers compare as numbers ("3" matches 3, 3S and 3UI), the rest as text.
        ''' Nothing, or a value that no item has, leaves nothing selected.
        ''' </summary>
        Public Shadows Property SelectedValue As Object
            Get
                Dim it As UIComboBoxItem = TryCast(SelectedItem, UIComboBoxItem)
                Return If(it Is Nothing, Nothing, it.Value)
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    SelectedIndex = -1
                    Exit Property
                End If
                For i As Integer = 0 To MyBase.Items.Count - 1
                    Dim it As UIComboBoxItem = TryCast(MyBase.Items(i), UIComboBoxItem)
                    If it IsNot Nothing AndAlso Uguali(it.Value, value) Then
                        SelectedIndex = i
                        Exit Property
                    End If
                Next
                SelectedIndex = -1
            End Set
        End Property

        Private Shared Function Uguali(ByVal a As Object, ByVal b As Object) As Boolean
            Dim x, y As Decimal
            If Numero(a, x) AndAlso Numero(b, y) Then Return x = y
            Return String.Equals(Convert.ToString(a), Convert.ToString(b), StringComparison.Ordinal)
        End Function

        Private Shared Function Numero(ByVal v As Object, ByRef d As Decimal) As Boolean
            If v Is Nothing OrElse IsDBNull(v) OrElse TypeOf v Is Boolean Then Return False
            If TypeOf v Is String Then Return Decimal.TryParse(CStr(v).Trim(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d)
            Try
                d = Convert.ToDecimal(v, Globalization.CultureInfo.InvariantCulture)
                Return True
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is FormatException
                Return False
            End Try
        End Function
    End Class

End Namespace
