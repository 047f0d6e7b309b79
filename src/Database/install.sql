-- Install data: the rows a first start needs, loaded into a new database after schema.sql.

-- ===== SystemDataSet =====

-- A new, never-run trial installation: UserLicense 000 holds no trial date and no key
-- (the first trial run writes them); one seat row 001 not yet assigned to a workstation.
-- Logon: Administrator / admin. Its mail goes by SMTP to the local server scripts/start.sh starts
-- (localhost:2525, no SSL/TLS: c_defaults positions 48 and 50 "N").

INSERT INTO [dbo].[UserLicense] ([c_keyid], [c_custno], [c_shipno], [c_dteadded], [c_licenseno], [c_workstation], [c_pmak], [c_pmakdate], [c_licensecnt], [c_username], [c_defaults], [c_sysid01], [c_sysid02], [c_sysid03], [c_sysid04], [c_sysid05])
VALUES ('000', '000000', '000000', NULL, '', NULL, 'na', 'na', '1', '', 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY', '3', '', '0000', '', '0');

INSERT INTO [dbo].[UserLicense] ([c_keyid], [c_custno], [c_shipno], [c_dteadded], [c_licenseno], [c_workstation], [c_pmak], [c_pmakdate], [c_licensecnt], [c_username], [c_defaults], [c_sysid01], [c_sysid02], [c_sysid03], [c_sysid04], [c_sysid05])
VALUES ('001', '000000', '000000', NULL, '000000-001', '', 'na', 'na', '0', '', 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY', '', '', '', '', '');

INSERT INTO [dbo].[UserGroups] ([c_usergroupid], [c_active], [c_options])
VALUES ('001', 1, 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY');

INSERT INTO [dbo].[Users] ([c_userid], [c_username], [c_password], [c_fullname], [c_selname], [c_usergroup], [c_active], [c_allowchg], [c_logon], [c_logoff], [c_warehouse], [c_defaults], [c_emailadr], [c_emailid], [c_emailpw], [c_emailport], [c_stmpsrv], [c_emailsign])
VALUES ('001', 'Administrator', 'admin', 'Administrator', '001 Administrator', '001 Administrators', 1, 1, 'N', NULL, 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYNN', 'YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYNYN', 'administrator@localhost.localdomain', 'administrator', 'admin', '2525', 'localhost', NULL);

-- Warehouse 001: form styles and copies as Warehouse Setup's Add gives a new warehouse (Style I, 250
-- statement copies); the customer, ship-to and vendor counters at 1, so the first of each is 000001
-- (000000 is "all customers", "all ship-tos", "all vendors").
INSERT INTO [dbo].[Warehouse] ([c_sysid], [c_company], [c_addr1], [c_addr2], [c_addr3], [c_addr4], [c_locphone], [c_tolphone], [c_locfaxphone], [c_tolfaxphone], [c_wocounter], [c_pocounter], [c_chcounter], [c_ctcounter], [c_shcounter], [c_vdcounter], [c_vdcountera], [c_wocountera], [c_pocountera], [c_chcountera], [c_ctcountera], [c_shcountera], [c_chopmax], [c_curtprd], [c_sttax], [c_cttax], [c_cytax], [c_timeout], [c_upsno], [c_clbdef], [c_holdsys], [c_dteadded], [c_dteupdated], [c_lstcldate], [c_lstclyear], [c_prtshiplab], [c_prtchoplab], [c_defroute], [c_sortloc], [c_addcust], [c_addvend], [c_hotnotes], [c_hidecard], [c_isthist1], [c_bestdisc], [c_locfor5], [c_wostyle], [c_ivstyle], [c_rtstyle], [c_wocopy], [c_ivcopy], [c_rtcopy], [c_prttimer], [c_arcode], [c_country], [c_woextra], [c_kitextra], [c_wocopykit], [c_ivcopykit], [c_msg01], [c_msg02], [c_msg03], [c_msg04], [c_msg05], [c_msg06], [c_selname], [c_manager], [c_manemail], [c_installid], [c_chplabsize], [c_shplabsize], [c_headwo], [c_headso], [c_headiv], [c_headcf], [c_spare1], [c_spare2], [c_spare3], [c_spare4], [c_spare5], [c_spare6], [c_spare7], [c_spare8], [c_active])
VALUES ('001', 'Main Warehouse', '', NULL, NULL, NULL, NULL, NULL, NULL, NULL, 0, 0, 0, 1, 1, 1, 'X', 'X', 'X', 'X', 'X', 'X', 0, '01', 0, 0, 0, 80, '', '', 0, NULL, NULL, '2025-12-31 00:00:00', '2025-12-31 00:00:00', 0, 0, 0, 0, 0, 0, 0, 1, 0, 0, 0, 'Style I', 'Style I', 'Style I', 1, 1, 250, 0, 'ON', 'United States', 0, 0, 1, 1, '', '', '', NULL, NULL, NULL, '001 Main Warehouse', '', '', '4', '1x2', '4x2', 'Work Order', 'Sales Order', 'Invoice', 'Confirmation', '', '', '', '', '0', '0', 0, 0, 1);

INSERT INTO [dbo].[SalesCall] ([c_codeid], [c_descrip], [c_funct0], [c_funct1], [c_funct2], [c_funct3], [c_funct4], [c_funct5], [c_funct6], [c_funct7], [c_funct8], [c_funct9])
VALUES ('001', 'Call Group A', 'Field A0', 'Field A1', 'Field A2', 'Field A3', 'Field A4', 'Field A5', 'Field A6', 'Field A7', 'Field A8', 'Field A9');

INSERT INTO [dbo].[SalesCall] ([c_codeid], [c_descrip], [c_funct0], [c_funct1], [c_funct2], [c_funct3], [c_funct4], [c_funct5], [c_funct6], [c_funct7], [c_funct8], [c_funct9])
VALUES ('002', 'Call Group B', 'Field B0', 'Field B1', 'Field B2', 'Field B3', 'Field B4', 'Field B5', 'Field B6', 'Field B7', 'Field B8', 'Field B9');

INSERT INTO [dbo].[SalesCall] ([c_codeid], [c_descrip], [c_funct0], [c_funct1], [c_funct2], [c_funct3], [c_funct4], [c_funct5], [c_funct6], [c_funct7], [c_funct8], [c_funct9])
VALUES ('003', 'Call Group C', 'Field C0', 'Field C1', 'Field C2', 'Field C3', 'Field C4', 'Field C5', 'Field C6', 'Field C7', 'Field C8', 'Field C9');

INSERT INTO [dbo].[SalesCall] ([c_codeid], [c_descrip], [c_funct0], [c_funct1], [c_funct2], [c_funct3], [c_funct4], [c_funct5], [c_funct6], [c_funct7], [c_funct8], [c_funct9])
VALUES ('004', 'Call Group D', 'Field D0', 'Field D1', 'Field D2', 'Field D3', 'Field D4', 'Field D5', 'Field D6', 'Field D7', 'Field D8', 'Field D9');

-- Pricing charts (System > Chart Tables), whose screens edit only the rows there are: United Inches
-- by united-inch size 003-160 (the sizes Line Item Entry's calculation searches), Chop Matrix by
-- frame-type code 001-056 (000 is no chop); prices 0 for the user to fill.
INSERT INTO [dbo].[UnitInches] ([c_ui]) VALUES
('003'), ('004'), ('005'), ('006'), ('007'), ('008'), ('009'), ('010'), ('011'), ('012'), ('013'), ('014'), ('015'), ('016'),
('017'), ('018'), ('019'), ('020'), ('021'), ('022'), ('023'), ('024'), ('025'), ('026'), ('027'), ('028'), ('029'), ('030'),
('031'), ('032'), ('033'), ('034'), ('035'), ('036'), ('037'), ('038'), ('039'), ('040'), ('041'), ('042'), ('043'), ('044'),
('045'), ('046'), ('047'), ('048'), ('049'), ('050'), ('051'), ('052'), ('053'), ('054'), ('055'), ('056'), ('057'), ('058'),
('059'), ('060'), ('061'), ('062'), ('063'), ('064'), ('065'), ('066'), ('067'), ('068'), ('069'), ('070'), ('071'), ('072'),
('073'), ('074'), ('075'), ('076'), ('077'), ('078'), ('079'), ('080'), ('081'), ('082'), ('083'), ('084'), ('085'), ('086'),
('087'), ('088'), ('089'), ('090'), ('091'), ('092'), ('093'), ('094'), ('095'), ('096'), ('097'), ('098'), ('099'), ('100'),
('101'), ('102'), ('103'), ('104'), ('105'), ('106'), ('107'), ('108'), ('109'), ('110'), ('111'), ('112'), ('113'), ('114'),
('115'), ('116'), ('117'), ('118'), ('119'), ('120'), ('121'), ('122'), ('123'), ('124'), ('125'), ('126'), ('127'), ('128'),
('129'), ('130'), ('131'), ('132'), ('133'), ('134'), ('135'), ('136'), ('137'), ('138'), ('139'), ('140'), ('141'), ('142'),
('143'), ('144'), ('145'), ('146'), ('147'), ('148'), ('149'), ('150'), ('151'), ('152'), ('153'), ('154'), ('155'), ('156'),
('157'), ('158'), ('159'), ('160');
UPDATE [dbo].[UnitInches] SET [c_wth001] = 0, [c_wth002] = 0, [c_wth003] = 0, [c_wth004] = 0, [c_wth005] = 0, [c_wth006] = 0, [c_wth007] = 0,
    [c_wth008] = 0, [c_wth009] = 0, [c_wth010] = 0, [c_wth011] = 0, [c_wth012] = 0, [c_wth013] = 0, [c_wth014] = 0,
    [c_wth015] = 0, [c_wth016] = 0, [c_wth017] = 0, [c_wth018] = 0, [c_wth019] = 0, [c_wth020] = 0, [c_wth021] = 0,
    [c_wth022] = 0, [c_wth023] = 0, [c_wth024] = 0, [c_wth025] = 0, [c_wth026] = 0, [c_wth027] = 0, [c_wth028] = 0,
    [c_wth029] = 0, [c_wth030] = 0, [c_wth031] = 0, [c_wth032] = 0, [c_wth033] = 0, [c_wth034] = 0, [c_wth035] = 0,
    [c_wth036] = 0, [c_wth037] = 0, [c_wth038] = 0, [c_wth039] = 0, [c_wth040] = 0, [c_wth041] = 0, [c_wth042] = 0,
    [c_wth043] = 0, [c_wth044] = 0, [c_wth045] = 0, [c_wth046] = 0, [c_wth047] = 0, [c_wth048] = 0, [c_wth049] = 0,
    [c_wth050] = 0, [c_wth051] = 0, [c_wth052] = 0, [c_wth053] = 0, [c_wth054] = 0, [c_wth055] = 0, [c_wth056] = 0;

INSERT INTO [dbo].[ChopMatrix] ([c_ui]) VALUES
('001'), ('002'), ('003'), ('004'), ('005'), ('006'), ('007'), ('008'), ('009'), ('010'), ('011'), ('012'), ('013'), ('014'),
('015'), ('016'), ('017'), ('018'), ('019'), ('020'), ('021'), ('022'), ('023'), ('024'), ('025'), ('026'), ('027'), ('028'),
('029'), ('030'), ('031'), ('032'), ('033'), ('034'), ('035'), ('036'), ('037'), ('038'), ('039'), ('040'), ('041'), ('042'),
('043'), ('044'), ('045'), ('046'), ('047'), ('048'), ('049'), ('050'), ('051'), ('052'), ('053'), ('054'), ('055'), ('056');
UPDATE [dbo].[ChopMatrix] SET [c_wth001] = 0, [c_wth002] = 0, [c_wth003] = 0, [c_wth004] = 0, [c_wth005] = 0, [c_wth006] = 0, [c_wth007] = 0,
    [c_wth008] = 0, [c_wth009] = 0, [c_wth010] = 0, [c_wth011] = 0, [c_wth012] = 0, [c_wth013] = 0, [c_wth014] = 0,
    [c_wth015] = 0, [c_wth016] = 0, [c_wth017] = 0, [c_wth018] = 0, [c_wth019] = 0, [c_wth020] = 0, [c_wth021] = 0,
    [c_wth022] = 0, [c_wth023] = 0, [c_wth024] = 0, [c_wth025] = 0, [c_wth026] = 0, [c_wth027] = 0, [c_wth028] = 0,
    [c_wth029] = 0, [c_wth030] = 0, [c_wth031] = 0, [c_wth032] = 0, [c_wth033] = 0;

-- SelOptions: the lists Warehouse Setup's combos offer (and its Add sets to their first entry): form styles
-- (type 01, the names its checks compare) and countries (type 02, the ones the date helpers know).
INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('01001', '01', '001', 'Style I', '', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('01002', '01', '002', 'Style II', '', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('01003', '01', '003', 'Style III', '', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('02001', '02', '001', 'United States', '', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('02002', '02', '002', 'Canada', '', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('02003', '02', '003', 'Australia', '', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('02004', '02', '004', 'United Kingdom', '', '2', 1);

-- SelOptions type 04: item types (RptInventory's type list, which starts at its first entry).
INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('04001', '04', '001', 'Stock', '', '2', 1);

-- SelOptions type 10: payment types (Payment, the order screens' cash tab, RptArPayment); the code reads
-- the three leading digits (001/002 cash and check, 003 card, 007 write-off) and the full "007,Write-Off".
INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('10001', '10', '001', '001,Cash', '', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('10002', '10', '002', '002,Check', '', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('10003', '10', '003', '003,Credit Card', '', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('10007', '10', '007', '007,Write-Off', '', '2', 1);

-- SelOptions type 12: the merge fields the form letters replace ({c_option} in a letter), kept in Form Letters Setup.
INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('12001', '12', '001', 'Company Name', 'c_company', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('12002', '12', '002', 'Address Line 1', 'c_addr1', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('12003', '12', '003', 'Address Line 2', 'c_addr2', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('12004', '12', '004', 'Address Line 3', 'c_addr3', '2', 1);

INSERT INTO [dbo].[SelOptions] ([c_keyid], [c_typeid], [c_codeid], [c_selname], [c_option], [c_level], [c_active])
VALUES ('12005', '12', '005', 'Contact', 'c_contact', '2', 1);

-- MnuOptions: the menu access options a user group's option string holds, one Y/N at position c_storeid,
-- named after the menu items the main menu switches off with them (MainMenu.SetMenu.vb SysSetMenu), or after
-- the screens that read them; User Groups > Menu Options lists them.
INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (1, 'User Groups', 'User Groups', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (2, 'Users', 'Users', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (3, 'Catalog', 'Catalog', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (4, 'Warehouse Setup', 'Warehouse Setup', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (5, 'Misc LookUp', 'Misc LookUp', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (6, 'Depart/Terr/Salesman', 'Depart/Terr/Salesman', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (7, 'Route/Location', 'Route/Location', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (8, 'Terms', 'Terms, Widths and Matrix', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (9, 'Zip Codes', 'Zip Codes', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (10, 'State Abbreviations', 'State Abbreviations', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (11, 'Sales Tax Codes', 'Sales Tax Codes', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (12, 'United Inches Chart', 'United Inches Chart, Form Letters Setup', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (13, 'Chop Matrix Chart', 'Chop Matrix Chart', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (14, 'Vendor File', 'Vendor File', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (15, 'Customer File (Global)', 'Customer File (Global), Customer File (Single)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (17, 'Option 17', 'Used by: Payment', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (19, 'Discount Class', 'Discount Class', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (20, 'Global Discounts', 'Global Discounts, Export Discount Structures, Export Billing Accounts, Export ShipTo Accounts', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (21, 'OnSale Discounts', 'OnSale Discounts', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (23, 'System Headers', 'System Headers', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (24, 'Inventory File (Home)', 'Inventory File (Home), Inventory (Single), Inventory File (Global), Quick Inventory (Home), Quick...', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (25, 'Quick Inventory (Home)', 'Quick Inventory (Home)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (26, 'Option 26', 'Used by: Inventory', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (27, 'Option 27', 'Used by: Inventory', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (28, 'Option 28', 'Used by: Inventory', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (30, 'Order Entry (Home-Warehouse)', 'Order Entry (Home-Warehouse), Confirm Orders (Single), Confirm Orders (Batch), Batch Order Remova...', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (31, 'Post Shipments', 'Post Shipments', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (32, 'Option 32', 'Used by: EditOrders, OrderEntry, OrderEntry2, OrderEntry3, ShipOrders', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (33, 'Option 33', 'Used by: OrderEntry, OrderEntry2, OrderEntry3', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (34, 'Batch Order Removal', 'Batch Order Removal', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (35, 'Option 35', 'Used by: OrderEntry, OrderEntry2, OrderEntry3', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (36, 'Option 36', 'Used by: Inventory, OrdLineItems, OrderEntry, OrderEntry2, OrderEntry3', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (37, 'Post Payments (Global)', 'Post Payments (Global), Post Payments (Single)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (38, 'Apply Open Credits', 'Apply Open Credits', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (40, 'Option 40', 'Used by: OrderEntry, OrderEntry2, OrderEntry3', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (41, 'Option 41', 'Used by: EditOrders, OrderEntry, OrderEntry2, OrderEntry3, ShipOrders', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (42, 'Host-WIP', 'Host-WIP', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (43, 'Remote-WIP', 'Remote-WIP', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (44, 'View Auto Passwords', 'View Auto Passwords', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (45, 'PO-Order Entry (Home)', 'PO-Order Entry (Home), PO-History, PO-Order Entry (Global)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (46, 'Option 46', 'Used by: PoOrderEntry', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (47, 'Open Items', 'Open Items', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (48, 'Transfers', 'Transfers', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (49, 'Transfers IN', 'Transfers IN', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (50, 'Transfers OUT', 'Transfers OUT', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (51, 'Option 51', 'Used by: PoOrderEntry', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (52, 'Option 52', 'Used by: PoOrderEntry', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (53, 'Void Payments', 'Void Payments, UnDo Payment Application', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (55, 'OnHand Inquiry (Global)', 'OnHand Inquiry (Global), OnHand Inquiry (Home), OnHand Inquiry (Single), Onhand Inquiry (Single)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (56, 'Option 56', 'Used by: SalesCallFM', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (58, 'Journal (Post)', 'Journal (Post)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (59, 'Journal (History)', 'Journal (History)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (60, 'Approve To Pay', 'Approve To Pay, Business Status', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (61, 'Chart Of Accounts (GL)', 'Chart Of Accounts (GL), Business Status Accounts', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (62, 'System Passwords', 'System Passwords, New Startup', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (63, 'Payables', 'Payables, Payables (Credit)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (64, 'Post Manual Payments', 'Post Manual Payments, Process Payments', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (65, 'Check Register', 'Check Register', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (68, 'Close Period (GL)', 'Close Period (GL), Close Period (BS)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (69, 'System Status', 'System Status', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (70, 'Open Orders (Master)', 'Open Orders (Master)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (71, 'Open Orders (Items)', 'Open Orders (Items), Open Corner Samples', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (72, 'Sales Ledger (Master)', 'Sales Ledger (Master), Customer Sales Ledger, Sales By Type Sale, Period Sales, Calendar Sales', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (73, 'Sales Ledger (Items)', 'Sales Ledger (Items)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (74, 'Aging', 'Aging, Invoice Ledger, Invoice Print Queue, Global Invoice eMail, Global Statement eMail, Open Cr...', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (75, 'Statements', 'Statements', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (76, 'Payments', 'Payments', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (77, 'Open Credits', 'Open Credits', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (78, 'Usage', 'Usage', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (79, 'OnHand Value', 'OnHand Value', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (80, 'Sales', 'Sales, Sales (Export)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (81, 'ReOrder Point', 'ReOrder Point', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (82, 'Price List', 'Price List', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (83, 'Count Sheet', 'Count Sheet', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (84, 'Global Price Change', 'Global Price Change, Export Inventory, Export Discount Structures', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (85, 'AP-History', 'AP-History, Cash Requirements, Approve To Pay', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (86, 'AP-Payments', 'AP-Payments', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (87, 'Reset Account Balance', 'Reset Account Balance', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (88, 'Reset Inventory Allocation', 'Reset Inventory Allocation', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (89, 'Clear Orphan Records', 'Clear Orphan Records', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (90, 'Activate Custom Reports', 'Activate Custom Reports', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (91, 'Sales Tax Ledger', 'Sales Tax Ledger', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (92, 'Accounts List', 'Accounts List', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (93, 'Mailing Labels', 'Mailing Labels, Form Letters, Form Letters (Batch)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (94, 'Item Labels', 'Item Labels, ItemNo Labels', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (95, 'Purge History', 'Purge History', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (96, 'Print Queue', 'Print Queue, Track Order Status, Print Order Item Labels', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (97, 'Option 97', 'Used by: TrackOrders', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (98, 'Order Entry (Multi-Warehouse)', 'Order Entry (Multi-Warehouse)', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (99, 'Sales Call System', 'Sales Call System', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (100, 'Lost Sales', 'Lost Sales', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (101, 'Post Payments Queue', 'Post Payments Queue', 0);

INSERT INTO [dbo].[MnuOptions] ([c_storeid], [c_option], [c_note], [c_selected])
VALUES (102, 'Send Mass eMail', 'Send Mass eMail, Global Invoice eMail, Global Statement eMail', 0);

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
