-- TieDyeDb: tables, views, getFormNo and the rows a new install starts with.
-- Run once on SQL Server (sqlcmd -i TieDyeDb.sql); batches are split on GO lines.
CREATE DATABASE TieDyeDb
GO
USE TieDyeDb
GO

CREATE TABLE Customer (
    CusID int IDENTITY(1,1) PRIMARY KEY,
    CusCode nvarchar(20) NOT NULL,
    CusName nvarchar(50) NOT NULL,
    CusAddress nvarchar(100), CusContact nvarchar(30), CusPhone nvarchar(30), CusFax nvarchar(30),
    CusHttp nvarchar(100), CusEmail nvarchar(100), CusRemarks nvarchar(200),
    CusDefine1 nvarchar(30), CusDefine2 nvarchar(30), CusDefine3 nvarchar(30), CusDefine4 nvarchar(30),
    CusDefine5 decimal(18,2), CusDefine6 decimal(18,2),
    CusDefine7 int, CusDefine8 int, CusDefine9 int, CusDefine10 int,
    CreateUser nvarchar(30), Createdate datetime DEFAULT GETDATE(),
    ModifyUser nvarchar(30), ModifyDate datetime
)
GO

-- DyeCategory: 0 dye (染料), 1 auxiliary (助剂)
CREATE TABLE Dyestuff (
    DyeID int IDENTITY(1,1) PRIMARY KEY,
    DyeCode nvarchar(30), DyeModel nvarchar(30), DyeName nvarchar(60), DyeUnits nvarchar(10),
    DyeRemarks nvarchar(200), DyeCategory int DEFAULT 0,
    CreateUser nvarchar(30), ModifyUser nvarchar(30)
)
GO

CREATE TABLE Material (
    Matid int IDENTITY(1,1) PRIMARY KEY,
    MatCode nvarchar(30), MatName nvarchar(60), MatColor nvarchar(20), MatUnits nvarchar(10),
    MatRemarks nvarchar(100), CreateUser nvarchar(30), ModifyUser nvarchar(30), ModifyDate datetime
)
GO

CREATE TABLE ProdColor (
    ID int IDENTITY(1,1) PRIMARY KEY,
    ProdColor nvarchar(30)
)
GO

CREATE TABLE Product (
    ProdID int IDENTITY(1,1) PRIMARY KEY,
    ProdCode nvarchar(30), ProdName nvarchar(60), Units nvarchar(10),
    CreateUser nvarchar(30), ModifyUser nvarchar(30), ModifyDate datetime
)
GO

CREATE TABLE Recipe (
    Recid int IDENTITY(1,1) PRIMARY KEY,
    ColorNo nvarchar(20), CusID int, MatID int, ProdID int, ProdColorID int,
    RecRemarks nvarchar(200),
    CreateUser nvarchar(30), CreateDate datetime DEFAULT GETDATE(),
    ModifyUser nvarchar(30), ModifyDate datetime
)
GO

-- Step: 0 pre-treatment, 1 first step, 2 second step, 3 after-treatment
CREATE TABLE RecipeDetail (
    RecDetID int IDENTITY(1,1) PRIMARY KEY,
    RecID int, DyeID int,
    Proportion nvarchar(10), BasicQyt nvarchar(10), ActualQyt decimal(18,6),
    Step int, RowNo int
)
GO

-- FormCategory: 1 process sheet (工艺单), 2 correction sheet (加修单)
CREATE TABLE Process (
    ProcID int IDENTITY(1,1) PRIMARY KEY,
    ProcDate datetime, FormNo nvarchar(20), DyeLotNo nvarchar(20),
    RecID int, ProdID int, CusID int,
    Shift nvarchar(10), MachineNo nvarchar(10), Pieces int, weight decimal(10,2),
    Remarks nvarchar(200), FormCategory int, ProcFormNo nvarchar(20),
    isNotProportion bit, WaterRatio decimal(5,2), WaterQty decimal(18,2), isNotTotal bit,
    CreateUser nvarchar(30), CreateDate datetime DEFAULT GETDATE(),
    ModifyUser nvarchar(30), ModifyDate datetime
)
GO

CREATE TABLE ProcessDetail (
    ProcDetailID int IDENTITY(1,1) PRIMARY KEY,
    ProcId int, DyeID int,
    DyeCode nvarchar(30), DyeModel nvarchar(30), DyeName nvarchar(60), DyeUnits nvarchar(10),
    DyeCategory int,
    BasicQyt decimal(18,6), Proportion decimal(18,2), ActualQyt decimal(18,6),
    Step int, RowNo int, PrtNo decimal(5,1)
)
GO

CREATE TABLE PricesTB (
    id int IDENTITY(1,1) PRIMARY KEY,
    dyeid int, prices decimal(18,4), pricesDate date, FormNo nvarchar(20),
    createuser nvarchar(30), modifyuser nvarchar(30), modifydate datetime
)
GO

CREATE TABLE CropInfo (
    CorpName nvarchar(100), Contact nvarchar(30), Address nvarchar(100), Phone nvarchar(50),
    Fax nvarchar(50), Http nvarchar(100), Email nvarchar(100), Remarks nvarchar(200)
)
GO

-- Page sizes in centimetres.
CREATE TABLE SysConfig (
    ID int IDENTITY(1,1) PRIMARY KEY,
    ReportName nvarchar(30),
    MustProdColor bit, MustProdName bit, AutoPrint bit, CreateBlankCorrFrm bit,
    o1 bit, o2 bit, o3 bit, o4 bit, o5 bit, o6 bit, o7 bit, o8 bit, o9 bit, o10 bit,
    o11 nvarchar(20), o12 nvarchar(20), o13 nvarchar(20), o14 nvarchar(20), o15 nvarchar(20),
    o16 nvarchar(50), o17 nvarchar(50), o18 nvarchar(50), o19 nvarchar(100), o20 nvarchar(100),
    CreateFromProcFrm int,
    PageName nvarchar(50), PageWidth decimal(18,2), PageHeight decimal(18,2), Landscape bit
)
GO

-- TimeStamp: digits yyyyMMddHHmmss of the moment the user row was made.
CREATE TABLE Users (
    UserID int IDENTITY(1,1) PRIMARY KEY,
    UserCode nvarchar(30) NOT NULL, UserName nvarchar(30), pwd nvarchar(100),
    a1 bit DEFAULT 0, a2 bit DEFAULT 0, a3 bit DEFAULT 0, a4 bit DEFAULT 0, a5 bit DEFAULT 0, a6 bit DEFAULT 0, a7 bit DEFAULT 0, a8 bit DEFAULT 0, a9 bit DEFAULT 0, a11 bit DEFAULT 0, a12 bit DEFAULT 0, a13 bit DEFAULT 0, a14 bit DEFAULT 0, a21 bit DEFAULT 0, a22 bit DEFAULT 0, a23 bit DEFAULT 0, a24 bit DEFAULT 0, a31 bit DEFAULT 0, a32 bit DEFAULT 0, a33 bit DEFAULT 0, a34 bit DEFAULT 0, a41 bit DEFAULT 0, a42 bit DEFAULT 0, a43 bit DEFAULT 0, a44 bit DEFAULT 0, a51 bit DEFAULT 0, a52 bit DEFAULT 0, a53 bit DEFAULT 0, a54 bit DEFAULT 0, a55 bit DEFAULT 0, a61 bit DEFAULT 0, a62 bit DEFAULT 0, a63 bit DEFAULT 0, a64 bit DEFAULT 0,
    b1 bit DEFAULT 0, b2 bit DEFAULT 0, b3 bit DEFAULT 0, b4 bit DEFAULT 0, b5 bit DEFAULT 0, b6 bit DEFAULT 0, b7 bit DEFAULT 0, b8 bit DEFAULT 0, b9 bit DEFAULT 0, b11 bit DEFAULT 0, b12 bit DEFAULT 0, b13 bit DEFAULT 0, b14 bit DEFAULT 0, b21 bit DEFAULT 0, b22 bit DEFAULT 0, b23 bit DEFAULT 0, b24 bit DEFAULT 0, b31 bit DEFAULT 0, b32 bit DEFAULT 0, b33 bit DEFAULT 0, b34 bit DEFAULT 0, b41 bit DEFAULT 0, b42 bit DEFAULT 0, b43 bit DEFAULT 0, b44 bit DEFAULT 0, b51 bit DEFAULT 0, b52 bit DEFAULT 0, b53 bit DEFAULT 0, b54 bit DEFAULT 0,
    c1 bit DEFAULT 0, c2 bit DEFAULT 0, c3 bit DEFAULT 0, c4 bit DEFAULT 0, c5 bit DEFAULT 0, c6 bit DEFAULT 0, c7 bit DEFAULT 0, c8 bit DEFAULT 0, c9 bit DEFAULT 0, c11 bit DEFAULT 0, c12 bit DEFAULT 0, c13 bit DEFAULT 0, c14 bit DEFAULT 0, c21 bit DEFAULT 0, c22 bit DEFAULT 0, c23 bit DEFAULT 0, c24 bit DEFAULT 0, c31 bit DEFAULT 0, c32 bit DEFAULT 0, c33 bit DEFAULT 0, c34 bit DEFAULT 0, c41 bit DEFAULT 0, c42 bit DEFAULT 0, c43 bit DEFAULT 0, c44 bit DEFAULT 0, c51 bit DEFAULT 0, c52 bit DEFAULT 0, c53 bit DEFAULT 0, c54 bit DEFAULT 0,
    d1 bit DEFAULT 0, d2 bit DEFAULT 0, d3 bit DEFAULT 0, d4 bit DEFAULT 0, d5 bit DEFAULT 0, d6 bit DEFAULT 0, d7 bit DEFAULT 0, d8 bit DEFAULT 0, d9 bit DEFAULT 0, d11 bit DEFAULT 0, d12 bit DEFAULT 0, d13 bit DEFAULT 0, d14 bit DEFAULT 0, d15 bit DEFAULT 0, d21 bit DEFAULT 0, d22 bit DEFAULT 0, d23 bit DEFAULT 0, d24 bit DEFAULT 0, d25 bit DEFAULT 0, d31 bit DEFAULT 0, d32 bit DEFAULT 0, d33 bit DEFAULT 0, d34 bit DEFAULT 0, d35 bit DEFAULT 0, d41 bit DEFAULT 0, d42 bit DEFAULT 0, d43 bit DEFAULT 0, d44 bit DEFAULT 0, d45 bit DEFAULT 0, d51 bit DEFAULT 0, d52 bit DEFAULT 0, d53 bit DEFAULT 0, d54 bit DEFAULT 0, d55 bit DEFAULT 0,
    e1 bit DEFAULT 0, e2 bit DEFAULT 0, e3 bit DEFAULT 0, e4 bit DEFAULT 0, e5 bit DEFAULT 0, e6 bit DEFAULT 0, e7 bit DEFAULT 0, e8 bit DEFAULT 0, e9 bit DEFAULT 0, e11 bit DEFAULT 0, e12 bit DEFAULT 0, e13 bit DEFAULT 0, e14 bit DEFAULT 0, e15 bit DEFAULT 0, e21 bit DEFAULT 0, e22 bit DEFAULT 0, e23 bit DEFAULT 0, e24 bit DEFAULT 0, e25 bit DEFAULT 0, e31 bit DEFAULT 0, e32 bit DEFAULT 0, e33 bit DEFAULT 0, e34 bit DEFAULT 0, e35 bit DEFAULT 0, e41 bit DEFAULT 0, e42 bit DEFAULT 0, e43 bit DEFAULT 0, e44 bit DEFAULT 0,
    f1 bit DEFAULT 0, f2 bit DEFAULT 0, f3 bit DEFAULT 0, f4 bit DEFAULT 0, f5 bit DEFAULT 0, f6 bit DEFAULT 0, f7 bit DEFAULT 0, f8 bit DEFAULT 0, f9 bit DEFAULT 0,
    g1 bit DEFAULT 0, g2 bit DEFAULT 0, g3 bit DEFAULT 0, g4 bit DEFAULT 0, g5 bit DEFAULT 0, g6 bit DEFAULT 0, g7 bit DEFAULT 0, g8 bit DEFAULT 0, g9 bit DEFAULT 0,
    o1 bit DEFAULT 0, o2 bit DEFAULT 0, o3 bit DEFAULT 0, o4 bit DEFAULT 0, o5 bit DEFAULT 0, o6 bit DEFAULT 0, o7 bit DEFAULT 0, o8 bit DEFAULT 0, o9 bit DEFAULT 0,
    [TimeStamp] nvarchar(20) DEFAULT (REPLACE(REPLACE(REPLACE(CONVERT(varchar(19), GETDATE(), 120), '-', ''), ' ', ''), ':', ''))
)
GO

CREATE TABLE dyelog (
    id int IDENTITY(1,1) PRIMARY KEY,
    hostname nvarchar(100), Nip nvarchar(50), username nvarchar(30),
    FormTitle nvarchar(100), CmdName nvarchar(100), LogText nvarchar(1000),
    createdatetime datetime DEFAULT GETDATE()
)
GO

CREATE TABLE s_log (
    id int IDENTITY(1,1) PRIMARY KEY,
    yhmc nvarchar(30), FormTitle nvarchar(100), CmdName nvarchar(100), LogText nvarchar(1000),
    HostName nvarchar(100), createdatetime datetime DEFAULT GETDATE()
)
GO

CREATE TABLE s_upgrade (
    ver nvarchar(20)
)
GO

-- Last number handed out per kind of form (getFormNo).
CREATE TABLE FormNoCounter (
    FormName nvarchar(20) PRIMARY KEY,
    Prefix nvarchar(4),
    LastNo int
)
GO

-- One row per dye line of a process or correction sheet; prices is the dye's latest price
-- dated on or before the sheet's date (NULL when it has none).
CREATE VIEW DyeUsageList_v AS
SELECT a.ProcDate, a.FormNo, a.DyeLotNo, a.FormCategory,
    CASE a.FormCategory WHEN 1 THEN N'工艺单' WHEN 2 THEN N'加修单' ELSE N'' END AS FormName,
    a.ProcFormNo, b.DyeCode, b.DyeModel, b.DyeName, b.DyeUnits, b.DyeCategory,
    b.ActualQyt AS qty,
    (SELECT TOP 1 p.prices FROM PricesTB AS p
     WHERE p.dyeid = b.DyeID AND p.pricesDate <= a.ProcDate
     ORDER BY p.pricesDate DESC, p.id DESC) AS prices,
    CASE b.DyeCategory WHEN 0 THEN N'染料' ELSE N'助剂' END AS DyeType
FROM Process AS a INNER JOIN ProcessDetail AS b ON a.ProcID = b.ProcId
GO

CREATE VIEW pricesTb_v AS
SELECT a.dyeid, b.DyeCode, b.DyeModel, b.DyeName, b.DyeUnits, a.prices,
    CONVERT(varchar(10), a.pricesDate, 120) AS pricesDate, b.DyeCategory,
    CASE b.DyeCategory WHEN 0 THEN N'染料' ELSE N'助剂' END AS dyetype,
    a.FormNo, a.createuser, a.modifyuser, a.modifydate, a.id
FROM PricesTB AS a INNER JOIN Dyestuff AS b ON a.dyeid = b.DyeID
GO

-- Next form number of a kind, e.g. GY00000001; the row lock taken by the UPDATE holds until
-- the caller's transaction ends, so two sheets never get the same number.
CREATE PROCEDURE getFormNo @FormName nvarchar(20) AS
UPDATE FormNoCounter SET LastNo = LastNo + 1 WHERE FormName = @FormName
SELECT Prefix + RIGHT('00000000' + CAST(LastNo AS varchar(10)), 8) AS FormNo
FROM FormNoCounter WHERE FormName = @FormName
GO

INSERT INTO FormNoCounter (FormName, Prefix, LastNo) VALUES ('PROCFRM', 'GY', 0)
INSERT INTO FormNoCounter (FormName, Prefix, LastNo) VALUES ('CORRFRM', 'JX', 0)
GO

INSERT INTO SysConfig (ReportName, MustProdColor, MustProdName, AutoPrint, CreateBlankCorrFrm,
    o1, o2, o3, o4, o5, o6, o7, o8, o9, o10, CreateFromProcFrm,
    PageName, PageWidth, PageHeight, Landscape)
VALUES ('Report01.rdlc', 0, 0, 0, 0,
    0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0,
    'A4', 21.0, 29.7, 0)
GO

INSERT INTO CropInfo (CorpName) VALUES (N'公司名称')
GO

-- Sign-in: UserCode admin, pwd admin (plain text), every right.
INSERT INTO Users (UserCode, UserName, pwd) VALUES ('admin', 'admin', 'admin')
UPDATE Users SET
    a1 = 1, a2 = 1, a3 = 1, a4 = 1, a5 = 1, a6 = 1, a7 = 1, a8 = 1, a9 = 1, a11 = 1, a12 = 1, a13 = 1, a14 = 1, a21 = 1, a22 = 1, a23 = 1, a24 = 1, a31 = 1, a32 = 1, a33 = 1, a34 = 1, a41 = 1, a42 = 1, a43 = 1, a44 = 1, a51 = 1, a52 = 1, a53 = 1, a54 = 1, a55 = 1, a61 = 1, a62 = 1, a63 = 1, a64 = 1,
    b1 = 1, b2 = 1, b3 = 1, b4 = 1, b5 = 1, b6 = 1, b7 = 1, b8 = 1, b9 = 1, b11 = 1, b12 = 1, b13 = 1, b14 = 1, b21 = 1, b22 = 1, b23 = 1, b24 = 1, b31 = 1, b32 = 1, b33 = 1, b34 = 1, b41 = 1, b42 = 1, b43 = 1, b44 = 1, b51 = 1, b52 = 1, b53 = 1, b54 = 1,
    c1 = 1, c2 = 1, c3 = 1, c4 = 1, c5 = 1, c6 = 1, c7 = 1, c8 = 1, c9 = 1, c11 = 1, c12 = 1, c13 = 1, c14 = 1, c21 = 1, c22 = 1, c23 = 1, c24 = 1, c31 = 1, c32 = 1, c33 = 1, c34 = 1, c41 = 1, c42 = 1, c43 = 1, c44 = 1, c51 = 1, c52 = 1, c53 = 1, c54 = 1,
    d1 = 1, d2 = 1, d3 = 1, d4 = 1, d5 = 1, d6 = 1, d7 = 1, d8 = 1, d9 = 1, d11 = 1, d12 = 1, d13 = 1, d14 = 1, d15 = 1, d21 = 1, d22 = 1, d23 = 1, d24 = 1, d25 = 1, d31 = 1, d32 = 1, d33 = 1, d34 = 1, d35 = 1, d41 = 1, d42 = 1, d43 = 1, d44 = 1, d45 = 1, d51 = 1, d52 = 1, d53 = 1, d54 = 1, d55 = 1,
    e1 = 1, e2 = 1, e3 = 1, e4 = 1, e5 = 1, e6 = 1, e7 = 1, e8 = 1, e9 = 1, e11 = 1, e12 = 1, e13 = 1, e14 = 1, e15 = 1, e21 = 1, e22 = 1, e23 = 1, e24 = 1, e25 = 1, e31 = 1, e32 = 1, e33 = 1, e34 = 1, e35 = 1, e41 = 1, e42 = 1, e43 = 1, e44 = 1,
    f1 = 1, f2 = 1, f3 = 1, f4 = 1, f5 = 1, f6 = 1, f7 = 1, f8 = 1, f9 = 1,
    g1 = 1, g2 = 1, g3 = 1, g4 = 1, g5 = 1, g6 = 1, g7 = 1, g8 = 1, g9 = 1,
    o1 = 1, o2 = 1, o3 = 1, o4 = 1, o5 = 1, o6 = 1, o7 = 1, o8 = 1, o9 = 1
WHERE UserCode = 'admin'
GO

-- Samples, so that a new install can make a recipe: the pickers only pick, no screen adds these.
INSERT INTO Customer (CusCode, CusName, CreateUser) VALUES ('C001', N'示例客户一', 'admin')
INSERT INTO Customer (CusCode, CusName, CreateUser) VALUES ('C002', N'示例客户二', 'admin')
INSERT INTO Material (MatCode, MatName, CreateUser) VALUES ('M001', N'全棉纱', 'admin')
INSERT INTO Material (MatCode, MatName, CreateUser) VALUES ('M002', N'涤纶纱', 'admin')
INSERT INTO ProdColor (ProdColor) VALUES (N'红色')
INSERT INTO ProdColor (ProdColor) VALUES (N'蓝色')
INSERT INTO Product (ProdCode, ProdName, Units, CreateUser) VALUES ('P001', N'全棉色纱', 'kg', 'admin')
INSERT INTO Product (ProdCode, ProdName, Units, CreateUser) VALUES ('P002', N'涤纶色纱', 'kg', 'admin')
GO
