-- BralenixDB: the database Bralenix ships, in plain SQL. The build turns it into BralenixDB.sdf
-- (an SQLite file under the name the code opens) in Bralenix's output folder; the SQL Server Compact
-- stand-in (stubs/System.Data.SqlServerCe) opens it.
-- Types: Int -> INTEGER, NVarChar -> NVARCHAR(MaxLength) COLLATE NOCASE (SQL CE compares text
-- case-insensitively), Bit -> BIT, Decimal -> FLOAT (REAL affinity: sums divide as decimals; read back
-- as Double, which the DataTables' Decimal columns take with all their digits). NOT NULL where the
-- DataTable has AllowDBNull = False. Ids are INTEGER PRIMARY KEY: the adapters insert the id the
-- DataTable holds, sub_db_clear's INSERTs leave it to the database; the pmfe ids were IDENTITY.

-- tbl_acc: columns as ds_frm.tbl_accDataTable; NO TableAdapter defines SQL for this table -> types from the DataTable only
CREATE TABLE [tbl_acc] (
    [id_acc] INTEGER PRIMARY KEY,
    [acc_name] NVARCHAR(20) COLLATE NOCASE,
    [acc_bank] NVARCHAR(50) COLLATE NOCASE,
    [acc_iban] NVARCHAR(50) COLLATE NOCASE,
    [acc_bic] NVARCHAR(20) COLLATE NOCASE
);

-- tbl_addr: columns as ds_frm.tbl_addrDataTable; SqlDbType from tbl_addr_adpt
CREATE TABLE [tbl_addr] (
    [id_addr] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_supp] INTEGER NOT NULL,
    [addr_1] NVARCHAR(60) COLLATE NOCASE,
    [addr_2] NVARCHAR(60) COLLATE NOCASE,
    [addr_pcode] NVARCHAR(10) COLLATE NOCASE,
    [addr_city] NVARCHAR(50) COLLATE NOCASE,
    [addr_country] NVARCHAR(30) COLLATE NOCASE
);

-- tbl_appli_leg: columns as ds_frm.tbl_appli_legDataTable; NO TableAdapter defines SQL for this table -> types from the DataTable only
CREATE TABLE [tbl_appli_leg] (
    [id_appli_leg] INTEGER PRIMARY KEY,
    [appli_leg_corpnb] NVARCHAR(50) COLLATE NOCASE,
    [appli_leg_vatnb] NVARCHAR(50) COLLATE NOCASE
);

-- tbl_bnk: columns as ds_frm.tbl_bnkDataTable; SqlDbType from tbl_bnk_adpt
CREATE TABLE [tbl_bnk] (
    [id_bnk] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_supp] INTEGER NOT NULL,
    [bnk_name] NVARCHAR(50) COLLATE NOCASE,
    [bnk_account] NVARCHAR(30) COLLATE NOCASE,
    [bnk_iban] NVARCHAR(50) COLLATE NOCASE,
    [bnk_bic] NVARCHAR(15) COLLATE NOCASE,
    [bnk_note] NVARCHAR(50) COLLATE NOCASE
);

-- tbl_cat: columns as ds_frm.tbl_catDataTable; SqlDbType from tbl_cat_adpt
CREATE TABLE [tbl_cat] (
    [id_cat] INTEGER PRIMARY KEY,
    [cat_en] NVARCHAR(30) COLLATE NOCASE NOT NULL,
    [cat_fr] NVARCHAR(30) COLLATE NOCASE,
    [cat_cs] NVARCHAR(30) COLLATE NOCASE,
    [cat_sk] NVARCHAR(30) COLLATE NOCASE,
    [cat_pl] NVARCHAR(30) COLLATE NOCASE,
    [cat_hu] NVARCHAR(30) COLLATE NOCASE,
    [cat_de] NVARCHAR(30) COLLATE NOCASE,
    [cat_nl] NVARCHAR(30) COLLATE NOCASE,
    [cat_da] NVARCHAR(30) COLLATE NOCASE,
    [cat_fi] NVARCHAR(30) COLLATE NOCASE,
    [cat_no] NVARCHAR(30) COLLATE NOCASE,
    [cat_sv] NVARCHAR(30) COLLATE NOCASE,
    [cat_es] NVARCHAR(30) COLLATE NOCASE,
    [cat_pt] NVARCHAR(30) COLLATE NOCASE,
    [cat_it] NVARCHAR(30) COLLATE NOCASE,
    [cat_ro] NVARCHAR(30) COLLATE NOCASE,
    [cat_sl] NVARCHAR(30) COLLATE NOCASE,
    [cat_sr] NVARCHAR(30) COLLATE NOCASE,
    [cat_hr] NVARCHAR(30) COLLATE NOCASE,
    [cat_lt] NVARCHAR(30) COLLATE NOCASE,
    [cat_lv] NVARCHAR(30) COLLATE NOCASE,
    [cat_et] NVARCHAR(30) COLLATE NOCASE,
    [cat_ru] NVARCHAR(30) COLLATE NOCASE,
    [cat_ua] NVARCHAR(30) COLLATE NOCASE,
    [cat_bg] NVARCHAR(30) COLLATE NOCASE,
    [cat_el] NVARCHAR(30) COLLATE NOCASE,
    [cat_tr] NVARCHAR(30) COLLATE NOCASE
);

-- tbl_cont: columns as ds_frm.tbl_contDataTable; SqlDbType from tbl_cont_adpt
CREATE TABLE [tbl_cont] (
    [id_cont] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_supp] INTEGER NOT NULL,
    [cont_lname] NVARCHAR(50) COLLATE NOCASE,
    [cont_fname] NVARCHAR(50) COLLATE NOCASE,
    [cont_fnc] NVARCHAR(30) COLLATE NOCASE,
    [cont_phone] NVARCHAR(20) COLLATE NOCASE,
    [cont_mobile] NVARCHAR(20) COLLATE NOCASE,
    [cont_mail] NVARCHAR(50) COLLATE NOCASE,
    [cont_note] NVARCHAR(50) COLLATE NOCASE
);

-- tbl_cur: columns as ds_frm.tbl_curDataTable; NO TableAdapter defines SQL for this table -> types from the DataTable only
CREATE TABLE [tbl_cur] (
    [id_cur] INTEGER PRIMARY KEY,
    [cur] NVARCHAR(3) COLLATE NOCASE NOT NULL
);

-- tbl_cust: columns as ds_frm.tbl_custDataTable; NO TableAdapter defines SQL for this table -> types from the DataTable only
CREATE TABLE [tbl_cust] (
    [id_cust] INTEGER PRIMARY KEY,
    [cust_rdate] NVARCHAR(20) COLLATE NOCASE,
    [cust_reg] NVARCHAR(1) COLLATE NOCASE,
    [cust_direct] NVARCHAR(1) COLLATE NOCASE,
    [cust_logo] NVARCHAR(1) COLLATE NOCASE,
    [cust_name] NVARCHAR(50) COLLATE NOCASE,
    [cust_compl] NVARCHAR(50) COLLATE NOCASE,
    [cust_status] NVARCHAR(20) COLLATE NOCASE,
    [cust_web] NVARCHAR(50) COLLATE NOCASE,
    [cust_note] NVARCHAR(500) COLLATE NOCASE
);

-- tbl_dtl: columns as ds_frm.tbl_dtlDataTable; SqlDbType from tbl_dtl_adpt
CREATE TABLE [tbl_dtl] (
    [id_dtl] INTEGER PRIMARY KEY,
    [id_ord] INTEGER NOT NULL,
    [id_inv] INTEGER NOT NULL,
    [id_est] INTEGER NOT NULL,
    [id_cat] INTEGER NOT NULL,
    [id_lng_s] INTEGER NOT NULL,
    [id_lng_t] INTEGER NOT NULL,
    [dtl_rate] FLOAT,
    [dtl_qty] FLOAT,
    [dtl_total] FLOAT
);

-- tbl_dtl_cst: columns as ds_frm.tbl_dtl_cstDataTable; SqlDbType from tbl_dtl_cst_adpt
CREATE TABLE [tbl_dtl_cst] (
    [id_dtl_cst] INTEGER PRIMARY KEY,
    [id_ord] INTEGER NOT NULL,
    [id_prch] INTEGER NOT NULL,
    [id_supp] INTEGER NOT NULL,
    [id_cat] INTEGER NOT NULL,
    [id_lng_s] INTEGER NOT NULL,
    [id_lng_t] INTEGER NOT NULL,
    [dtl_rate] FLOAT,
    [dtl_qty] FLOAT,
    [dtl_total] FLOAT
);

-- tbl_est: columns as ds_frm.tbl_estDataTable; SqlDbType from tbl_est_adpt
CREATE TABLE [tbl_est] (
    [id_est] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_cont] INTEGER NOT NULL,
    [id_ord] INTEGER NOT NULL,
    [id_prs] INTEGER NOT NULL,
    [est_nb] NVARCHAR(12) COLLATE NOCASE,
    [est_date] NVARCHAR(15) COLLATE NOCASE,
    [est_year] NVARCHAR(4) COLLATE NOCASE,
    [est_object] NVARCHAR(200) COLLATE NOCASE,
    [est_terms] NVARCHAR(50) COLLATE NOCASE,
    [est_comments] NVARCHAR(100) COLLATE NOCASE,
    [est_total] FLOAT,
    [est_cur] NVARCHAR(3) COLLATE NOCASE,
    [est_cur_issued] NVARCHAR(3) COLLATE NOCASE,
    [est_rate] FLOAT,
    [est_note] NVARCHAR(500) COLLATE NOCASE,
    [est_flt] NVARCHAR(1) COLLATE NOCASE,
    [est_cust_type] NVARCHAR(1) COLLATE NOCASE,
    [est_cust] NVARCHAR(50) COLLATE NOCASE,
    [est_cont] NVARCHAR(50) COLLATE NOCASE,
    [id_appli_leg] INTEGER NOT NULL
);

-- tbl_faddr: columns as ds_frm.tbl_faddrDataTable; SqlDbType from tbl_faddr_adpt
CREATE TABLE [tbl_faddr] (
    [id_faddr] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_supp] INTEGER NOT NULL,
    [faddr_1] NVARCHAR(60) COLLATE NOCASE,
    [faddr_2] NVARCHAR(60) COLLATE NOCASE,
    [faddr_pcode] NVARCHAR(10) COLLATE NOCASE,
    [faddr_city] NVARCHAR(50) COLLATE NOCASE,
    [faddr_country] NVARCHAR(30) COLLATE NOCASE
);

-- tbl_fax: columns as ds_frm.tbl_faxDataTable; SqlDbType from tbl_fax_adpt
CREATE TABLE [tbl_fax] (
    [id_fax] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_supp] INTEGER NOT NULL,
    [fax] NVARCHAR(22) COLLATE NOCASE,
    [fax_inf] NVARCHAR(50) COLLATE NOCASE
);

-- tbl_inv: columns as ds_frm.tbl_invDataTable; SqlDbType from tbl_inv_adpt
CREATE TABLE [tbl_inv] (
    [id_inv] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_addr] INTEGER NOT NULL,
    [id_faddr] INTEGER NOT NULL,
    [id_prs] INTEGER NOT NULL,
    [inv_nb] NVARCHAR(12) COLLATE NOCASE,
    [inv_date] NVARCHAR(15) COLLATE NOCASE,
    [inv_year] NVARCHAR(4) COLLATE NOCASE,
    [inv_paid] NVARCHAR(15) COLLATE NOCASE,
    [inv_project] NVARCHAR(50) COLLATE NOCASE,
    [inv_refcust] NVARCHAR(200) COLLATE NOCASE,
    [inv_terms] NVARCHAR(50) COLLATE NOCASE,
    [inv_total] FLOAT,
    [inv_vat] FLOAT,
    [inv_cur] NVARCHAR(3) COLLATE NOCASE,
    [inv_cur_issued] NVARCHAR(3) COLLATE NOCASE,
    [inv_rate] FLOAT,
    [inv_note] NVARCHAR(500) COLLATE NOCASE,
    [inv_flt] NVARCHAR(1) COLLATE NOCASE,
    [inv_deposit] FLOAT,
    [inv_object] NVARCHAR(200) COLLATE NOCASE,
    [id_acc] INTEGER NOT NULL,
    [id_terms] INTEGER NOT NULL,
    [id_appli_leg] INTEGER NOT NULL
);

-- tbl_leg: columns as ds_frm.tbl_legDataTable; SqlDbType from tbl_leg_adpt
CREATE TABLE [tbl_leg] (
    [id_leg] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_supp] INTEGER NOT NULL,
    [leg_corpnb] NVARCHAR(20) COLLATE NOCASE,
    [leg_vatnb] NVARCHAR(20) COLLATE NOCASE,
    [leg_regnb] NVARCHAR(30) COLLATE NOCASE,
    [leg_note] NVARCHAR(50) COLLATE NOCASE
);

-- tbl_lng: columns as ds_frm.tbl_lngDataTable; SqlDbType from tbl_lng_adpt
CREATE TABLE [tbl_lng] (
    [id_lng] INTEGER PRIMARY KEY,
    [lng_en] NVARCHAR(30) COLLATE NOCASE NOT NULL,
    [lng_fr] NVARCHAR(30) COLLATE NOCASE,
    [lng_cs] NVARCHAR(30) COLLATE NOCASE,
    [lng_sk] NVARCHAR(30) COLLATE NOCASE,
    [lng_pl] NVARCHAR(30) COLLATE NOCASE,
    [lng_hu] NVARCHAR(30) COLLATE NOCASE,
    [lng_de] NVARCHAR(30) COLLATE NOCASE,
    [lng_nl] NVARCHAR(30) COLLATE NOCASE,
    [lng_da] NVARCHAR(30) COLLATE NOCASE,
    [lng_fi] NVARCHAR(30) COLLATE NOCASE,
    [lng_no] NVARCHAR(30) COLLATE NOCASE,
    [lng_sv] NVARCHAR(30) COLLATE NOCASE,
    [lng_es] NVARCHAR(30) COLLATE NOCASE,
    [lng_pt] NVARCHAR(30) COLLATE NOCASE,
    [lng_it] NVARCHAR(30) COLLATE NOCASE,
    [lng_ro] NVARCHAR(30) COLLATE NOCASE,
    [lng_sl] NVARCHAR(30) COLLATE NOCASE,
    [lng_sr] NVARCHAR(30) COLLATE NOCASE,
    [lng_hr] NVARCHAR(30) COLLATE NOCASE,
    [lng_lt] NVARCHAR(30) COLLATE NOCASE,
    [lng_lv] NVARCHAR(30) COLLATE NOCASE,
    [lng_et] NVARCHAR(30) COLLATE NOCASE,
    [lng_ru] NVARCHAR(30) COLLATE NOCASE,
    [lng_ua] NVARCHAR(30) COLLATE NOCASE,
    [lng_bg] NVARCHAR(30) COLLATE NOCASE,
    [lng_el] NVARCHAR(30) COLLATE NOCASE,
    [lng_tr] NVARCHAR(30) COLLATE NOCASE
);

-- tbl_mail: columns as ds_frm.tbl_mailDataTable; NO TableAdapter defines SQL for this table -> types from the DataTable only
CREATE TABLE [tbl_mail] (
    [id_mail] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_supp] INTEGER NOT NULL,
    [mail] NVARCHAR(50) COLLATE NOCASE,
    [mail_inf] NVARCHAR(50) COLLATE NOCASE
);

-- tbl_mobil: columns as ds_frm.tbl_mobilDataTable; NO TableAdapter defines SQL for this table -> types from the DataTable only
CREATE TABLE [tbl_mobil] (
    [id_mobil] INTEGER PRIMARY KEY,
    [id_cust] INTEGER,
    [id_supp] INTEGER,
    [mobil] NVARCHAR(22) COLLATE NOCASE,
    [mobil_inf] NVARCHAR(50) COLLATE NOCASE
);

-- tbl_ord: columns as ds_frm.tbl_ordDataTable; SqlDbType from tbl_ord_adpt
CREATE TABLE [tbl_ord] (
    [id_ord] INTEGER PRIMARY KEY,
    [id_cust] INTEGER,
    [id_cont] INTEGER,
    [id_addr] INTEGER,
    [id_faddr] INTEGER,
    [ord_faddr] NVARCHAR(1) COLLATE NOCASE,
    [id_inv] INTEGER,
    [ord_inv_bn] NVARCHAR(12) COLLATE NOCASE,
    [ord_nb] NVARCHAR(12) COLLATE NOCASE,
    [ord_date] NVARCHAR(15) COLLATE NOCASE,
    [ord_year] NVARCHAR(4) COLLATE NOCASE,
    [ord_project] NVARCHAR(50) COLLATE NOCASE,
    [ord_refcust] NVARCHAR(50) COLLATE NOCASE,
    [ord_object] NVARCHAR(200) COLLATE NOCASE,
    [ord_due_date] NVARCHAR(15) COLLATE NOCASE,
    [ord_done_date] NVARCHAR(15) COLLATE NOCASE,
    [ord_costs] FLOAT,
    [ord_total] FLOAT,
    [ord_note] NVARCHAR(500) COLLATE NOCASE,
    [ord_curr] NVARCHAR(3) COLLATE NOCASE,
    [ord_flt] NVARCHAR(1) COLLATE NOCASE,
    [id_est] INTEGER
);

-- tbl_phone: columns as ds_frm.tbl_phoneDataTable; NO TableAdapter defines SQL for this table -> types from the DataTable only
CREATE TABLE [tbl_phone] (
    [id_phone] INTEGER PRIMARY KEY,
    [id_cust] INTEGER NOT NULL,
    [id_supp] INTEGER NOT NULL,
    [phone] NVARCHAR(22) COLLATE NOCASE,
    [phone_inf] NVARCHAR(50) COLLATE NOCASE
);

-- tbl_pmfe_cust: columns as ds_lst.tbl_pmfe_custDataTable; SqlDbType from tbl_pmfe_cust_adpt
CREATE TABLE [tbl_pmfe_cust] (
    [id_cust] INTEGER,
    [id_phone] INTEGER,
    [id_fax] INTEGER,
    [id_mobil] INTEGER,
    [id_mail] INTEGER,
    [id_pmfe_cust] INTEGER PRIMARY KEY AUTOINCREMENT
);

-- tbl_pmfe_supp: columns as ds_lst.tbl_pmfe_suppDataTable; SqlDbType from tbl_pmfe_supp_adpt
CREATE TABLE [tbl_pmfe_supp] (
    [id_supp] INTEGER,
    [id_phone] INTEGER,
    [id_fax] INTEGER,
    [id_mobil] INTEGER,
    [id_mail] INTEGER,
    [id_pmfe_supp] INTEGER PRIMARY KEY AUTOINCREMENT
);

-- tbl_prch: columns as ds_frm.tbl_prchDataTable; SqlDbType from tbl_prch_adpt, tbl_prch_frm_adpt, tbl_prch_listing_adpt
CREATE TABLE [tbl_prch] (
    [id_prch] INTEGER PRIMARY KEY,
    [id_supp] INTEGER NOT NULL,
    [id_ord] INTEGER NOT NULL,
    [id_prs] INTEGER NOT NULL,
    [prch_nb] NVARCHAR(20) COLLATE NOCASE,
    [prch_date] NVARCHAR(15) COLLATE NOCASE,
    [prch_year] NVARCHAR(4) COLLATE NOCASE,
    [prch_object] NVARCHAR(200) COLLATE NOCASE,
    [prch_instr] NVARCHAR(200) COLLATE NOCASE,
    [prch_due_date] NVARCHAR(15) COLLATE NOCASE,
    [prch_done_date] NVARCHAR(15) COLLATE NOCASE,
    [prch_paid] NVARCHAR(15) COLLATE NOCASE,
    [prch_note] NVARCHAR(500) COLLATE NOCASE,
    [prch_total] FLOAT,
    [prch_cur] NVARCHAR(3) COLLATE NOCASE,
    [prch_rate] FLOAT,
    [prch_total_cur] FLOAT,
    [prch_cur_issued] NVARCHAR(3) COLLATE NOCASE,
    [prch_flt] NVARCHAR(1) COLLATE NOCASE,
    [id_appli_leg] INTEGER NOT NULL
);

-- tbl_prs: columns as ds_frm.tbl_prsDataTable; SqlDbType from tbl_prs_adpt
CREATE TABLE [tbl_prs] (
    [id_prs] INTEGER PRIMARY KEY,
    [prs_denom] NVARCHAR(50) COLLATE NOCASE,
    [prs_name] NVARCHAR(50) COLLATE NOCASE,
    [prs_address] NVARCHAR(300) COLLATE NOCASE,
    [prs_place] NVARCHAR(50) COLLATE NOCASE,
    [prs_phone] NVARCHAR(30) COLLATE NOCASE,
    [prs_mobile] NVARCHAR(30) COLLATE NOCASE,
    [prs_mail] NVARCHAR(50) COLLATE NOCASE,
    [prs_mail_contact] NVARCHAR(50) COLLATE NOCASE,
    [prs_mail_supply] NVARCHAR(50) COLLATE NOCASE,
    [prs_mail_invoice] NVARCHAR(50) COLLATE NOCASE,
    [prs_web] NVARCHAR(100) COLLATE NOCASE,
    [prs_teaser] NVARCHAR(100) COLLATE NOCASE,
    [prs_info_ass] NVARCHAR(500) COLLATE NOCASE,
    [prs_profil] NVARCHAR(15) COLLATE NOCASE
);

-- tbl_srv: columns as ds_frm.tbl_srvDataTable; SqlDbType from tbl_srv_adpt
CREATE TABLE [tbl_srv] (
    [id_srv] INTEGER PRIMARY KEY,
    [id_supp] INTEGER NOT NULL,
    [srv_word] FLOAT,
    [srv_page] FLOAT,
    [srv_proof] FLOAT,
    [srv_mini] FLOAT,
    [srv_hour] FLOAT,
    [srv_day] FLOAT,
    [srv_cons] BIT,
    [srv_sim] BIT,
    [srv_judge] BIT,
    [srv_qlt] NVARCHAR(1) COLLATE NOCASE,
    [srv_note] NVARCHAR(50) COLLATE NOCASE,
    [srv_id_slng] INTEGER,
    [srv_id_tlng] INTEGER
);

-- tbl_supp: columns as ds_frm.tbl_suppDataTable; NO TableAdapter defines SQL for this table -> types from the DataTable only
CREATE TABLE [tbl_supp] (
    [id_supp] INTEGER PRIMARY KEY,
    [supp_rdate] NVARCHAR(15) COLLATE NOCASE,
    [supp_cat] NVARCHAR(1) COLLATE NOCASE,
    [supp_name] NVARCHAR(50) COLLATE NOCASE,
    [supp_compl] NVARCHAR(50) COLLATE NOCASE,
    [supp_status] NVARCHAR(20) COLLATE NOCASE,
    [supp_web] NVARCHAR(50) COLLATE NOCASE,
    [supp_note] NVARCHAR(500) COLLATE NOCASE
);

-- tbl_terms: columns as ds_frm.tbl_termsDataTable; SqlDbType from tbl_terms_adpt
CREATE TABLE [tbl_terms] (
    [id_terms] INTEGER PRIMARY KEY,
    [terms_en] NVARCHAR(50) COLLATE NOCASE,
    [terms_fr] NVARCHAR(50) COLLATE NOCASE,
    [terms_cs] NVARCHAR(50) COLLATE NOCASE,
    [terms_sk] NVARCHAR(50) COLLATE NOCASE,
    [terms_pl] NVARCHAR(50) COLLATE NOCASE,
    [terms_hu] NVARCHAR(50) COLLATE NOCASE,
    [terms_de] NVARCHAR(50) COLLATE NOCASE,
    [terms_nl] NVARCHAR(50) COLLATE NOCASE,
    [terms_da] NVARCHAR(50) COLLATE NOCASE,
    [terms_fi] NVARCHAR(50) COLLATE NOCASE,
    [terms_no] NVARCHAR(50) COLLATE NOCASE,
    [terms_sv] NVARCHAR(50) COLLATE NOCASE,
    [terms_es] NVARCHAR(50) COLLATE NOCASE,
    [terms_pt] NVARCHAR(50) COLLATE NOCASE,
    [terms_it] NVARCHAR(50) COLLATE NOCASE,
    [terms_ro] NVARCHAR(50) COLLATE NOCASE,
    [terms_sl] NVARCHAR(50) COLLATE NOCASE,
    [terms_sr] NVARCHAR(50) COLLATE NOCASE,
    [terms_hr] NVARCHAR(50) COLLATE NOCASE,
    [terms_lt] NVARCHAR(50) COLLATE NOCASE,
    [terms_lv] NVARCHAR(50) COLLATE NOCASE,
    [terms_et] NVARCHAR(50) COLLATE NOCASE,
    [terms_ru] NVARCHAR(50) COLLATE NOCASE,
    [terms_ua] NVARCHAR(50) COLLATE NOCASE,
    [terms_bg] NVARCHAR(50) COLLATE NOCASE,
    [terms_el] NVARCHAR(50) COLLATE NOCASE,
    [terms_tr] NVARCHAR(50) COLLATE NOCASE
);

-- tbl_vat: columns as ds_frm.tbl_vatDataTable; NO TableAdapter defines SQL for this table -> types from the DataTable only
CREATE TABLE [tbl_vat] (
    [id_vat] INTEGER PRIMARY KEY,
    [vat] FLOAT
);

-- tbl_vat_except: columns as ds_frm.tbl_vat_exceptDataTable; SqlDbType from tbl_vat_except_adpt
CREATE TABLE [tbl_vat_except] (
    [id_vat_except] INTEGER PRIMARY KEY,
    [vat_except_en] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_fr] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_cs] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_sk] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_pl] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_hu] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_de] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_nl] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_da] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_fi] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_no] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_sv] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_es] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_pt] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_it] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_ro] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_sl] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_sr] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_hr] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_lt] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_lv] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_et] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_ru] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_ua] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_bg] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_el] NVARCHAR(100) COLLATE NOCASE,
    [vat_except_tr] NVARCHAR(100) COLLATE NOCASE
);

-- Starter rows the program itself writes (NOT executed here; shown for reference): Starter rows the program itself writes (NOT executed here; shown for reference):
--   m_functions.vb:   m_functions.vb:386-396 (sub_db_clear, after emptying all 29 tables):
--     INSERT INTO tbl_cat (cat_en, cat_fr, cat_cs, cat_sk, cat_de) VALUES('TRANSLATION', 'TRADUCTION', 'PŘEKLAD', 'PREKLAD', 'ÜBERSETZUNG');:     INSERT INTO tbl_cat (cat_en, cat_fr, cat_cs, cat_sk, cat_de) VALUES('TRANSLATION', 'TRADUCTION', 'PŘEKLAD', 'PREKLAD', 'ÜBERSETZUNG');
--     INSERT INTO tbl_cur (cur) VALUES('EUR');:     INSERT INTO tbl_cur (cur) VALUES('EUR');
--     INSERT INTO tbl_lng (lng_en, lng_fr, lng_cs, lng_sk, lng_de) VALUES('ENGLISH', 'ANGLAIS', 'ANGLIČTINA', 'ANGLIČTINA', 'ENGLISCH');:     INSERT INTO tbl_lng (lng_en, lng_fr, lng_cs, lng_sk, lng_de) VALUES('ENGLISH', 'ANGLAIS', 'ANGLIČTINA', 'ANGLIČTINA', 'ENGLISCH');
--     INSERT INTO tbl_vat (vat) VALUES('0');:     INSERT INTO tbl_vat (vat) VALUES('0');
--   frm_start_open.vb:   frm_start_open.vb:134-144: when tbl_cur is empty at start, a row (id_cur = 1, cur = My.Settings.st_currency,
--     default 'EUR') is added through adpt_cur.Update.:     default 'EUR') is added through adpt_cur.Update.
--   frm_start.vb:   frm_start.vb:67-75 warns (frm_msg_db) while tbl_lng, tbl_cat or tbl_prs is empty.

-- The rows m_functions.sub_db_clear leaves in an emptied database.
INSERT INTO tbl_cat (cat_en, cat_fr, cat_cs, cat_sk, cat_de) VALUES('TRANSLATION', 'TRADUCTION', 'PŘEKLAD', 'PREKLAD', 'ÜBERSETZUNG');
INSERT INTO tbl_cur (cur) VALUES('EUR');
INSERT INTO tbl_lng (lng_en, lng_fr, lng_cs, lng_sk, lng_de) VALUES('ENGLISH', 'ANGLAIS', 'ANGLIČTINA', 'ANGLIČTINA', 'ENGLISCH');
INSERT INTO tbl_vat (vat) VALUES('0');
