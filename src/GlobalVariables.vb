''' <summary>
''' The session: the signed-in user's level, permission flags and screen preferences (the
''' sign-in copies them from the users row), the program settings (from prop / edahat), the
''' fiscal year and branch, the main window, and the SELECT texts one screen hands to another.
''' </summary>
Public Module GlobalVariables

    ' The MDI main window, parent of the screens opened from lists.
    Public g_mainform As Form

    ' Fiscal year and branch; they go into yr / branch_id criteria and into id_ky keys.
    Public curnt_year As Integer = Date.Today.Year
    Public c_Branch_Id As Integer = 1

    ' User level name: only "مستخدم" is held to the permission flags below.
    Public u_level As String = ""
    ' User name whose users row user21 loads.
    Public uu_ss As String = ""

    ' Permission flags of the signed-in user.
    Public u_a06, u_a09 As Boolean
    Public u_b02, u_b03, u_b04, u_b05, u_b06, u_b07, u_b08, u_b09 As Boolean
    Public u_c02 As Boolean
    Public u_s01, u_s02, u_s05, u_s10, u_s17 As Boolean
    Public u_oh_add, u_oh_edit, u_oh_dell, u_oh_rep As Boolean

    ' Screen preferences and options. Some callers compare these with the texts "True" and
    ' "False"; being Boolean, they always hold one of the two.
    Public u_v_f1, u_v_f2, u_v_f3, u_v_f4, u_v_f5, u_v_f6, u_v_f7 As Boolean
    Public u_v_f_hala, u_v_image, u_v_takdery, u_v_matlop As Boolean
    Public v_chk2, v_chk3, v_chk6, v_chk7, v_chk8 As Boolean
    Public view_user2, u_cost_view, u_reph_view, reph_view, u_am_raseed As Boolean
    Public repet, p_v_t, p_rassed, u_fasl, u_separeat, u_use_serial, u_UseFullPath As Boolean
    Public tax_ok0, tax_view0, tax_view_a0, v_hed_1_t As Boolean

    ' Costing method "1", "2" or "3" for issues (u_p_cost) and for production (ent_p_cost).
    Public u_p_cost As String = ""
    Public ent_p_cost As String = ""
    ' Calendar of the report ranges: "ميلادي" builds them Gregorian first.
    Public u_date_kind As String = ""

    ' Scale labels: on/off, total length, two-character prefix, code and weight lengths.
    Public u_miz_ok As Boolean
    Public u_miz_tall, u_miz_code, u_miz_wzn As Integer
    Public u_miz_begn As String = ""

    ' Printing: copies, printers and the layouts of the issue, receipt and request vouchers.
    Public u_print_count As Integer = 1
    Public u_invoice_printer As String = ""
    Public u_invoice_printer_2 As String = ""
    Public u_else_printer As String = ""
    Public u_par_printer As String = ""
    Public u_par_kind As String = ""
    Public u_print_kind As String = ""
    Public u_print_kind_add As String = ""
    Public u_inv_s_kind_tlb As String = ""

    ' Report headers: logo file, company names, second lines and tax number text.
    Public logopath As String = ""
    Public copmpany_a_t As String = ""
    Public copmpany_e_t As String = ""
    Public eta_t As String = ""
    Public ete_t As String = ""
    Public taz_t As String = ""

    ' Tax rate for new items, default cash box, and the accounts vouchers post to.
    Public tax_valu0 As String = ""
    Public def_box As String = ""
    Public f1_net_code As String = ""
    Public f1_tax_code As String = ""
    Public f1_erad_code As String = ""
    Public f1_khasm_code As String = ""
    Public f_p_net_code As String = ""
    Public f_p_tax_code As String = ""
    Public f_p_erad_code As String = ""
    Public f_p_khasm_code As String = ""
    Public nakd As String = ""
    Public nakd_t As String = ""
    Public nakd_purch As String = ""
    Public nakd_purch_t As String = ""
    Public nakd_purch_tax As Boolean

    ' SELECT texts handed from a list to the screen it opens, which loads them (and saves
    ' through them with a SqlCommandBuilder). Until an opener sets one, it selects the table's
    ' columns and no row (a new, empty voucher).
    Public SQLstr_f_sale As String = "SELECT * FROM f_sale WHERE 1=0"
    Public SQLstr_sf_sale As String = "SELECT * FROM sf_sale WHERE 1=0"
    Public SQLstr_f_talab As String = "SELECT * FROM f_talab WHERE 1=0"
    Public SQLstr_sf_talab As String = "SELECT * FROM sf_talab WHERE 1=0"
    Public SQLstr_f_purch As String = "SELECT * FROM f_purch WHERE 1=0"
    Public SQLstr_sub_purch As String = "SELECT * FROM sub_purch WHERE 1=0"
    Public SQLstr_sf_ohd As String = "SELECT * FROM sf_ohd WHERE 1=0"
    Public SQLstr_entag As String = "SELECT * FROM entag WHERE 1=0"
    Public SQLstr_sub_entag1 As String = "SELECT * FROM sub_entag1 WHERE 1=0"
    Public SQLstr_sub_entag2 As String = "SELECT * FROM sub_entag2 WHERE 1=0"
    Public SQLstr_gard As String = "SELECT * FROM gard WHERE 1=0"
    Public SQLstr_sub_gard As String = "SELECT * FROM sub_gard WHERE 1=0"
    Public SQLstr_stor_trans As String = "SELECT * FROM stor_trans WHERE 1=0"
    Public SQLstr_sub_stor_trans As String = "SELECT * FROM sub_stor_trans WHERE 1=0"
    Public SQLstr_tas As String = "SELECT * FROM tas WHERE 1=0"
    Public SQLstr_sub_tas As String = "SELECT * FROM sub_tas WHERE 1=0"
    Public SQLstr_gornal As String = "SELECT * FROM gornal WHERE 1=0"
    Public SQLstr_sub_gornal As String = "SELECT * FROM sub_gornal WHERE 1=0"
    Public SQLstr_kinds As String = "SELECT * FROM kinds WHERE 1=0"
    Public sql_kind_first As String = "SELECT * FROM kinds_frist_r WHERE 1=0"
    Public sql_kind_units As String = "SELECT * FROM kinds_units WHERE 1=0"
    Public SQLstr_t_group As String = "SELECT * FROM t_group WHERE 1=0"
    Public SQLstr_t_group_units As String = "SELECT * FROM kinds_units WHERE 1=0"
    Public SQLstr_acounts As String = "SELECT * FROM acounts WHERE 1=0"
    Public SQLstr_users As String = "SELECT * FROM users WHERE 1=0"
    Public SQLstr_users2 As String = "SELECT * FROM users WHERE 1=0"
    Public SQLstr_props2 As String = "SELECT * FROM users WHERE 1=0"
    Public str_bar As String = "SELECT * FROM barcode_in WHERE 1=0"
End Module
