-- The tables the program's forms and reports read, beside the style tables of 01_tables.sql.

-- Users the login dialog checks (USER_POS: permission, USER_SAJ: business site)
CREATE TABLE T_USER (
    USER_ID      VARCHAR(20) NOT NULL PRIMARY KEY,
    USER_PASS    VARCHAR(50) NOT NULL,
    USER_NAME    NVARCHAR(30),
    USER_POS     VARCHAR(1),
    USER_SAJ     VARCHAR(2)
)

-- Print settings of each report, under the report's (and its layout file's) name
CREATE TABLE T_REPORT (
    REPORT_NAME   NVARCHAR(50) NOT NULL PRIMARY KEY,
    MARGIN_TOP    INT,
    MARGIN_BOTTON INT,
    REPEATROWEND  INT,
    ORIENTATION   INT,
    CENTERING     INT
)

-- Fabrics (items)
CREATE TABLE PFK7111 (
    K7111_FCODE  VARCHAR(6) NOT NULL PRIMARY KEY,
    K7111_FNAME  NVARCHAR(50)
)

-- Knitting customers
CREATE TABLE TSL15 (
    KCODE        VARCHAR(4) NOT NULL PRIMARY KEY,
    KNAME        NVARCHAR(50)
)

-- Buyers, basic codes (KSEL 101: order types), customers, orders and approvals
CREATE TABLE T_BUYER (
    BUYER        VARCHAR(6) NOT NULL PRIMARY KEY,
    BNAME        NVARCHAR(50)
)

CREATE TABLE T_BASIC (
    KSEL         VARCHAR(3) NOT NULL,
    KCODE        VARCHAR(6) NOT NULL,
    KSNAME       NVARCHAR(30),
    PRIMARY KEY (KSEL, KCODE)
)

CREATE TABLE T_CUSTOMER (
    GCODE        VARCHAR(6) NOT NULL PRIMARY KEY,
    GNAME        NVARCHAR(50)
)

CREATE TABLE T_ORDER (
    FILENO       VARCHAR(12) NOT NULL PRIMARY KEY,
    GCODE        VARCHAR(6),
    BUYER        VARCHAR(6),
    STNO         NVARCHAR(30),
    PONO         NVARCHAR(30),
    POTCD        VARCHAR(6)
)

CREATE TABLE T_APPROVAL (
    IDATE        VARCHAR(8) NOT NULL,
    ISEQ         VARCHAR(5) NOT NULL,
    PRIMARY KEY (IDATE, ISEQ)
)

-- The sales organisation: divisions (BUSEO1), departments (BUSEO2) and the teams under them,
-- with the customer divisions (사업본부 / 사업부 / 팀) each team serves
CREATE TABLE JWDB_VIET.DBO.BUSEO1 (
    DEPT1        VARCHAR(4) NOT NULL PRIMARY KEY,
    DEPT1_NAME   NVARCHAR(30)
)

CREATE TABLE JWDB_VIET.DBO.BUSEO2 (
    DEPT2        VARCHAR(4) NOT NULL PRIMARY KEY,
    DEPT2_NAME   NVARCHAR(30),
    DEPT1        VARCHAR(4)
)

CREATE TABLE T_DEPT (
    TEAM_CODE    VARCHAR(10) NOT NULL PRIMARY KEY,
    TEAM_NAME    NVARCHAR(30),
    PART_CODE    VARCHAR(10),
    PART_NAME    NVARCHAR(30),
    DEPT_CODE    VARCHAR(10),
    DEPT_NAME    NVARCHAR(30),
    GCODE        VARCHAR(6),
    DEPT2        VARCHAR(4)
)

-- Dated movements, which the reports add up: KIND (ORDER, INPUT, PRODUCT, CHARGE, ...), the process
-- (GJCODE) and its group (GJGROUP: KNITTING, DYEING, PRINT, BRUSH, SHIP), customer and vendor,
-- sales team, style, item, colour, quantity, weight and amount, the work type (BSEL 1 main work,
-- 2 sample, 3 return), in-house or outsourced (JBGU 1, 2), job work or export (SJGU 1, 2) and
-- the state (WCHK 1 in progress, 2 finished)
CREATE TABLE T_MOVE (
    MOVE_NO      INT NOT NULL PRIMARY KEY,
    MDATE        VARCHAR(8) NOT NULL,
    KIND         VARCHAR(20) NOT NULL,
    GJCODE       VARCHAR(20),
    GJGROUP      VARCHAR(10),
    GCODE        VARCHAR(6),
    GCODE2       VARCHAR(6),
    TEAM_CODE    VARCHAR(10),
    STNO         NVARCHAR(30),
    FCODE        VARCHAR(6),
    CNAME        NVARCHAR(30),
    QTY          FLOAT,
    WGT          FLOAT,
    AMT          FLOAT,
    BSEL         VARCHAR(1),
    JBGU         INT,
    SJGU         INT,
    WCHK         INT
)
GO
