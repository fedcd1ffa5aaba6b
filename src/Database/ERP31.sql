-- The ERP31 tables that the security module reads and writes.

CREATE TABLE SYS_LOG (
    SYS_ID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    MChine nvarchar(200) NULL,
    IP varchar(20) NULL,
    UserID varchar(20) NULL,
    Created datetime NULL,
    Module nvarchar(200) NULL,
    Action int NULL,
    Action_Name nvarchar(50) NULL,
    Reference varchar(20) NULL,
    Description nvarchar(255) NULL,
    Active bit NULL
);

CREATE TABLE SYS_GROUP (
    Group_ID varchar(20) NOT NULL PRIMARY KEY,
    Group_Name nvarchar(100) NULL,
    Group_NameEn nvarchar(100) NULL,
    Description nvarchar(255) NULL,
    Active bit NULL
);
