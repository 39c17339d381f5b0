' Edits the rows returned by "SELECT * FROM levels", held in DSet1. On load, DA1 fills DSet1 and
' five level editors plus a total editor are bound to its columns. Any change to one of the five
' levels recomputes total from them. Button2 copies the bound editor values into the current row,
' commits the edit and writes changes back through DA1. The form closes only when that save
' succeeds.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes.Operations
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.Utils

Public Class levels
    Dim DSet1 As New DataSet
    Dim SQLstr As String = "SELECT * FROM levels"
    ''' <summary>
    ''' DA1 serves both the load and the save, so its SELECT text is also what the command builder
    ''' uses to derive the update commands.
    ''' </summary>
    Dim DA1 As New SqlClient.SqlDataAdapter(SQLstr, Conn)

    Sub BtOpen()
        Try
            ' Clearing first stops a repeated fill from adding a second copy of the rows.
            DSet1.Clear()
            DA1.Fill(DSet1, "levels")
            ' A binding path of the form "levels.column" follows the current row of the levels
            ' table, which starts at the first row.
            level1.DataBindings.Add("EditValue", DSet1, "levels.level1")
            level2.DataBindings.Add("EditValue", DSet1, "levels.level2")
            level3.DataBindings.Add("EditValue", DSet1, "levels.level3")
            level4.DataBindings.Add("EditValue", DSet1, "levels.level4")
            level5.DataBindings.Add("EditValue", DSet1, "levels.level5")
            total.DataBindings.Add("EditValue", DSet1, "levels.total")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub levels_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BtOpen()

    End Sub
    Sub summ()
        ' DBNull levels count as zero, so the values 2, DBNull, 3, DBNull, 1 give a total of 6.
        total.EditValue = LevelValue(level1.EditValue) + LevelValue(level2.EditValue) + LevelValue(level3.EditValue) + LevelValue(level4.EditValue) + LevelValue(level5.EditValue)
    End Sub
    Private Function LevelValue(ByVal v As Object) As Object
        ' Adding DBNull would fail, so a Decimal zero is returned in its place.
        If IsDBNull(v) Then Return 0D
        Return v
    End Function
    Private Sub level1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level1.EditValueChanged
        Call summ()

    End Sub

    Private Sub level2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level2.EditValueChanged
        Call summ()

    End Sub

    Private Sub level3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level3.EditValueChanged
        Call summ()

    End Sub

    Private Sub level4_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level4.EditValueChanged
        Call summ()

    End Sub

    Private Sub level5_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles level5.EditValueChanged
        Call summ()

    End Sub

    Private Sub level6_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call summ()

    End Sub

    Private Sub level7_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call summ()

    End Sub

    Private Sub level8_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call summ()
    End Sub

    Private Sub level9_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call summ()
    
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Writes the edited lengths back to levels through DA1 before closing.
        Try
            ' The builder attaches generated commands to DA1, so it must exist before Update runs.
            Dim CBuilder As New SqlClient.SqlCommandBuilder(DA1)
            For Each b As Binding In Me.BindingContext(DSet1, "levels").Bindings
                b.WriteValue()
            Next
            ' Committing the pending edit marks the row as modified, so Update sends it.
            Me.BindingContext(DSet1, "levels").EndCurrentEdit()
            DA1.Update(DSet1, "levels")
        Catch ex As Exception
            Mod2.msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            ' Returning here leaves the form open with its edits after the error message.
            Conn.Close()
            Exit Sub
        End Try
        Me.Close()
    End Sub


 
End Class
