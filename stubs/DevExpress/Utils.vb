' Stands in for DevExpress.Utils (DevExpress libraries): alignment and format enums, appearance
' objects and the super tool tip, written on Windows Forms from the program's callers.
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    ' Properties.EditFormat
    Public Class FormatInfo
        Public Property FormatType As FormatType
    End Class

    ' Appearance.Options
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    ' Appearance.TextOptions
    Public Class TextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _h As HorzAlignment
        Private _v As VertAlignment
        Public Sub New(owner As AppearanceObject)
            _owner = owner
        End Sub
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value
                _owner.RaiseChanged()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value
                _owner.RaiseChanged()
            End Set
        End Property
    End Class

    ' Appearance, Properties.Appearance, AppearanceCaption ...: values are kept and handed to the
    ' owning control through Changed, which applies what Windows Forms has.
    Public Class AppearanceObject
        Private _font As Font
        Private _fore As Color = Color.Empty
        Private _back As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As TextOptions
        Public Event Changed As EventHandler

        Public Sub New()
            TextOptions = New TextOptions(Me)
        End Sub

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                ' Unlike DevExpress, where assigning Font, ForeColor or BackColor also sets the
                ' matching Options flag (UseFont, UseForeColor, UseBackColor) to True, this stub
                ' never touches Options, and ApplyTo reads none of the Options flags.
                _font = value
                RaiseChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value
                RaiseChanged()
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value
                RaiseChanged()
            End Set
        End Property

        Friend Sub RaiseChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ' Puts font and colours on a Windows Forms control.
        Friend Sub ApplyTo(c As Control)
            If _font IsNot Nothing Then c.Font = _font
            If Not _fore.IsEmpty Then c.ForeColor = _fore
            If Not _back.IsEmpty Then c.BackColor = _back
        End Sub
    End Class

    Public Class ToolTipTitleItem
        Public Property Text As String
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipTitleItem)
    End Class

    ' Shows a SuperToolTip's texts as an ordinary tool tip.
    Public Class ToolTipController
        Inherits Component
        Private ReadOnly _tip As New ToolTip()

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetSuperTip(control As Control, superTip As SuperToolTip)
            Dim s As String = ""
            If superTip IsNot Nothing Then s = String.Join(vbCrLf, superTip.Items.Select(Function(i) i.Text))
            _tip.SetToolTip(control, s)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
