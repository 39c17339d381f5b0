Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Partial Public Class tas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for designer-created components; Dispose releases it only when disposing is True
    ''' and it is not Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Dim DSet1 As DataSet = New DataSet
    Dim DSet2 As DataSet = New DataSet
    ''' <summary>
    ''' Built during construction, so the query string and Conn must already be set; reassigning
    ''' either later does not affect this adapter.
    ''' </summary>
    Dim da1 As System.Data.SqlClient.SqlDataAdapter = New System.Data.SqlClient.SqlDataAdapter(GlobalVariables.SQLstr_tas, Conn)
    Dim CON As ClassConvertNO = New ClassConvertNO

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
    ''' <summary>
    ''' Used for the locked state: turns off editing of the reference, memo, grid, store and most
    ''' buttons, and leaves only Button6 and Button5 enabled; unlok_b sets every one of these
    ''' controls to the opposite value.
    ''' </summary>
    Sub lok_b()
        fs_memo.Enabled = False
        fs_ref.Enabled = False
        Button1.Enabled = False
        dg.Enabled = False
        stor_name.Enabled = False
        Button12.Enabled = False
        Button14.Enabled = False
        Button15.Enabled = False
        Button3.Enabled = False
        Button6.Enabled = True
        Button5.Enabled = True
        ChkB1.Enabled = False
        But7.Enabled = False
    End Sub
    Sub unlok_b()
        fs_memo.Enabled = True
        fs_ref.Enabled = True
        Button1.Enabled = True
        dg.Enabled = True
        stor_name.Enabled = True
        Button12.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button3.Enabled = True
        Button6.Enabled = False
        Button5.Enabled = False
        ChkB1.Enabled = True
        But7.Enabled = True
    End Sub
    ''' <summary>
    ''' Resets the item entry fields: quantity becomes "1", the numeric fields "0" and the text
    ''' fields empty, then puts focus in k_n_nom so the next entry starts there.
    ''' </summary>
    Sub cleartxt()
        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        countt.Text = "1"
        sale_p.Text = "0"
        s_raseed.Text = "0"
        k_name0.Text = ""
        k_khasm0.Text = "0"
        k_khasm0_c.Text = "0"
        k_unit_name0.Text = ""
        k_n_nom.Focus()
    End Sub
    ''' <summary>
    ''' Clears the item fields through cleartxt first, then sets date and time to now and every
    ''' total to zero; the numeric literals are converted to text, so 0.0 shows as "0".
    ''' </summary>
    Sub cleartxt2()
        cleartxt()
        s_date.EditValue = Date.Today
        s_time.EditValue = DateTime.Now
        fs_ref.Text = ""
        fs_memo.Text = ""
        fs_total.Text = 0
        fs_khasm_p.Text = 0
        fs_tak.Text = 0
        fs_reph.Text = 0
        cash.Text = 0
        net.Text = 0
        resale.Text = 0
        pcash.Text = 0
        back.Text = 0
        TotalAmount.Text = 0.0
    End Sub
    Private Sub tas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Split1.Panel2Collapsed = True
        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ' Only a form opened with hala.Text set to "new" gets maxid_tas and a full reset; any
        ' other value keeps the fields as they are.
        If hala.Text = "new" Then
            maxid_tas()
            cleartxt2()
        End If
        ' Errors from here on are ignored, so a missing logo file still lets the checkbox line
        ' run; the lines above are not covered.
        On Error Resume Next
        Pic1.Image = Image.FromFile(DLookup2("logo", "prop"))
        ' Checked only when v_chk8 is exactly "True"; any other value leaves it unchecked.
        ChkB1.Checked = (v_chk8 = "True")
    End Sub
End Class
