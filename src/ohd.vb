' Defines the designer-generated part of form ohd: its grid columns, text, combo and picture
' controls as WithEvents fields, a few per-form data fields, a constructor that builds the
' controls, and disposal of the component container. Each instance gets two new DataSets and one
' ClassConvertNO object, and starts with safi_am_0 at zero and mizan_vr False.
Imports System
Imports System.Data
Imports System.Data.DataTable

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ohd
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these columns once a column object
    ''' is assigned to the field.
    ''' </summary>
    Friend WithEvents sf_count As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_total_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_sale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sf_b_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serials As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shohna As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_code1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oto_sf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents setu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents model As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents wasf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_ky1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents shamel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fs_total As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents stor_id As System.Windows.Forms.TextBox
    Friend WithEvents stor_name As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' With As New on a multi-name Dim, VB creates a separate DataSet for each name, so DSet1 and
    ''' DSet2 never share one instance.
    ''' </summary>
    Dim DSet1, DSet2 As New DataSet
    Dim CON As New ClassConvertNO
    Dim safi_am_0 As Double = 0.0
    Dim mizan_vr As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form disposal run even if disposing the container
        ' throws.
        Try
            ' The container is released only on explicit disposal, not during finalization, and
            ' only if one was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
