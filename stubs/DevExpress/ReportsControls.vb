' Stand-in for DevExpress.XtraReports.UI report controls and bands (XRControl, XRLabel, XRPictureBox,
' XRPageInfo, XRBarCode, the bands, XRBinding, XRSummary, FormattingRule, XRControlStyle, GroupField,
' CalculatedField and the enums), as the report designers and their callers use them.
Namespace DevExpress.XtraReports.UI
    ''' <summary>
    ''' Declares report controls and bands as plain property holders: setting a property only stores
    ''' it, nothing here lays out or prints, and Left, Top, Width and Height are integer views over
    ''' LocationFloat and SizeF.
    ''' </summary>
    Public Enum RightToLeft
        Inherit
        Yes
        No
    End Enum
    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum
    ''' <summary>
    ''' Only None and Left are declared in this stub, unlike DevExpress, which also has Right and
    ''' Both.
    ''' </summary>
    Public Enum HorizontalAnchorStyles
        None
        Left
    End Enum
    ''' <summary>
    ''' Only None and Top are declared here, unlike DevExpress, which also has Bottom and Both.
    ''' </summary>
    Public Enum VerticalAnchorStyles
        None
        Top
    End Enum
    Public Enum ValueSuppressType
        Leave
        Suppress
    End Enum
    ''' <summary>
    ''' Only three functions are declared here, unlike DevExpress, which also offers others such as
    ''' Avg, Count, Max and Min.
    ''' </summary>
    Public Enum SummaryFunc
        Sum
        RecordNumber
        RunningSum
    End Enum
    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum
    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRControlStyle
        Inherits Component
        Public Property Name As String
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property Borders As XtraPrinting.BorderSide
        Public Property BorderWidth As Single
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Padding As XtraPrinting.PaddingInfo
    End Class

    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property IgnoreNullValues As Boolean
    End Class

    Public Class FormattingRuleFormatting
        Public Property BackColor As Color
        Public Property ForeColor As Color
        ' DevExpress.Utils.DefaultBoolean; only its name ("True"/"False") is read.
        Public Property Visible As Object
    End Class

    Public Class FormattingRule
        Inherits Component
        Public Property Name As String
        ' A condition "[field] op value" (==, !=, <=, >=, <, >) on the current row.
        Public Property Condition As String
        Public ReadOnly Property Formatting As New FormattingRuleFormatting
    End Class

    Public Class GroupField
        Public ReadOnly Property FieldName As String
        Public ReadOnly Property SortOrder As XRColumnSortOrder
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class CalculatedField
        Inherits Component
        Public Property Name As String
        Public Property Expression As String
    End Class

    Public Class XRControl
        Inherits Component
        Public Event BeforePrint As System.Drawing.Printing.PrintEventHandler
        Public Property Name As String
        Public Property Dpi As Single = 254
        Public Property LocationFloat As Utils.PointFloat
        Public Property SizeF As SizeF
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property Borders As XtraPrinting.BorderSide
        Public Property BorderWidth As Single = 1
        Public Property Padding As XtraPrinting.PaddingInfo
        Public Property TextAlignment As XtraPrinting.TextAlignment = XtraPrinting.TextAlignment.TopLeft
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property RightToLeft As RightToLeft = RightToLeft.Inherit
        Public Property StyleName As String = ""
        Public ReadOnly Property StylePriority As New StylePriority
        Public Property AnchorHorizontal As HorizontalAnchorStyles
        Public Property AnchorVertical As VerticalAnchorStyles
        Public ReadOnly Property DataBindings As New List(Of XRBinding)
        Public ReadOnly Property FormattingRules As New List(Of FormattingRule)

        Public Property Left As Integer
            Get
                Return CInt(LocationFloat.X)
            End Get
            Set(value As Integer)
                LocationFloat = New Utils.PointFloat(value, LocationFloat.Y)
            End Set
        End Property
        Public Property Top As Integer
            Get
                Return CInt(LocationFloat.Y)
            End Get
            Set(value As Integer)
                LocationFloat = New Utils.PointFloat(LocationFloat.X, value)
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return CInt(SizeF.Width)
            End Get
            Set(value As Integer)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property
        Public Property Height As Integer
            Get
                Return CInt(SizeF.Height)
            End Get
            Set(value As Integer)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        ' Raises BeforePrint; False when a handler cancelled printing the control.
        Friend Function RaiseBeforePrint() As Boolean
            Dim e As New System.Drawing.Printing.PrintEventArgs()
            RaiseEvent BeforePrint(Me, e)
            Return Not e.Cancel
        End Function
    End Class

    Public Class XRFieldEmbeddableControl
        Inherits XRControl
    End Class

    Public Class XRLabel
        Inherits XRFieldEmbeddableControl
        Public Property Summary As XRSummary
    End Class

    Public Class XRPageInfo
        Inherits XRLabel
        Public Property PageInfo As XtraPrinting.PageInfo = XtraPrinting.PageInfo.NumberOfTotal
        Public Property Format As String = ""
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As XtraPrinting.ImageSizeMode = XtraPrinting.ImageSizeMode.Normal
    End Class

    Public Class XRBarCode
        Inherits XRControl
        Public Property Symbology As XtraPrinting.BarCode.Code128Generator
        Public Property [Module] As Single = 2
        Public Property AutoModule As Boolean
        Public Property ShowText As Boolean = True
        Public Property ProcessNullValues As ValueSuppressType
    End Class

    Public Class Band
        Inherits XRControl
        Public Property HeightF As Single
        Public Property SnapLinePadding As XtraPrinting.PaddingInfo
        Public Property KeepTogetherWithDetailReports As Boolean
        Public Property LockedInUserDesigner As Boolean
        Public ReadOnly Property Controls As New List(Of XRControl)
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class
    Public Class BottomMarginBand
        Inherits Band
    End Class
    Public Class ReportHeaderBand
        Inherits Band
    End Class
    Public Class PageHeaderBand
        Inherits Band
    End Class
    Public Class DetailBand
        Inherits Band
        Public ReadOnly Property SortFields As New List(Of GroupField)
    End Class
    Public Class GroupFooterBand
        Inherits Band
    End Class
    Public Class PageFooterBand
        Inherits Band
    End Class
End Namespace
