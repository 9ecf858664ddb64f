-- HR/attendance database schema for the SQL Server stand-in: only the tables and columns this code reads
CREATE TABLE ZlEmployee (
    ID     int NOT NULL PRIMARY KEY,
    Code   nvarchar(50) NULL,
    Name   nvarchar(100) NULL,
    Dept   nvarchar(50) NULL,
    ZhiWu  nvarchar(50) NULL,
    State  int NULL,
    jxfs   nvarchar(10) NULL,
    PyDate datetime NULL,
    LzDate datetime NULL,
    if_sc  int NULL
)
GO
CREATE TABLE ZlDept (
    Code     nvarchar(50) NULL,
    Name     nvarchar(100) NULL,
    LongName nvarchar(100) NULL
)
GO
CREATE TABLE E_ZhiWu (
    Code nvarchar(50) NULL,
    Name nvarchar(100) NULL
)
GO
CREATE TABLE EmpDiaoZhi (
    ID       int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    EmpID    int NULL,
    NewCode  nvarchar(50) NULL,
    FDate    datetime NULL,
    OldDept  nvarchar(50) NULL,
    NewDept  nvarchar(50) NULL,
    OldZhiWu nvarchar(50) NULL,
    NewZhiWu nvarchar(50) NULL,
    OldJxfs  nvarchar(10) NULL,
    NewJxfs  nvarchar(10) NULL
)
GO
CREATE TABLE Kq_ResultD (
    EmpID    int NULL,
    FDate    datetime NULL,
    BzdyID   int NULL,
    ChiDaoCs int NULL,
    ZaoTuiCs int NULL,
    KgSj     float NULL,
    B1SbTime int NULL,
    B1XbTime int NULL,
    B2SbTime int NULL,
    B2XbTime int NULL,
    ScqZbsj  float NULL,
    YcqZbsj  float NULL
)
GO
CREATE TABLE Kq_Bzdy (
    ID int NOT NULL PRIMARY KEY
)
GO
CREATE TABLE Kq_Qqdj (
    EmpID  int NULL,
    QqType nvarchar(50) NULL,
    Q0Date datetime NULL,
    Q1Date datetime NULL,
    QqDays float NULL
)
GO
CREATE TABLE GzJ_JjMx (
    EmpID  int NULL,
    FDate  datetime NULL,
    DdNo   nvarchar(50) NULL,
    CpCode nvarchar(50) NULL,
    GxCode nvarchar(50) NULL,
    Amount float NULL,
    Price  float NULL
)
GO
CREATE TABLE ZlJjCp (
    Code nvarchar(50) NULL
)
GO
CREATE TABLE ZlJjGx (
    JjCp nvarchar(50) NULL,
    Code nvarchar(50) NULL
)
GO
CREATE TABLE EmpChengFa (
    EmpID int NULL,
    FDate datetime NULL,
    cfje  float NULL
)
GO
