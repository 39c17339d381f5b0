-- stor1: the database of LorbeVik, in T-SQL (SQL Server's dialect).
-- Tables, views, then the rows a new installation needs. Column names are spelt as the code
-- spells them; acounts, dakhl, kinds_units, stors, units and users keep the column order the
-- code reads by index or copies with INSERT ... SELECT. Every table saved through a
-- SqlCommandBuilder, and every auto number, is an IDENTITY primary key.

-- prop: the one settings row, read with DLookup2(col, 'prop') and by the props form.
-- The sign-in copies these columns into GlobalVariables:
--   copmpany_a -> copmpany_a_t     copmpany_e -> copmpany_e_t     eta -> eta_t     ete -> ete_t
--   taz -> taz_t                   v_hed_1 -> v_hed_1_t           logo -> logopath
--   fasl -> u_fasl                 separeat -> u_separeat          rassed -> p_rassed
--   use_serial -> u_use_serial     UseFullPath -> u_UseFullPath    date_kind -> u_date_kind
--   tax_ok -> tax_ok0              tax_valu -> tax_valu0           p_cost -> u_p_cost
--   g_cost -> ent_p_cost           u_miz_ok, u_miz_begn, u_miz_tall, u_miz_code, u_miz_wzn -> same names
--   (u_par_kind comes from barcode.par_kind; def_box from My.Settings.default_box.)
CREATE TABLE prop (
    oto int IDENTITY(1,1) PRIMARY KEY,
    acount1 nvarchar(50),
    acount2 nvarchar(50),
    acount3 nvarchar(50),
    mindate date,
    lbl_sale1 nvarchar(50),
    lbl_sale2 nvarchar(50),
    lbl_sale3 nvarchar(50),
    img_path nvarchar(260),
    logo nvarchar(260),
    g_cost nvarchar(5),
    p_cost nvarchar(5),
    edafa_taz nvarchar(200),
    sarf_taz nvarchar(200),
    tax_valu decimal(18,3),
    tax_ok bit,
    use_serial bit,
    fasl bit,
    separeat bit,
    rassed bit,
    date_kind nvarchar(20),
    use_server_date bit,
    share_on bit,
    UseFullPath bit,
    copmpany_a nvarchar(200),
    copmpany_e nvarchar(200),
    eta nvarchar(200),
    ete nvarchar(200),
    taz nvarchar(200),
    v_hed_1 bit,
    v_hed_2 bit,
    v_hed_3 bit,
    curncy nvarchar(50),
    sub_curncy nvarchar(50),
    nombers nvarchar(20),
    ameen nvarchar(100),
    moder nvarchar(100),
    edara nvarchar(100),
    wezara nvarchar(100),
    u_miz_ok bit,
    u_miz_begn nvarchar(2),
    u_miz_tall int,
    u_miz_code int,
    u_miz_wzn int
)
GO

-- edahat: the one row of account codes for reports and automatic journal entries, read with
-- DLookup2(col, 'edahat') and bound by edahat03 / all_edahat. The sign-in copies:
--   a07 -> f1_net_code    tax_sale -> f1_tax_code    a03 -> f1_erad_code    a08 -> f1_khasm_code
--   p_visa -> f_p_net_code    tax_purch -> f_p_tax_code    g_purch -> f_p_erad_code    kh_in -> f_p_khasm_code
--   nakd -> nakd (nakd_t = its acounts.ac_name)
--   nakd_purch -> nakd_purch (nakd_purch_t = its acounts.ac_name, nakd_purch_tax = its acounts.tax)
CREATE TABLE edahat (
    oto int IDENTITY(1,1) PRIMARY KEY,
    a03 nvarchar(50),
    a04 nvarchar(50),
    a07 nvarchar(50),
    a08 nvarchar(50),
    a09 nvarchar(50),
    a10 nvarchar(50),
    a11 nvarchar(50),
    a12 nvarchar(50),
    edahat_2 nvarchar(50),
    edahat_4 nvarchar(50),
    edahat_5 nvarchar(50),
    edahat_6 nvarchar(50),
    edahat_7 nvarchar(50),
    edahat_8 nvarchar(50),
    edahat_9 nvarchar(50),
    edahat_10 nvarchar(50),
    edahat_11 nvarchar(50),
    edahat_12 nvarchar(50),
    edahat_13 nvarchar(50),
    edahat_14 nvarchar(50),
    edahat_15 nvarchar(50),
    edahat_16 nvarchar(50),
    edahat_17 nvarchar(50),
    edahat_18 nvarchar(50),
    edahat_19 nvarchar(50),
    tax_purch nvarchar(50),
    tax_purch2 nvarchar(50),
    tax_sale nvarchar(50),
    om_tar nvarchar(50),
    mor_tar nvarchar(50),
    p_visa nvarchar(50),
    kh_in nvarchar(50),
    g_purch nvarchar(50),
    g_purch3 nvarchar(50),
    g_purch4 nvarchar(50),
    tak nvarchar(50),
    tak2 nvarchar(50),
    re_p_tax nvarchar(50),
    re_p_visa nvarchar(50),
    re_p_g_hesb nvarchar(50),
    re_p_kh nvarchar(50),
    re_s_visa nvarchar(50),
    re_s_kh nvarchar(50),
    re_s_tax nvarchar(50),
    re_s_g_hesb nvarchar(50),
    re_s_g_hesb2 nvarchar(50),
    nakd nvarchar(50),
    nakd_purch nvarchar(50)
)
GO

-- users: column 0 oto, column 1 U_username (props lists them by index). u_level 'مستخدم' is a
-- plain user held to the permission bits; any other level (the administrator is 'مدير') passes.
-- The sign-in copies each permission / view column into the GlobalVariables member of the SAME
-- name (u_a06 ... view_user2, v_chk2, v_chk3, tax_view0, tax_view_a0; u_reph_view also feeds
-- reph_view), and the user21 columns as user21.Button1 does:
--   chk6 -> v_chk6    chk7 -> v_chk7 and repet    chk8 -> v_chk8    v_f1 -> u_v_f1    v_f2 -> u_v_f2
--   v_f6 -> u_v_f6    v_f7 -> u_v_f7    v_takdery -> u_v_takdery    v_image -> u_v_image
--   v_matlop -> u_v_matlop    p_v -> p_v_t    par_printer -> u_par_printer
--   invoice_printer -> u_invoice_printer    invoice_printer_2 -> u_invoice_printer_2
--   else_printer -> u_else_printer    print_count -> u_print_count    inv_s_kind -> u_print_kind
--   inv_s_kind_add -> u_print_kind_add    inv_s_kind_tlb -> u_inv_s_kind_tlb
-- yr_list: the years the user may open, comma-separated (userscontrol.yr_List); empty = any.
CREATE TABLE users (
    oto int IDENTITY(1,1) PRIMARY KEY,
    U_username nvarchar(50),
    U_password nvarchar(50),
    u_level nvarchar(50),
    u_a06 bit,
    u_a09 bit,
    u_B02 bit,
    u_b03 bit,
    u_B04 bit,
    u_b05 bit,
    u_b06 bit,
    u_b07 bit,
    u_b08 bit,
    u_B09 bit,
    u_c02 bit,
    u_s01 bit,
    u_s02 bit,
    u_s05 bit,
    u_s10 bit,
    u_s17 bit,
    u_oh_add bit,
    u_oh_edit bit,
    u_oh_dell bit,
    u_oh_rep bit,
    u_cost_view bit,
    u_reph_view bit,
    u_am_raseed bit,
    view_user2 bit,
    u_v_f4 bit,
    u_v_f5 bit,
    u_v_f_hala bit,
    v_chk2 bit,
    v_chk3 bit,
    tax_view0 bit,
    tax_view_a0 bit,
    yr_list nvarchar(500),
    chk6 bit,
    chk7 bit,
    chk8 bit,
    v_f1 bit,
    v_f2 bit,
    v_f6 bit,
    v_f7 bit,
    v_takdery bit,
    par_printer nvarchar(200),
    invoice_printer nvarchar(200),
    invoice_printer_2 nvarchar(200),
    else_printer nvarchar(200),
    print_count int,
    p_v bit,
    inv_s_kind nvarchar(100),
    v_image bit,
    inv_s_kind_add nvarchar(100),
    v_matlop bit,
    inv_s_kind_tlb nvarchar(100)
)
GO

CREATE TABLE acounts (
    id_nom int IDENTITY(1,1) PRIMARY KEY,
    ac_kind nvarchar(50),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    ac_grop nvarchar(100),
    ac_maden decimal(18,3),
    ac_dayen decimal(18,3),
    ac_r_date date,
    ac_adress nvarchar(250),
    ac_mobil nvarchar(50),
    ac_memo nvarchar(500),
    ac_khasm decimal(18,3),
    ac_stop bit,
    AccID nvarchar(50),
    iid nvarchar(50),
    wakel_sh nvarchar(100),
    wakel_sh_mobile nvarchar(50),
    masool nvarchar(100),
    masool_mobile nvarchar(50),
    Public_ac bit,
    Branch_Id int,
    sms_mobile nvarchar(50),
    email nvarchar(100),
    showintelphon bit,
    tot nvarchar(300),
    ParAcc nvarchar(50),
    ParDes nvarchar(200),
    Final int,
    AccLevel int,
    Recordable bit,
    printable bit,
    Acctype int,
    TabAccID int,
    Notes nvarchar(max),
    pic int,
    tak bit,
    tax bit,
    place nvarchar(100),
    tax_nom nvarchar(50)
)
GO

CREATE TABLE aksam (
    k_oto int IDENTITY(1,1) PRIMARY KEY,
    k_nom nvarchar(20),
    k_name nvarchar(100),
    ext nvarchar(50)
)
GO

CREATE TABLE aspap (
    oto int IDENTITY(1,1) PRIMARY KEY,
    kind nvarchar(20),
    main_sap nvarchar(100),
    sub_sap nvarchar(100)
)
GO

CREATE TABLE barcode (
    oto int IDENTITY(1,1) PRIMARY KEY,
    top_marg int,
    left_marg int,
    r_marg int,
    bar_wide int,
    bar_hight int,
    b_adress nvarchar(200),
    k_name bit,
    k_kode bit,
    k_price bit,
    wasf bit,
    font nvarchar(100),
    adress_size int,
    k_name_size int,
    k_price_size int,
    adress_hight int,
    b_hight int,
    k_name_hight int,
    wasf_hight int,
    printer_list nvarchar(200),
    curncy nvarchar(20),
    barcode_kind nvarchar(50),
    par_kind nvarchar(50)
)
GO

-- dakhl: work table of the income statement, trial balance and balance sheet, refilled with
-- INSERT INTO dakhl SELECT ... FROM acounts: exactly these 42 columns, in this order, no key.
CREATE TABLE dakhl (
    ac_kind nvarchar(50),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    ac_grop nvarchar(100),
    eft_maden decimal(18,3),
    eft_dayen decimal(18,3),
    ac_maden decimal(18,3),
    ac_dayen decimal(18,3),
    end_maden decimal(18,3),
    end_dayen decimal(18,3),
    raseed decimal(18,3),
    ac_r_date date,
    ac_adress nvarchar(250),
    ac_mobil nvarchar(50),
    ac_memo nvarchar(500),
    ac_khasm decimal(18,3),
    ac_stop bit,
    AccID nvarchar(50),
    iid nvarchar(50),
    wakel_sh nvarchar(100),
    wakel_sh_mobile nvarchar(50),
    masool nvarchar(100),
    masool_mobile nvarchar(50),
    Public_ac bit,
    Branch_Id int,
    sms_mobile nvarchar(50),
    email nvarchar(100),
    showintelphon bit,
    tot nvarchar(300),
    ParAcc nvarchar(50),
    ParDes nvarchar(200),
    Final int,
    AccLevel int,
    Recordable bit,
    printable bit,
    Acctype int,
    TabAccID int,
    Notes nvarchar(max),
    pic int,
    tak bit,
    tax bit,
    place nvarchar(100)
)
GO

CREATE TABLE edarat (
    e_oto int IDENTITY(1,1) PRIMARY KEY,
    e_nom nvarchar(20),
    e_name nvarchar(100)
)
GO

CREATE TABLE entag (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    fs_date date,
    fs_time time,
    fs_date_h nvarchar(20),
    stor_name nvarchar(100),
    fs_ref nvarchar(100),
    fs_total decimal(18,3),
    fs_khasm_p decimal(18,3) DEFAULT 0,
    fs_tak decimal(18,3),
    fs_reph decimal(18,3),
    fs_memo nvarchar(500),
    user_add nvarchar(50),
    date_add datetime,
    user_mod nvarchar(50),
    date_mod datetime,
    to_stor nvarchar(100),
    yr int,
    branch_id int,
    id_ky nvarchar(50),
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    fs_safi decimal(18,3),
    fs_total_ent decimal(18,3),
    entag_kind nvarchar(50),
    fs_code_sale nvarchar(50),
    fs_date_sale nvarchar(20),
    id_ky_sale nvarchar(50),
    stor_name_ent nvarchar(100),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    stor_id int,
    stor_id_to int,
    yr_h int
)
GO

CREATE TABLE f_purch (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    fs_date date,
    fs_time time,
    fs_date_h nvarchar(20),
    s_kind nvarchar(100),
    stor_name nvarchar(100),
    stor_id int,
    fs_ref nvarchar(100),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    fs_pmethod nvarchar(20),
    fs_total decimal(18,3),
    fs_khasm_p decimal(18,3),
    fs_khasm_c decimal(18,3),
    fs_tak decimal(18,3),
    fs_memo nvarchar(500),
    user_add nvarchar(50),
    date_add datetime,
    user_mod nvarchar(50),
    date_mod datetime,
    f_hala nvarchar(50),
    net_code nvarchar(50),
    resale_code nvarchar(50),
    tax_code nvarchar(50),
    erad_code nvarchar(50),
    khasm_code nvarchar(50),
    yr int,
    yr_h int,
    branch_id int,
    id_ky nvarchar(50),
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    emplo_u_nom nvarchar(50),
    emplo_emplo_name nvarchar(200),
    cost_center_id nvarchar(50),
    cost_center_w_s nvarchar(250),
    sapap nvarchar(100),
    talap_id_ky nvarchar(50),
    waset nvarchar(100),
    box_name nvarchar(100),
    mandop nvarchar(100),
    fs_safi decimal(18,3),
    fs_madfo decimal(18,3),
    fs_baki decimal(18,3),
    fs_reph decimal(18,3),
    cash decimal(18,3),
    net decimal(18,3),
    resale decimal(18,3),
    pcash decimal(18,3),
    back decimal(18,3),
    f_tax decimal(18,3),
    fs_safi_a decimal(18,3),
    box_code nvarchar(50),
    amr_shera_nom nvarchar(50),
    amr_shera_date nvarchar(20),
    shahn_nom nvarchar(50),
    shahn_date nvarchar(20),
    moaina_nom nvarchar(50),
    moaina_date nvarchar(20),
    esh_estlam_nom nvarchar(50),
    esh_estlam_date nvarchar(20)
)
GO

CREATE TABLE f_re_purch (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    fs_date date,
    fs_time time,
    stor_name nvarchar(100),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    fs_safi_a decimal(18,3),
    gor_id int,
    gor_id_ky nvarchar(50),
    user_add nvarchar(50),
    yr int,
    branch_id int,
    id_ky nvarchar(50),
    lok bit
)
GO

CREATE TABLE f_sale (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    fs_date date,
    fs_time time,
    fs_date_h nvarchar(20),
    s_kind nvarchar(100),
    stor_name nvarchar(100),
    stor_id int,
    fs_ref nvarchar(100),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    fs_pmethod nvarchar(20),
    fs_total decimal(18,3),
    fs_khasm_p decimal(18,3),
    fs_khasm_c decimal(18,3),
    fs_tak decimal(18,3),
    fs_memo nvarchar(500),
    user_add nvarchar(50),
    date_add datetime,
    user_mod nvarchar(50),
    date_mod datetime,
    f_hala nvarchar(50),
    net_code nvarchar(50),
    resale_code nvarchar(50),
    tax_code nvarchar(50),
    erad_code nvarchar(50),
    khasm_code nvarchar(50),
    yr int,
    yr_h int,
    branch_id int,
    id_ky nvarchar(50),
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    emplo_u_nom nvarchar(50),
    emplo_emplo_name nvarchar(200),
    cost_center_id nvarchar(50),
    cost_center_w_s nvarchar(250),
    sapap nvarchar(100),
    talap_id_ky nvarchar(50),
    waset nvarchar(100),
    box_name nvarchar(100) DEFAULT N'',
    mandop nvarchar(100) DEFAULT N'',
    fs_safi decimal(18,3),
    f_tax decimal(18,3),
    fs_safi_a decimal(18,3),
    fs_madfo decimal(18,3),
    fs_baki decimal(18,3),
    fs_reph decimal(18,3)
)
GO

CREATE TABLE f_talab (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    fs_date date,
    fs_time time,
    fs_date_h nvarchar(20),
    s_kind nvarchar(100),
    stor_name nvarchar(100),
    stor_id int,
    fs_ref nvarchar(100),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    fs_pmethod nvarchar(20),
    fs_total decimal(18,3),
    fs_khasm_p decimal(18,3),
    fs_khasm_c decimal(18,3),
    fs_tak decimal(18,3),
    fs_memo nvarchar(500),
    user_add nvarchar(50),
    date_add datetime,
    user_mod nvarchar(50),
    date_mod datetime,
    f_hala nvarchar(50),
    net_code nvarchar(50),
    resale_code nvarchar(50),
    tax_code nvarchar(50),
    erad_code nvarchar(50),
    khasm_code nvarchar(50),
    yr int,
    yr_h int,
    branch_id int,
    id_ky nvarchar(50),
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    emplo_u_nom nvarchar(50),
    emplo_emplo_name nvarchar(200),
    cost_center_id nvarchar(50),
    cost_center_w_s nvarchar(250),
    sapap nvarchar(100),
    talap_id_ky nvarchar(50),
    waset nvarchar(100)
)
GO

CREATE TABLE gard (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    fs_date date,
    fs_time time,
    fs_date_h nvarchar(20),
    stor_name nvarchar(100),
    fs_ref nvarchar(100),
    fs_total decimal(18,3),
    fs_khasm_p decimal(18,3) DEFAULT 0,
    fs_tak decimal(18,3),
    fs_reph decimal(18,3),
    fs_memo nvarchar(500),
    user_add nvarchar(50),
    date_add datetime,
    user_mod nvarchar(50),
    date_mod datetime,
    to_stor nvarchar(100),
    yr int,
    branch_id int,
    id_ky nvarchar(50),
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    fs_safi decimal(18,3),
    gard_kind nvarchar(100),
    stor_id int,
    stor_id_to int,
    yr_h int
)
GO

CREATE TABLE gornal (
    oto int IDENTITY(1,1) PRIMARY KEY,
    gor_id int,
    gor_date date,
    gor_time time,
    gor_kind nvarchar(50),
    gor_ref nvarchar(100),
    gor_memo nvarchar(500),
    total_ac_maden decimal(18,3),
    total_ac_dayen decimal(18,3),
    aprove nvarchar(20),
    user_add nvarchar(50),
    date_add datetime,
    user_mod nvarchar(50),
    date_mod datetime,
    Branch_Id int,
    id_ky nvarchar(50),
    yr int,
    lok bit,
    s_kind nvarchar(50),
    s_id_ky nvarchar(50),
    user_name nvarchar(50)
)
GO

-- hikal: employees; also the header of an employee's opening custody (id_ky = sf_ohd.id_ky).
CREATE TABLE hikal (
    k_oto int IDENTITY(1,1) PRIMARY KEY,
    u_nom nvarchar(50),
    emplo_name nvarchar(200),
    edara nvarchar(100),
    kesm_name nvarchar(100),
    e_email nvarchar(100),
    jawal nvarchar(50),
    fs_tak decimal(18,3),
    fs_total decimal(18,3),
    stor_id int,
    stor_name nvarchar(100),
    id_ky nvarchar(50)
)
GO

CREATE TABLE inv_kind (
    oto int IDENTITY(1,1) PRIMARY KEY,
    k_name nvarchar(100),
    kind nvarchar(50)
)
GO

-- kabd, sarf, trans_to_box: receipt, payment and box-transfer vouchers, as far as posting reads them.
CREATE TABLE kabd (
    oto int IDENTITY(1,1) PRIMARY KEY,
    id_ky nvarchar(50),
    s_code nvarchar(20),
    s_date date,
    s_time time,
    amount decimal(18,3),
    befor_tax decimal(18,3),
    tax decimal(18,3),
    box_name nvarchar(100),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    memo nvarchar(500),
    Branch_Id int,
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    user_add nvarchar(50),
    yr int
)
GO

CREATE TABLE khamat (
    kh_oto int IDENTITY(1,1) PRIMARY KEY,
    k_code nvarchar(50),
    k_name nvarchar(200),
    k_unit_name nvarchar(50),
    kh_code nvarchar(50),
    kh_name nvarchar(200),
    kh_unit_nom int,
    kh_unit_name nvarchar(50),
    kh_count decimal(18,3),
    kh_unit_barcode nvarchar(50),
    k_uint_puy decimal(18,3)
)
GO

CREATE TABLE kinds (
    oto int IDENTITY(1,1) PRIMARY KEY,
    k_code nvarchar(50),
    k_name nvarchar(200),
    k_decrp nvarchar(500),
    k_kind1 nvarchar(100),
    k_kind2 nvarchar(100),
    k_kind3 nvarchar(100),
    k_kind4 nvarchar(100),
    k_color nvarchar(50),
    k_size nvarchar(50),
    k_weight nvarchar(50),
    k_Figure nvarchar(100),
    k_nosale bit,
    k_tasref bit,
    k_lams bit,
    stopk bit,
    wasf nvarchar(500),
    model nvarchar(100),
    Txte_image nvarchar(260),
    tas_ac_code nvarchar(50),
    tas_ac_name nvarchar(200),
    kham01 nvarchar(50),
    kham02 bit,
    place1 nvarchar(100),
    place2 nvarchar(100),
    mada nvarchar(100),
    tax bit,
    k_tax_valu decimal(18,3),
    shamel bit
)
GO

CREATE TABLE kinds_frist_r (
    oto int IDENTITY(1,1) PRIMARY KEY,
    k_code nvarchar(50),
    k_unit_nom int,
    k_unit_name nvarchar(50),
    stor_id int,
    stor_name nvarchar(100),
    first_count decimal(18,3),
    les_count decimal(18,3) DEFAULT 0,
    raseed decimal(18,3),
    raseed_f nvarchar(50),
    last_py decimal(18,3),
    medel_py decimal(18,3),
    unit_cost decimal(18,3),
    raseed_date date,
    raseed_date_h nvarchar(20),
    raseed_time time,
    yr int,
    yr_h int,
    branch_id int,
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    des nvarchar(200)
)
GO

CREATE TABLE kinds_units (
    oto int IDENTITY(1,1) PRIMARY KEY,
    k_code nvarchar(50),
    k_unit_nom int,
    k_unit_name nvarchar(50),
    k_unit_shad decimal(18,3),
    k_unit_barcode nvarchar(50),
    k_unit_price1 decimal(18,3),
    k_unit_price2 decimal(18,3),
    k_unit_price3 decimal(18,3),
    k_uint_puy decimal(18,3),
    k_khasm decimal(18,3),
    k_mainsale decimal(18,3),
    k_unit_pasic nvarchar(10),
    touch int,
    touch_gr nvarchar(50),
    tak_date date,
    ehlak_per decimal(18,3),
    ehlak_asas nvarchar(10)
)
GO

CREATE TABLE levels (
    oto int IDENTITY(1,1) PRIMARY KEY,
    level1 int,
    level2 int,
    level3 int,
    level4 int,
    level5 int,
    total int
)
GO

-- re_sale, f_re_purch: return vouchers, as far as posting and the stock count read them.
CREATE TABLE re_sale (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    fs_date date,
    fs_time time,
    stor_name nvarchar(100),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    fs_safi_a decimal(18,3),
    gor_id int,
    gor_id_ky nvarchar(50),
    user_add nvarchar(50),
    yr int,
    branch_id int,
    fs_baki decimal(18,3),
    id_ky nvarchar(50),
    lok bit
)
GO

CREATE TABLE sarf (
    oto int IDENTITY(1,1) PRIMARY KEY,
    id_ky nvarchar(50),
    s_code nvarchar(20),
    s_date date,
    s_time time,
    amount decimal(18,3),
    befor_tax decimal(18,3),
    tax decimal(18,3),
    box_name nvarchar(100),
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    memo nvarchar(500),
    Branch_Id int,
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    user_add nvarchar(50),
    yr int
)
GO

-- sf_ohd: lines of an employee's opening custody; fs_code holds the employee's hikal.u_nom.
CREATE TABLE sf_ohd (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code nvarchar(50),
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_sale decimal(18,3),
    sf_b_total decimal(18,3),
    sf_khasm_p decimal(18,3),
    sf_khasm_c decimal(18,3),
    sf_a_total decimal(18,3),
    sf_tax decimal(18,3),
    sf_total decimal(18,3),
    sf_cost decimal(18,3),
    sf_total_cost decimal(18,3),
    serials nvarchar(1000),
    shohna nvarchar(200),
    tot nvarchar(150),
    wasf nvarchar(500),
    model nvarchar(100),
    id_ky nvarchar(50),
    shamel bit
)
GO

CREATE TABLE sf_sale (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_sale decimal(18,3),
    sf_b_total decimal(18,3),
    sf_khasm_p decimal(18,3),
    sf_khasm_c decimal(18,3),
    sf_a_total decimal(18,3),
    sf_tax decimal(18,3),
    sf_total decimal(18,3),
    sf_cost decimal(18,3),
    sf_total_cost decimal(18,3),
    sf_reph decimal(18,3),
    serials nvarchar(1000),
    shohna nvarchar(200),
    tot nvarchar(150),
    wasf nvarchar(500),
    model nvarchar(100),
    id_ky nvarchar(50),
    tas_des nvarchar(50),
    tas_ok bit,
    ent_ok bit,
    ent_des nvarchar(50),
    matlop decimal(18,3),
    shamel bit,
    tas_id nvarchar(50),
    tas_id_ky nvarchar(50),
    dateTimeIn datetime
)
GO

CREATE TABLE sf_talab (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_sale decimal(18,3),
    sf_b_total decimal(18,3),
    sf_khasm_p decimal(18,3),
    sf_khasm_c decimal(18,3),
    sf_a_total decimal(18,3),
    sf_tax decimal(18,3),
    sf_total decimal(18,3),
    sf_cost decimal(18,3),
    sf_total_cost decimal(18,3),
    sf_reph decimal(18,3),
    serials nvarchar(1000),
    shohna nvarchar(200),
    tot nvarchar(150),
    wasf nvarchar(500),
    model nvarchar(100),
    id_ky nvarchar(50),
    tas_des nvarchar(50),
    tas_ok bit,
    ent_ok bit,
    ent_des nvarchar(50),
    matlop decimal(18,3),
    shamel bit
)
GO

CREATE TABLE stor_trans (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    fs_date date,
    fs_time time,
    fs_date_h nvarchar(20),
    stor_name nvarchar(100),
    fs_ref nvarchar(100),
    fs_total decimal(18,3),
    fs_khasm_p decimal(18,3) DEFAULT 0,
    fs_tak decimal(18,3),
    fs_reph decimal(18,3),
    fs_memo nvarchar(500),
    user_add nvarchar(50),
    date_add datetime,
    user_mod nvarchar(50),
    date_mod datetime,
    to_stor nvarchar(100),
    yr int,
    branch_id int,
    id_ky nvarchar(50),
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    stor_id int,
    stor_id_to int,
    yr_h int,
    t_hala nvarchar(20)
)
GO

CREATE TABLE stors (
    oto int IDENTITY(1,1) PRIMARY KEY,
    stor_id int,
    stor_name nvarchar(100),
    AccID nvarchar(50)
)
GO

CREATE TABLE sub_acounts (
    oto int IDENTITY(1,1) PRIMARY KEY,
    ac_code nvarchar(50),
    yr int,
    branch_id int,
    ac_maden decimal(18,3),
    ac_dayen decimal(18,3),
    ac_r_date date,
    id_ky nvarchar(50),
    lok bit,
    gor_id int,
    gor_id_ky nvarchar(50)
)
GO

CREATE TABLE sub_ard (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_sale decimal(18,3),
    sf_b_total decimal(18,3),
    sf_khasm_p decimal(18,3),
    sf_khasm_c decimal(18,3),
    sf_tax decimal(18,3),
    sf_total decimal(18,3),
    sf_cost decimal(18,3),
    sf_reph decimal(18,3),
    id_ky nvarchar(50)
)
GO

CREATE TABLE sub_entag1 (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_cost decimal(18,3),
    sf_total decimal(18,3),
    sf_reph decimal(18,3),
    serials nvarchar(1000),
    shohna nvarchar(200),
    tot nvarchar(150),
    wasf nvarchar(500),
    model nvarchar(100),
    id_ky nvarchar(50),
    added decimal(18,3),
    sf_total_rel decimal(18,3)
)
GO

CREATE TABLE sub_entag2 (
    oto_ent int IDENTITY(1,1) PRIMARY KEY,
    fs_code_ent int,
    sf_k_code_ent nvarchar(50),
    sf_k_name_ent nvarchar(200),
    sf_k_unit_name_ent nvarchar(50),
    sf_raseed_ent decimal(18,3),
    sf_count_ent decimal(18,3),
    sf_cost_ent decimal(18,3),
    sf_total_ent decimal(18,3),
    sf_total_rel_ent decimal(18,3),
    sf_reph_ent decimal(18,3),
    serials_ent nvarchar(1000),
    shohna_ent nvarchar(200),
    tot_ent nvarchar(150),
    wasf_ent nvarchar(500),
    model_ent nvarchar(100),
    added_ent decimal(18,3),
    id_ky_ent nvarchar(50)
)
GO

CREATE TABLE sub_gard (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_cost decimal(18,3),
    sf_total decimal(18,3),
    sf_reph decimal(18,3),
    serials nvarchar(1000),
    shohna nvarchar(200),
    tot nvarchar(150),
    wasf nvarchar(500),
    model nvarchar(100),
    id_ky nvarchar(50),
    added decimal(18,3),
    sf_total_rel decimal(18,3)
)
GO

CREATE TABLE sub_gornal (
    oto int IDENTITY(1,1) PRIMARY KEY,
    gor_id int,
    ac_code nvarchar(50),
    ac_name nvarchar(200),
    ac_maden decimal(18,3),
    ac_dayen decimal(18,3),
    ac_memo nvarchar(500),
    id_ky nvarchar(50)
)
GO

CREATE TABLE sub_purch (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_sale decimal(18,3),
    sf_khasm_p decimal(18,3),
    sf_khasm_c decimal(18,3),
    sf_total decimal(18,3),
    sf_cost decimal(18,3),
    sf_reph decimal(18,3),
    serials nvarchar(1000),
    shohna nvarchar(200),
    tot nvarchar(150),
    wasf nvarchar(500),
    model nvarchar(100),
    sf_tax decimal(18,3),
    sf_b_total decimal(18,3),
    sf_a_total decimal(18,3),
    id_ky nvarchar(50),
    new_sale decimal(18,3),
    dev nvarchar(10),
    up_d bit
)
GO

CREATE TABLE sub_re_sale (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_sale decimal(18,3),
    sf_b_total decimal(18,3),
    sf_khasm_p decimal(18,3),
    sf_khasm_c decimal(18,3),
    sf_tax decimal(18,3),
    sf_total decimal(18,3),
    sf_cost decimal(18,3),
    sf_reph decimal(18,3),
    id_ky nvarchar(50)
)
GO

CREATE TABLE sub_stor_trans (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_cost decimal(18,3),
    sf_total decimal(18,3),
    sf_reph decimal(18,3),
    serials nvarchar(1000),
    shohna nvarchar(200),
    tot nvarchar(150),
    wasf nvarchar(500),
    model nvarchar(100),
    id_ky nvarchar(50)
)
GO

CREATE TABLE sub_tas (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    sf_k_code nvarchar(50),
    sf_k_name nvarchar(200),
    sf_k_unit_name nvarchar(50),
    sf_raseed decimal(18,3),
    sf_count decimal(18,3),
    sf_cost decimal(18,3),
    sf_total decimal(18,3),
    sf_reph decimal(18,3),
    serials nvarchar(1000),
    shohna nvarchar(200),
    tot nvarchar(150),
    wasf nvarchar(500),
    model nvarchar(100),
    id_ky nvarchar(50)
)
GO

CREATE TABLE t_group (
    oto int IDENTITY(1,1) PRIMARY KEY,
    g_nom nvarchar(50),
    g_name nvarchar(100),
    g_desc nvarchar(250),
    g_on_of bit,
    g_Txte_image nvarchar(260)
)
GO

CREATE TABLE tas (
    oto int IDENTITY(1,1) PRIMARY KEY,
    fs_code int,
    fs_date date,
    fs_time time,
    stor_name nvarchar(100),
    fs_ref nvarchar(100),
    fs_total decimal(18,3),
    fs_khasm_p decimal(18,3) DEFAULT 0,
    fs_tak decimal(18,3),
    fs_reph decimal(18,3),
    fs_memo nvarchar(500),
    user_add nvarchar(50),
    date_add datetime,
    user_mod nvarchar(50),
    date_mod datetime,
    to_stor nvarchar(100),
    yr int,
    branch_id int,
    id_ky nvarchar(50),
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit
)
GO

CREATE TABLE trans_to_box (
    oto int IDENTITY(1,1) PRIMARY KEY,
    id_ky nvarchar(50),
    s_code nvarchar(20),
    s_date date,
    s_time time,
    amount decimal(18,3),
    from_box nvarchar(100),
    to_box nvarchar(100),
    memo nvarchar(500),
    Branch_Id int,
    gor_id int,
    gor_id_ky nvarchar(50),
    lok bit,
    user_add nvarchar(50),
    yr int
)
GO

CREATE TABLE units (
    oto int IDENTITY(1,1) PRIMARY KEY,
    unit_name nvarchar(50)
)
GO

-- w_s_kind: the cost-centre tree (id, parent p_id, name w_s, full_path); dell = deleted.
CREATE TABLE w_s_kind (
    id int IDENTITY(1,1) PRIMARY KEY,
    p_id int,
    w_s nvarchar(250),
    full_path nvarchar(1000),
    dell bit
)
GO
-- all_counts: every stock movement of an item unit in a store, signed: first_count is the
-- quantity (+ in, - out), hagz the quantity reserved by issue requests; x names the movement
-- ('افتتاحي' = opening stock); fs_code, fs_date, fs_date_h and shohna come from the voucher.
CREATE VIEW all_counts AS
SELECT k_code, k_unit_name, stor_name, first_count, 0 AS hagz, yr, branch_id, N'افتتاحي' AS x,
       CONVERT(nvarchar(50), oto) AS fs_code, raseed_date AS fs_date, raseed_date_h AS fs_date_h, '' AS shohna
FROM kinds_frist_r
UNION ALL
SELECT s.sf_k_code, s.sf_k_unit_name, h.stor_name, s.sf_count, 0, h.yr, h.branch_id, N'إضافة',
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, h.fs_date_h, s.shohna
FROM sub_purch s INNER JOIN f_purch h ON h.id_ky = s.id_ky
UNION ALL
SELECT s.sf_k_code, s.sf_k_unit_name, h.stor_name, -s.sf_count, 0, h.yr, h.branch_id, N'صرف',
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, h.fs_date_h, s.shohna
FROM sf_sale s INNER JOIN f_sale h ON h.id_ky = s.id_ky
UNION ALL
SELECT s.sf_k_code, s.sf_k_unit_name, h.stor_name, s.sf_count, 0, h.yr, h.branch_id, N'مردودات',
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, NULL, NULL
FROM sub_re_sale s INNER JOIN re_sale h ON h.id_ky = s.id_ky
UNION ALL
SELECT s.sf_k_code, s.sf_k_unit_name, h.stor_name, -s.sf_count, 0, h.yr, h.branch_id, N'تحويل صادر',
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, h.fs_date_h, s.shohna
FROM sub_stor_trans s INNER JOIN stor_trans h ON h.id_ky = s.id_ky
UNION ALL
SELECT s.sf_k_code, s.sf_k_unit_name, h.to_stor, s.sf_count, 0, h.yr, h.branch_id, N'تحويل وارد',
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, h.fs_date_h, s.shohna
FROM sub_stor_trans s INNER JOIN stor_trans h ON h.id_ky = s.id_ky
UNION ALL
SELECT s.sf_k_code, s.sf_k_unit_name, h.stor_name, s.added, 0, h.yr, h.branch_id, h.gard_kind,
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, h.fs_date_h, s.shohna
FROM sub_gard s INNER JOIN gard h ON h.id_ky = s.id_ky
UNION ALL
SELECT s.sf_k_code, s.sf_k_unit_name, h.stor_name, s.sf_count, 0, h.yr, h.branch_id, N'تسوية',
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, NULL, s.shohna
FROM sub_tas s INNER JOIN tas h ON h.id_ky = s.id_ky
UNION ALL
SELECT s.sf_k_code, s.sf_k_unit_name, h.stor_name, s.sf_count, 0, h.yr, h.branch_id, N'إنتاج',
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, h.fs_date_h, s.shohna
FROM sub_entag1 s INNER JOIN entag h ON h.id_ky = s.id_ky
UNION ALL
SELECT s.sf_k_code_ent, s.sf_k_unit_name_ent, h.stor_name_ent, -s.sf_count_ent, 0, h.yr, h.branch_id, N'خامات إنتاج',
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, h.fs_date_h, s.shohna_ent
FROM sub_entag2 s INNER JOIN entag h ON h.id_ky = s.id_ky_ent
UNION ALL
SELECT s.sf_k_code, s.sf_k_unit_name, h.stor_name, 0, s.sf_count, h.yr, h.branch_id, N'حجز',
       CONVERT(nvarchar(50), h.fs_code), h.fs_date, h.fs_date_h, s.shohna
FROM sf_talab s INNER JOIN f_talab h ON h.id_ky = s.id_ky
GO

-- f_in_2: balance of an item unit per store, year and branch.
CREATE VIEW f_in_2 AS
SELECT c.k_code, c.k_unit_name, c.stor_name, c.yr, c.branch_id,
       SUM(c.first_count) AS raseed, SUM(c.hagz) AS hagz,
       k.k_name, k.k_nosale, u.k_unit_barcode, u.k_uint_puy
FROM all_counts c
INNER JOIN kinds k ON k.k_code = c.k_code
INNER JOIN kinds_units u ON u.k_code = c.k_code AND u.k_unit_name = c.k_unit_name
GROUP BY c.k_code, c.k_unit_name, c.stor_name, c.yr, c.branch_id,
         k.k_name, k.k_nosale, u.k_unit_barcode, u.k_uint_puy
GO

-- f_in: every item unit in every store, with its prices and its balance there (all years).
CREATE VIEW f_in AS
SELECT u.oto, ISNULL(k.k_code, '') AS k_code, ISNULL(k.k_name, '') AS k_name, u.k_unit_name,
       u.k_unit_barcode, ISNULL(b.raseed, 0) AS raseed,
       u.k_unit_price1, u.k_unit_price2, u.k_unit_price3, ISNULL(u.k_khasm, 0) AS k_khasm, u.k_mainsale, u.k_uint_puy,
       k.k_kind1, k.k_kind2, ISNULL(k.k_Figure, '') AS k_Figure, k.k_nosale, k.tax, k.k_tax_valu,
       k.kham01, k.kham02, ISNULL(k.stopk, 'False') AS stopk, k.shamel,
       st.stor_id, st.stor_name
FROM kinds k
INNER JOIN kinds_units u ON u.k_code = k.k_code
CROSS JOIN stors st
LEFT JOIN (SELECT k_code, k_unit_name, stor_name, SUM(first_count) AS raseed
           FROM all_counts GROUP BY k_code, k_unit_name, stor_name) b
       ON b.k_code = u.k_code AND b.k_unit_name = u.k_unit_name AND b.stor_name = st.stor_name
GO

-- kind_in: prices of an item unit.
CREATE VIEW kind_in AS
SELECT u.oto, u.k_code, k.k_name, u.k_unit_name, u.k_unit_barcode, u.k_unit_price1,
       u.k_unit_price2, u.k_unit_price3, u.k_uint_puy
FROM kinds_units u INNER JOIN kinds k ON k.k_code = u.k_code
GO

-- all_kinds0: the item list, one row per item unit (empty text for NULL, which LIKE '%%' drops).
CREATE VIEW all_kinds0 AS
SELECT k.oto, ISNULL(k.k_code, '') AS k_code, ISNULL(k.k_name, '') AS k_name,
       u.k_unit_nom, u.k_unit_name, u.k_unit_shad, u.k_unit_pasic,
       ISNULL(u.k_unit_barcode, '') AS k_unit_barcode, u.k_unit_price1, u.k_uint_puy,
       k.k_nosale, ISNULL(k.kham01, '') AS kham01, ISNULL(k.k_kind1, '') AS k_kind1,
       ISNULL(k.k_kind2, '') AS k_kind2, k.k_kind3, k.k_kind4, ISNULL(k.mada, '') AS mada,
       ISNULL(k.place1, '') AS place1, ISNULL(k.place2, '') AS place2,
       ISNULL(k.k_Figure, '') AS k_Figure, ISNULL(k.wasf, '') AS wasf
FROM kinds k INNER JOIN kinds_units u ON u.k_code = k.k_code
GO

-- all_kinds: the item list with the minimum stock of the unit.
CREATE VIEW all_kinds AS
SELECT a.*, ISNULL(f.les_count, 0) AS les_count
FROM all_kinds0 a
LEFT JOIN (SELECT k_code, k_unit_name, MAX(les_count) AS les_count
           FROM kinds_frist_r GROUP BY k_code, k_unit_name) f
       ON f.k_code = a.k_code AND f.k_unit_name = a.k_unit_name
GO

-- barcode_in: label rows of an item's units.
CREATE VIEW barcode_in AS
SELECT k.k_code, k.k_name, u.k_unit_name, u.k_unit_price1, u.k_unit_barcode, k.k_decrp,
       1 AS sf_count
FROM kinds k INNER JOIN kinds_units u ON u.k_code = k.k_code
GO

-- purch_barcode: label rows of the lines of an addition voucher.
CREATE VIEW purch_barcode AS
SELECT s.id_ky, s.oto, s.sf_k_code, s.sf_k_name, s.sf_k_unit_name, s.sf_count,
       u.k_unit_price1, u.k_unit_barcode, k.k_decrp
FROM sub_purch s
INNER JOIN kinds_units u ON u.k_code = s.sf_k_code AND u.k_unit_name = s.sf_k_unit_name
LEFT JOIN kinds k ON k.k_code = s.sf_k_code
GO

-- k_dell: every item unit used on a voucher line.
CREATE VIEW k_dell AS
SELECT sf_k_code, sf_k_unit_name FROM sf_sale
UNION ALL SELECT sf_k_code, sf_k_unit_name FROM sf_talab
UNION ALL SELECT sf_k_code, sf_k_unit_name FROM sub_purch
UNION ALL SELECT sf_k_code, sf_k_unit_name FROM sub_re_sale
UNION ALL SELECT sf_k_code, sf_k_unit_name FROM sub_gard
UNION ALL SELECT sf_k_code, sf_k_unit_name FROM sub_stor_trans
UNION ALL SELECT sf_k_code, sf_k_unit_name FROM sub_tas
UNION ALL SELECT sf_k_code, sf_k_unit_name FROM sub_entag1
UNION ALL SELECT sf_k_code_ent, sf_k_unit_name_ent FROM sub_entag2
UNION ALL SELECT sf_k_code, sf_k_unit_name FROM sf_ohd
GO

-- p_avrg: purchase lines with their date, for the average-cost walk (newest first by the caller).
CREATE VIEW p_avrg AS
SELECT s.oto, s.sf_k_code, s.sf_k_unit_name, s.sf_cost, s.sf_count, h.fs_date
FROM sub_purch s INNER JOIN f_purch h ON h.id_ky = s.id_ky
WHERE h.s_kind IS NULL OR h.s_kind <> N'إرجاع عهده'
GO

-- purch_av: average purchase cost of an item unit.
CREATE VIEW purch_av AS
SELECT sf_k_code, sf_k_unit_name,
       CASE WHEN SUM(sf_count) = 0 THEN 0 ELSE SUM(sf_cost * sf_count) / SUM(sf_count) END AS av
FROM p_avrg
GROUP BY sf_k_code, sf_k_unit_name
GO

-- all_puy_price: purchase prices of an item, in line order.
CREATE VIEW all_puy_price AS
SELECT oto, sf_k_code AS k_code, sf_k_unit_name AS k_unit_name, sf_cost AS puy_price
FROM p_avrg
GO

-- last_sale_for_cust: issue prices per account, for the last price given to that account.
CREATE VIEW last_sale_for_cust AS
SELECT s.oto, s.sf_sale, s.sf_k_code, s.sf_k_unit_name, h.ac_code, u.k_unit_barcode
FROM sf_sale s
INNER JOIN f_sale h ON h.id_ky = s.id_ky
LEFT JOIN kinds_units u ON u.k_code = s.sf_k_code AND u.k_unit_name = s.sf_k_unit_name
GO

-- box: the cash boxes.
CREATE VIEW box AS
SELECT ac_code AS box_code, ac_name AS box_name FROM acounts WHERE ac_kind = N'صندوق'
GO

-- all_h_from_gornal: journal lines with their entry's date, year, branch and kind.
CREATE VIEW all_h_from_gornal AS
SELECT s.oto AS line_oto, g.gor_id AS oto, s.ac_code, s.ac_name, g.gor_date AS ac_r_date,
       s.ac_maden, s.ac_dayen, s.ac_memo, g.yr, g.Branch_Id AS branch_id, g.gor_kind,
       ISNULL(g.s_kind, g.gor_kind) AS kind, g.aprove, g.id_ky
FROM sub_gornal s INNER JOIN gornal g ON g.id_ky = s.id_ky
GO

-- all_hesabat2: the same lines over every year and branch.
CREATE VIEW all_hesabat2 AS
SELECT ac_code, ac_r_date, ac_maden, ac_dayen, yr, branch_id FROM all_h_from_gornal
GO

-- all_emplo_hesab: custody lines of employees: opening custody (sf_ohd of hikal, dated
-- prop.mindate), issues of kind 'عهده' (edafa) and returns of kind 'إرجاع عهده' (khasm).
CREATE VIEW all_emplo_hesab AS
SELECT N'اضافة' AS sx, h.fs_date, h.fs_date_h, CONVERT(nvarchar(20), ISNULL(h.stor_id, 0)) AS stor_id,
       h.stor_name, ISNULL(h.emplo_u_nom, '') AS emplo_u_nom, h.emplo_emplo_name,
       ISNULL(h.cost_center_id, '') AS cost_center_id, CONVERT(nvarchar(50), h.fs_code) AS fs_code,
       ISNULL(h.sapap, '') AS sapap, ISNULL(h.waset, '') AS waset, h.yr, h.s_kind,
       s.sf_k_code, s.sf_k_name, s.sf_k_unit_name, s.sf_count AS edafa, 0 AS khasm,
       s.sf_sale AS new_sale, s.sf_cost, s.sf_count * s.sf_sale AS takder, h.id_ky
FROM sf_sale s INNER JOIN f_sale h ON h.id_ky = s.id_ky
WHERE h.s_kind = N'عهده'
UNION ALL
SELECT N'خصم', h.fs_date, h.fs_date_h, CONVERT(nvarchar(20), ISNULL(h.stor_id, 0)),
       h.stor_name, ISNULL(h.emplo_u_nom, ''), h.emplo_emplo_name,
       ISNULL(h.cost_center_id, ''), CONVERT(nvarchar(50), h.fs_code),
       ISNULL(h.sapap, ''), ISNULL(h.waset, ''), h.yr, h.s_kind,
       s.sf_k_code, s.sf_k_name, s.sf_k_unit_name, 0, s.sf_count,
       s.new_sale, s.sf_cost, s.sf_count * s.new_sale, h.id_ky
FROM sub_purch s INNER JOIN f_purch h ON h.id_ky = s.id_ky
WHERE h.s_kind = N'إرجاع عهده'
UNION ALL
SELECT N'افتتاحي', p.mindate, '', CONVERT(nvarchar(20), ISNULL(e.stor_id, 0)),
       e.stor_name, e.u_nom, e.emplo_name,
       '', e.u_nom,
       '', '', NULL, N'افتتاحي',
       s.sf_k_code, s.sf_k_name, s.sf_k_unit_name, s.sf_count, 0,
       s.sf_sale, s.sf_cost, s.sf_count * s.sf_sale, s.id_ky
FROM sf_ohd s INNER JOIN hikal e ON e.u_nom = s.fs_code
CROSS JOIN prop p
GO

-- all_emplo_main: custody vouchers of employees, one row each.
CREATE VIEW all_emplo_main AS
SELECT h.oto, N'اضافة' AS sx, CONVERT(nvarchar(50), h.fs_code) AS fs_code, h.fs_date, h.fs_date_h,
       h.stor_name, CONVERT(nvarchar(20), ISNULL(h.stor_id, 0)) AS stor_id, h.s_kind,
       ISNULL(h.sapap, '') AS sapap, ISNULL(h.cost_center_id, '') AS cost_center_id,
       h.cost_center_w_s, h.fs_tak, h.fs_total, h.id_ky, ISNULL(h.emplo_u_nom, '') AS emplo_u_nom,
       h.emplo_emplo_name, ISNULL(h.waset, '') AS waset, h.yr
FROM f_sale h WHERE h.s_kind = N'عهده'
UNION ALL
SELECT h.oto, N'خصم', CONVERT(nvarchar(50), h.fs_code), h.fs_date, h.fs_date_h,
       h.stor_name, CONVERT(nvarchar(20), ISNULL(h.stor_id, 0)), h.s_kind,
       ISNULL(h.sapap, ''), ISNULL(h.cost_center_id, ''),
       h.cost_center_w_s, h.fs_tak, h.fs_total, h.id_ky, ISNULL(h.emplo_u_nom, ''),
       h.emplo_emplo_name, ISNULL(h.waset, ''), h.yr
FROM f_purch h WHERE h.s_kind = N'إرجاع عهده'
UNION ALL
SELECT e.k_oto, N'افتتاحي', e.u_nom, p.mindate, '',
       e.stor_name, CONVERT(nvarchar(20), ISNULL(e.stor_id, 0)), N'افتتاحي',
       '', '',
       '', e.fs_tak, e.fs_total, e.id_ky, e.u_nom,
       e.emplo_name, '', NULL
FROM hikal e CROSS JOIN prop p
WHERE e.u_nom IN (SELECT fs_code FROM sf_ohd)
GO

-- all_emplo_safi: what each employee still holds, per store and item unit.
CREATE VIEW all_emplo_safi AS
SELECT stor_id, emplo_u_nom, sf_k_code, sf_k_name, sf_k_unit_name,
       SUM(edafa - khasm) AS hesab, SUM((edafa - khasm) * sf_cost) AS sf_total,
       SUM((edafa - khasm) * new_sale) AS takder
FROM all_emplo_hesab
GROUP BY stor_id, emplo_u_nom, sf_k_code, sf_k_name, sf_k_unit_name
GO

-- gor_in: the vouchers sanad_gor posts to the journal (its grid, filled by fill_gor_in).
-- id_ky is what each posting routine looks the voucher up by (sub_acounts: ac_code,
-- kinds_frist_r: oto); gor_id_ky is empty until posted.
CREATE VIEW gor_in AS
SELECT N'فواتير المبيعات' AS snd_kind, ISNULL(id_ky, '') AS id_ky, CONVERT(nvarchar(50), fs_code) AS fs_code,
       fs_date, fs_time, ISNULL(stor_name, '') AS stor_name, ISNULL(ac_code, '') AS ac_code, ac_name,
       fs_safi_a, gor_id, ISNULL(gor_id_ky, '') AS gor_id_ky, lok, ISNULL(user_add, '') AS user_add, yr, branch_id
FROM f_sale
UNION ALL
SELECT N'فواتير المشتريات', ISNULL(id_ky, ''), CONVERT(nvarchar(50), fs_code), fs_date, fs_time,
       ISNULL(stor_name, ''), ISNULL(ac_code, ''), ac_name, fs_safi_a, gor_id, ISNULL(gor_id_ky, ''), lok,
       ISNULL(user_add, ''), yr, branch_id
FROM f_purch
UNION ALL
SELECT N'مردودات المبيعات', ISNULL(id_ky, ''), CONVERT(nvarchar(50), fs_code), fs_date, fs_time,
       ISNULL(stor_name, ''), ISNULL(ac_code, ''), ac_name, fs_safi_a, gor_id, ISNULL(gor_id_ky, ''), lok,
       ISNULL(user_add, ''), yr, branch_id
FROM re_sale
UNION ALL
SELECT N'مردودات المشتريات', ISNULL(id_ky, ''), CONVERT(nvarchar(50), fs_code), fs_date, fs_time,
       ISNULL(stor_name, ''), ISNULL(ac_code, ''), ac_name, fs_safi_a, gor_id, ISNULL(gor_id_ky, ''), lok,
       ISNULL(user_add, ''), yr, branch_id
FROM f_re_purch
UNION ALL
SELECT N'سندات القبض', ISNULL(id_ky, ''), s_code, s_date, s_time, '', ISNULL(ac_code, ''), ac_name,
       amount, gor_id, ISNULL(gor_id_ky, ''), lok, ISNULL(user_add, ''), yr, Branch_Id
FROM kabd
UNION ALL
SELECT N'سندات الصرف', ISNULL(id_ky, ''), s_code, s_date, s_time, '', ISNULL(ac_code, ''), ac_name,
       amount, gor_id, ISNULL(gor_id_ky, ''), lok, ISNULL(user_add, ''), yr, Branch_Id
FROM sarf
UNION ALL
SELECT N'سندات التحويل', ISNULL(id_ky, ''), s_code, s_date, s_time, '', '', to_box,
       amount, gor_id, ISNULL(gor_id_ky, ''), lok, ISNULL(user_add, ''), yr, Branch_Id
FROM trans_to_box
UNION ALL
SELECT N'ترصيد إفتتاحي', ISNULL(s.ac_code, ''), s.ac_code, s.ac_r_date, NULL, '', ISNULL(s.ac_code, ''), a.ac_name,
       ISNULL(s.ac_maden, 0) - ISNULL(s.ac_dayen, 0), s.gor_id, ISNULL(s.gor_id_ky, ''), s.lok, '', s.yr, s.branch_id
FROM sub_acounts s LEFT JOIN acounts a ON a.ac_code = s.ac_code
UNION ALL
SELECT N'ترصيد افتتاحي بضاعة', CONVERT(nvarchar(50), oto), k_code, raseed_date, raseed_time,
       ISNULL(stor_name, ''), '', k_unit_name, first_count * unit_cost, gor_id, ISNULL(gor_id_ky, ''), lok,
       '', yr, branch_id
FROM kinds_frist_r WHERE first_count <> 0
UNION ALL
SELECT gard_kind, ISNULL(id_ky, ''), CONVERT(nvarchar(50), fs_code), fs_date, fs_time,
       ISNULL(stor_name, ''), '', '', fs_total, gor_id, ISNULL(gor_id_ky, ''), lok,
       ISNULL(user_add, ''), yr, branch_id
FROM gard
GO

-- The rows a new installation needs: the settings rows, the account levels and the skeleton of
-- the chart of accounts that the settings point to, the main store and cash box, the voucher
-- kinds and print layouts the code names, and one administrator (admin / admin).
INSERT INTO prop (acount1, acount2, acount3, mindate, lbl_sale1, lbl_sale2, lbl_sale3, img_path, logo,
    g_cost, p_cost, edafa_taz, sarf_taz, tax_valu, tax_ok, use_serial, fasl, separeat, rassed, date_kind,
    use_server_date, share_on, UseFullPath, copmpany_a, copmpany_e, eta, ete, taz, v_hed_1, v_hed_2, v_hed_3,
    curncy, sub_curncy, nombers, ameen, moder, edara, wezara, u_miz_ok, u_miz_begn, u_miz_tall, u_miz_code, u_miz_wzn)
VALUES ('113000', '221000', '114000', '2000-01-01', N'سعر البيع 1', N'سعر البيع 2', N'سعر البيع 3', '', '',
    '1', '1', '', '', 15, 'False', 'False', 'False', 'False', 'False', N'ميلادي',
    'False', 'False', 'False', '', '', '', '', '', 'False', 'False', 'False',
    N'ريال', N'هللة', N'عربية', '', '', '', '', 'False', '21', 12, 5, 5)
GO

INSERT INTO levels (level1, level2, level3, level4, level5, total) VALUES (1, 1, 1, 2, 3, 8)
GO

-- Final 1 = balance sheet, 2 = income statement; Acctype 1 = heading, 2 = postable.
INSERT INTO acounts (ac_kind, ac_code, ac_name, ac_grop, ac_maden, ac_dayen, ac_r_date, ac_khasm, ac_stop,
    AccID, tot, ParAcc, ParDes, Final, AccLevel, Recordable, printable, Acctype, TabAccID, Notes, pic, tak, tax, place, Branch_Id)
VALUES
    (N'حساب عام', '1', N'الأصول', '', 0, 0, '2000-01-01', 0, 'False', '1', N'1:الأصول', '', '', 1, 1, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '11', N'الأصول المتداولة', '', 0, 0, '2000-01-01', 0, 'False', '11', N'11:الأصول المتداولة', '1', N'الأصول', 1, 2, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '111', N'النقدية', '', 0, 0, '2000-01-01', 0, 'False', '111', N'111:النقدية', '11', N'الأصول المتداولة', 1, 3, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'صندوق', '11101', N'الصندوق الرئيسي', '', 0, 0, '2000-01-01', 0, 'False', '11101', N'11101:الصندوق الرئيسي', '111', N'النقدية', 1, 4, 'True', 'True', 2, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '112', N'المخزون', '', 0, 0, '2000-01-01', 0, 'False', '112', N'112:المخزون', '11', N'الأصول المتداولة', 1, 3, 'True', 'True', 2, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '113', N'العملاء', '', 0, 0, '2000-01-01', 0, 'False', '113', N'113:العملاء', '11', N'الأصول المتداولة', 1, 3, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '114', N'مندوبو المبيعات', '', 0, 0, '2000-01-01', 0, 'False', '114', N'114:مندوبو المبيعات', '11', N'الأصول المتداولة', 1, 3, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '2', N'الخصوم وحقوق الملكية', '', 0, 0, '2000-01-01', 0, 'False', '2', N'2:الخصوم وحقوق الملكية', '', '', 1, 1, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '21', N'حقوق الملكية', '', 0, 0, '2000-01-01', 0, 'False', '21', N'21:حقوق الملكية', '2', N'الخصوم وحقوق الملكية', 1, 2, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '211', N'فائض الإيرادات عن المصروفات', '', 0, 0, '2000-01-01', 0, 'False', '211', N'211:فائض الإيرادات عن المصروفات', '21', N'حقوق الملكية', 1, 3, 'True', 'True', 2, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '212', N'عجز الإيرادات عن المصروفات', '', 0, 0, '2000-01-01', 0, 'False', '212', N'212:عجز الإيرادات عن المصروفات', '21', N'حقوق الملكية', 1, 3, 'True', 'True', 2, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '22', N'الخصوم المتداولة', '', 0, 0, '2000-01-01', 0, 'False', '22', N'22:الخصوم المتداولة', '2', N'الخصوم وحقوق الملكية', 1, 2, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '221', N'الموردون', '', 0, 0, '2000-01-01', 0, 'False', '221', N'221:الموردون', '22', N'الخصوم المتداولة', 1, 3, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '3', N'الإيرادات', '', 0, 0, '2000-01-01', 0, 'False', '3', N'3:الإيرادات', '', '', 2, 1, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '31', N'المبيعات', '', 0, 0, '2000-01-01', 0, 'False', '31', N'31:المبيعات', '3', N'الإيرادات', 2, 2, 'True', 'True', 2, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '32', N'عجز الإيرادات عن المصروفات', '', 0, 0, '2000-01-01', 0, 'False', '32', N'32:عجز الإيرادات عن المصروفات', '3', N'الإيرادات', 2, 2, 'True', 'True', 2, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '4', N'المصروفات', '', 0, 0, '2000-01-01', 0, 'False', '4', N'4:المصروفات', '', '', 2, 1, 'True', 'True', 1, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '41', N'تكلفة المبيعات', '', 0, 0, '2000-01-01', 0, 'False', '41', N'41:تكلفة المبيعات', '4', N'المصروفات', 2, 2, 'True', 'True', 2, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '42', N'المصروفات العمومية', '', 0, 0, '2000-01-01', 0, 'False', '42', N'42:المصروفات العمومية', '4', N'المصروفات', 2, 2, 'True', 'True', 2, 1, '', 1, 'False', 'False', '', 1),
    (N'حساب عام', '43', N'فائض الإيرادات عن المصروفات', '', 0, 0, '2000-01-01', 0, 'False', '43', N'43:فائض الإيرادات عن المصروفات', '4', N'المصروفات', 2, 2, 'True', 'True', 2, 1, '', 1, 'False', 'False', '', 1)
GO

INSERT INTO edahat (a03, a04, a07, a08, a09, a10, a11, a12, edahat_2, edahat_18, edahat_19,
    g_purch, g_purch3, g_purch4, tak, tak2, nakd, nakd_purch)
VALUES ('31', '111', '11101', '31', '32', '43', '212', '211', '42', '112', '41',
    '112', '112', '112', '41', '41', '11101', '11101')
GO

INSERT INTO stors (stor_id, stor_name, AccID) VALUES (1, N'المستودع الرئيسي', '112')
GO

INSERT INTO aspap (kind, main_sap, sub_sap) VALUES (N'صرف', N'عهده', '')
GO
INSERT INTO aspap (kind, main_sap, sub_sap) VALUES (N'إضافة', N'إرجاع عهده', '')
GO

INSERT INTO inv_kind (k_name, kind) VALUES (N'سند صرف عادي', N'سند صرف مواد')
GO
INSERT INTO inv_kind (k_name, kind) VALUES (N'سند صرف حكومي', N'سند صرف مواد')
GO
INSERT INTO inv_kind (k_name, kind) VALUES (N'سند اضافة عادي', N'سند إضافة مواد')
GO
INSERT INTO inv_kind (k_name, kind) VALUES (N'طلب صرف عادي', N'طلب صرف مواد')
GO

-- The touch screens (f_purch, tas) show one set of buttons, touch 1 to 20 with no group filter, so
-- one group, number 1, holds them; t_group edits it and no screen adds another.
INSERT INTO t_group (g_nom, g_name, g_desc, g_on_of, g_Txte_image) VALUES ('1', N'المجموعة 1', '', 'False', '')
GO

INSERT INTO barcode (top_marg, left_marg, r_marg, bar_wide, bar_hight, b_adress, k_name, k_kode, k_price, wasf,
    font, adress_size, k_name_size, k_price_size, adress_hight, b_hight, k_name_hight, wasf_hight,
    printer_list, curncy, barcode_kind, par_kind)
VALUES (0, 0, 0, 150, 100, '', 'True', 'True', 'True', 'False',
    'Tahoma', 8, 8, 8, 15, 40, 15, 15, '', N'ريال', 'Code128', N'الكود الدولي')
GO

INSERT INTO users (U_username, U_password, u_level,
    u_a06, u_a09, u_B02, u_b03, u_B04, u_b05, u_b06, u_b07, u_b08, u_B09, u_c02,
    u_s01, u_s02, u_s05, u_s10, u_s17, u_oh_add, u_oh_edit, u_oh_dell, u_oh_rep,
    u_cost_view, u_reph_view, u_am_raseed, view_user2, u_v_f4, u_v_f5, u_v_f_hala, v_chk2, v_chk3,
    tax_view0, tax_view_a0, yr_list, chk6, chk7, chk8, v_f1, v_f2, v_f6, v_f7, v_takdery,
    par_printer, invoice_printer, invoice_printer_2, else_printer, print_count, p_v,
    inv_s_kind, v_image, inv_s_kind_add, v_matlop, inv_s_kind_tlb)
VALUES ('admin', 'admin', N'مدير',
    'True', 'True', 'True', 'True', 'True', 'True', 'True', 'True', 'True', 'True', 'True',
    'True', 'True', 'True', 'True', 'True', 'True', 'True', 'True', 'True',
    'True', 'True', 'True', 'True', 'True', 'True', 'True', 'True', 'True',
    'True', 'True', '', 'False', 'True', 'True', 'True', 'True', 'True', 'True', 'True',
    '', '', '', '', 1, 'True',
    N'سند صرف عادي', 'True', N'سند اضافة عادي', 'True', N'طلب صرف عادي')
GO
