-- cafedb schema for the Cafe Management System (T-SQL; runs on SQL Server, and in the
-- SQL Server stand-in in stubs/SqlServer). Run it inside an empty database named cafedb.

create table employee (
    empid int identity(1,1) primary key,
    empName nvarchar(100) not null,
    empEmail nvarchar(100) not null,
    empCode nvarchar(50) not null,
    login int not null default 0
);

create table cattbl (
    catid int identity(1,1) primary key,
    catName nvarchar(100) not null
);

create table producttbl (
    proid int identity(1,1) primary key,
    proName nvarchar(100),
    proPrice int,
    category nvarchar(100),
    description nvarchar(max)
);

create table customertbl (
    custid int identity(1,1) primary key,
    custName nvarchar(100),
    custEmail nvarchar(100),
    modeOfPayment nvarchar(50),
    custtable nvarchar(20) null
);

create table ordertbl (
    orderid int identity(1,1) primary key,
    custid int references customertbl(custid) on delete cascade,
    category nvarchar(100),
    product nvarchar(100),
    price int,
    quantity int,
    total int,
    orderDate nvarchar(50),
    paycheck bit not null default 0,
    payid int null
);

create table bill (
    billid int identity(1,1) primary key,
    cid int references customertbl(custid) on delete cascade,
    totalAmount int,
    payment bit not null default 0
);

create table payment (
    payid int identity(1,1) primary key,
    custid int,
    paidAmt int,
    discountAmt int,
    payDate date
);

create table cafeTable (
    tableid int identity(1,1) primary key,
    tableName nvarchar(20) not null,
    tableStatus int not null default 0,
    tableTime datetime null
);

insert into employee (empName, empEmail, empCode, login) values ('Admin', 'admin@cafe.com', '1234', 0);

insert into cafeTable (tableName, tableStatus, tableTime) values
    ('T1', 0, null), ('T2', 0, null), ('T3', 0, null), ('T4', 0, null),
    ('T5', 0, null), ('T6', 0, null), ('T7', 0, null), ('T8', 0, null),
    ('T9', 0, null), ('T10', 0, null), ('T11', 0, null), ('T12', 0, null);
