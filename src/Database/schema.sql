-- schema.sql: tables and columns of the DIP_Servey database as the program's SQL names them
-- (src/*.vb). MariaDB syntax, utf8mb4 (Thai text). Run against an empty DIP_Servey database;
-- the server runs with lower_case_table_names=1, so the names below are stored in lower case.
--
-- Conventions: every table has an AUTO_INCREMENT key (Runrecno, or the name the code uses);
-- flags the code compares with "TRUE" are BOOLEAN (TINYINT(1)); rights u_1..u_11 and active
-- hold 1/0; dates are DATETIME; money is DECIMAL; all other columns are NULL-able so partial
-- INSERTs work.
--
-- Stock.DateRec (and Stock_History's copy) is text: FrmAdd_Edit.Save.vb writes it as 'dd/MM/yyyy'
-- (get_DateFormat), which SQL Server with DATEFORMAT dmy took into a date but MariaDB refuses for a
-- DATETIME; the item form's DateEdit parses the text back.

SET NAMES utf8mb4;

-- ---------------------------------------------------------------- running numbers + version
-- LoginForm.vb reads row 0's `version`; BillNo("<col>") reads the column named by its argument
-- and adds one; "Update BillRec Set <col>=..." writes the issued value back (no Where clause).
CREATE TABLE billrec (
  Runrecno      INT AUTO_INCREMENT PRIMARY KEY,
  version       VARCHAR(20)  NULL,
  Stock_Id      INT NULL DEFAULT 1000,
  Direct_Id     INT NULL DEFAULT 1000,
  SubDirect_Id  INT NULL DEFAULT 1000,
  Member        INT NULL DEFAULT 1000
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- ---------------------------------------------------------------- divisions and groups
CREATE TABLE _Direct (
  Runrecno     INT AUTO_INCREMENT PRIMARY KEY,
  Direct_Id    VARCHAR(20)  NULL,
  Direct_Name  VARCHAR(255) NULL,
  Direct_Note  TEXT         NULL,
  KEY ix_direct_id (Direct_Id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

CREATE TABLE _SubDirect (
  Runrecno        INT AUTO_INCREMENT PRIMARY KEY,
  Direct_Id       VARCHAR(20)  NULL,
  SubDirect_Id    VARCHAR(20)  NULL,
  SubDirect_Name  VARCHAR(255) NULL,
  SubDirect_Note  TEXT         NULL,
  KEY ix_subdirect_id (SubDirect_Id),
  KEY ix_subdirect_direct (Direct_Id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- ---------------------------------------------------------------- users and rights
-- status holds 'user' / 'monitor' / 'admin' (Admin_1.vb writes and compares these).
CREATE TABLE userpassword (
  Runrecno      INT AUTO_INCREMENT PRIMARY KEY,
  SubDirect_Id  VARCHAR(20)  NULL,
  email         VARCHAR(255) NULL,
  password      VARCHAR(255) NULL,
  username      VARCHAR(255) NULL,
  active        TINYINT NULL DEFAULT 0,
  status        VARCHAR(20)  NULL DEFAULT 'user',
  u_1  TINYINT NULL DEFAULT 0,
  u_2  TINYINT NULL DEFAULT 0,
  u_3  TINYINT NULL DEFAULT 0,
  u_4  TINYINT NULL DEFAULT 0,
  u_5  TINYINT NULL DEFAULT 0,
  u_6  TINYINT NULL DEFAULT 0,
  u_7  TINYINT NULL DEFAULT 0,
  u_8  TINYINT NULL DEFAULT 0,
  u_9  TINYINT NULL DEFAULT 0,
  u_10 TINYINT NULL DEFAULT 0,
  u_11 TINYINT NULL DEFAULT 0,
  KEY ix_user_email (email)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- ---------------------------------------------------------------- lookup lists
CREATE TABLE _Stockkind (
  Runrecno   INT AUTO_INCREMENT PRIMARY KEY,
  StockKind  VARCHAR(100) NULL
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

CREATE TABLE _methodName (
  Runrecno    INT AUTO_INCREMENT PRIMARY KEY,
  methodName  VARCHAR(100) NULL
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

CREATE TABLE _status (
  Runrecno  INT AUTO_INCREMENT PRIMARY KEY,
  status    VARCHAR(100) NULL
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

CREATE TABLE _Computer_Kind (
  Runrecno       INT AUTO_INCREMENT PRIMARY KEY,
  Computer_Kind  VARCHAR(100) NULL
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- "Select DataFrom,Runrecno,Note,Id From _DataFrom"
CREATE TABLE _DataFrom (
  Runrecno  INT AUTO_INCREMENT PRIMARY KEY,
  DataFrom  VARCHAR(100) NULL,
  Note      TEXT         NULL,
  Id        VARCHAR(20)  NULL
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- ---------------------------------------------------------------- equipment
-- Column order matters: Stock_History repeats it exactly (see below).
CREATE TABLE Stock (
  Runrecno                 INT AUTO_INCREMENT PRIMARY KEY,
  Stock_Id                 VARCHAR(20)   NULL,
  Stock_Kind               VARCHAR(100)  NULL,
  Stock_Regis              VARCHAR(100)  NULL,
  Stock_SerialNumber       VARCHAR(255)  NULL,
  Stock_methodName         VARCHAR(100)  NULL,
  Stock_Status             VARCHAR(100)  NULL,
  Stock_pee                VARCHAR(20)   NULL,
  Stock_values             DECIMAL(18,2) NULL DEFAULT 0,
  Stock_Location_building  VARCHAR(255)  NULL,
  Stock_Location_class     VARCHAR(100)  NULL,
  Stock_Location_room      VARCHAR(100)  NULL,
  Stock_operator_name      VARCHAR(255)  NULL,
  Stock_operator_position  VARCHAR(255)  NULL,
  Stock_note               TEXT          NULL,
  GetOSFullName            VARCHAR(255)  NULL,
  GetOSVersion             VARCHAR(100)  NULL,
  getMacAddress            VARCHAR(100)  NULL,
  GetIPv4Address           VARCHAR(100)  NULL,
  GetTotalPhysicalMemory   VARCHAR(100)  NULL,
  CpuNameAndSeed           VARCHAR(255)  NULL,
  Manufacturer             VARCHAR(255)  NULL,
  Model                    VARCHAR(255)  NULL,
  VgaCard                  VARCHAR(255)  NULL,
  GetFormatDate            VARCHAR(100)  NULL,
  GetDriveSerialNumber     VARCHAR(255)  NULL,
  GetHdd                   TEXT          NULL,
  GetMachineName           VARCHAR(255)  NULL,
  GetOSPlatform            VARCHAR(100)  NULL,
  IsOs64Bit                VARCHAR(20)   NULL,
  DateRec                  VARCHAR(30)   NULL,
  GetNote                  TEXT          NULL,
  GetStock_Regis           VARCHAR(100)  NULL,
  SubDirect_Id             VARCHAR(20)   NULL,
  Computer_Kind            VARCHAR(100)  NULL,
  User_1                   VARCHAR(255)  NULL,
  DataFrom                 VARCHAR(255)  NULL,
  IsNotHide                BOOLEAN       NULL DEFAULT 1,
  DateRecHistory           VARCHAR(30)   NULL,
  Isexplorer               BOOLEAN       NULL DEFAULT 0,
  KEY ix_stock_id (Stock_Id),
  KEY ix_stock_regis (Stock_Regis),
  KEY ix_stock_subdirect (SubDirect_Id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- "Insert Into Stock_History Select * From Stock Where Stock_Id=@Stock_Id" (FrmAdd_Edit.Save.vb):
-- SQL Server skips the IDENTITY column _Runrecno, so the remaining columns are Stock's columns
-- in Stock's order, Runrecno included (a plain copy here, not a key). In MariaDB list them:
--   Insert Into Stock_History (Runrecno, Stock_Id, ..., Isexplorer) Select * From Stock ...
-- FrmShow_History.Load.vb reads a row by _Runrecno; FrmAdd_Edit.FilesAndHistory.vb reads _Runrecno too.
CREATE TABLE Stock_History (
  _Runrecno                INT AUTO_INCREMENT PRIMARY KEY,
  Runrecno                 INT           NULL,
  Stock_Id                 VARCHAR(20)   NULL,
  Stock_Kind               VARCHAR(100)  NULL,
  Stock_Regis              VARCHAR(100)  NULL,
  Stock_SerialNumber       VARCHAR(255)  NULL,
  Stock_methodName         VARCHAR(100)  NULL,
  Stock_Status             VARCHAR(100)  NULL,
  Stock_pee                VARCHAR(20)   NULL,
  Stock_values             DECIMAL(18,2) NULL DEFAULT 0,
  Stock_Location_building  VARCHAR(255)  NULL,
  Stock_Location_class     VARCHAR(100)  NULL,
  Stock_Location_room      VARCHAR(100)  NULL,
  Stock_operator_name      VARCHAR(255)  NULL,
  Stock_operator_position  VARCHAR(255)  NULL,
  Stock_note               TEXT          NULL,
  GetOSFullName            VARCHAR(255)  NULL,
  GetOSVersion             VARCHAR(100)  NULL,
  getMacAddress            VARCHAR(100)  NULL,
  GetIPv4Address           VARCHAR(100)  NULL,
  GetTotalPhysicalMemory   VARCHAR(100)  NULL,
  CpuNameAndSeed           VARCHAR(255)  NULL,
  Manufacturer             VARCHAR(255)  NULL,
  Model                    VARCHAR(255)  NULL,
  VgaCard                  VARCHAR(255)  NULL,
  GetFormatDate            VARCHAR(100)  NULL,
  GetDriveSerialNumber     VARCHAR(255)  NULL,
  GetHdd                   TEXT          NULL,
  GetMachineName           VARCHAR(255)  NULL,
  GetOSPlatform            VARCHAR(100)  NULL,
  IsOs64Bit                VARCHAR(20)   NULL,
  DateRec                  VARCHAR(30)   NULL,
  GetNote                  TEXT          NULL,
  GetStock_Regis           VARCHAR(100)  NULL,
  SubDirect_Id             VARCHAR(20)   NULL,
  Computer_Kind            VARCHAR(100)  NULL,
  User_1                   VARCHAR(255)  NULL,
  DataFrom                 VARCHAR(255)  NULL,
  IsNotHide                BOOLEAN       NULL DEFAULT 1,
  DateRecHistory           VARCHAR(30)   NULL,
  Isexplorer               BOOLEAN       NULL DEFAULT 0,
  KEY ix_hist_stock_id (Stock_Id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- Attachments; the file itself lives on the FTP server under Stock_Filename/.
CREATE TABLE Stock_File (
  Runrecno        INT AUTO_INCREMENT PRIMARY KEY,
  Stock_Id        VARCHAR(20)  NULL,
  Stock_Filename  VARCHAR(255) NULL,
  Stock_Descrip   VARCHAR(500) NULL,
  KEY ix_file_stock_id (Stock_Id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- ---------------------------------------------------------------- members (Member_1.Data.vb)
CREATE TABLE Member (
  Runrecno         INT AUTO_INCREMENT PRIMARY KEY,
  Id_member        VARCHAR(20)   NULL,
  Id_card          VARCHAR(20)   NULL,
  Id_Barcode       VARCHAR(50)   NULL,
  dateapplication  DATETIME      NULL,
  name             VARCHAR(255)  NULL,
  Sex              VARCHAR(20)   NULL,
  Address          TEXT          NULL,
  tambon           VARCHAR(100)  NULL,
  amphur           VARCHAR(100)  NULL,
  province         VARCHAR(100)  NULL,
  zip              VARCHAR(10)   NULL,
  Tel              VARCHAR(100)  NULL,
  Email            VARCHAR(255)  NULL,
  TokenLine        VARCHAR(255)  NULL,
  birthday         DATETIME      NULL,
  DateSI           DATETIME      NULL,
  DateExpire       DATETIME      NULL,
  CardLocation     VARCHAR(255)  NULL,
  IsClose          BOOLEAN       NULL DEFAULT 0,
  MCard            DECIMAL(18,2) NULL DEFAULT 0,
  note             TEXT          NULL,
  PicturePerson    LONGBLOB      NULL,
  DateCardExpire   DATETIME      NULL,
  KEY ix_member_card (Id_card),
  KEY ix_member_barcode (Id_Barcode)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- ---------------------------------------------------------------- order module (MySql.Data)
-- XtraShowStore.vb: "Select * From province Where PROVINCE_CODE=@province_code"
CREATE TABLE province (
  Runrecno       INT AUTO_INCREMENT PRIMARY KEY,
  PROVINCE_CODE  VARCHAR(10)  NULL,
  PROVINCE_NAME  VARCHAR(150) NULL,
  KEY ix_province_code (PROVINCE_CODE)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- Surveillance groups offered in XtraAddEdit's ComboBoxEdit1.
CREATE TABLE tb10_nsw_lite_Vsurveillance_group (
  Runrecno                  INT AUTO_INCREMENT PRIMARY KEY,
  order_surveillance_group  VARCHAR(100) NULL
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- One import order; opened by "Where auto_no=" & P_Number.
CREATE TABLE tb10_nsw_lite_order (
  auto_no                   INT AUTO_INCREMENT PRIMARY KEY,
  order_refer               VARCHAR(50)  NULL,
  trader_id                 VARCHAR(50)  NULL,
  trader_name               VARCHAR(500) NULL,
  order_invoice             VARCHAR(100) NULL,
  order_invoice_date        DATETIME     NULL,
  order_hs_code             VARCHAR(50)  NULL,
  order_detial              TEXT         NULL,
  order_tis                 VARCHAR(100) NULL,
  order_tisname             TEXT         NULL,
  allower_name              VARCHAR(255) NULL,
  order_inputdatetine       DATETIME     NULL,
  order_nut_date            DATETIME     NULL,
  order_allow_date          DATETIME     NULL,
  order_user                VARCHAR(255) NULL,
  order_surveillance_group  VARCHAR(100) NULL,
  order_status_isclose      VARCHAR(50)  NULL DEFAULT 'ยังไม่ปิด',
  order_status_mess         TEXT         NULL,
  order_status_date_close   DATETIME     NULL,
  order_status_who_close    VARCHAR(255) NULL,
  order_book_no             VARCHAR(100) NULL,
  order_book_date           DATETIME     NULL,
  order_detail_no           VARCHAR(100) NULL,
  KEY ix_order_refer (order_refer),
  KEY ix_order_trader (trader_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

CREATE TABLE tb10_nsw_lite_trader (
  trader_autonumber     INT AUTO_INCREMENT PRIMARY KEY,
  trader_id             VARCHAR(50)  NULL,
  trader_date           DATETIME     NULL,
  trader_operater_name  VARCHAR(255) NULL,
  trader_name           VARCHAR(500) NULL,
  trader_address        TEXT         NULL,
  trader_provinceID     VARCHAR(10)  NULL,
  trader_phone          VARCHAR(50)  NULL,
  trader_phone_to       VARCHAR(20)  NULL,
  trader_fax            VARCHAR(50)  NULL,
  trader_fax_to         VARCHAR(20)  NULL,
  agent_name            VARCHAR(255) NULL,
  agent_position        VARCHAR(255) NULL,
  agent_email           VARCHAR(255) NULL,
  agent_mobile          VARCHAR(50)  NULL,
  agent_officephone     VARCHAR(50)  NULL,
  agent_officephone_to  VARCHAR(20)  NULL,
  agent_fax             VARCHAR(50)  NULL,
  agent_offficefax_to   VARCHAR(20)  NULL,
  date_of_data          DATETIME     NULL,
  KEY ix_trader_id (trader_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- Files are fetched over FTP as Ipftp & file_name (i.e. from Stock_Filename/).
CREATE TABLE tb10_nsw_lite_trader_file (
  file_autonumber  INT AUTO_INCREMENT PRIMARY KEY,
  trader_id        VARCHAR(50)  NULL,
  file_name        VARCHAR(255) NULL,
  KEY ix_tfile_trader (trader_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

CREATE TABLE tb10_nsw_lite_order_file_invoice (
  file_autonumber  INT AUTO_INCREMENT PRIMARY KEY,
  order_refer      VARCHAR(50)  NULL,
  trader_id        VARCHAR(50)  NULL,
  file_name        VARCHAR(255) NULL,
  KEY ix_ofile_refer (order_refer)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- Operator directory (auto-complete names and contact fields).
CREATE TABLE tb10_nsw_lite_operator (
  Runrecno        INT AUTO_INCREMENT PRIMARY KEY,
  name            VARCHAR(255) NULL,
  sub_did         VARCHAR(255) NULL,
  sub_did_number  VARCHAR(100) NULL,
  group_number    VARCHAR(100) NULL,
  group_tel       VARCHAR(100) NULL,
  mobilephone     VARCHAR(100) NULL,
  fax             VARCHAR(100) NULL,
  KEY ix_operator_name (name)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- Work log per order (XtraAddEdit.Letters.vb).
CREATE TABLE tb10_nsw_lite_order_tran_operator (
  Runrecno          INT AUTO_INCREMENT PRIMARY KEY,
  date_rec          DATETIME     NULL,
  order_refer       VARCHAR(50)  NULL,
  name              VARCHAR(255) NULL,
  sub_did           VARCHAR(255) NULL,
  sub_did_number    VARCHAR(100) NULL,
  group_number      VARCHAR(100) NULL,
  group_tel         VARCHAR(100) NULL,
  mobilephone       VARCHAR(100) NULL,
  fax               VARCHAR(100) NULL,
  note              TEXT         NULL,
  action            VARCHAR(100) NULL,
  order_allow_date  DATETIME     NULL,
  allower_name      VARCHAR(255) NULL,
  user_login        VARCHAR(255) NULL,
  order_nut_date    DATETIME     NULL,
  KEY ix_tran_refer (order_refer)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

-- Status history per order (XtraAddEdit.Status.vb); the two flags hold 'Yes' / 'No'.
CREATE TABLE tb10_nsw_lite_order_status (
  Runrecno              INT AUTO_INCREMENT PRIMARY KEY,
  order_refer           VARCHAR(50)  NULL,
  order_datetime_close  DATETIME     NULL,
  order_whoclose        VARCHAR(255) NULL,
  order_status          VARCHAR(100) NULL,
  order_status_mess     TEXT         NULL,
  issendmess2web        VARCHAR(10)  NULL,
  issendmess2email      VARCHAR(10)  NULL,
  KEY ix_status_refer (order_refer)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;

CREATE TABLE tb10_nsw_lite_prename_trader (
  Runrecno        INT AUTO_INCREMENT PRIMARY KEY,
  prename_trader  VARCHAR(100) NULL
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4 COLLATE=utf8mb4_unicode_ci;
