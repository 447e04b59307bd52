-- The company database as the program needs it: the tables and columns its SQL names.
-- Plain T-SQL; the stand-in server in stubs/SqlServer loads this folder in name order.
CREATE DATABASE JWDB_VIET
GO

-- Customers
CREATE TABLE PFK7101 (
    K7101_GCODE  VARCHAR(6) NOT NULL PRIMARY KEY,
    K7101_GNAME  NVARCHAR(50),
    K7101_XCHK   CHAR(1)
)

-- Styles of the dyeing orders (BSEL: 1 main work, 2 sample, 3 stock; SJGU: 1 job work, 2 export)
CREATE TABLE PFK1331 (
    K1331_FILENO VARCHAR(12) NOT NULL PRIMARY KEY,
    K1331_STNO   NVARCHAR(30),
    K1331_ODNO   NVARCHAR(30),
    K1331_BSEL   CHAR(1),
    K1331_SJGU   CHAR(1),
    K1331_GCODE  VARCHAR(6),
    K1331_GCODE1 VARCHAR(6)
)

-- Work kind of an order file (JBGU 5: outsourced)
CREATE TABLE PFK1332 (
    K1332_FILENO VARCHAR(12) NOT NULL PRIMARY KEY,
    K1332_JBGU   INT
)

-- Styles of the printing orders
CREATE TABLE PFK5111 (
    K5111_STNO   NVARCHAR(30) NOT NULL PRIMARY KEY,
    K5111_ODNO   NVARCHAR(30),
    K5111_OBSEL  CHAR(1),
    K5111_JBGU   INT,
    K5111_SJGU   CHAR(1),
    K5111_GCODE  VARCHAR(6),
    K5111_GCODE2 VARCHAR(6)
)

-- Knitting styles and samples, in the knitting company's database
CREATE TABLE JWDB_VIET.DBO.MK_JSTYLE (
    PO_NO        NVARCHAR(30) NOT NULL PRIMARY KEY,
    STYLE_NO     NVARCHAR(30),
    ORD_GUBN     NVARCHAR(10)
)

CREATE TABLE JWDB_VIET.DBO.SMP_MAIN (
    SMP_NO       NVARCHAR(30) NOT NULL PRIMARY KEY,
    STYLE_NO     NVARCHAR(30),
    ORD_GUBN     NVARCHAR(10),
    SMP_GUBN     NVARCHAR(10)
)
GO
