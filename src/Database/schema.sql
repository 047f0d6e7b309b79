-- EvmeRel database schema (T-SQL). The SQL Server stand-in (stubs/SqlServer) creates a new
-- database from this script; each typed DataSet's tables are created in its own section.

-- ===== OrdersDataSet =====
CREATE TABLE [dbo].[Calendar] (
    [c_keyweek] nchar(3) NOT NULL,
    [c_day01] nchar(2) NULL,
    [c_day02] nchar(2) NULL,
    [c_day03] nchar(2) NULL,
    [c_day04] nchar(2) NULL,
    [c_day05] nchar(2) NULL,
    [c_day06] nchar(2) NULL,
    [c_day07] nchar(2) NULL,
    [c_day08] nchar(2) NULL,
    [c_amt01] decimal(14, 2) NULL,
    [c_amt02] decimal(14, 2) NULL,
    [c_amt03] decimal(14, 2) NULL,
    [c_amt04] decimal(14, 2) NULL,
    [c_amt05] decimal(14, 2) NULL,
    [c_amt06] decimal(14, 2) NULL,
    [c_amt07] decimal(14, 2) NULL,
    [c_amt08] decimal(14, 2) NULL,
    [c_pweek01] smallint NULL,
    [c_pweek02] smallint NULL,
    [c_pweek03] smallint NULL,
    [c_pweek04] smallint NULL,
    [c_pweek05] smallint NULL,
    [c_pweek06] smallint NULL,
    [c_pweek07] smallint NULL,
    [c_pday01] smallint NULL,
    [c_pday02] smallint NULL,
    [c_pday03] smallint NULL,
    [c_pday04] smallint NULL,
    [c_pday05] smallint NULL,
    [c_pday06] smallint NULL,
    [c_pday07] smallint NULL,
    [c_spare1] decimal(14, 2) NULL,
    [c_spare2] decimal(14, 2) NULL,
    [c_spare3] smallint NULL,
    [c_spare4] smallint NULL,
    [c_prd01] nchar(2) NULL,
    [c_prd02] nchar(2) NULL,
    [c_prd03] nchar(2) NULL,
    [c_prd04] nchar(2) NULL,
    [c_prd05] nchar(2) NULL,
    [c_prd06] nchar(2) NULL,
    [c_prd07] nchar(2) NULL,
    CONSTRAINT [PK_Calendar] PRIMARY KEY ([c_keyweek])
);
GO

CREATE TABLE [dbo].[PrintBatch] (
    [c_keyid] nchar(4) NOT NULL,
    [c_invno] nchar(8) NULL,
    [c_bcompany] nchar(50) NULL,
    [c_baddr1] nchar(50) NULL,
    [c_baddr2] nchar(50) NULL,
    [c_baddr3] nchar(50) NULL,
    [c_baddr4] nchar(50) NULL,
    [c_scompany] nchar(50) NULL,
    [c_saddr1] nchar(50) NULL,
    [c_saddr2] nchar(50) NULL,
    [c_saddr3] nchar(50) NULL,
    [c_saddr4] nchar(50) NULL,
    [c_phone1] nchar(20) NULL,
    [c_phone2] nchar(20) NULL,
    [c_warehouse] nchar(3) NULL,
    [c_custno] nchar(6) NULL,
    [c_shipno] nchar(6) NULL,
    [c_terms] nchar(30) NULL,
    [c_ibalpluscol] decimal(12, 2) NULL,
    [c_colamt] decimal(12, 2) NULL,
    [c_discbal] decimal(12, 2) NULL,
    [c_discamt] decimal(12, 2) NULL,
    [c_subtotal] decimal(12, 2) NULL,
    [c_shipamt] decimal(12, 2) NULL,
    [c_sltax] decimal(12, 2) NULL,
    [c_ups1] decimal(10, 2) NULL,
    [c_ups2] decimal(10, 2) NULL,
    [c_ups3] decimal(10, 2) NULL,
    [c_ups4] decimal(10, 2) NULL,
    [c_ups5] decimal(10, 2) NULL,
    [c_terrcode] nchar(3) NULL,
    [c_taxcode] nchar(3) NULL,
    [c_shipvia] nchar(30) NULL,
    [c_dteadded] datetime NULL,
    [c_dteship] datetime NULL,
    [c_dtedue] datetime NULL,
    [c_dtedisc] datetime NULL,
    [c_ponum] nchar(20) NULL,
    [c_typeorder] nchar(1) NULL,
    [c_comt1] nchar(65) NULL,
    [c_comt2] nchar(65) NULL,
    [c_comt3] nchar(65) NULL,
    [c_contact] nchar(50) NULL,
    [c_route] nchar(5) NULL,
    [c_arcode] nchar(1) NULL,
    [c_userct] nchar(3) NULL,
    [c_deptcode] nchar(3) NULL,
    [c_mapcode] nchar(8) NULL,
    [c_ditemno] nchar(15) NULL,
    [c_ddescrip] nchar(50) NULL,
    [c_dqtyord] decimal(10, 2) NULL,
    [c_dqtyship] decimal(10, 2) NULL,
    [c_dqtyback] decimal(10, 2) NULL,
    [c_dchopsize] nchar(25) NULL,
    [c_dfootage] decimal(10, 2) NULL,
    [c_dfootage2] decimal(10, 2) NULL,
    [c_duom] nchar(30) NULL,
    [c_dclass] nchar(30) NULL,
    [c_dtype] nchar(30) NULL,
    [c_dtypesale] nchar(30) NULL,
    [c_drunitprice] decimal(12, 2) NULL,
    [c_dfunitprice] decimal(12, 2) NULL,
    [c_dtotprice] decimal(12, 2) NULL,
    [c_dsubtotal] decimal(12, 2) NULL,
    [c_dcomt1] nchar(65) NULL,
    [c_dcomt2] nchar(65) NULL,
    [c_dcomt3] nchar(65) NULL,
    [c_dshipfrom] nchar(65) NULL,
    [c_spare1] nchar(10) NULL,
    [c_spare2] bit NULL,
    [c_spare3] decimal(12, 2) NULL,
    [c_pageid] nchar(1) NULL,
    [c_groupid] nchar(10) NULL,
    CONSTRAINT [PK_PrintBatch] PRIMARY KEY ([c_keyid])
);
GO



-- ===== SystemDataSet =====


-- ===== akSystemDataSet =====


-- ===== GenLedgerDataSet =====


-- ===== CustomerDataSet =====


-- ===== GeneralDataSet =====


-- ===== InventoryDataSet =====


-- ===== end =====
