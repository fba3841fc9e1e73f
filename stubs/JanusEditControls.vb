' Stands in for the Janus WinForms edit controls (Janus.Windows.GridEX.EditControls and
' Janus.Windows.EditControls), written from this program's calls, over plain WinForms controls.
' Visual styles and other looks are stored and ignored.
Imports System.ComponentModel
Imports System.Globalization

Namespace Janus.Windows.GridEX.EditControls

    Public Class EditBox
        Inherits TextBox

        Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle

        Public Property TextAlignment As Janus.Windows.GridEX.TextAlignment
            Get
                Return CType(Array.IndexOf(Aligns, TextAlign), Janus.Windows.GridEX.TextAlignment)
            End Get
            Set(value As Janus.Windows.GridEX.TextAlignment)
                TextAlign = Aligns(value)
            End Set
        End Property

        ' Near, Center, Far as WinForms alignments.
        Friend Shared ReadOnly Aligns As HorizontalAlignment() = {HorizontalAlignment.Left, HorizontalAlignment.Center, HorizontalAlignment.Right}
    End Class

    ' Value always holds a number of the type ValueType names (never Nothing); it follows the text
    ' as it is typed, and Text shows Value formatted once set in code or when focus leaves.
    Public Class NumericEditBox
        Inherits EditBox

        Private _value As Object = 0D
        Private _type As NumericEditValueType = NumericEditValueType.Decimal
        Private _digits As Integer = 2
        Private _format As String = ""
        Private _showing As Boolean

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _value = Coerce(v)
                ShowValue()
            End Set
        End Property

        Public Property ValueType As NumericEditValueType
            Get
                Return _type
            End Get
            Set(v As NumericEditValueType)
                _type = v
                _value = Coerce(_value)
                ShowValue()
            End Set
        End Property

        Public Property DecimalDigits As Integer
            Get
                Return _digits
            End Get
            Set(v As Integer)
                _digits = v
                ShowValue()
            End Set
        End Property

        Public Property FormatString As String
            Get
                Return _format
            End Get
            Set(v As String)
                _format = If(v, "")
                ShowValue()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(v As String)
                _value = Coerce(v)
                ShowValue()
            End Set
        End Property

        Private ReadOnly Property IsWhole As Boolean
            Get
                Return _type = NumericEditValueType.Int32 OrElse _type = NumericEditValueType.Integer OrElse
                       _type = NumericEditValueType.Short OrElse _type = NumericEditValueType.Int64
            End Get
        End Property

        Private Function Coerce(v As Object) As Object
            Dim d As Decimal = 0D
            Try
                If TypeOf v Is String Then
                    d = Parse(CStr(v))
                ElseIf v IsNot Nothing AndAlso Not IsDBNull(v) Then
                    d = Convert.ToDecimal(v)
                End If
                Select Case _type
                    Case NumericEditValueType.Double, NumericEditValueType.FixedPointDouble : Return CDbl(d)
                    Case NumericEditValueType.Int32, NumericEditValueType.Integer : Return CInt(d)
                    Case NumericEditValueType.Short : Return CShort(d)
                    Case NumericEditValueType.Int64 : Return CLng(d)
                    Case Else : Return d
                End Select
            Catch ex As Exception When TypeOf ex Is OverflowException OrElse TypeOf ex Is InvalidCastException
                Return Coerce(0D)
            End Try
        End Function

        ' Digits, a sign and a decimal separator (',' or '.'); a separator that occurs more than once groups thousands.
        Private Shared Function Parse(s As String) As Decimal
            Dim t As String = New String(s.Where(Function(c) Char.IsDigit(c) OrElse c = ","c OrElse c = "."c).ToArray())
            Dim i As Integer = Math.Max(t.LastIndexOf(","c), t.LastIndexOf("."c))
            Dim whole As String = t, frac As String = ""
            If i >= 0 AndAlso t.IndexOf(t(i)) = i Then whole = t.Substring(0, i) : frac = t.Substring(i + 1)
            Dim d As Decimal
            Decimal.TryParse("0" & whole.Replace(",", "").Replace(".", "") & If(frac = "", "", "." & frac), NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture, d)
            Return If(s.Contains("-"), -d, d)
        End Function

        Private Sub ShowValue()
            Dim d As Decimal = Convert.ToDecimal(_value)
            _showing = True
            If _format <> "" Then
                MyBase.Text = d.ToString(_format)
            Else
                MyBase.Text = d.ToString("F" & If(IsWhole, 0, Math.Max(0, _digits)))
            End If
            _showing = False
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _showing Then _value = Coerce(MyBase.Text)
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Dim c As Char = e.KeyChar
            If Not (Char.IsControl(c) OrElse Char.IsDigit(c) OrElse c = "-"c OrElse ((c = ","c OrElse c = "."c) AndAlso Not IsWhole)) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            ShowValue()
            MyBase.OnLeave(e)
        End Sub
    End Class

    ' An empty box reads "" (not the mask's literals).
    Public Class MaskedEditBox
        Inherits MaskedTextBox

        Public Property Numeric As Boolean
        Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle
        Public Shadows Property MaxLength As Integer

        Public Property TextAlignment As Janus.Windows.GridEX.TextAlignment
            Get
                Return CType(Array.IndexOf(EditBox.Aligns, TextAlign), Janus.Windows.GridEX.TextAlignment)
            End Get
            Set(value As Janus.Windows.GridEX.TextAlignment)
                TextAlign = EditBox.Aligns(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Dim t As String = MyBase.Text
                Return If(t.Any(AddressOf Char.IsLetterOrDigit), t, "")
            End Get
            Set(v As String)
                MyBase.Text = v
            End Set
        End Property
    End Class

    ' Integer Value, Minimum and Maximum; out-of-range values are clamped instead of thrown.
    Public Class IntegerUpDown
        Inherits NumericUpDown

        Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle

        ' Mono docks the edit box (Fill) before the spin buttons (Right), so it runs on under them and
        ' a number aligned Far is hidden there; docked after them, it ends where they begin.
        Public Sub New()
            Controls.OfType(Of TextBox)().First().BringToFront()
        End Sub

        Public Property TextAlignment As Janus.Windows.GridEX.TextAlignment
            Get
                Return CType(Array.IndexOf(EditBox.Aligns, TextAlign), Janus.Windows.GridEX.TextAlignment)
            End Get
            Set(value As Janus.Windows.GridEX.TextAlignment)
                TextAlign = EditBox.Aligns(value)
            End Set
        End Property

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(v As Integer)
                MyBase.Value = Math.Max(MyBase.Minimum, Math.Min(MyBase.Maximum, v))
            End Set
        End Property

        Public Shadows Property Maximum As Integer
            Get
                Return CInt(MyBase.Maximum)
            End Get
            Set(v As Integer)
                MyBase.Maximum = v
                If MyBase.Minimum > v Then MyBase.Minimum = v
                If MyBase.Value > v Then MyBase.Value = v
            End Set
        End Property

        Public Shadows Property Minimum As Integer
            Get
                Return CInt(MyBase.Minimum)
            End Get
            Set(v As Integer)
                MyBase.Minimum = v
                If MyBase.Maximum < v Then MyBase.Maximum = v
                If MyBase.Value < v Then MyBase.Value = v
            End Set
        End Property
    End Class
End Namespace

Namespace Janus.Windows.EditControls

    Public Class UIButton
        Inherits Button

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
        Public Property TextHorizontalAlignment As TextAlignment
        ''' <summary>
        ''' Stored only, so no tooltip is shown, unlike the Janus button, which shows this text when
        ''' the pointer rests on it.
        ''' </summary>
        Public Property ToolTipText As String
    End Class

    Public Class UICheckBox
        Inherits CheckBox

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        ' Mono's standard style wraps the caption some pixels short of the control's width and shows
        ' only its first line; its System style lays the caption on the whole width beside the box.
        Public Sub New()
            FlatStyle = FlatStyle.System
        End Sub
    End Class

    Public Class UIRadioButton
        Inherits RadioButton

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        ' As UICheckBox: the caption on the whole width.
        Public Sub New()
            FlatStyle = FlatStyle.System
        End Sub
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle
        Public Property TextAlignment As TextAlignment

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UITrackBar
        Inherits TrackBar

        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(v As Integer)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property
    End Class

    Public Class UIComboBoxItem
        Public Property Text As String = ""
        Public Property Value As Object
        ''' <summary>
        ''' Stored only, so an item marked as a separator is listed and can be selected like any
        ''' other, showing its Text.
        ''' </summary>
        Public Property IsSeparator As Boolean
        Public ReadOnly Property FormatStyle As New ItemFormatStyle()

        Public Overrides Function ToString() As String
            Return Text
        End Function

        Public Class ItemFormatStyle
            Public Property Alpha As Integer
        End Class
    End Class

    ' Items carry a text and a value; SelectedValue matches values loosely (numbers by value,
    ' anything else by its string) and reads Nothing when no item is selected.
    Public Class UIComboBox
        Inherits ComboBox

        Private ReadOnly _items As ItemCollection
        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public Sub New()
            _items = New ItemCollection(Me)
        End Sub

        Public Shadows ReadOnly Property Items As ItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property ComboStyle As ComboStyle
            Get
                Return If(DropDownStyle = ComboBoxStyle.DropDownList, ComboStyle.DropDownList, ComboStyle.Combo)
            End Get
            Set(v As ComboStyle)
                DropDownStyle = If(v = ComboStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Shadows Property SelectedValue As Object
            Get
                Dim it As UIComboBoxItem = TryCast(SelectedItem, UIComboBoxItem)
                Return If(it Is Nothing, Nothing, it.Value)
            End Get
            Set(v As Object)
                Dim found As Integer = -1
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then
                    For i As Integer = 0 To _items.Count - 1
                        If Same(_items(i).Value, v) Then found = i : Exit For
                    Next
                End If
                SelectedIndex = found
            End Set
        End Property

        Private Shared Function Same(a As Object, b As Object) As Boolean
            If IsDBNull(a) Then Return False
            If (IsNumber(a) OrElse IsNumber(b)) AndAlso IsNumeric(a) AndAlso IsNumeric(b) Then Return CDec(a) = CDec(b)
            Return CStr(a) = CStr(b)
        End Function

        Private Shared Function IsNumber(o As Object) As Boolean
            If o Is Nothing Then Return False
            Dim c As TypeCode = Type.GetTypeCode(o.GetType())
            Return c >= TypeCode.SByte AndAlso c <= TypeCode.Decimal
        End Function

        Public Class ItemCollection
            Private ReadOnly _list As ComboBox.ObjectCollection

            Friend Sub New(owner As ComboBox)
                _list = owner.Items
            End Sub

            Public Function Add(text As String, value As Object) As UIComboBoxItem
                Dim it As New UIComboBoxItem() With {.Text = text, .Value = value}
                _list.Add(it)
                Return it
            End Function

            Public Sub AddRange(items As UIComboBoxItem())
                _list.AddRange(items)
            End Sub

            Public Sub Clear()
                _list.Clear()
            End Sub

            Public ReadOnly Property Count As Integer
                Get
                    Return _list.Count
                End Get
            End Property

            Default Public ReadOnly Property Item(index As Integer) As UIComboBoxItem
                Get
                    Return CType(_list(index), UIComboBoxItem)
                End Get
            End Property
        End Class
    End Class
End Namespace
