-- The ERP's own tables, with the columns the program and the DI API stand-in use. Applied to the
-- company database before db/empresa.sql.
create table OWHS (WhsCode varchar(8) primary key, WhsName varchar(100));
create table OITM (
    ItemCode varchar(50) primary key,
    ItemName varchar(100),
    UserText text,
    DfltWH varchar(8),
    AvgPrice float default 0,
    ManBtchNum char(1) default 'N',
    CodeBars varchar(20)
);
create table OITW (ItemCode varchar(50), WhsCode varchar(8), OnHand float default 0, primary key (ItemCode, WhsCode));
create table OIBT (ItemCode varchar(50), BatchNum varchar(36), WhsCode varchar(8), Quantity float default 0, ExpDate timestamp, primary key (ItemCode, BatchNum, WhsCode));
-- Bills of materials: the header (its quantity column is spelt so in the ERP) and components.
create table OITT (Code varchar(50) primary key, Qauntity float, U_XX_ModPrep text, UpdateDate timestamp);
create table ITT1 (Father varchar(50), ChildNum integer, Code varchar(50), Quantity float, Warehouse varchar(8), primary key (Father, ChildNum));
create table NNM1 (Series integer primary key, ObjectCode integer, SeriesName varchar(50));

-- Documents: every type has the same header and lines.
create table OPOR (
    DocEntry integer primary key,
    DocNum integer,
    Series integer,
    DocDate timestamp,
    CardCode varchar(15),
    CardName varchar(100),
    Address varchar(254),
    Comments varchar(254),
    ShipToCode varchar(50),
    SlpCode integer,
    DocStatus char(1) default 'O',
    U_XX_MTR varchar(20),
    Filler varchar(8)
);
create table POR1 (
    DocEntry integer,
    LineNum integer,
    ItemCode varchar(50),
    Dscription varchar(100),
    Quantity float,
    OpenQty float,
    Price float,
    WhsCode varchar(8),
    LineStatus char(1) default 'O',
    BaseType integer,
    BaseEntry integer,
    BaseLine integer,
    SlpCode integer,
    CodeBars varchar(20),
    primary key (DocEntry, LineNum)
);
create table ORDR (like OPOR including all);
create table RDR1 (like POR1 including all);
create table OINV (like OPOR including all);
create table INV1 (like POR1 including all);
create table ODLN (like OPOR including all);
create table DLN1 (like POR1 including all);
create table OIGN (like OPOR including all);
create table IGN1 (like POR1 including all);
create table OIGE (like OPOR including all);
create table IGE1 (like POR1 including all);
create table OWTR (like OPOR including all);
create table WTR1 (like POR1 including all);
-- The batches of each document line.
create table IBT1 (BaseType integer, BaseEntry integer, BaseLinNum integer, ItemCode varchar(50), BatchNum varchar(36), WhsCode varchar(8), Quantity float, ExpDate timestamp);

create table OWOR (
    DocEntry integer primary key,
    DocNum integer,
    Series integer,
    ItemCode varchar(50),
    Warehouse varchar(8),
    PlannedQty float,
    DueDate timestamp,
    Status char(1),
    Type char(1),
    CmpltQty float default 0
);
create table WOR1 (DocEntry integer, LineNum integer, ItemCode varchar(50), wareHouse varchar(8), BaseQty float, PlannedQty float, IssuedQty float default 0, primary key (DocEntry, LineNum));
