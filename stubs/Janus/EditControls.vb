' Stand-in for the Janus GridEX edit controls (namespace Janus.Windows.GridEX.EditControls), which
' can't be had here: text, numeric, masked and up-down boxes built on the Windows Forms controls.
Imports System.Globalization

Namespace Janus.Windows.GridEX.EditControls

    Public Enum EditButtonStyle
        NoButton
        Ellipsis
    End Enum

    Friend Module Allineamento
        Friend Function Orizzontale(ByVal a As TextAlignment) As HorizontalAlignment
            Select Case a
                Case TextAlignment.Center : Return HorizontalAlignment.Center
                Case TextAlignment.Far : Return HorizontalAlignment.Right
                Case Else : Return HorizontalAlignment.Left
            End Select
        End Function
    End Module

    ''' <summary>TextBox with an optional "..." button that raises ButtonClick.</summary>
    Public Class EditBox
        Inherits TextBox

        Public Event ButtonClick As EventHandler

        Private mButtonStyle As EditButtonStyle
        Private mTextAlignment As TextAlignment
        Private mBottone As Button

        ''' <summary>
        ''' Stored only: the box keeps the plain Windows Forms look whatever style is set, the same
        ''' as VisualStyle on the other boxes in this file, whereas the real edit controls draw
        ''' themselves in the chosen visual style.
        ''' </summary>
        Public Property VisualStyle As VisualStyle

        Public Property TextAlignment As TextAlignment
            Get
                Return mTextAlignment
            End Get
            Set(ByVal value As TextAlignment)
                mTextAlignment = value
                TextAlign = Orizzontale(value)
            End Set
        End Property

        Public Property ButtonStyle As EditButtonStyle
            Get
                Return mButtonStyle
            End Get
            Set(ByVal value As EditButtonStyle)
                mButtonStyle = value
                If value = EditButtonStyle.Ellipsis AndAlso mBottone Is Nothing Then
                    ' Three dots drawn as an image: a 20-pixel button has no room for its text under Mono.
                    Dim punti As New Bitmap(11, 3)
                    Using g As Graphics = Graphics.FromImage(punti)
                        For i As Integer = 0 To 2
                            g.FillRectangle(Brushes.Black, i * 4, 0, 3, 3)
                        Next
                    End Using
                    mBottone = New Button With {.Image = punti, .TabStop = False, .Cursor = Cursors.Default, .BackColor = SystemColors.Control}
                    AddHandler mBottone.Click, AddressOf Bottone_Click
                    PosizionaBottone()
                End If
                If mBottone IsNot Nothing Then mBottone.Visible = (value = EditButtonStyle.Ellipsis)
            End Set
        End Property

        ' The button lies over the right end of the box, in the box's parent.
        Private Sub PosizionaBottone()
            If mBottone Is Nothing Then Exit Sub
            If mBottone.Parent IsNot Parent Then
                If mBottone.Parent IsNot Nothing Then mBottone.Parent.Controls.Remove(mBottone)
                If Parent IsNot Nothing Then
                    Parent.Controls.Add(mBottone)
                    mBottone.BringToFront()
                End If
            End If
            mBottone.SetBounds(Right - 20, Top, 20, Height)
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            PosizionaBottone()
        End Sub

        Protected Overrides Sub OnLocationChanged(ByVal e As EventArgs)
            MyBase.OnLocationChanged(e)
            PosizionaBottone()
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            PosizionaBottone()
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            MyBase.OnEnabledChanged(e)
            If mBottone IsNot Nothing Then mBottone.Enabled = Enabled
        End Sub

        Private Sub Bottone_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent ButtonClick(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' TextBox holding a number written with the Italian decimal comma. Value is read from the text
    ''' at every read and boxed in the type given by ValueType; setting it shows it formatted.
    ''' </summary>
    Public Class NumericEditBox
        Inherits TextBox

        Private Shared ReadOnly Italiano As NumberFormatInfo = New NumberFormatInfo With {.NumberDecimalSeparator = ",", .NumberGroupSeparator = ".", .NegativeSign = "-"}
        Private mTextAlignment As TextAlignment

        Public Property DecimalDigits As Integer = 2
        Public Property FormatString As String = ""
        Public Property ValueType As NumericEditValueType = NumericEditValueType.Currency
        Public Property VisualStyle As VisualStyle

        Public Property TextAlignment As TextAlignment
            Get
                Return mTextAlignment
            End Get
            Set(ByVal value As TextAlignment)
                mTextAlignment = value
                TextAlign = Orizzontale(value)
            End Set
        End Property

        Public Property Value As Object
            Get
                Dim d As Decimal = Numero(Text)
                Select Case ValueType
                    Case NumericEditValueType.Double : Return CDbl(d)
                    Case NumericEditValueType.Int32, NumericEditValueType.Integer : Return If(d < Integer.MinValue OrElse d > Integer.MaxValue, 0, CInt(d))
                    Case NumericEditValueType.LongInteger : Return If(d < Long.MinValue OrElse d > Long.MaxValue, 0L, CLng(d))
                    Case NumericEditValueType.SingleText : Return CSng(d)
                    Case Else : Return d
                End Select
            End Get
            Set(ByVal value As Object)
                Text = Formatta(Decimale(value))
            End Set
        End Property

        ' Text set empty shows the value 0, as a box with no number reads.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = If(String.IsNullOrEmpty(value), Formatta(0D), value)
            End Set
        End Property

        Private Function Formatta(ByVal d As Decimal) As String
            If Not String.IsNullOrEmpty(FormatString) Then Return d.ToString(FormatString, Italiano)
            Dim cifre As Integer = Math.Max(0, Math.Min(DecimalDigits, 28))
            Return Math.Round(d, cifre, MidpointRounding.AwayFromZero).ToString(If(cifre > 0, "0." & New String("0"c, cifre), "0"), Italiano)
        End Function

        Private Shared Function Decimale(ByVal v As Object) As Decimal
            If v Is Nothing OrElse IsDBNull(v) Then Return 0D
            If TypeOf v Is String Then Return Numero(CStr(v))
            Try
                Return Convert.ToDecimal(v, CultureInfo.InvariantCulture)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is FormatException
                Return 0D
            End Try
        End Function

        ' "1.234,56", "1234,56" and "1234.56" all give 1234.56; empty or unreadable text gives 0.
        Private Shared Function Numero(ByVal s As String) As Decimal
            Dim t As String = If(s, "").Replace(" ", "").Trim()
            If t.Contains(",") Then
                t = t.Replace(".", "").Replace(",", ".")
            ElseIf t.Split("."c).Length > 2 Then
                t = t.Replace(".", "")
            End If
            Dim d As Decimal
            If Decimal.TryParse(t, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
            Return 0D
        End Function

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse e.KeyChar = "-"c OrElse e.KeyChar = "."c OrElse (e.KeyChar = ","c AndAlso DecimalDigits > 0)) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        ' Leaving the box shows the typed number formatted.
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            Dim t As String = Formatta(Numero(Text))
            If t <> Text Then Text = t
        End Sub
    End Class

    ''' <summary>MaskedTextBox whose Text is "" while nothing is typed, and keeps the mask's literals when filled.</summary>
    Public Class MaskedEditBox
        Inherits MaskedTextBox

        Private mTextAlignment As TextAlignment

        Public Property Numeric As Boolean
        Public Property VisualStyle As VisualStyle

        Public Property TextAlignment As TextAlignment
            Get
                Return mTextAlignment
            End Get
            Set(ByVal value As TextAlignment)
                mTextAlignment = value
                TextAlign = Orizzontale(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If MaskedTextProvider IsNot Nothing AndAlso MaskedTextProvider.AssignedEditPositionCount = 0 Then Return ""
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If value Is Nothing OrElse value.Trim() = "" Then
                    MyBase.Text = ""
                    Exit Property
                End If
                If MaskedTextProvider Is Nothing Then
                    MyBase.Text = value
                    Exit Property
                End If
                ' Only the digits go in, each part of a date padded to two digits: "1/3/1980" gives 01/03/1980.
                Dim t As String = value.Trim().Split(" "c)(0)
                If t.Contains("/") Then
                    Dim parti() As String = t.Split("/"c)
                    For i As Integer = 0 To parti.Length - 2
                        parti(i) = parti(i).PadLeft(2, "0"c)
                    Next
                    t = String.Join("", parti)
                End If
                Dim cifre As String = New String(t.Where(Function(c) Char.IsDigit(c)).ToArray())
                If cifre.Length > MaskedTextProvider.EditPositionCount Then cifre = cifre.Substring(0, MaskedTextProvider.EditPositionCount)
                MyBase.Text = cifre
            End Set
        End Property
    End Class

    ''' <summary>NumericUpDown with whole numbers; a Value out of range is brought within Minimum..Maximum.</summary>
    Public Class IntegerUpDown
        Inherits NumericUpDown

        Private mTextAlignment As TextAlignment

        Public Sub New()
            DecimalPlaces = 0
        End Sub

        Public Property VisualStyle As VisualStyle

        Public Property TextAlignment As TextAlignment
            Get
                Return mTextAlignment
            End Get
            Set(ByVal value As TextAlignment)
                mTextAlignment = value
                TextAlign = Orizzontale(value)
            End Set
        End Property

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(ByVal value As Integer)
                MyBase.Value = Math.Max(MyBase.Minimum, Math.Min(MyBase.Maximum, value))
            End Set
        End Property

        ' Lowering Maximum below Value brings Value down to it.
        Public Shadows Property Maximum As Integer
            Get
                Return CInt(MyBase.Maximum)
            End Get
            Set(ByVal value As Integer)
                MyBase.Maximum = value
            End Set
        End Property

        Public Shadows Property Minimum As Integer
            Get
                Return CInt(MyBase.Minimum)
            End Get
            Set(ByVal value As Integer)
                MyBase.Minimum = value
            End Set
        End Property
    End Class

End Namespace
