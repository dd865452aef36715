-- drabeDex: the program's database (SQL Server, T-SQL).
-- The SQL Server stand-in (stubs/SqlServer) runs this script on a new database file.

-- Users and their right codes (the login dialog, GetPo / TestPower).
CREATE TABLE Users (
    UserID int IDENTITY(1,1) PRIMARY KEY,
    UserName nvarchar(50) NOT NULL,
    Password nvarchar(50) NOT NULL
);
CREATE TABLE UserRight (
    UserRightID int IDENTITY(1,1) PRIMARY KEY,
    UserName nvarchar(50) NOT NULL,
    RightCode int NOT NULL
);
INSERT INTO Users (UserName, Password) VALUES (N'admin', N'admin');
INSERT INTO UserRight (UserName, RightCode) VALUES
(N'admin', 25),
(N'admin', 26),
(N'admin', 27),
(N'admin', 28),
(N'admin', 29),
(N'admin', 30),
(N'admin', 43),
(N'admin', 44),
(N'admin', 45),
(N'admin', 46),
(N'admin', 47),
(N'admin', 48),
(N'admin', 222),
(N'admin', 223),
(N'admin', 224),
(N'admin', 225),
(N'admin', 226),
(N'admin', 227),
(N'admin', 228),
(N'admin', 229),
(N'admin', 230),
(N'admin', 231),
(N'admin', 232),
(N'admin', 233),
(N'admin', 234),
(N'admin', 235),
(N'admin', 236),
(N'admin', 237),
(N'admin', 238),
(N'admin', 239),
(N'admin', 240),
(N'admin', 241),
(N'admin', 242),
(N'admin', 243),
(N'admin', 244),
(N'admin', 245),
(N'admin', 246),
(N'admin', 247),
(N'admin', 248),
(N'admin', 249),
(N'admin', 250),
(N'admin', 251),
(N'admin', 252),
(N'admin', 253),
(N'admin', 254),
(N'admin', 255),
(N'admin', 256),
(N'admin', 257),
(N'admin', 258),
(N'admin', 259),
(N'admin', 260),
(N'admin', 261),
(N'admin', 262),
(N'admin', 263),
(N'admin', 264),
(N'admin', 265),
(N'admin', 266),
(N'admin', 267),
(N'admin', 268),
(N'admin', 269),
(N'admin', 270),
(N'admin', 271),
(N'admin', 272),
(N'admin', 273),
(N'admin', 274),
(N'admin', 275),
(N'admin', 276),
(N'admin', 277),
(N'admin', 278),
(N'admin', 279);

-- == Rental, products, units and lookup tables (drabeDexDataSet2, 5, 6, 11, 12; eCommDBCall) ==

-- Lookup lists read by eCommDBCall: warehouses, employees, departments, suppliers, payment methods,
-- purchase types, product types and product names (CPMC.CPLXID is the product type).
CREATE TABLE CK (
    CKID int IDENTITY(1,1) PRIMARY KEY,
    MC nvarchar(50) NOT NULL
);
CREATE TABLE Employee (
    EmployeeID int IDENTITY(1,1) PRIMARY KEY,
    EmployeeName nvarchar(50) NOT NULL
);
CREATE TABLE BM (
    BMID int IDENTITY(1,1) PRIMARY KEY,
    MC nvarchar(50) NOT NULL
);
CREATE TABLE GYS (
    GYSID int IDENTITY(1,1) PRIMARY KEY,
    MC nvarchar(100) NOT NULL
);
CREATE TABLE ZFFS (
    ZFFSID int IDENTITY(1,1) PRIMARY KEY,
    MC nvarchar(50) NOT NULL
);
CREATE TABLE CGLX (
    CGLXID int IDENTITY(1,1) PRIMARY KEY,
    MC nvarchar(50) NOT NULL
);
CREATE TABLE CPLX (
    CPLXID int IDENTITY(1,1) PRIMARY KEY,
    MC nvarchar(50) NOT NULL
);
CREATE TABLE CPMC (
    CPMCID int IDENTITY(1,1) PRIMARY KEY,
    CPLXID int NOT NULL,
    MC nvarchar(100) NOT NULL
);

-- Customers (frmHire looks the name up by CustomerNumber).
CREATE TABLE Cus (
    CusID int IDENTITY(1,1) PRIMARY KEY,
    CustomerNumber nvarchar(50) NOT NULL,
    CustomerName nvarchar(100) NOT NULL,
    Contact nvarchar(50),
    Phone nvarchar(50),
    Address nvarchar(200)
);

-- Products (HWXX) and equipment units (QCLBK, one row per serial number; QCLBK.BH = HWXX.BH).
CREATE TABLE HWXX (
    HWXXID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50) NOT NULL,
    CPLX nvarchar(50),
    CPMC nvarchar(100),
    GuiG nvarchar(50),
    TXM nvarchar(50),
    PP nvarchar(50),
    JLDW nvarchar(50),
    JHJ money,
    Price money,
    Price1 money,
    Price2 money,
    Price3 money,
    Price4 money,
    Descri nvarchar(200),
    DKC decimal(18,0),
    GKC decimal(18,0)
);
CREATE TABLE QCLBK (
    QCLBKID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50) NOT NULL,
    SerialNumber nvarchar(50) NOT NULL,
    CK nvarchar(50),
    Status nvarchar(20),
    Descri nvarchar(200)
);

-- Rental contracts (Hire) and their lines (HireNR). A returned line has Status 归还 and GHSJ; checking it
-- into stock sets QDSL (checked quantity), RKSJ (stock-in time) and Descri. The returned lines
-- (drabeDexDataSet6.HireghNR) are the HireNR rows whose Status is 归还.
CREATE TABLE Hire (
    HireID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50) NOT NULL,
    KHBH nvarchar(50),
    KHMC nvarchar(100),
    JBR nvarchar(50),
    SFZ nvarchar(50),
    Phone nvarchar(50),
    GDDZ nvarchar(200),
    DateOn datetime NOT NULL,
    DateOff datetime NOT NULL,
    SJDate datetime,
    JFFS nvarchar(20),
    Descri nvarchar(max),
    Status nvarchar(20),
    YaJin money,
    FKFS nvarchar(20),
    Price money
);
CREATE TABLE HireNR (
    HireNRID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50) NOT NULL,
    BM nvarchar(50),
    LX nvarchar(50),
    MC nvarchar(100),
    GG nvarchar(50),
    DW nvarchar(50),
    SL nvarchar(50),
    DJ money,
    ZJ money NOT NULL,
    Status nvarchar(20),
    GHSJ datetime,
    QDSL int,
    RKSJ datetime,
    Descri nvarchar(200)
);

-- Settlement schedule (JSD), receivables (YS: YSBH receivable number, BH contract number),
-- suspension lines (CLBTNR) and loss compensation lines (DSPCNR) of a contract.
CREATE TABLE JSD (
    JSDID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    KHMC nvarchar(100),
    HTBH nvarchar(50) NOT NULL,
    ND int,
    YD int,
    D1 datetime,
    D2 datetime,
    ZJ money NOT NULL,
    ZF money NOT NULL,
    YKBT money NOT NULL,
    DPF money NOT NULL,
    SJSK money NOT NULL,
    QFJE money,
    JFFS nvarchar(20),
    JSSJ datetime,
    STATUS nvarchar(20)
);
CREATE TABLE YS (
    YSID int IDENTITY(1,1) PRIMARY KEY,
    YSBH nvarchar(50),
    BH nvarchar(50) NOT NULL,
    KHBH nvarchar(50),
    Fee money,
    SumFee money,
    Employee nvarchar(50),
    DateOn datetime,
    Descri nvarchar(200),
    SSFee money,
    SKFS nvarchar(20),
    LRSJ datetime,
    Status nvarchar(20),
    PJH nvarchar(50),
    SL int,
    ZQ int,
    JMJE money
);
CREATE TABLE CLBTNR (
    CLBTNRID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50) NOT NULL,
    MC nvarchar(100),
    GG nvarchar(50),
    DW nvarchar(50),
    SL1 nvarchar(50),
    DateOn datetime,
    DateOff datetime,
    TS int,
    DJ money,
    ZJ money
);
CREATE TABLE DSPCNR (
    DSPCNRID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50) NOT NULL,
    MC nvarchar(100),
    GG nvarchar(50),
    DW nvarchar(50),
    DateOn datetime,
    SL nvarchar(50),
    DJ money,
    ZJ money
);

INSERT INTO CK (MC) VALUES (N'一号仓库'), (N'二号仓库');
INSERT INTO Employee (EmployeeName) VALUES (N'张伟'), (N'李娜'), (N'王强');
INSERT INTO BM (MC) VALUES (N'租赁部'), (N'采购部'), (N'仓储部'), (N'财务部');
INSERT INTO GYS (MC) VALUES (N'北京华建机械设备有限公司'), (N'上海恒通工程机械有限公司');
INSERT INTO ZFFS (MC) VALUES (N'现金'), (N'银行转账'), (N'支票');
INSERT INTO CGLX (MC) VALUES (N'设备采购'), (N'配件采购');
INSERT INTO CPLX (MC) VALUES (N'挖掘机'), (N'发电机'), (N'脚手架');
INSERT INTO CPMC (CPLXID, MC) VALUES
(1, N'小型挖掘机'),
(1, N'中型挖掘机'),
(2, N'柴油发电机'),
(3, N'钢管脚手架');
INSERT INTO Cus (CustomerNumber, CustomerName, Contact, Phone, Address) VALUES
(N'KH001', N'北京城建第一工程公司', N'刘明', N'13800138001', N'北京市朝阳区建国路88号'),
(N'KH002', N'上海浦东路桥建设公司', N'陈静', N'13900139002', N'上海市浦东新区世纪大道100号');
INSERT INTO HWXX (BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, JHJ, Price, Price1, Price2, Price3, Price4, Descri, DKC, GKC) VALUES
(N'WJ001', N'挖掘机', N'小型挖掘机', N'SY60C', N'XXWJJ', N'三一', N'台', 300000, 800, 0, 0, 0, 0, N'', 1, 10),
(N'FD001', N'发电机', N'柴油发电机', N'50kW', N'CYFDJ', N'康明斯', N'台', 60000, 300, 0, 0, 0, 0, N'', 2, 20),
(N'JS001', N'脚手架', N'钢管脚手架', N'6m', N'GGJSJ', N'友发', N'套', 2000, 20, 0, 0, 0, 0, N'', 10, 200);
-- Serial numbers are digits only: the return screen (frmHireGHNR) converts the serial to a number.
INSERT INTO QCLBK (BH, SerialNumber, CK, Status, Descri) VALUES
(N'WJ001', N'1001', N'一号仓库', N'待租', N''),
(N'WJ001', N'1002', N'一号仓库', N'待租', N''),
(N'FD001', N'2001', N'一号仓库', N'待租', N''),
(N'FD001', N'2002', N'二号仓库', N'待租', N''),
(N'JS001', N'3001', N'二号仓库', N'待租', N'');

-- == Purchasing and stock (drabeDexDataSet3, 4) ==
-- Purchase orders (采购订单) and their lines. CGDDNR.Descri keeps the GYSXZID of the selection line a line came from.
CREATE TABLE CGDD (
    CGDDID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    DateOn datetime,
    LX nvarchar(50),
    CK nvarchar(50),
    Employee nvarchar(50),
    BM nvarchar(50),
    Status nvarchar(10),
    GYS nvarchar(100),
    Address nvarchar(200),
    HTBH nvarchar(50),
    Phone nvarchar(50),
    JHFS nvarchar(20),
    JHSJ datetime,
    JHAddress nvarchar(200),
    FKYD nvarchar(200),
    ZFFS nvarchar(20),
    SFKP nvarchar(10),
    FPLX nvarchar(20),
    JSFS nvarchar(20),
    Price money,
    Descri nvarchar(200),
    DYSQDBH nvarchar(50),
    YFDH nvarchar(50)
);
CREATE TABLE CGDDNR (
    CGDDNRID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    BM nvarchar(50),
    MC nvarchar(100),
    SL decimal(18,2),
    Price money,
    GuiG nvarchar(50),
    JLDW nvarchar(20),
    Descri nvarchar(200)
);
-- Supplier selection (供应商选择): approved lines purchase orders are made from. BH = the selection's number
-- (CGDD.DYSQDBH), Status 审核 / 已下单, XD 否 / 是 = the line is taken into an order.
CREATE TABLE GYSXZ (
    GYSXZID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    DateOn datetime,
    GYS nvarchar(100),
    Address nvarchar(200),
    Phone nvarchar(50),
    BM nvarchar(50),
    MC nvarchar(100),
    SL decimal(18,2),
    Price money,
    GuiG nvarchar(50),
    JLDW nvarchar(20),
    Status nvarchar(10),
    XD nvarchar(10),
    Descri nvarchar(200)
);
-- Payables (应付单), one per approved purchase order (CGDH = CGDD.BH, BH = CGDD.YFDH).
CREATE TABLE YFD (
    YFDID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    CGDH nvarchar(50),
    LX nvarchar(50),
    DateOn datetime,
    Price money,
    GYS nvarchar(100),
    LXR nvarchar(50),
    Phone nvarchar(50),
    FKFS nvarchar(20),
    FKQX datetime,
    SFKP nvarchar(10),
    FPLX nvarchar(20),
    JKFS nvarchar(20),
    JBR nvarchar(50),
    BM nvarchar(50),
    Status nvarchar(10),
    Descri nvarchar(200)
);
-- Arrival notes (到货单; DDBH = CGDD.BH; Status 审核 = free, 入库 = taken by a stock-in note) and their lines.
CREATE TABLE DHD (
    DHDID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    DDBH nvarchar(50),
    DaetOn datetime,
    CGLX nvarchar(50),
    CK nvarchar(50),
    GYS nvarchar(100),
    JHFS nvarchar(20),
    JHSJ datetime,
    JHR nvarchar(50),
    JHAddress nvarchar(200),
    Phone nvarchar(50),
    FKYD nvarchar(200),
    SFKP nvarchar(10),
    FPLX nvarchar(20),
    JKFS nvarchar(20),
    ZFFS nvarchar(20),
    YFJS nvarchar(20),
    YunFei money,
    WLGS nvarchar(100),
    WLLXR nvarchar(50),
    WLPhone nvarchar(50),
    Price money,
    JBR nvarchar(50),
    BM nvarchar(50),
    Status nvarchar(10),
    Descri nvarchar(200)
);
CREATE TABLE DHDNR (
    DHDNRID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    BM nvarchar(50),
    MC nvarchar(100),
    SL decimal(18,2),
    Price money,
    GuiG nvarchar(50),
    JLDW nvarchar(20),
    Descri nvarchar(200)
);
-- Stock-in notes (入库单; DHD = DHD.BH; Status 未审核 / 审核) and their lines.
CREATE TABLE RKD (
    RKDID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    DHD nvarchar(50),
    DateOn datetime,
    LX nvarchar(50),
    CK nvarchar(50),
    GYS nvarchar(100),
    JBR nvarchar(50),
    BM nvarchar(50),
    Descri nvarchar(200),
    Status nvarchar(10)
);
CREATE TABLE RKDNR (
    RKDNRID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    BM nvarchar(50),
    MC nvarchar(100),
    SL decimal(18,2),
    Price money,
    GuiG nvarchar(50),
    JLDW nvarchar(20),
    Descri nvarchar(200)
);
-- Stock ledger (库存账): one header per stock movement document (BH = RKD.BH or Hire.BH; LX 采购入库 / 租赁出库 /
-- 租赁撤销入库 / 归还入库 …) and its lines (SL signed: out negative).
CREATE TABLE KCZ (
    KCZID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    DateOn datetime,
    LX nvarchar(50),
    CK nvarchar(50),
    GYS nvarchar(100),
    JBR nvarchar(50),
    BM nvarchar(50),
    Descri nvarchar(200)
);
CREATE TABLE KCZNR (
    KCZNRID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    BM nvarchar(50),
    MC nvarchar(100),
    SL decimal(18,2),
    Price money,
    GuiG nvarchar(50),
    JLDW nvarchar(20),
    Descri nvarchar(200)
);
-- Current stock (当前库存): one row per product per movement. BH = the document, BM = HWXX.BH, SL = signed quantity,
-- JE = Price × SL. A product's current stock is SUM(SL) of its rows.
CREATE TABLE DQKC (
    DQKCID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    BM nvarchar(50),
    Price money,
    SL decimal(18,2),
    JE money,
    DateOn datetime,
    CK nvarchar(50)
);
-- Payment notes (付款单) and the payables they pay (FKDNR.DYBH = YFD.BH); accounts (账户), account movements, prepayments.
CREATE TABLE FKD (
    FKDID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    GLDD nvarchar(50),
    DateOn datetime,
    GYS nvarchar(100),
    LXR nvarchar(50),
    Phone nvarchar(50),
    FKFS nvarchar(20),
    JSJE money,
    SFJE money,
    JMJE money,
    ZH nvarchar(50),
    MC nvarchar(100),
    JBR nvarchar(50),
    BM nvarchar(50),
    Status nvarchar(10),
    Descri nvarchar(200)
);
CREATE TABLE FKDNR (
    FKDNRID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    DYBH nvarchar(50),
    Price money,
    Status nvarchar(10)
);
CREATE TABLE ZHXX (
    ZHXXID int IDENTITY(1,1) PRIMARY KEY,
    ZH nvarchar(50),
    YE money,
    Descri nvarchar(200)
);
CREATE TABLE ZHMX (
    ZHMXID int IDENTITY(1,1) PRIMARY KEY,
    ZH nvarchar(50),
    BH nvarchar(50),
    DateOn datetime,
    Price money,
    Descri nvarchar(200)
);
CREATE TABLE YUFD (
    YUFDID int IDENTITY(1,1) PRIMARY KEY,
    BH nvarchar(50),
    Price money,
    GYS nvarchar(100),
    DateOn datetime
);

-- Approved supplier selections for the purchase-order picker (no screen of this program makes them).
INSERT INTO GYSXZ (BH, DateOn, GYS, Address, Phone, BM, MC, SL, Price, GuiG, JLDW, Status, XD, Descri) VALUES
(N'XZ2024001', GETDATE(), N'北京华建机械设备有限公司', N'北京市丰台区南四环西路188号', N'010-63701234', N'WJ001', N'小型挖掘机', 2, 300000, N'SY60C', N'台', N'审核', N'否', N''),
(N'XZ2024001', GETDATE(), N'北京华建机械设备有限公司', N'北京市丰台区南四环西路188号', N'010-63701234', N'FD001', N'柴油发电机', 3, 60000, N'50kW', N'台', N'审核', N'否', N''),
(N'XZ2024002', GETDATE(), N'上海恒通工程机械有限公司', N'上海市嘉定区曹安公路2000号', N'021-59501234', N'JS001', N'钢管脚手架', 50, 2000, N'6m', N'套', N'审核', N'否', N'');
-- Approved arrival notes with their lines for the stock-in picker (no screen of this program makes them).
INSERT INTO DHD (BH, DDBH, DaetOn, CGLX, CK, GYS, JHFS, JHSJ, JHR, JHAddress, Phone, FKYD, SFKP, FPLX, JKFS, ZFFS, YFJS, YunFei, WLGS, WLLXR, WLPhone, Price, JBR, BM, Status, Descri) VALUES
(N'DHD2024001', N'CGDD2024301', GETDATE(), N'设备采购', N'一号仓库', N'北京华建机械设备有限公司', N'送货', GETDATE(), N'赵刚', N'一号仓库', N'010-63701234', N'货到三十天内付清', N'是', N'增值税专用发票', N'货到付款', N'银行转账', N'供方承担', 0, N'', N'', N'', 780000, N'李娜', N'采购部', N'审核', N''),
(N'DHD2024002', N'CGDD2024302', GETDATE(), N'配件采购', N'二号仓库', N'上海恒通工程机械有限公司', N'物流', GETDATE(), N'孙伟', N'二号仓库', N'021-59501234', N'月结', N'否', N'', N'月结', N'银行转账', N'需方承担', 800, N'德邦物流', N'周敏', N'13700137003', 100000, N'李娜', N'采购部', N'审核', N'');
INSERT INTO DHDNR (BH, BM, MC, SL, Price, GuiG, JLDW, Descri) VALUES
(N'DHD2024001', N'WJ001', N'小型挖掘机', 2, 300000, N'SY60C', N'台', N''),
(N'DHD2024001', N'FD001', N'柴油发电机', 3, 60000, N'50kW', N'台', N''),
(N'DHD2024002', N'JS001', N'钢管脚手架', 50, 2000, N'6m', N'套', N'');
