CREATE TABLE PayCheck (code nvarchar(50) NULL, name nvarchar(100) NULL, Smoney float NULL, date nvarchar(20) NULL)
GO
INSERT INTO PayCheck (code, name, Smoney, date) VALUES ('B001', '陳大文', 4700, '201905')
