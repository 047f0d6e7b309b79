-- Install data: the rows a first start needs, loaded into a new database after schema.sql.

-- ===== SystemDataSet =====


-- ===== akSystemDataSet =====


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
