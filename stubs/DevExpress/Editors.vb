' Stands in for DevExpress.XtraEditors (DevExpress libraries): the text, date, time and spin editors
' and their Properties, written on the Windows Forms TextBox from the program's callers.

Namespace DevExpress.XtraEditors

    ' An editor's Properties: settings the designer makes; Changed tells the editor to apply them.
    Public Class RepositoryItem
        Implements ISupportInitialize
        Private _readOnly As Boolean
        Private _maxLength As Integer
        Private _autoHeight As Boolean = True
        Private _border As BorderStyles
        Private _caption As String
        Private _onText As String = "On"
        Private _offText As String = "Off"
        Public ReadOnly Property Appearance As New AppearanceObject()
        ''' <summary>
        ''' Buttons are kept but never drawn or clicked in this stub; a DevExpress button editor
        ''' shows them beside its text.
        ''' </summary>
        Public ReadOnly Property Buttons As New EditorButtonCollection()
        Public ReadOnly Property Mask As New MaskProperties()
        Public ReadOnly Property EditFormat As New FormatInfo()
        Public ReadOnly Property Items As New RadioGroupItemCollection()
        Public Property MaxValue As Decimal
        Public Property MinValue As Decimal
        ''' <summary>
        ''' The firing mode is stored only: EditValueChanged always fires at once, while Buffered in
        ''' DevExpress delays it until typing pauses.
        ''' </summary>
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property GlyphAlignment As HorzAlignment
        Public Property ValueOff As Object = False
        Friend Event Changed As EventHandler

        Public Sub New()
            AddHandler Appearance.Changed, AddressOf OnChanged
        End Sub

        Private _calendar As RepositoryItem
        Public ReadOnly Property CalendarTimeProperties As RepositoryItem
            Get
                If _calendar Is Nothing Then _calendar = New RepositoryItem()
                Return _calendar
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property AutoHeight As Boolean
            Get
                Return _autoHeight
            End Get
            Set(value As Boolean)
                _autoHeight = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property OnText As String
            Get
                Return _onText
            End Get
            Set(value As String)
                _onText = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property OffText As String
            Get
                Return _offText
            End Get
            Set(value As String)
                _offText = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub OnChanged(sender As Object, e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ' A text box whose EditValue and Text are one value.
    Public Class TextEdit
        Inherits TextBox
        Private _value As Object
        Private _setting As Boolean
        Public ReadOnly Property Properties As New RepositoryItem()
        Public Property EnterMoveNextControl As Boolean
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            AddHandler Properties.Changed, AddressOf ApplyProperties
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                value = ConvertValue(value)
                Dim same As Boolean = Object.Equals(value, _value)
                _value = value
                ShowValue()
                If Not same Then OnEditValueChanged()
            End Set
        End Property

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ' What EditValue holds for a value put in it (date, time and spin editors keep their own type).
        Protected Overridable Function ConvertValue(value As Object) As Object
            Return value
        End Function

        ' Text shown for the value.
        Protected Overridable Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return CStr(value)
        End Function

        ' Value for typed text; Nothing when the text is not a value yet (EditValue then stays).
        Protected Overridable Function ParseText(s As String) As Object
            Return s
        End Function

        Protected Sub ShowValue()
            _setting = True
            Try
                MyBase.Text = FormatValue(_value)
            Finally
                _setting = False
            End Try
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not _setting Then
                Dim v As Object = ParseText(MyBase.Text)
                If v IsNot Nothing AndAlso Not Object.Equals(v, _value) Then
                    _value = v
                    OnEditValueChanged()
                End If
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ' On leaving, the text shows the value (typed text that is no value is dropped).
        Protected Overrides Sub OnLeave(e As EventArgs)
            If MyBase.Text <> FormatValue(_value) Then ShowValue()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl AndAlso Not e.Handled AndAlso e.KeyData = Keys.Enter Then
                Dim f As Control = FindForm()
                If f Is Nothing Then f = Parent
                If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso Properties.Mask.MaskType = MaskType.Numeric AndAlso Not Char.IsControl(e.KeyChar) Then
                ' Any number of digits, dots and minus signs is accepted in any order, and '.'
                ' even where the culture uses another decimal separator; a DevExpress numeric mask
                ' enforces its pattern and the culture's separators.
                If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "."c OrElse e.KeyChar = "-"c) Then e.Handled = True
            End If
        End Sub

        Protected Overridable Sub ApplyProperties(sender As Object, e As EventArgs)
            Dim p As RepositoryItem = Properties
            If Not Focused Then ShowValue()
            MyBase.ReadOnly = p.ReadOnly
            ' A MaxLength of 0 becomes the TextBox default of 32767 characters here, whereas
            ' DevExpress treats 0 as no limit.
            MyBase.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
            MyBase.AutoSize = p.AutoHeight
            Select Case p.BorderStyle
                Case BorderStyles.NoBorder : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
                ' Simple, Flat, HotFlat, UltraFlat and Office2003 all fall to a single-line border
                ' here, while DevExpress draws each of these styles differently.
                Case BorderStyles.Style3D, BorderStyles.Default : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                Case Else : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            End Select
            p.Appearance.ApplyTo(Me)
            If p.Appearance.BackColor.IsEmpty AndAlso p.ReadOnly Then BackColor = SystemColors.Window
            Select Case p.Appearance.TextOptions.HAlignment
                Case HorzAlignment.Near : TextAlign = HorizontalAlignment.Left
                Case HorzAlignment.Center : TextAlign = HorizontalAlignment.Center
                Case HorzAlignment.Far : TextAlign = HorizontalAlignment.Right
            End Select
        End Sub
    End Class

    ' Holds a date: EditValue is a DateTime (or Nothing), Text its short date.
    Public Class DateEdit
        Inherits TextEdit

        ''' <summary>
        ''' No calendar drops down, so a date can only be typed, unlike the DevExpress DateEdit with
        ''' its popup calendar.
        ''' </summary>
        Protected Overrides Function ConvertValue(value As Object) As Object
            If TypeOf value Is String Then Return ParseText(CStr(value))
            Return value
        End Function

        Protected Overrides Function FormatValue(value As Object) As String
            If TypeOf value Is DateTime Then
                Dim fmt As String = If(Properties.Mask.UseMaskAsDisplayFormat AndAlso Properties.Mask.EditMask <> "", Properties.Mask.EditMask, "d")
                Return CDate(value).ToString(fmt)
            End If
            Return MyBase.FormatValue(value)
        End Function

        Protected Overrides Function ParseText(s As String) As Object
            Dim d As DateTime
            If DateTime.TryParse(s, d) Then Return d
            Return Nothing
        End Function
    End Class

    ' Holds a time of day: EditValue keeps what it is given (DateTime or TimeSpan), or the type of the
    ' column it is bound to; Text shows the time.
    Public Class TimeEdit
        Inherits TextEdit

        Protected Overrides Function ConvertValue(value As Object) As Object
            Dim b As Binding = DataBindings("EditValue")
            If b Is Nothing OrElse b.BindingManagerBase Is Nothing Then Return value
            Dim pd As PropertyDescriptor = b.BindingManagerBase.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
            If pd Is Nothing Then Return value
            If pd.PropertyType Is GetType(TimeSpan) AndAlso TypeOf value Is DateTime Then Return CDate(value).TimeOfDay
            If pd.PropertyType Is GetType(DateTime) AndAlso TypeOf value Is TimeSpan Then Return DateTime.Today.Add(CType(value, TimeSpan))
            Return value
        End Function

        Protected Overrides Function FormatValue(value As Object) As String
            Dim fmt As String = If(Properties.Mask.EditMask <> "", Properties.Mask.EditMask, "T")
            If TypeOf value Is DateTime Then Return CDate(value).ToString(fmt)
            If TypeOf value Is TimeSpan Then Return DateTime.Today.Add(CType(value, TimeSpan)).ToString(fmt)
            Return MyBase.FormatValue(value)
        End Function

        Protected Overrides Function ParseText(s As String) As Object
            Dim d As DateTime
            If Not DateTime.TryParse(s, d) Then Return Nothing
            If TypeOf EditValue Is TimeSpan Then Return d.TimeOfDay
            If TypeOf EditValue Is DateTime Then Return CDate(EditValue).Date.Add(d.TimeOfDay)
            Return d
        End Function
    End Class

    ' Holds a number: EditValue is a Decimal; Up/Down keys and the wheel step it within MinValue..MaxValue.
    Public Class SpinEdit
        Inherits TextEdit

        Protected Overrides Function ConvertValue(value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return value
            If TypeOf value Is String Then
                Dim r As Object = ParseText(CStr(value))
                Return If(r, 0D)
            End If
            Return Limit(CDec(value))
        End Function

        Protected Overrides Function ParseText(s As String) As Object
            Dim d As Decimal
            If Decimal.TryParse(s, d) Then Return Limit(d)
            Return Nothing
        End Function

        Private Function Limit(d As Decimal) As Decimal
            If Properties.MaxValue > Properties.MinValue Then
                d = Math.Max(Properties.MinValue, Math.Min(Properties.MaxValue, d))
            End If
            Return d
        End Function

        Private Sub StepBy(n As Integer)
            If Properties.ReadOnly Then Return
            Dim d As Decimal = 0D
            If EditValue IsNot Nothing AndAlso Not IsDBNull(EditValue) Then d = CDec(EditValue)
            ' Each step is exactly 1 and no spin buttons are shown, while the DevExpress SpinEdit
            ' steps by Properties.Increment and has up and down buttons.
            EditValue = d + n
            SelectionStart = TextLength
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyData = Keys.Up OrElse e.KeyData = Keys.Down Then
                StepBy(If(e.KeyData = Keys.Up, 1, -1))
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            If Focused Then StepBy(Math.Sign(e.Delta))
            MyBase.OnMouseWheel(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Not e.Handled AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "."c OrElse e.KeyChar = "-"c) Then e.Handled = True
        End Sub
    End Class

End Namespace
