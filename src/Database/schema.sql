-- EvmeRel database schema (T-SQL). The SQL Server stand-in (stubs/SqlServer) creates a new
-- database from this script; each typed DataSet's tables are created in its own section.

-- ===== OrdersDataSet =====


-- ===== SystemDataSet =====


-- ===== akSystemDataSet =====


-- ===== GenLedgerDataSet =====


-- ===== CustomerDataSet =====


-- ===== GeneralDataSet =====


-- ===== InventoryDataSet =====


-- ===== end =====
