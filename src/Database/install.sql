-- Install data: the rows a first start needs, loaded into a new database after schema.sql.

-- ===== SystemDataSet =====

-- A new, never-run trial installation: UserLicense 000 holds no trial date and no key
-- (the first trial run writes them); one seat row 001 not yet assigned to a workstation.
-- Logon: Administrator / admin.

INSERT INTO [dbo].[UserLicense] ([c_keyid], [c_custno], [c_shipno], [c_dteadded], [c_licenseno], [c_workstation], [c_pmak], [c_pmakdate], [c_licensecnt], [c_username], [c_defaults], [c_sysid01], [c_sysid02], [c_sysid03], [c_sysid04], [c_sysid05])
VALUES ('000', '000000', '000000', NULL, '', NULL, 'na', 'na', '1', '', 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY', '3', '', '0000', '', '0');

INSERT INTO [dbo].[UserLicense] ([c_keyid], [c_custno], [c_shipno], [c_dteadded], [c_licenseno], [c_workstation], [c_pmak], [c_pmakdate], [c_licensecnt], [c_username], [c_defaults], [c_sysid01], [c_sysid02], [c_sysid03], [c_sysid04], [c_sysid05])
VALUES ('001', '000000', '000000', NULL, '000000-001', '', 'na', 'na', '0', '', 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY', '', '', '', '', '');

INSERT INTO [dbo].[UserGroups] ([c_usergroupid], [c_active], [c_options])
VALUES ('001', 1, 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY');

INSERT INTO [dbo].[Users] ([c_userid], [c_username], [c_password], [c_fullname], [c_selname], [c_usergroup], [c_active], [c_allowchg], [c_logon], [c_logoff], [c_warehouse], [c_defaults], [c_emailadr], [c_emailid], [c_emailpw], [c_emailport], [c_stmpsrv], [c_emailsign])
VALUES ('001', 'Administrator', 'admin', 'Administrator', '001 Administrator', '001 Administrators', 1, 1, 'N', NULL, 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYNN', 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY', NULL, NULL, NULL, NULL, NULL, NULL);

INSERT INTO [dbo].[Warehouse] ([c_sysid], [c_company], [c_addr1], [c_addr2], [c_addr3], [c_addr4], [c_locphone], [c_tolphone], [c_locfaxphone], [c_tolfaxphone], [c_wocounter], [c_pocounter], [c_chcounter], [c_ctcounter], [c_shcounter], [c_vdcounter], [c_vdcountera], [c_wocountera], [c_pocountera], [c_chcountera], [c_ctcountera], [c_shcountera], [c_chopmax], [c_curtprd], [c_sttax], [c_cttax], [c_cytax], [c_timeout], [c_upsno], [c_clbdef], [c_holdsys], [c_dteadded], [c_dteupdated], [c_lstcldate], [c_lstclyear], [c_prtshiplab], [c_prtchoplab], [c_defroute], [c_sortloc], [c_addcust], [c_addvend], [c_hotnotes], [c_hidecard], [c_isthist1], [c_bestdisc], [c_locfor5], [c_wostyle], [c_ivstyle], [c_rtstyle], [c_wocopy], [c_ivcopy], [c_rtcopy], [c_prttimer], [c_arcode], [c_country], [c_woextra], [c_kitextra], [c_wocopykit], [c_ivcopykit], [c_msg01], [c_msg02], [c_msg03], [c_msg04], [c_msg05], [c_msg06], [c_selname], [c_manager], [c_manemail], [c_installid], [c_chplabsize], [c_shplabsize], [c_headwo], [c_headso], [c_headiv], [c_headcf], [c_spare1], [c_spare2], [c_spare3], [c_spare4], [c_spare5], [c_spare6], [c_spare7], [c_spare8], [c_active])
VALUES ('001', 'Main Warehouse', '', NULL, NULL, NULL, NULL, NULL, NULL, NULL, 0, 0, 0, 0, 0, 0, 'X', 'X', 'X', 'X', 'X', 'X', 0, '01', 0, 0, 0, 80, '', '', 0, NULL, NULL, '2025-12-31 00:00:00', '2025-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0, 1, 0, 0, 0, '', '', '', 1, 1, 1, 0, 'ON', 'United States', 0, 0, 1, 1, '', '', '', NULL, NULL, NULL, '001 Main Warehouse', '', '', '4', '1x2', '4x2', 'Work Order', 'Sales Order', 'Invoice', 'Confirmation', '', '', '', '', '0', '0', 0, 0, 1);

INSERT INTO [dbo].[SalesCall] ([c_codeid], [c_descrip], [c_funct0], [c_funct1], [c_funct2], [c_funct3], [c_funct4], [c_funct5], [c_funct6], [c_funct7], [c_funct8], [c_funct9])
VALUES ('001', 'Call Group A', 'Field A0', 'Field A1', 'Field A2', 'Field A3', 'Field A4', 'Field A5', 'Field A6', 'Field A7', 'Field A8', 'Field A9');

INSERT INTO [dbo].[SalesCall] ([c_codeid], [c_descrip], [c_funct0], [c_funct1], [c_funct2], [c_funct3], [c_funct4], [c_funct5], [c_funct6], [c_funct7], [c_funct8], [c_funct9])
VALUES ('002', 'Call Group B', 'Field B0', 'Field B1', 'Field B2', 'Field B3', 'Field B4', 'Field B5', 'Field B6', 'Field B7', 'Field B8', 'Field B9');

INSERT INTO [dbo].[SalesCall] ([c_codeid], [c_descrip], [c_funct0], [c_funct1], [c_funct2], [c_funct3], [c_funct4], [c_funct5], [c_funct6], [c_funct7], [c_funct8], [c_funct9])
VALUES ('003', 'Call Group C', 'Field C0', 'Field C1', 'Field C2', 'Field C3', 'Field C4', 'Field C5', 'Field C6', 'Field C7', 'Field C8', 'Field C9');

INSERT INTO [dbo].[SalesCall] ([c_codeid], [c_descrip], [c_funct0], [c_funct1], [c_funct2], [c_funct3], [c_funct4], [c_funct5], [c_funct6], [c_funct7], [c_funct8], [c_funct9])
VALUES ('004', 'Call Group D', 'Field D0', 'Field D1', 'Field D2', 'Field D3', 'Field D4', 'Field D5', 'Field D6', 'Field D7', 'Field D8', 'Field D9');

-- ===== akSystemDataSet =====

-- SysID 0000 as delivered before the first trial run.

INSERT INTO [dbo].[SysID] ([c_keyid], [c_pmak01], [c_pmak02], [c_pmak03], [c_pmak04], [c_pmak05])
VALUES ('0000', '3', '', '', '', '3');

-- ===== GeneralDataSet =====
-- GLsystem 001: counters start at 1; seats = c_keycnt1 x c_keycnt2 - SysID 0000.c_pmak05 (3) = 2 x 2 - 3 = 1,
-- the one UserLicense seat row of a new trial installation. c_password1..25 hold "na" (the code's "not set").
-- GLsystem 002: printer/label/e-mail settings "na", test mode off (c_keycnt1 0), journal posting allowed
-- (c_password1, as DeclareSystemVar's default); c_lastpost holds the e-mail queue's daily start time.
INSERT INTO [dbo].[GLsystem] ([c_keyid], [c_batch], [c_keycounter], [c_keyapcounter], [c_keyckcounter], [c_keydpcounter], [c_keywdcounter], [c_keycashid], [c_keycnt1], [c_keycnt2], [c_lastpost], [c_lastclose], [c_password1], [c_password2], [c_password3], [c_password4], [c_password5], [c_password6], [c_password7], [c_password8], [c_password9], [c_password10], [c_password11], [c_password12], [c_password13], [c_password14], [c_password15], [c_password16], [c_password17], [c_password18], [c_password19], [c_password20], [c_password21], [c_password22], [c_password23], [c_password24], [c_password25])
    VALUES ('001', '1', '1', '1', '1', '1', '1', '1', '2', '2', '2026-01-01 08:00:00', '2025-12-31 00:00:00', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na');
INSERT INTO [dbo].[GLsystem] ([c_keyid], [c_batch], [c_keycounter], [c_keyapcounter], [c_keyckcounter], [c_keydpcounter], [c_keywdcounter], [c_keycashid], [c_keycnt1], [c_keycnt2], [c_lastpost], [c_lastclose], [c_password1], [c_password2], [c_password3], [c_password4], [c_password5], [c_password6], [c_password7], [c_password8], [c_password9], [c_password10], [c_password11], [c_password12], [c_password13], [c_password14], [c_password15], [c_password16], [c_password17], [c_password18], [c_password19], [c_password20], [c_password21], [c_password22], [c_password23], [c_password24], [c_password25])
    VALUES ('002', '0', '0', '0', '0', '0', '0', '0', '0', '0', '2026-01-01 08:00:00', '2025-12-31 00:00:00', 'YYYYYYYYYY', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na', 'na');


-- ===== end =====
