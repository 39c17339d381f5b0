' Stands in for DevExpress.XtraEditors.Controls and DevExpress.XtraEditors.Mask (DevExpress
' libraries): border and button kinds, editor buttons, radio items, mask settings.
Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum

    Public Enum ButtonPredefines
        Glyph = -5
        Separator = -4
        Ellipsis = 0
        Down = 1
        Up = 2
        Left = 3
        Right = 4
        Combo = 5
        SpinUp = 6
        SpinDown = 7
        OK = 8
        Close = 9
        Delete = 10
        Undo = 11
        Redo = 12
        Search = 13
        Clear = 14
        Plus = 15
        Minus = 16
        DropDown = 17
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default] = 0
        Buffered = 1
    End Enum

    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Combo
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Friend Event Changed As EventHandler
        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
    End Enum

    ' Properties.Mask: Numeric lets only a number be typed; EditMask is the display format of the
    ' date and time editors.
    Public Class MaskProperties
        ''' <summary>
        ''' Only Numeric changes typing, and only in TextEdit; DateTime, RegEx and the other kinds
        ''' are stored without effect, while DevExpress masks restrict input for each kind.
        ''' </summary>
        Public Property MaskType As MaskType
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

End Namespace
