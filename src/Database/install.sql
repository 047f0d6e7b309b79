-- Install data: the rows a first start needs, loaded into a new database after schema.sql.

-- ===== SystemDataSet =====


-- ===== akSystemDataSet =====


-- ===== GeneralDataSet =====


-- ===== end =====
