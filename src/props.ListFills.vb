' Loads database tables into the form's list views, one method per table. Each method first clears
' its list and then opens the form's shared Conn connection. It reads the whole table through a
' SqlDataAdapter into a DataSet and turns each row into a ListViewItem. It closes Conn in a
' Finally block, so Conn must be closed when any of these methods is called, and the methods can
' only run one after another, never nested.
Imports System.Data.SqlClient
Partial Public Class props
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that event handlers in other parts of this partial
    ''' form class can attach to them through Handles clauses.
    ''' </summary>
    Friend WithEvents hala As System.Windows.Forms.Label
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents p_id As System.Windows.Forms.TextBox
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents use_server_date As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents share_on As System.Windows.Forms.CheckBox
    Friend WithEvents date_kind As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents NavigationPage6 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents AspapTree As System.Windows.Forms.TreeView
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sa_e As System.Windows.Forms.TextBox
    Friend WithEvents ListAspap As System.Windows.Forms.ListView
    Friend WithEvents sk_oto As System.Windows.Forms.ColumnHeader
    Friend WithEvents sk_kind As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents sk_main_sap As System.Windows.Forms.ColumnHeader
    Friend WithEvents sk_sub_sap As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents NavigationPage9 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sarf_taz As System.Windows.Forms.TextBox
    Friend WithEvents edafa_taz As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tax_ok As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tax_valu As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ameen As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents moder As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents edara As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents wezara As System.Windows.Forms.TextBox
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents l_dell As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents u_nom As System.Windows.Forms.ColumnHeader
    Friend WithEvents u_nom0 As System.Windows.Forms.TextBox
    Friend WithEvents UseFullPath As System.Windows.Forms.CheckBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents full_path As System.Windows.Forms.TextBox
    Friend WithEvents Pafull_path As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Takes the first three columns of stors by position, not by name, so the table's column order
    ''' decides what appears; a table with fewer than three columns makes Item(2) throw.
    ''' </summary>
    Public Sub stors_list_fill()

        ' The list is cleared before the query runs, so a failed query leaves it empty rather than
        ' showing the old rows twice.
        stors_list.Items.Clear()

        ' Open sits outside the Try, so if opening fails the Finally does not run;
        ' SqlConnection.Open throws when the connection is already open.
        Conn.Open()
        Try

        Dim sql As String = String.Empty

        sql = "SELECT * from stors"


        Dim Com As SqlCommand = New SqlCommand(sql, Conn)


        Dim DAP As New SqlDataAdapter(Com)


        Dim Ds As New DataSet

        ' Fill puts every returned row into a single table, which is why Tables(0) below is that
        ' table.
        DAP.Fill(Ds, "Table")



        Dim i As Integer = 0

        Dim numC As Integer = 0

        ' With zero rows the upper bound is -1, so the loop body never runs and the list stays
        ' empty.
        For i = 0 To Ds.Tables(0).Rows.Count - 1 Step 1


            ' The upper bound 2 gives three cells: the first becomes the item's text and the other
            ' two become its subitems. For a row (5, "North", 12), the item shows "5" with
            ' subitems "North" and "12".
            Dim _arr(2) As String

            ' ToString turns a NULL database value into blank text instead of throwing.
            _arr(0) = Ds.Tables(0).Rows(i).Item(0).ToString()
            _arr(1) = Ds.Tables(0).Rows(i).Item(1).ToString()
            _arr(2) = Ds.Tables(0).Rows(i).Item(2).ToString()


            Dim _itm As New ListViewItem(_arr)


            stors_list.Items.Add(_itm)


        Next


        Finally
            ' Closing here, even after an exception, lets the next fill method open Conn again.
            Conn.Close()
        End Try


    End Sub


    ''' <summary>
    ''' Reads aspap columns by name, so the order of the columns in the table does not matter, but a
    ''' missing column name makes Item throw ArgumentException.
    ''' </summary>
    Public Sub aspap_list_fill()

        ListAspap.Items.Clear()

        Conn.Open()
        Try

        Dim sql As String = String.Empty

        sql = "SELECT * from aspap"


        Dim Com As SqlCommand = New SqlCommand(sql, Conn)


        Dim DAP As New SqlDataAdapter(Com)


        Dim Ds As New DataSet

        DAP.Fill(Ds, "Table")



        Dim i As Integer = 0


        For i = 0 To Ds.Tables(0).Rows.Count - 1 Step 1


            ' Four cells, in the same order as the sk_oto, sk_kind, sk_main_sap and sk_sub_sap
            ' column headers declared above; changing this order shifts the values under the wrong
            ' headers.
            Dim _arr(3) As String

            _arr(0) = Ds.Tables(0).Rows(i).Item("oto").ToString()
            _arr(1) = Ds.Tables(0).Rows(i).Item("kind").ToString()
            _arr(2) = Ds.Tables(0).Rows(i).Item("main_sap").ToString()
            _arr(3) = Ds.Tables(0).Rows(i).Item("sub_sap").ToString()

            Dim _itm As New ListViewItem(_arr)


            ListAspap.Items.Add(_itm)


        Next


        Finally
            Conn.Close()
        End Try


    End Sub


    ''' <summary>
    ''' Only the first two columns of users, by position, are shown; any further columns are fetched
    ''' but left out.
    ''' </summary>
    Public Sub users_list_fill()

        users_list.Items.Clear()

        Conn.Open()
        Try

        Dim sql As String = String.Empty

        sql = "SELECT * from users"


        Dim Com As SqlCommand = New SqlCommand(sql, Conn)


        Dim DAP As New SqlDataAdapter(Com)


        Dim Ds As New DataSet

        DAP.Fill(Ds, "Table")


        Dim i As Integer = 0

        Dim numC As Integer = 0

        For i = 0 To Ds.Tables(0).Rows.Count - 1 Step 1


            ' Two cells: the item text and one subitem.
            Dim _arr(1) As String

            _arr(0) = Ds.Tables(0).Rows(i).Item(0).ToString()
            _arr(1) = Ds.Tables(0).Rows(i).Item(1).ToString()


            Dim _itm As New ListViewItem(_arr)


            users_list.Items.Add(_itm)


        Next


        Finally
            Conn.Close()
        End Try


    End Sub


    ''' <summary>
    ''' Same flow as the users list: the first two columns of units, by position, become the item
    ''' text and one subitem.
    ''' </summary>
    Public Sub units_list_fill()

        units_list.Items.Clear()

        Conn.Open()
        Try

        Dim sql As String = String.Empty

        sql = "SELECT * from units"


        Dim Com As SqlCommand = New SqlCommand(sql, Conn)


        Dim DAP As New SqlDataAdapter(Com)


        Dim Ds As New DataSet

        DAP.Fill(Ds, "Table")



        Dim i As Integer = 0

        Dim numC As Integer = 0

        For i = 0 To Ds.Tables(0).Rows.Count - 1 Step 1


            Dim _arr(1) As String

            _arr(0) = Ds.Tables(0).Rows(i).Item(0).ToString()
            _arr(1) = Ds.Tables(0).Rows(i).Item(1).ToString()


            Dim _itm As New ListViewItem(_arr)


            units_list.Items.Add(_itm)


        Next


        Finally
            Conn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Uses the named columns k_oto and k_name, so the aksam table must have both columns.
    ''' </summary>
    Public Sub aksam_list_fill()

        aksam_list.Items.Clear()

        Conn.Open()
        Try

        Dim sql As String = String.Empty

        sql = "SELECT * from aksam"


        Dim Com As SqlCommand = New SqlCommand(sql, Conn)


        Dim DAP As New SqlDataAdapter(Com)


        Dim Ds As New DataSet

        DAP.Fill(Ds, "Table")


        Dim i As Integer = 0

        For i = 0 To Ds.Tables(0).Rows.Count - 1 Step 1


            Dim _arr(1) As String

            ' k_oto becomes the item text and k_name becomes its single subitem.
            _arr(0) = Ds.Tables(0).Rows(i).Item("k_oto").ToString()
            _arr(1) = Ds.Tables(0).Rows(i).Item("k_name").ToString()


            Dim _itm As New ListViewItem(_arr)


            aksam_list.Items.Add(_itm)


        Next


        Finally
            Conn.Close()
        End Try


    End Sub


    ''' <summary>
    ''' Uses the named columns e_oto and e_name, in the same pattern as aksam_list_fill.
    ''' </summary>
    Public Sub edarat_list_fill()

        edarat_list.Items.Clear()

        Conn.Open()
        Try

        Dim sql As String = String.Empty

        sql = "SELECT * from edarat"


        Dim Com As SqlCommand = New SqlCommand(sql, Conn)


        Dim DAP As New SqlDataAdapter(Com)


        Dim Ds As New DataSet

        DAP.Fill(Ds, "Table")


        Dim i As Integer = 0

        For i = 0 To Ds.Tables(0).Rows.Count - 1 Step 1


            Dim _arr(1) As String

            _arr(0) = Ds.Tables(0).Rows(i).Item("e_oto").ToString()
            _arr(1) = Ds.Tables(0).Rows(i).Item("e_name").ToString()


            Dim _itm As New ListViewItem(_arr)


            edarat_list.Items.Add(_itm)


        Next


        Finally
            ' The connection is released here, even if Fill throws.
            Conn.Close()
        End Try


    End Sub


End Class
