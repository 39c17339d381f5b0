' Stands in for DevExpress.XtraEditors (DevExpress libraries): label, check editors, toggle, radio
' group and the panel/group containers, written on Windows Forms controls from the program's callers.

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Re-creates a few DevExpress editors on plain Windows Forms controls: each wires its
    ''' Appearance or Properties object's Changed event to a handler that copies those settings onto
    ''' the inherited control, so the look comes from those objects rather than from DevExpress
    ''' skins.
    ''' </summary>
    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    Public Enum ImageLocation
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
    End Enum

    Friend Module AlignHelper
        Friend Function ToContent(h As HorzAlignment, v As VertAlignment, current As ContentAlignment) As ContentAlignment
            Dim col As Integer = If(h = HorzAlignment.Center, 1, If(h = HorzAlignment.Far, 2, If(h = HorzAlignment.Near, 0, -1)))
            Dim row As Integer = If(v = VertAlignment.Top, 0, If(v = VertAlignment.Bottom, 2, If(v = VertAlignment.Center, 1, -1)))
            Dim all As ContentAlignment() = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight,
                ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
            Dim i As Integer = Array.IndexOf(all, current)
            If col < 0 Then col = i Mod 3
            If row < 0 Then row = i \ 3
            Return all(row * 3 + col)
        End Function
    End Module

    ' A label: Appearance gives font, colours and alignment; AutoSizeMode None keeps its size,
    ' Vertical keeps its width and fits the height to the text.
    Public Class LabelControl
        Inherits Label
        Private _mode As LabelAutoSizeMode
        Private _border As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject()

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, AddressOf ApplyAppearance
        End Sub

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
                FitHeight()
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                Select Case value
                    Case BorderStyles.NoBorder, BorderStyles.Default : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
                    Case BorderStyles.Style3D : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    Case Else : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                End Select
            End Set
        End Property

        Private Sub ApplyAppearance(sender As Object, e As EventArgs)
            Appearance.ApplyTo(Me)
            TextAlign = ToContent(Appearance.TextOptions.HAlignment, Appearance.TextOptions.VAlignment, TextAlign)
            FitHeight()
        End Sub

        Private Sub FitHeight()
            If _mode = LabelAutoSizeMode.Vertical AndAlso Width > 0 Then
                Height = GetPreferredSize(New Size(Width, 0)).Height
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FitHeight()
        End Sub
    End Class

    ' A check box: Properties.Caption is its text, EditValue its Checked.
    Public Class CheckEdit
        Inherits CheckBox
        Public ReadOnly Property Properties As New RepositoryItem()

        Public Sub New()
            AddHandler Properties.Changed, AddressOf ApplyProperties
        End Sub

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = (value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value))
            End Set
        End Property

        Protected Overridable Sub ApplyProperties(sender As Object, e As EventArgs)
            If Properties.Caption IsNot Nothing Then Text = Properties.Caption
            Properties.Appearance.ApplyTo(Me)
        End Sub
    End Class

    ' A switch: IsOn is its state, the text shows OnText or OffText.
    Public Class ToggleSwitch
        Inherits CheckEdit

        ''' <summary>
        ''' IsOn can only be read in this stub, unlike DevExpress, where setting it switches the
        ''' toggle; here the state is changed through Checked or EditValue instead.
        ''' </summary>
        Public ReadOnly Property IsOn As Boolean
            Get
                Return Checked
            End Get
        End Property

        Protected Overrides Sub ApplyProperties(sender As Object, e As EventArgs)
            MyBase.ApplyProperties(sender, e)
            Text = If(Checked, Properties.OnText, Properties.OffText)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            Text = If(Checked, Properties.OnText, Properties.OffText)
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ' A button that stays down: a click flips Checked and raises CheckedChanged.
    Public Class CheckButton
        Inherits Button
        Private _checked As Boolean
        Private _imageLocation As ImageLocation
        Public Event CheckedChanged As EventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If value = _checked Then Return
                _checked = value
                BackColor = If(value, SystemColors.ControlDark, SystemColors.Control)
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ImageLocation As ImageLocation
            Get
                Return _imageLocation
            End Get
            Set(value As ImageLocation)
                _imageLocation = value
                Dim all As ContentAlignment() = {ContentAlignment.MiddleCenter, ContentAlignment.TopLeft, ContentAlignment.TopCenter,
                    ContentAlignment.TopRight, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                    ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
                ImageAlign = all(value)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    ' Radio buttons for Properties.Items; EditValue is the chosen item's value, Text its caption.
    Public Class RadioGroup
        Inherits Panel
        Private _value As Object
        Private _index As Integer = -1
        Private _building As Boolean
        Public ReadOnly Property Properties As New RepositoryItem()
        Public Event EditValueChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            AddHandler Properties.Changed, AddressOf ApplyProperties
            AddHandler Properties.Items.Changed, AddressOf BuildButtons
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                Dim same As Boolean = Object.Equals(value, _value)
                _value = value
                Select_(FindIndex(value))
                If Not same Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Properties.Items.Count Then
                    EditValue = Properties.Items(value).Value
                Else
                    EditValue = Nothing
                End If
            End Set
        End Property

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                If _index >= 0 Then Return Properties.Items(_index).Description
                Return If(_value Is Nothing, "", CStr(_value))
            End Get
            Set(value As String)
                For Each it In Properties.Items
                    If value = it.Description OrElse (it.Value IsNot Nothing AndAlso value = it.Value.ToString()) Then
                        EditValue = it.Value
                        Return
                    End If
                Next
            End Set
        End Property

        Private Function FindIndex(value As Object) As Integer
            For i As Integer = 0 To Properties.Items.Count - 1
                Dim v As Object = Properties.Items(i).Value
                If Object.Equals(v, value) OrElse (v IsNot Nothing AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso v.ToString() = value.ToString()) Then Return i
            Next
            Return -1
        End Function

        Private Sub Select_(i As Integer, Optional raise As Boolean = True)
            _building = True
            For Each rb As RadioButton In Controls.OfType(Of RadioButton)()
                rb.Checked = (CInt(rb.Tag) = i)
            Next
            _building = False
            If i <> _index Then
                _index = i
                If raise Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Private Sub BuildButtons(sender As Object, e As EventArgs)
            SuspendLayout()
            For Each rb In Controls.OfType(Of RadioButton)().ToList()
                Controls.Remove(rb)
                rb.Dispose()
            Next
            For i As Integer = 0 To Properties.Items.Count - 1
                Dim rb As New RadioButton With {.Text = Properties.Items(i).Description, .Tag = i, .AutoSize = False, .RightToLeft = RightToLeft}
                AddHandler rb.CheckedChanged, AddressOf Button_CheckedChanged
                Controls.Add(rb)
            Next
            _index = -2
            Select_(FindIndex(_value), False)
            ResumeLayout()
            PerformLayout()
        End Sub

        Private Sub Button_CheckedChanged(sender As Object, e As EventArgs)
            Dim rb As RadioButton = CType(sender, RadioButton)
            If _building OrElse Not rb.Checked Then Return
            SelectedIndex = CInt(rb.Tag)
        End Sub

        ' Items share the width in as many columns as their captions fit (more when the rows would not fit the
        ' height), in rows below each other.
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim bs As RadioButton() = Controls.OfType(Of RadioButton)().ToArray()
            If bs.Length = 0 Then Return
            Dim r As Rectangle = DisplayRectangle
            Dim cols As Integer = bs.Length
            Do While cols > 1 AndAlso bs.Any(Function(b) b.GetPreferredSize(Size.Empty).Width > r.Width \ cols)
                cols -= 1
            Loop
            cols = Math.Max(cols, CInt(Math.Ceiling(bs.Length / Math.Max(1, r.Height \ Font.Height))))
            Dim rows As Integer = (bs.Length + cols - 1) \ cols
            Dim w As Integer = r.Width \ cols, h As Integer = r.Height \ rows
            For i As Integer = 0 To bs.Length - 1
                Dim c As Integer = i Mod cols
                Dim x As Integer = If(RightToLeft = RightToLeft.Yes, r.Right - (c + 1) * w, r.Left + c * w)
                bs(i).SetBounds(x, r.Top + (i \ cols) * h, w, h)
            Next
        End Sub

        Protected Overrides Sub OnRightToLeftChanged(e As EventArgs)
            MyBase.OnRightToLeftChanged(e)
            PerformLayout()
        End Sub

        Private Sub ApplyProperties(sender As Object, e As EventArgs)
            Properties.Appearance.ApplyTo(Me)
            Select Case Properties.BorderStyle
                Case BorderStyles.NoBorder : BorderStyle = System.Windows.Forms.BorderStyle.None
                Case BorderStyles.Style3D, BorderStyles.Default : BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                Case Else : BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            End Select
        End Sub
    End Class

    ' A panel that holds controls.
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A captioned box that holds controls: Text is its caption.
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        ''' <summary>
        ''' Neither appearance object is ever applied to the GroupBox in this stub, so their fonts
        ''' and colours change nothing, unlike DevExpress, where they style the group's body and its
        ''' caption.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
