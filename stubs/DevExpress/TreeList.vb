' Stands in for DevExpress.XtraTreeList and DevExpress.XtraTreeList.Columns (DevExpress libraries): a
' tree under its column captions, written on the Windows Forms TreeView.

Namespace DevExpress.XtraTreeList

    Public Enum FilterMode
        [Default] = 0
        Standard = 1
        Smart = 2
        Extended = 3
        Matches = 4
        ParentBranch = 5
        EntireBranch = 6
    End Enum

    Public Class TreeListAppearance
        Public ReadOnly Property FocusedCell As New AppearanceObject()
        Public ReadOnly Property FocusedRow As New AppearanceObject()
        Public ReadOnly Property SelectedRow As New AppearanceObject()
        Public ReadOnly Property TreeLine As New AppearanceObject()
    End Class

    Public Class TreeListOptionsBehavior
        Public Property AllowIncrementalSearch As Boolean
        Public Property Editable As Boolean = True
        Public Property EnableFiltering As Boolean
    End Class

    Public Class TreeListOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
        Public Property FilterMode As FilterMode
    End Class

    Public Class TreeListOptionsView
        Public Property AutoCalcPreviewLineCount As Boolean
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowPreview As Boolean
    End Class

    Public Class LookAndFeelSettings
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

    Public Class TreeListColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of Columns.TreeListColumn)
        Friend Event Changed As EventHandler
        Public Sub AddRange(columns As Columns.TreeListColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Columns.TreeListColumn)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ' The visible columns' captions above a tree.
    Public Class TreeList
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _header As New Label With {.Dock = DockStyle.Top, .Height = 22, .BorderStyle = BorderStyle.FixedSingle, .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly _tree As New TreeView With {.Dock = DockStyle.Fill, .HideSelection = False}
        Public ReadOnly Property Columns As New TreeListColumnCollection()
        Public ReadOnly Property Appearance As New TreeListAppearance()
        Public ReadOnly Property OptionsBehavior As New TreeListOptionsBehavior()
        Public ReadOnly Property OptionsFilter As New TreeListOptionsFilter()
        Public ReadOnly Property OptionsView As New TreeListOptionsView()
        Public ReadOnly Property LookAndFeel As New LookAndFeelSettings()
        Public Property KeyFieldName As String
        Public Property ParentFieldName As String
        Public Property ImageIndexFieldName As String

        Public Sub New()
            Controls.Add(_tree)
            Controls.Add(_header)
            AddHandler Appearance.TreeLine.Changed, Sub() If Not Appearance.TreeLine.ForeColor.IsEmpty Then _tree.LineColor = Appearance.TreeLine.ForeColor
        End Sub

        Public Property RowHeight As Integer
            Get
                Return _tree.ItemHeight
            End Get
            Set(value As Integer)
                _tree.ItemHeight = value
            End Set
        End Property

        Private _source As Object

        ' The rows of a DataTable as nodes under their parents (KeyFieldName / ParentFieldName), each shown
        ' by the first column's field; a row whose parent is not in the table is a root.
        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                _tree.Nodes.Clear()
                Dim table As DataTable = TryCast(value, DataTable)
                If table Is Nothing Then Exit Property
                Dim field As String = If(Columns.Count > 0, Columns(0).FieldName, KeyFieldName)
                Dim byKey As New Dictionary(Of String, TreeNode)
                For Each r As DataRow In table.Rows
                    byKey(r(KeyFieldName).ToString) = New TreeNode(r(field).ToString) With {.Tag = New Nodes.TreeListNode(r)}
                Next
                For Each r As DataRow In table.Rows
                    Dim n As TreeNode = byKey(r(KeyFieldName).ToString)
                    Dim parentKey As String = If(ParentFieldName = "", "", r(ParentFieldName).ToString)
                    If byKey.ContainsKey(parentKey) AndAlso byKey(parentKey) IsNot n Then
                        byKey(parentKey).Nodes.Add(n)
                    Else
                        _tree.Nodes.Add(n)
                    End If
                Next
            End Set
        End Property

        ' The selected node, or Nothing.
        Public Property FocusedNode As Nodes.TreeListNode
            Get
                If _tree.SelectedNode Is Nothing Then Return Nothing
                Dim n As Nodes.TreeListNode = _tree.SelectedNode.Tag
                n.ParentNode = If(_tree.SelectedNode.Parent Is Nothing, Nothing, _tree.SelectedNode.Parent.Tag)
                Return n
            End Get
            Set(value As Nodes.TreeListNode)
                _tree.SelectedNode = Nothing
                If value Is Nothing Then Exit Property
                For Each n As TreeNode In AllNodes(_tree.Nodes)
                    If n.Tag Is value Then _tree.SelectedNode = n
                Next
            End Set
        End Property

        Private Iterator Function AllNodes(nodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
            For Each n As TreeNode In nodes
                Yield n
                For Each c As TreeNode In AllNodes(n.Nodes)
                    Yield c
                Next
            Next
        End Function

        Public Sub ExpandAll()
            _tree.ExpandAll()
        End Sub

        Public Sub CollapseAll()
            _tree.CollapseAll()
        End Sub

        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            _tree.ContextMenuStrip = ContextMenuStrip
            MyBase.OnContextMenuStripChanged(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _header.Text = String.Join(" | ", Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).Select(Function(c) c.Caption))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListColumn
        Public Property Caption As String
        Public Property FieldName As String
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    ' One row of the tree list's DataSource.
    Public Class TreeListNode
        Private ReadOnly _row As DataRow
        Public Property ParentNode As TreeListNode

        Public Sub New(row As DataRow)
            _row = row
        End Sub

        Public Function GetValue(fieldName As String) As Object
            Return _row(fieldName)
        End Function
    End Class

End Namespace
