-- EvmeRel database schema (T-SQL). The SQL Server stand-in (stubs/SqlServer) creates a new
-- database from this script; each typed DataSet's tables are created in its own section.

-- ===== OrdersDataSet =====


-- ===== SystemDataSet =====

CREATE TABLE [dbo].[LookUp1] (
    [c_keyid] nvarchar(6) NOT NULL,
    [c_typeid] nvarchar(2) NULL,
    [c_level] nvarchar(1) NULL,
    [c_selname] nvarchar(55) NULL,
    [c_active] bit NULL,
    PRIMARY KEY ([c_keyid])
);

CREATE TABLE [dbo].[UnitInches] (
    [c_ui] nvarchar(3) NOT NULL,
    [c_wth001] decimal(10, 2) NULL,
    [c_wth002] decimal(10, 2) NULL,
    [c_wth003] decimal(10, 2) NULL,
    [c_wth004] decimal(10, 2) NULL,
    [c_wth005] decimal(10, 2) NULL,
    [c_wth006] decimal(10, 2) NULL,
    [c_wth007] decimal(10, 2) NULL,
    [c_wth008] decimal(10, 2) NULL,
    [c_wth009] decimal(10, 2) NULL,
    [c_wth010] decimal(10, 2) NULL,
    [c_wth011] decimal(10, 2) NULL,
    [c_wth012] decimal(10, 2) NULL,
    [c_wth013] decimal(10, 2) NULL,
    [c_wth014] decimal(10, 2) NULL,
    [c_wth015] decimal(10, 2) NULL,
    [c_wth016] decimal(10, 2) NULL,
    [c_wth017] decimal(10, 2) NULL,
    [c_wth018] decimal(10, 2) NULL,
    [c_wth019] decimal(10, 2) NULL,
    [c_wth020] decimal(10, 2) NULL,
    [c_wth021] decimal(10, 2) NULL,
    [c_wth022] decimal(10, 2) NULL,
    [c_wth023] decimal(10, 2) NULL,
    [c_wth024] decimal(10, 2) NULL,
    [c_wth025] decimal(10, 2) NULL,
    [c_wth026] decimal(10, 2) NULL,
    [c_wth027] decimal(10, 2) NULL,
    [c_wth028] decimal(10, 2) NULL,
    [c_wth029] decimal(10, 2) NULL,
    [c_wth030] decimal(10, 2) NULL,
    [c_wth031] decimal(10, 2) NULL,
    [c_wth032] decimal(10, 2) NULL,
    [c_wth033] decimal(10, 2) NULL,
    [c_wth034] decimal(10, 2) NULL,
    [c_wth035] decimal(10, 2) NULL,
    [c_wth036] decimal(10, 2) NULL,
    [c_wth037] decimal(10, 2) NULL,
    [c_wth038] decimal(10, 2) NULL,
    [c_wth039] decimal(10, 2) NULL,
    [c_wth040] decimal(10, 2) NULL,
    [c_wth041] decimal(10, 2) NULL,
    [c_wth042] decimal(10, 2) NULL,
    [c_wth043] decimal(10, 2) NULL,
    [c_wth044] decimal(10, 2) NULL,
    [c_wth045] decimal(10, 2) NULL,
    [c_wth046] decimal(10, 2) NULL,
    [c_wth047] decimal(10, 2) NULL,
    [c_wth048] decimal(10, 2) NULL,
    [c_wth049] decimal(10, 2) NULL,
    [c_wth050] decimal(10, 2) NULL,
    [c_wth051] decimal(10, 2) NULL,
    [c_wth052] decimal(10, 2) NULL,
    [c_wth053] decimal(10, 2) NULL,
    [c_wth054] decimal(10, 2) NULL,
    [c_wth055] decimal(10, 2) NULL,
    [c_wth056] decimal(10, 2) NULL,
    PRIMARY KEY ([c_ui])
);

CREATE TABLE [dbo].[Zipcode] (
    [c_zipcode] nvarchar(10) NOT NULL,
    [c_city] nvarchar(30) NULL,
    [c_county] nvarchar(30) NULL,
    [c_state] nvarchar(30) NULL,
    [c_active] bit NULL,
    [c_terrcode] nvarchar(3) NULL,
    [c_taxcode] nvarchar(3) NULL,
    [c_dteupdated] datetime NULL,
    [c_subcity] nvarchar(30) NULL,
    PRIMARY KEY ([c_zipcode])
);

CREATE TABLE [dbo].[SalesCall] (
    [c_codeid] nvarchar(3) NOT NULL,
    [c_descrip] nvarchar(50) NULL,
    [c_funct0] nvarchar(15) NULL,
    [c_funct1] nvarchar(15) NULL,
    [c_funct2] nvarchar(15) NULL,
    [c_funct3] nvarchar(15) NULL,
    [c_funct4] nvarchar(15) NULL,
    [c_funct5] nvarchar(15) NULL,
    [c_funct6] nvarchar(15) NULL,
    [c_funct7] nvarchar(15) NULL,
    [c_funct8] nvarchar(15) NULL,
    [c_funct9] nvarchar(15) NULL,
    PRIMARY KEY ([c_codeid])
);

CREATE TABLE [dbo].[Terms] (
    [c_keyid] nvarchar(6) NOT NULL,
    [c_codeid] nvarchar(3) NULL,
    [c_selname] nvarchar(55) NULL,
    [c_active] bit NULL,
    [c_typeid] nvarchar(2) NULL,
    [c_level] nvarchar(1) NULL,
    [c_netdays] smallint NULL,
    [c_cashdays] smallint NULL,
    [c_cashdisc] decimal(10, 4) NULL,
    [c_iscashdisc] bit NULL,
    [c_isbillon] bit NULL,
    [c_iscardon] bit NULL,
    [c_ispasswordon] bit NULL,
    [c_isfeeon] bit NULL,
    [c_feerate] decimal(10, 4) NULL,
    [c_flatfee] decimal(12, 2) NULL,
    PRIMARY KEY ([c_keyid])
);

CREATE TABLE [dbo].[Warehouse] (
    [c_sysid] nvarchar(3) NOT NULL,
    [c_company] nvarchar(50) NULL,
    [c_addr1] nvarchar(50) NULL,
    [c_addr2] nvarchar(50) NULL,
    [c_addr3] nvarchar(50) NULL,
    [c_addr4] nvarchar(50) NULL,
    [c_locphone] nvarchar(20) NULL,
    [c_tolphone] nvarchar(20) NULL,
    [c_locfaxphone] nvarchar(20) NULL,
    [c_tolfaxphone] nvarchar(20) NULL,
    [c_wocounter] int NULL,
    [c_pocounter] int NULL,
    [c_chcounter] int NULL,
    [c_ctcounter] int NULL,
    [c_shcounter] int NULL,
    [c_vdcounter] int NULL,
    [c_vdcountera] nvarchar(1) NULL,
    [c_wocountera] nvarchar(1) NULL,
    [c_pocountera] nvarchar(1) NULL,
    [c_chcountera] nvarchar(1) NULL,
    [c_ctcountera] nvarchar(1) NULL,
    [c_shcountera] nvarchar(1) NULL,
    [c_chopmax] smallint NULL,
    [c_curtprd] nvarchar(2) NULL,
    [c_sttax] decimal(10, 5) NULL,
    [c_cttax] decimal(10, 5) NULL,
    [c_cytax] decimal(10, 5) NULL,
    [c_timeout] smallint NULL,
    [c_upsno] nvarchar(15) NULL,
    [c_clbdef] nvarchar(25) NULL,
    [c_holdsys] bit NULL,
    [c_dteadded] datetime NULL,
    [c_dteupdated] datetime NULL,
    [c_lstcldate] datetime NULL,
    [c_lstclyear] datetime NULL,
    [c_prtshiplab] bit NULL,
    [c_prtchoplab] bit NULL,
    [c_defroute] bit NULL,
    [c_sortloc] bit NULL,
    [c_addcust] bit NULL,
    [c_addvend] bit NULL,
    [c_hotnotes] bit NULL,
    [c_hidecard] bit NULL,
    [c_isthist1] bit NULL,
    [c_bestdisc] bit NULL,
    [c_locfor5] bit NULL,
    [c_wostyle] nvarchar(50) NULL,
    [c_ivstyle] nvarchar(50) NULL,
    [c_rtstyle] nvarchar(50) NULL,
    [c_wocopy] smallint NULL,
    [c_ivcopy] smallint NULL,
    [c_rtcopy] smallint NULL,
    [c_prttimer] smallint NULL,
    [c_arcode] nvarchar(4) NULL,
    [c_country] nvarchar(50) NULL,
    [c_woextra] bit NULL,
    [c_kitextra] bit NULL,
    [c_wocopykit] smallint NULL,
    [c_ivcopykit] smallint NULL,
    [c_msg01] nvarchar(65) NULL,
    [c_msg02] nvarchar(65) NULL,
    [c_msg03] nvarchar(65) NULL,
    [c_msg04] nvarchar(65) NULL,
    [c_msg05] nvarchar(65) NULL,
    [c_msg06] nvarchar(65) NULL,
    [c_selname] nvarchar(55) NULL,
    [c_manager] nvarchar(50) NULL,
    [c_manemail] nvarchar(100) NULL,
    [c_installid] nvarchar(3) NULL,
    [c_chplabsize] nvarchar(5) NULL,
    [c_shplabsize] nvarchar(5) NULL,
    [c_headwo] nvarchar(20) NULL,
    [c_headso] nvarchar(20) NULL,
    [c_headiv] nvarchar(20) NULL,
    [c_headcf] nvarchar(20) NULL,
    [c_spare1] nvarchar(50) NULL,
    [c_spare2] nvarchar(50) NULL,
    [c_spare3] nvarchar(1) NULL,
    [c_spare4] nvarchar(5) NULL,
    [c_spare5] nvarchar(5) NULL,
    [c_spare6] nvarchar(5) NULL,
    [c_spare7] bit NULL,
    [c_spare8] bit NULL,
    [c_active] bit NULL,
    PRIMARY KEY ([c_sysid])
);

CREATE TABLE [dbo].[TaxCodes] (
    [c_codeid] nvarchar(3) NOT NULL,
    [c_strate] decimal(10, 5) NULL,
    [c_ctrate] decimal(10, 5) NULL,
    [c_cyrate] decimal(10, 5) NULL,
    [c_active] bit NULL,
    PRIMARY KEY ([c_codeid])
);

CREATE TABLE [dbo].[Catalog] (
    [c_keyid] nvarchar(6) NOT NULL,
    [c_descrip] nvarchar(50) NULL,
    PRIMARY KEY ([c_keyid])
);

CREATE TABLE [dbo].[MnuOptions] (
    [c_storeid] smallint NOT NULL,
    [c_option] nvarchar(50) NULL,
    [c_note] nvarchar(100) NULL,
    [c_selected] bit NULL,
    PRIMARY KEY ([c_storeid])
);

CREATE TABLE [dbo].[LookUp2] (
    [c_keyid] nvarchar(6) NOT NULL,
    [c_codeid] nvarchar(3) NULL,
    [c_option] nvarchar(50) NULL,
    [c_selname] nvarchar(55) NULL,
    [c_active] bit NULL,
    [c_typeid] nvarchar(2) NULL,
    [c_addcode] bit NULL,
    [c_level] nvarchar(1) NULL,
    [c_salesman] nvarchar(50) NULL,
    [c_levelid] nvarchar(1) NULL,
    [c_codeid5] nvarchar(5) NULL,
    [c_curt01] nvarchar(15) NULL,
    [c_curt02] nvarchar(15) NULL,
    [c_curt03] nvarchar(15) NULL,
    [c_curt04] nvarchar(15) NULL,
    [c_curt05] nvarchar(15) NULL,
    [c_curt06] nvarchar(15) NULL,
    [c_curt07] nvarchar(15) NULL,
    [c_curt08] nvarchar(15) NULL,
    [c_curt09] nvarchar(15) NULL,
    [c_curt10] nvarchar(15) NULL,
    [c_curt11] nvarchar(15) NULL,
    [c_curt12] nvarchar(15) NULL,
    [c_curt13] nvarchar(15) NULL,
    [c_last01] nvarchar(15) NULL,
    [c_last02] nvarchar(15) NULL,
    [c_last03] nvarchar(15) NULL,
    [c_last04] nvarchar(15) NULL,
    [c_last05] nvarchar(15) NULL,
    [c_last06] nvarchar(15) NULL,
    [c_last07] nvarchar(15) NULL,
    [c_last08] nvarchar(15) NULL,
    [c_last09] nvarchar(15) NULL,
    [c_last10] nvarchar(15) NULL,
    [c_last11] nvarchar(15) NULL,
    [c_last12] nvarchar(15) NULL,
    [c_prev01] nvarchar(15) NULL,
    [c_prev02] nvarchar(15) NULL,
    [c_prev03] nvarchar(15) NULL,
    [c_prev04] nvarchar(15) NULL,
    [c_prev05] nvarchar(15) NULL,
    [c_prev06] nvarchar(15) NULL,
    [c_prev07] nvarchar(15) NULL,
    [c_prev08] nvarchar(15) NULL,
    [c_prev09] nvarchar(15) NULL,
    [c_prev10] nvarchar(15) NULL,
    [c_prev11] nvarchar(15) NULL,
    [c_prev12] nvarchar(15) NULL,
    PRIMARY KEY ([c_keyid])
);

CREATE TABLE [dbo].[Users] (
    [c_userid] nvarchar(3) NOT NULL,
    [c_username] nvarchar(25) NULL,
    [c_password] nvarchar(25) NULL,
    [c_fullname] nvarchar(50) NULL,
    [c_selname] nvarchar(50) NULL,
    [c_usergroup] nvarchar(50) NULL,
    [c_active] bit NULL,
    [c_allowchg] bit NULL,
    [c_logon] nvarchar(1) NULL,
    [c_logoff] nvarchar(20) NULL,
    [c_warehouse] nvarchar(250) NULL,
    [c_defaults] nvarchar(50) NULL,
    [c_emailadr] nvarchar(75) NULL,
    [c_emailid] nvarchar(75) NULL,
    [c_emailpw] nvarchar(50) NULL,
    [c_emailport] nvarchar(10) NULL,
    [c_stmpsrv] nvarchar(100) NULL,
    [c_emailsign] nvarchar(500) NULL,
    PRIMARY KEY ([c_userid])
);

CREATE TABLE [dbo].[SelOptions] (
    [c_keyid] nvarchar(6) NOT NULL,
    [c_typeid] nvarchar(2) NULL,
    [c_codeid] nvarchar(3) NULL,
    [c_selname] nvarchar(55) NULL,
    [c_option] nvarchar(50) NULL,
    [c_level] nvarchar(1) NULL,
    [c_active] bit NULL,
    PRIMARY KEY ([c_keyid])
);

CREATE TABLE [dbo].[ChopMatrix] (
    [c_ui] nvarchar(3) NOT NULL,
    [c_wth001] decimal(10, 2) NULL,
    [c_wth002] decimal(10, 2) NULL,
    [c_wth003] decimal(10, 2) NULL,
    [c_wth004] decimal(10, 2) NULL,
    [c_wth005] decimal(10, 2) NULL,
    [c_wth006] decimal(10, 2) NULL,
    [c_wth007] decimal(10, 2) NULL,
    [c_wth008] decimal(10, 2) NULL,
    [c_wth009] decimal(10, 2) NULL,
    [c_wth010] decimal(10, 2) NULL,
    [c_wth011] decimal(10, 2) NULL,
    [c_wth012] decimal(10, 2) NULL,
    [c_wth013] decimal(10, 2) NULL,
    [c_wth014] decimal(10, 2) NULL,
    [c_wth015] decimal(10, 2) NULL,
    [c_wth016] decimal(10, 2) NULL,
    [c_wth017] decimal(10, 2) NULL,
    [c_wth018] decimal(10, 2) NULL,
    [c_wth019] decimal(10, 2) NULL,
    [c_wth020] decimal(10, 2) NULL,
    [c_wth021] decimal(10, 2) NULL,
    [c_wth022] decimal(10, 2) NULL,
    [c_wth023] decimal(10, 2) NULL,
    [c_wth024] decimal(10, 2) NULL,
    [c_wth025] decimal(10, 2) NULL,
    [c_wth026] decimal(10, 2) NULL,
    [c_wth027] decimal(10, 2) NULL,
    [c_wth028] decimal(10, 2) NULL,
    [c_wth029] decimal(10, 2) NULL,
    [c_wth030] decimal(10, 2) NULL,
    [c_wth031] decimal(10, 2) NULL,
    [c_wth032] decimal(10, 2) NULL,
    [c_wth033] decimal(10, 2) NULL,
    PRIMARY KEY ([c_ui])
);

CREATE TABLE [dbo].[UserGroups] (
    [c_usergroupid] nvarchar(3) NOT NULL,
    [c_active] bit NULL,
    [c_options] nvarchar(500) NULL,
    PRIMARY KEY ([c_usergroupid])
);

CREATE TABLE [dbo].[UserLicense] (
    [c_keyid] nvarchar(3) NOT NULL,
    [c_custno] nvarchar(6) NULL,
    [c_shipno] nvarchar(6) NULL,
    [c_dteadded] datetime NULL,
    [c_licenseno] nvarchar(10) NULL,
    [c_workstation] nvarchar(100) NULL,
    [c_pmak] nvarchar(20) NULL,
    [c_pmakdate] nvarchar(20) NULL,
    [c_licensecnt] nvarchar(6) NULL,
    [c_username] nvarchar(25) NULL,
    [c_defaults] nvarchar(50) NULL,
    [c_sysid01] nvarchar(25) NULL,
    [c_sysid02] nvarchar(25) NULL,
    [c_sysid03] nvarchar(25) NULL,
    [c_sysid04] nvarchar(25) NULL,
    [c_sysid05] nvarchar(25) NULL,
    PRIMARY KEY ([c_keyid])
);

CREATE TABLE [dbo].[SysMisc] (
    [c_keyid] nvarchar(3) NOT NULL,
    [c_miscchr100] nvarchar(100) NULL,
    [c_miscchr50] nvarchar(50) NULL,
    [c_miscchr25] nvarchar(25) NULL,
    [c_miscchr10] nvarchar(10) NULL,
    [c_miscchr3] nvarchar(3) NULL,
    [c_miscchr1] nvarchar(1) NULL,
    [c_miscdec12] decimal(12, 2) NULL,
    [c_miscdec14] decimal(14, 4) NULL,
    [c_miscint10] int NULL,
    [c_miscbit1] bit NULL,
    [c_miscbit2] bit NULL,
    [c_dteadded] datetime NULL,
    [c_typecode] nvarchar(2) NULL,
    [c_typekeyid] nvarchar(3) NULL,
    [c_typesubid] nvarchar(2) NULL,
    PRIMARY KEY ([c_keyid])
);

-- ===== akSystemDataSet =====

CREATE TABLE [dbo].[SysID] (
    [c_keyid] nvarchar(4) NOT NULL,
    [c_pmak01] nvarchar(25) NULL,
    [c_pmak02] nvarchar(25) NULL,
    [c_pmak03] nvarchar(25) NULL,
    [c_pmak04] nvarchar(25) NULL,
    [c_pmak05] nvarchar(25) NULL,
    PRIMARY KEY ([c_keyid])
);

-- ===== GenLedgerDataSet =====

CREATE TABLE [dbo].[WebOrders] (
    [c_keyid] nvarchar(12) NOT NULL,
    [c_custno] nvarchar(6) NULL,
    [c_shipno] nvarchar(6) NULL,
    [c_invtkeyid] nvarchar(30) NULL,
    [c_class] nvarchar(30) NULL,
    [c_typesale] nvarchar(30) NULL,
    [c_qtyord] decimal(10, 2) NULL,
    [c_left1] smallint NULL,
    [c_left2] smallint NULL,
    [c_left3] smallint NULL,
    [c_right1] smallint NULL,
    [c_right2] smallint NULL,
    [c_right3] smallint NULL,
    [c_statcode] nvarchar(1) NULL,
    [c_comt1] nvarchar(65) NULL,
    PRIMARY KEY ([c_keyid])
);

CREATE TABLE [dbo].[AcctTypes] (
    [c_keyid] nvarchar(6) NOT NULL,
    [c_descrip] nvarchar(50) NULL,
    PRIMARY KEY ([c_keyid])
);

CREATE TABLE [dbo].[PrdClosed] (
    [c_keyid] nvarchar(6) NOT NULL,
    [c_descrip] nvarchar(50) NULL,
    PRIMARY KEY ([c_keyid])
);

CREATE TABLE [dbo].[RptTemp] (
    [c_keyid] nvarchar(6) NOT NULL,
    [c_descrip] nvarchar(50) NULL,
    PRIMARY KEY ([c_keyid])
);

-- ===== CustomerDataSet =====


-- ===== GeneralDataSet =====


-- ===== InventoryDataSet =====


-- ===== end =====
