-- Company database. JalsaLia.SQLScriptEngine.RunScript(script, name) puts the database name in
-- place of {AlviNorDB1} and runs the batches between the GO lines on a connection to master.
-- Tables and columns follow the typed datasets and TableAdapters of 008 ZalnoTia; columns that
-- a DataTable computes (expressions) or joins from another table are not stored.
CREATE DATABASE [{AlviNorDB1}]
GO
USE [{AlviNorDB1}]
GO
CREATE TABLE [dbo].[MST_ACCOUNT] (
    [ACC_CODE] varchar(10) NOT NULL,
    [ACC_NAME] varchar(75) NULL,
    [ACC_TYPE] tinyint NULL,
    [RETAINED_EARNINGS] bit NULL,
    [IS_ACTIVE] bit NULL,
    CONSTRAINT [PK_MST_ACCOUNT] PRIMARY KEY ([ACC_CODE])
)
GO
CREATE TABLE [dbo].[MST_ACCREPORT] (
    [ACCRPTNO] int NOT NULL,
    [ACCRPT_NAME] varchar(50) NOT NULL,
    [TEMPLATE_CODE] varchar(10) NOT NULL,
    CONSTRAINT [PK_MST_ACCREPORT] PRIMARY KEY ([ACCRPTNO])
)
GO
CREATE TABLE [dbo].[MST_ACCREPORTD] (
    [ACCRPTDNO] int NOT NULL,
    [ACCRPTNO] int NOT NULL,
    [PRINTDESC] varchar(50) NOT NULL,
    [RPTTYPE_CODE] varchar(10) NOT NULL,
    [SORTORDER] int NULL,
    CONSTRAINT [PK_MST_ACCREPORTD] PRIMARY KEY ([ACCRPTDNO])
)
GO
CREATE TABLE [dbo].[MST_ACCREPORTDD] (
    [ACCRPTDDNO] int NOT NULL,
    [ACCRPTDNO] int NOT NULL,
    [FRACC] varchar(10) NOT NULL,
    [TOACC] varchar(10) NOT NULL,
    CONSTRAINT [PK_MST_ACCREPORTDD] PRIMARY KEY ([ACCRPTDDNO], [ACCRPTDNO])
)
GO
CREATE TABLE [dbo].[MST_ACCTOTAL] (
    [ACCTOTALNO] int NOT NULL,
    [ACCRPTDNO] int NOT NULL,
    [ADDTOTALNO] int NOT NULL,
    CONSTRAINT [PK_MST_ACCTOTAL] PRIMARY KEY ([ACCTOTALNO])
)
GO
CREATE TABLE [dbo].[MST_BANK] (
    [BANKNO] int NOT NULL,
    [BANK_CODE] varchar(10) NOT NULL,
    [BANK_NAME] varchar(50) NOT NULL,
    [ACC_CODE] varchar(10) NOT NULL,
    CONSTRAINT [PK_MST_BANK] PRIMARY KEY ([BANKNO])
)
GO
CREATE TABLE [dbo].[MST_CLASS1] (
    [CLASS1_CODE] varchar(10) NOT NULL,
    [CLASS1_NAME] varchar(20) NOT NULL,
    CONSTRAINT [PK_MST_CLASS1] PRIMARY KEY ([CLASS1_CODE])
)
GO
CREATE TABLE [dbo].[MST_CLASS2] (
    [CLASS2_CODE] varchar(10) NOT NULL,
    [CLASS2_NAME] varchar(20) NOT NULL,
    CONSTRAINT [PK_MST_CLASS2] PRIMARY KEY ([CLASS2_CODE])
)
GO
CREATE TABLE [dbo].[MST_COMPANY] (
    [COMPNO] int IDENTITY(1,1) NOT NULL,
    [COMP_NAME] varchar(50) NOT NULL,
    [REG_CODE] varchar(15) NULL,
    [ACC_YEAR] smallint NOT NULL,
    [CURR_CODE] varchar(10) NOT NULL,
    [ADDR1] varchar(50) NULL,
    [ADDR2] varchar(50) NULL,
    [ADDR3] varchar(50) NULL,
    [ADDR4] varchar(50) NULL,
    [PHONENO] varchar(15) NULL,
    [FAXNO] varchar(15) NULL,
    [ACC_AP] varchar(10) NULL,
    [ACC_APDISC] varchar(10) NULL,
    [ACC_AR] varchar(10) NULL,
    [ACC_ARDISC] varchar(10) NULL,
    [ACC_SALES] varchar(10) NULL,
    [START_MONTH] smallint NOT NULL DEFAULT (1),
    CONSTRAINT [PK_MST_COMPANY] PRIMARY KEY ([COMPNO])
)
GO
CREATE TABLE [dbo].[MST_CURRENCY] (
    [CURR_CODE] varchar(10) NOT NULL,
    [CURR_NAME] varchar(30) NULL,
    [CURR_RATE] decimal(18,4) NOT NULL,
    CONSTRAINT [PK_MST_CURRENCY] PRIMARY KEY ([CURR_CODE])
)
GO
CREATE TABLE [dbo].[MST_CUSTOMER] (
    [CUSTOMER_CODE] varchar(10) NOT NULL,
    [CUSTOMER_NAME] varchar(50) NOT NULL,
    [REG_CODE] varchar(15) NULL,
    [ADDR1] varchar(50) NULL,
    [ADDR2] varchar(50) NULL,
    [ADDR3] varchar(50) NULL,
    [ADDR4] varchar(50) NULL,
    [PHONE] varchar(15) NULL,
    [FAX] varchar(15) NULL,
    [WEBPAGE] varchar(50) NULL,
    [EMAIL] varchar(50) NULL,
    [CONTACT1] varchar(50) NULL,
    [C1PHONE] varchar(15) NULL,
    [C1FAX] varchar(15) NULL,
    [CONTACT2] varchar(50) NULL,
    [C2PHONE] varchar(15) NULL,
    [C2FAX] varchar(15) NULL,
    [DISCDAY] int NOT NULL,
    [DISCPTG] decimal(5,2) NOT NULL,
    [DUEDAY] int NOT NULL,
    [CURR_CODE] varchar(10) NOT NULL,
    [IS_COD] bit NOT NULL,
    [CREDIT_LIMIT] money NOT NULL,
    [TAX_CODE1] varchar(10) NULL,
    [TAX_CODE2] varchar(10) NULL,
    [SALES_CODE] varchar(10) NULL,
    [CUSTTYPE_CODE] varchar(10) NULL,
    [TAXEXAMPNO1] varchar(15) NULL,
    [TAXEXAMPNO2] varchar(15) NULL,
    [SHIPNAME] varchar(50) NULL,
    [SHIPADDR1] varchar(50) NULL,
    [SHIPADDR2] varchar(50) NULL,
    [SHIPADDR3] varchar(50) NULL,
    [SHIPADDR4] varchar(50) NULL,
    [IS_SUSPEND] bit NOT NULL,
    [IS_PRINTSTM] bit NOT NULL,
    [NOTES] varchar(150) NULL,
    CONSTRAINT [PK_MST_CUSTOMER] PRIMARY KEY ([CUSTOMER_CODE])
)
GO
CREATE TABLE [dbo].[MST_CUSTTYPE] (
    [CUSTTYPE_CODE] varchar(10) NOT NULL,
    [CUSTTYPE_NAME] varchar(50) NOT NULL,
    CONSTRAINT [PK_MST_CUSTTYPE] PRIMARY KEY ([CUSTTYPE_CODE])
)
GO
CREATE TABLE [dbo].[MST_FORMS] (
    [FORMNO] int IDENTITY(1,1) NOT NULL,
    [ASSEMBLY_NAME] varchar(40) NULL,
    [FORM_CLASS] varchar(40) NULL,
    [FORM_NAME] varchar(40) NULL,
    CONSTRAINT [PK_MST_FORMS] PRIMARY KEY ([FORMNO])
)
GO
CREATE TABLE [dbo].[MST_GRPFORM] (
    [GRPNO] int NOT NULL,
    [FORMNO] int NOT NULL,
    CONSTRAINT [PK_MST_GRPFORM] PRIMARY KEY ([GRPNO], [FORMNO])
)
GO
CREATE TABLE [dbo].[MST_GRPS] (
    [GRPNO] int IDENTITY(1,1) NOT NULL,
    [GRPNAME] varchar(50) NULL,
    CONSTRAINT [PK_MST_GRPS] PRIMARY KEY ([GRPNO])
)
GO
CREATE TABLE [dbo].[MST_ITEMS] (
    [ITEM_NO] int NOT NULL,
    [ITEM_CODE] varchar(15) NOT NULL,
    [ITEM_NAME] varchar(50) NULL,
    [ITEM_TYPE_NO] int NOT NULL,
    [UNIT_PRICE] money NOT NULL,
    [STD_COST] money NOT NULL,
    [COGS_ACC] varchar(10) NOT NULL,
    [INV_ACC] varchar(10) NOT NULL,
    [MEMO] varchar(255) NULL,
    [COLOR_CODE] varchar(10) NULL,
    [SIZE_CODE] varchar(10) NULL,
    [ITMGRP_CODE] varchar(10) NULL,
    [ISACTIVE] bit NOT NULL,
    [BARCODE1] varchar(20) NULL,
    [BARCODE2] varchar(20) NULL,
    [BARCODE3] varchar(20) NULL,
    [BARCODE4] varchar(20) NULL,
    [BARCODE5] varchar(20) NULL,
    [CLASS1_CODE] varchar(10) NULL,
    [CLASS2_CODE] varchar(10) NULL,
    CONSTRAINT [PK_MST_ITEMS] PRIMARY KEY ([ITEM_NO])
)
GO
CREATE TABLE [dbo].[MST_ITEM_TYPE] (
    [ITEM_TYPE_NO] int NOT NULL,
    [ITEM_TYPE_NAME] varchar(50) NULL,
    [IS_SERVICE] bit NOT NULL,
    CONSTRAINT [PK_MST_ITEM_TYPE] PRIMARY KEY ([ITEM_TYPE_NO])
)
GO
CREATE TABLE [dbo].[MST_ITMCOLOR] (
    [COLOR_CODE] varchar(10) NOT NULL,
    [COLOR_NAME] varchar(20) NULL,
    CONSTRAINT [PK_MST_ITMCOLOR] PRIMARY KEY ([COLOR_CODE])
)
GO
CREATE TABLE [dbo].[MST_ITMGRP] (
    [ITMGRP_CODE] varchar(10) NOT NULL,
    [ITMGRP_NAME] varchar(20) NULL,
    CONSTRAINT [PK_MST_ITMGRP] PRIMARY KEY ([ITMGRP_CODE])
)
GO
CREATE TABLE [dbo].[MST_ITMSIZE] (
    [SIZE_CODE] varchar(10) NOT NULL,
    [SIZE_NAME] varchar(20) NULL,
    CONSTRAINT [PK_MST_ITMSIZE] PRIMARY KEY ([SIZE_CODE])
)
GO
CREATE TABLE [dbo].[MST_POSSET] (
    [POSSETNO] int NOT NULL,
    [POSSET_NAME] varchar(50) NOT NULL,
    [POSSET_VALUE] varchar(50) NULL,
    CONSTRAINT [PK_MST_POSSET] PRIMARY KEY ([POSSETNO])
)
GO
CREATE TABLE [dbo].[MST_POSUSER] (
    [POSUSERNO] int NOT NULL,
    [POSUSER_CODE] varchar(15) NOT NULL,
    [POSUSER_NAME] varchar(50) NOT NULL,
    [POSUSER_GRP] int NOT NULL,
    [POSUSER_PASS] varbinary(max) NOT NULL,
    CONSTRAINT [PK_MST_POSUSER] PRIMARY KEY ([POSUSERNO])
)
GO
CREATE TABLE [dbo].[MST_ROLEFORM] (
    [ROLENO] int NOT NULL,
    [FORMNO] int NOT NULL,
    [ALLOW_ADD] bit NOT NULL,
    [ALLOW_EDT] bit NOT NULL,
    [ALLOW_DEL] bit NOT NULL,
    [ALLOW_PRN] bit NOT NULL,
    CONSTRAINT [PK_MST_ROLEFORM] PRIMARY KEY ([ROLENO], [FORMNO])
)
GO
CREATE TABLE [dbo].[MST_ROLES] (
    [ROLENO] int IDENTITY(1,1) NOT NULL,
    [ROLE_NAME] varchar(50) NULL,
    CONSTRAINT [PK_MST_ROLES] PRIMARY KEY ([ROLENO])
)
GO
CREATE TABLE [dbo].[MST_SALESMAN] (
    [SALES_CODE] varchar(10) NOT NULL,
    [LAST_NAME] varchar(50) NULL,
    [FIRST_NAME] varchar(50) NULL,
    [JOBTITLE] varchar(50) NULL,
    [HANDPHONE1] varchar(15) NULL,
    [HANDPHONE2] varchar(15) NULL,
    [HOMEPHONE] varchar(15) NULL,
    [EMAIL] varchar(50) NULL,
    CONSTRAINT [PK_MST_SALESMAN] PRIMARY KEY ([SALES_CODE])
)
GO
CREATE TABLE [dbo].[MST_TAX] (
    [TAX_CODE] varchar(10) NOT NULL,
    [TAX_NAME] varchar(50) NOT NULL,
    [TAX_RATE] float NOT NULL,
    [TAX_ACC] varchar(10) NOT NULL,
    CONSTRAINT [PK_MST_TAX] PRIMARY KEY ([TAX_CODE])
)
GO
CREATE TABLE [dbo].[MST_TEMPLATE] (
    [TEMPLATE_CODE] varchar(10) NOT NULL,
    [TEMPLATE_NAME] varchar(50) NOT NULL,
    CONSTRAINT [PK_MST_TEMPLATE] PRIMARY KEY ([TEMPLATE_CODE])
)
GO
CREATE TABLE [dbo].[MST_USER] (
    [USERNO] int IDENTITY(1,1) NOT NULL,
    [ROLENO] int NOT NULL,
    [USERID] varchar(50) NULL,
    [PASSWD] varbinary(max) NULL,
    CONSTRAINT [PK_MST_USER] PRIMARY KEY ([USERNO])
)
GO
CREATE TABLE [dbo].[MST_VENDOR] (
    [VENDOR_CODE] varchar(10) NOT NULL,
    [VENDOR_NAME] varchar(50) NOT NULL,
    [REG_CODE] varchar(15) NULL,
    [ADDR1] varchar(50) NULL,
    [ADDR2] varchar(50) NULL,
    [ADDR3] varchar(50) NULL,
    [ADDR4] varchar(50) NULL,
    [PHONE] varchar(15) NULL,
    [FAX] varchar(15) NULL,
    [WEBPAGE] varchar(50) NULL,
    [EMAIL] varchar(50) NULL,
    [CONTACT1] varchar(50) NULL,
    [C1PHONE] varchar(15) NULL,
    [C1FAX] varchar(15) NULL,
    [CONTACT2] varchar(50) NULL,
    [C2PHONE] varchar(15) NULL,
    [C2FAX] varchar(15) NULL,
    [TERMDAY] int NULL,
    [DISCDAY] int NULL,
    [DISCPTG] decimal(5,2) NULL,
    [DUEDAY] int NULL,
    [CURR_CODE] varchar(10) NOT NULL,
    [INV_DESC] varchar(150) NULL,
    [NOTES] varchar(150) NULL,
    CONSTRAINT [PK_MST_VENDOR] PRIMARY KEY ([VENDOR_CODE])
)
GO
CREATE TABLE [dbo].[MST_WAREHOUSE] (
    [WHNO] int NOT NULL,
    [WH_NAME] varchar(50) NULL,
    [WH_ADDR1] varchar(50) NULL,
    [WH_ADDR2] varchar(50) NULL,
    [WH_ADDR3] varchar(50) NULL,
    [WH_ADDR4] varchar(50) NULL,
    [WH_PHONE] varchar(15) NULL,
    [WH_FAX] varchar(15) NULL,
    [CONTACT] varchar(50) NULL,
    CONSTRAINT [PK_MST_WAREHOUSE] PRIMARY KEY ([WHNO])
)
GO
CREATE TABLE [dbo].[SYS_ACCTYPE] (
    [ACC_TYPE] tinyint NOT NULL,
    [TYPE_NAME] varchar(20) NULL,
    CONSTRAINT [PK_SYS_ACCTYPE] PRIMARY KEY ([ACC_TYPE])
)
GO
CREATE TABLE [dbo].[SYS_KEYS] (
    [KEYNAME] varchar(50) NOT NULL,
    [LASTNO] int NOT NULL,
    CONSTRAINT [PK_SYS_KEYS] PRIMARY KEY ([KEYNAME])
)
GO
CREATE TABLE [dbo].[SYS_RPTTYPE] (
    [RPTTYPE_CODE] varchar(10) NOT NULL,
    [RPTTYPE_NAME] varchar(50) NOT NULL,
    [REVERSE_VALUE] bit NOT NULL,
    CONSTRAINT [PK_SYS_RPTTYPE] PRIMARY KEY ([RPTTYPE_CODE])
)
GO
CREATE TABLE [dbo].[TRN_ACCHISTORY] (
    [HISTORYNO] bigint IDENTITY(1,1) NOT NULL,
    [ACC_CODE] varchar(10) NOT NULL,
    [ACC_YEAR] smallint NOT NULL,
    [ACC_PERIOD] tinyint NOT NULL,
    [TRANTYPE] varchar(10) NOT NULL,
    [TRAN_CODE] varchar(15) NOT NULL,
    [TRAN_NO] int NOT NULL,
    [TRAN_DATE] datetime NOT NULL,
    [ACC_AMT] money NOT NULL,
    [TRAN_DESC] varchar(150) NULL,
    [TRAND_NO] int NOT NULL DEFAULT (0),
    [DEL_AMT] money NOT NULL DEFAULT (0),
    [RECONCILED] bit NOT NULL DEFAULT (0),
    CONSTRAINT [PK_TRN_ACCHISTORY] PRIMARY KEY ([HISTORYNO])
)
GO
CREATE TABLE [dbo].[TRN_ACCPERIOD] (
    [ACCPERIODNO] int IDENTITY(1,1) NOT NULL,
    [ACC_YEAR] smallint NOT NULL,
    [ACC_CODE] varchar(10) NOT NULL,
    [BDG_OPENING] money NOT NULL DEFAULT (0),
    [BDG_PERIOD01] money NOT NULL DEFAULT (0),
    [BDG_PERIOD02] money NOT NULL DEFAULT (0),
    [BDG_PERIOD03] money NOT NULL DEFAULT (0),
    [BDG_PERIOD04] money NOT NULL DEFAULT (0),
    [BDG_PERIOD05] money NOT NULL DEFAULT (0),
    [BDG_PERIOD06] money NOT NULL DEFAULT (0),
    [BDG_PERIOD07] money NOT NULL DEFAULT (0),
    [BDG_PERIOD08] money NOT NULL DEFAULT (0),
    [BDG_PERIOD09] money NOT NULL DEFAULT (0),
    [BDG_PERIOD10] money NOT NULL DEFAULT (0),
    [BDG_PERIOD11] money NOT NULL DEFAULT (0),
    [BDG_PERIOD12] money NOT NULL DEFAULT (0),
    [ACC_OPENING] money NOT NULL DEFAULT (0),
    [ACC_PERIOD01] money NOT NULL DEFAULT (0),
    [ACC_PERIOD02] money NOT NULL DEFAULT (0),
    [ACC_PERIOD03] money NOT NULL DEFAULT (0),
    [ACC_PERIOD04] money NOT NULL DEFAULT (0),
    [ACC_PERIOD05] money NOT NULL DEFAULT (0),
    [ACC_PERIOD06] money NOT NULL DEFAULT (0),
    [ACC_PERIOD07] money NOT NULL DEFAULT (0),
    [ACC_PERIOD08] money NOT NULL DEFAULT (0),
    [ACC_PERIOD09] money NOT NULL DEFAULT (0),
    [ACC_PERIOD10] money NOT NULL DEFAULT (0),
    [ACC_PERIOD11] money NOT NULL DEFAULT (0),
    [ACC_PERIOD12] money NOT NULL DEFAULT (0),
    CONSTRAINT [PK_TRN_ACCPERIOD] PRIMARY KEY ([ACCPERIODNO])
)
GO
CREATE TABLE [dbo].[TRN_AJ] (
    [AJNO] int NOT NULL,
    [TRAN_CODE] varchar(15) NOT NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_MONTH] int NOT NULL,
    [TRAN_DATE] datetime NOT NULL,
    [WHNO] int NOT NULL,
    [MEMO] varchar(150) NULL,
    [AJ_AMT] money NOT NULL,
    [AJ_TYPE] varchar(10) NOT NULL,
    CONSTRAINT [PK_TRN_AJ] PRIMARY KEY ([AJNO])
)
GO
CREATE TABLE [dbo].[TRN_AJD] (
    [AJDNO] int NOT NULL,
    [AJNO] int NOT NULL,
    [WHNO] int NOT NULL,
    [ITEM_NO] int NOT NULL,
    [ITEM_CODE] varchar(15) NOT NULL,
    [QTY] int NOT NULL,
    [STD_COST] money NULL,
    CONSTRAINT [PK_TRN_AJD] PRIMARY KEY ([AJDNO])
)
GO
CREATE TABLE [dbo].[TRN_APINV] (
    [APINVNO] int NOT NULL,
    [INVOICENO] varchar(15) NOT NULL,
    [INVDESC] varchar(150) NULL,
    [INVDATE] datetime NOT NULL,
    [VENDOR_CODE] varchar(10) NOT NULL,
    [DUEDATE] datetime NULL,
    [DISCDATE] datetime NULL,
    [DISCRATE] decimal(5,2) NULL,
    [INVAMT] money NOT NULL,
    [PAIDAMT] money NOT NULL,
    [DISCAMT] money NOT NULL,
    [PONO] varchar(15) NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_PERIOD] int NOT NULL,
    [CURR_CODE] varchar(10) NOT NULL,
    [CURR_RATE] decimal(18,4) NOT NULL,
    [PAIDDATE] datetime NULL,
    [PAIDACC_YEAR] int NULL,
    [PAIDACC_PERIOD] int NULL,
    [PAIDACC_CODE] varchar(10) NULL,
    CONSTRAINT [PK_TRN_APINV] PRIMARY KEY ([APINVNO])
)
GO
CREATE TABLE [dbo].[TRN_APINVD] (
    [APINVDNO] int NOT NULL,
    [APINVNO] int NULL,
    [ACC_CODE] varchar(10) NOT NULL,
    [ACC_AMT] money NOT NULL,
    CONSTRAINT [PK_TRN_APINVD] PRIMARY KEY ([APINVDNO])
)
GO
CREATE TABLE [dbo].[TRN_ARCHEQUE] (
    [ARCHEQUENO] int NOT NULL,
    [ARCHEQUE_CODE] varchar(15) NOT NULL,
    [CUSTOMER_CODE] varchar(10) NOT NULL,
    [BANKNO] int NOT NULL,
    [CHEQUE_DATE] datetime NOT NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_PERIOD] int NOT NULL,
    [CHEQUE_AMT] money NOT NULL,
    [RECONCILED] bit NOT NULL,
    [CURR_CODE] varchar(10) NOT NULL,
    [CURR_RATE] decimal(18,4) NOT NULL,
    CONSTRAINT [PK_TRN_ARCHEQUE] PRIMARY KEY ([ARCHEQUENO])
)
GO
CREATE TABLE [dbo].[TRN_ARCHEQUED] (
    [ARCHEQUEDNO] int NOT NULL,
    [ARCHEQUENO] int NOT NULL,
    [ARINVNO] int NOT NULL,
    [CHEQUEAMT] money NOT NULL,
    CONSTRAINT [PK_TRN_ARCHEQUED] PRIMARY KEY ([ARCHEQUEDNO])
)
GO
CREATE TABLE [dbo].[TRN_ARINV] (
    [ARINVNO] int NOT NULL,
    [INVOICENO] varchar(15) NOT NULL,
    [INVDESC] varchar(150) NULL,
    [INVDATE] datetime NOT NULL,
    [CUSTOMER_CODE] varchar(10) NOT NULL,
    [DUEDATE] datetime NULL,
    [DISCDATE] datetime NULL,
    [DISCRATE] decimal(5,2) NULL,
    [INVAMT] money NOT NULL,
    [PAIDAMT] money NOT NULL,
    [DISCAMT] money NOT NULL,
    [PONO] varchar(15) NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_PERIOD] int NOT NULL,
    [CURR_CODE] varchar(10) NOT NULL,
    [CURR_RATE] decimal(18,4) NOT NULL,
    [PAIDDATE] datetime NULL,
    [PAIDACC_YEAR] int NULL,
    [PAIDACC_PERIOD] int NULL,
    [PAIDACC_CODE] varchar(10) NULL,
    [TAX_CODE1] varchar(10) NULL,
    [TAX_CODE2] varchar(10) NULL,
    [TAX_AMT1] money NULL,
    [TAX_AMT2] money NULL,
    [DONO] int NULL,
    [IS_CASHBILL] bit NULL,
    CONSTRAINT [PK_TRN_ARINV] PRIMARY KEY ([ARINVNO])
)
GO
CREATE TABLE [dbo].[TRN_ARINVD] (
    [ARINVDNO] int NOT NULL,
    [ARINVNO] int NOT NULL,
    [ITEM_CODE] varchar(15) NOT NULL,
    [ITEM_NAME] varchar(50) NULL,
    [UNIT_PRICE] money NOT NULL,
    [QTY] int NOT NULL,
    [DISCOUNT] decimal(5,2) NOT NULL,
    [TAX_CODE1] varchar(10) NULL,
    [PRICEWTAX] money NULL,
    [TAX_RATE1] float NULL,
    [TAX_AMT1] money NULL,
    CONSTRAINT [PK_TRN_ARINVD] PRIMARY KEY ([ARINVDNO])
)
GO
CREATE TABLE [dbo].[TRN_BKTRAN] (
    [BKTRANNO] int NOT NULL,
    [BKTRAN_CODE] varchar(10) NOT NULL,
    [BANKNO] int NOT NULL,
    [ACC_CODE] varchar(10) NOT NULL,
    [BKDESC] varchar(150) NULL,
    [TRAN_DATE] datetime NOT NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_PERIOD] int NOT NULL,
    [IS_PAYMENT] bit NOT NULL,
    [TOTALAMT] money NOT NULL,
    CONSTRAINT [PK_TRN_BKTRAN] PRIMARY KEY ([BKTRANNO])
)
GO
CREATE TABLE [dbo].[TRN_BKTRAND] (
    [BKTRANDNO] int NOT NULL,
    [BKTRANNO] int NOT NULL,
    [CHEQUE_CODE] varchar(15) NOT NULL,
    [ACC_CODE] varchar(10) NOT NULL,
    [TRANDESC] varchar(150) NULL,
    [AMOUNT] money NOT NULL,
    CONSTRAINT [PK_TRN_BKTRAND] PRIMARY KEY ([BKTRANDNO])
)
GO
CREATE TABLE [dbo].[TRN_CHEQUE] (
    [APCHEQUENO] int NOT NULL,
    [APCHEQUE_CODE] varchar(15) NOT NULL,
    [VENDOR_CODE] varchar(10) NOT NULL,
    [BANKNO] int NOT NULL,
    [CHEQUE_DATE] datetime NOT NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_PERIOD] int NOT NULL,
    [CHEQUE_AMT] money NOT NULL,
    [RECONCILED] varchar(10) NOT NULL,
    [CURR_CODE] varchar(10) NOT NULL,
    [CURR_RATE] decimal(18,4) NOT NULL,
    CONSTRAINT [PK_TRN_CHEQUE] PRIMARY KEY ([APCHEQUENO])
)
GO
CREATE TABLE [dbo].[TRN_CHEQUED] (
    [APCHEQUEDNO] int NOT NULL,
    [APCHEQUENO] int NOT NULL,
    [APINVNO] int NOT NULL,
    [CHEQUEAMT] money NOT NULL,
    CONSTRAINT [PK_TRN_CHEQUED] PRIMARY KEY ([APCHEQUEDNO])
)
GO
CREATE TABLE [dbo].[TRN_DO] (
    [DONO] int NOT NULL,
    [TRAN_CODE] varchar(15) NOT NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_MONTH] int NOT NULL,
    [TRAN_DATE] datetime NOT NULL,
    [WHNO] int NOT NULL,
    [MEMO] varchar(150) NULL,
    [CUSTOMER_CODE] varchar(10) NOT NULL,
    [SHIPADDR1] varchar(50) NULL,
    [SHIPADDR2] varchar(50) NULL,
    [SHIPADDR3] varchar(50) NULL,
    [SHIPADDR4] varchar(50) NULL,
    [PHONE] varchar(15) NULL,
    [FAX] varchar(15) NULL,
    [ARINVNO] int NULL,
    [DO_AMT] money NOT NULL,
    CONSTRAINT [PK_TRN_DO] PRIMARY KEY ([DONO])
)
GO
CREATE TABLE [dbo].[TRN_DOD] (
    [DODNO] int NOT NULL,
    [DONO] int NOT NULL,
    [WHNO] int NOT NULL,
    [ITEM_NO] int NOT NULL,
    [ITEM_CODE] varchar(15) NOT NULL,
    [QTY] int NOT NULL,
    [UNIT_PRICE] money NOT NULL,
    [STD_COST] money NOT NULL,
    CONSTRAINT [PK_TRN_DOD] PRIMARY KEY ([DODNO])
)
GO
CREATE TABLE [dbo].[TRN_DTO] (
    [DTONO] int NOT NULL,
    [TRAN_CODE] varchar(15) NOT NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_MONTH] int NOT NULL,
    [TRAN_DATE] datetime NOT NULL,
    [MEMO] varchar(150) NULL,
    [DTO_AMT] money NOT NULL,
    [WHNO] int NOT NULL,
    CONSTRAINT [PK_TRN_DTO] PRIMARY KEY ([DTONO])
)
GO
CREATE TABLE [dbo].[TRN_DTOD] (
    [DTODNO] int NOT NULL,
    [DTONO] int NOT NULL,
    [ITEM_NO] int NOT NULL,
    [ITEM_CODE] varchar(15) NOT NULL,
    [QTY] int NOT NULL,
    [UNIT_PRICE] money NOT NULL,
    [STD_COST] money NOT NULL,
    [ITEM_NAME] varchar(50) NULL,
    CONSTRAINT [PK_TRN_DTOD] PRIMARY KEY ([DTODNO])
)
GO
CREATE TABLE [dbo].[TRN_DTOWH] (
    [DTOWHNO] int NOT NULL,
    [DTONO] int NOT NULL,
    [WHNO] int NOT NULL,
    CONSTRAINT [PK_TRN_DTOWH] PRIMARY KEY ([DTOWHNO])
)
GO
CREATE TABLE [dbo].[TRN_GNLJNL] (
    [GNLJNLNO] int NOT NULL,
    [JNL_DESC] varchar(150) NULL,
    [JNL_DATE] datetime NOT NULL,
    [JNL_AMT] money NOT NULL,
    [ACC_YEAR] smallint NOT NULL,
    [ACC_PERIOD] tinyint NOT NULL,
    [CURR_CODE] varchar(10) NOT NULL,
    [CURR_RATE] decimal(18,4) NOT NULL,
    [JNL_CODE] varchar(15) NULL,
    CONSTRAINT [PK_TRN_GNLJNL] PRIMARY KEY ([GNLJNLNO])
)
GO
CREATE TABLE [dbo].[TRN_GNLJNLD] (
    [GNLJNLDNO] int NOT NULL,
    [GNLJNLNO] int NOT NULL,
    [ACC_CODE] varchar(10) NOT NULL,
    [ACC_MEMO] varchar(150) NULL,
    [ACC_AMT] money NOT NULL,
    CONSTRAINT [PK_TRN_GNLJNLD] PRIMARY KEY ([GNLJNLDNO])
)
GO
CREATE TABLE [dbo].[TRN_ITEM_BAL] (
    [ITMBALNO] int IDENTITY(1,1) NOT NULL,
    [WHNO] int NOT NULL,
    [ITEM_NO] int NOT NULL,
    [ITEM_YEAR] int NOT NULL,
    [OPEN_QTY] int NOT NULL,
    [RC_QTY_01] int NOT NULL,
    [DO_QTY_01] int NOT NULL,
    [AJ_QTY_01] int NOT NULL,
    [RI_QTY_01] int NOT NULL,
    [RO_QTY_01] int NOT NULL,
    [RC_QTY_02] int NOT NULL,
    [DO_QTY_02] int NOT NULL,
    [AJ_QTY_02] int NOT NULL,
    [RI_QTY_02] int NOT NULL,
    [RO_QTY_02] int NOT NULL,
    [RC_QTY_03] int NOT NULL,
    [DO_QTY_03] int NOT NULL,
    [AJ_QTY_03] int NOT NULL,
    [RI_QTY_03] int NOT NULL,
    [RO_QTY_03] int NOT NULL,
    [RC_QTY_04] int NOT NULL,
    [DO_QTY_04] int NOT NULL,
    [AJ_QTY_04] int NOT NULL,
    [RI_QTY_04] int NOT NULL,
    [RO_QTY_04] int NOT NULL,
    [RC_QTY_05] int NOT NULL,
    [DO_QTY_05] int NOT NULL,
    [AJ_QTY_05] int NOT NULL,
    [RI_QTY_05] int NOT NULL,
    [RO_QTY_05] int NOT NULL,
    [RC_QTY_06] int NOT NULL,
    [DO_QTY_06] int NOT NULL,
    [AJ_QTY_06] int NOT NULL,
    [RI_QTY_06] int NOT NULL,
    [RO_QTY_06] int NOT NULL,
    [RC_QTY_07] int NOT NULL,
    [DO_QTY_07] int NOT NULL,
    [AJ_QTY_07] int NOT NULL,
    [RI_QTY_07] int NOT NULL,
    [RO_QTY_07] int NOT NULL,
    [RC_QTY_08] int NOT NULL,
    [DO_QTY_08] int NOT NULL,
    [AJ_QTY_08] int NOT NULL,
    [RI_QTY_08] int NOT NULL,
    [RO_QTY_08] int NOT NULL,
    [RC_QTY_09] int NOT NULL,
    [DO_QTY_09] int NOT NULL,
    [AJ_QTY_09] int NOT NULL,
    [RI_QTY_09] int NOT NULL,
    [RO_QTY_09] int NOT NULL,
    [RC_QTY_10] int NOT NULL,
    [DO_QTY_10] int NOT NULL,
    [AJ_QTY_10] int NOT NULL,
    [RI_QTY_10] int NOT NULL,
    [RO_QTY_10] int NOT NULL,
    [RC_QTY_11] int NOT NULL,
    [DO_QTY_11] int NOT NULL,
    [AJ_QTY_11] int NOT NULL,
    [RI_QTY_11] int NOT NULL,
    [RO_QTY_11] int NOT NULL,
    [RC_QTY_12] int NOT NULL,
    [DO_QTY_12] int NOT NULL,
    [AJ_QTY_12] int NOT NULL,
    [RI_QTY_12] int NOT NULL,
    [RO_QTY_12] int NOT NULL,
    CONSTRAINT [PK_TRN_ITEM_BAL] PRIMARY KEY ([ITMBALNO])
)
GO
CREATE TABLE [dbo].[TRN_ITMHISTORY] (
    [ITMHISTNO] int IDENTITY(1,1) NOT NULL,
    [WHNO] int NOT NULL,
    [ITEM_NO] int NOT NULL,
    [TRAN_TYPE] varchar(10) NOT NULL,
    [TRAN_NO] int NULL,
    [TRAN_CODE] varchar(15) NOT NULL,
    [TRAN_DESC] varchar(150) NULL,
    [TRAN_DATE] datetime NOT NULL,
    [QTY] int NOT NULL,
    [INV_YEAR] int NOT NULL,
    [INV_MONTH] int NOT NULL,
    [DELETED] bit NOT NULL,
    [ITEM_CODE] varchar(15) NULL,
    [ITEM_NAME] varchar(50) NULL,
    CONSTRAINT [PK_TRN_ITMHISTORY] PRIMARY KEY ([ITMHISTNO])
)
GO
CREATE TABLE [dbo].[TRN_POS] (
    [POSNO] uniqueidentifier NOT NULL,
    [WHNO] int NOT NULL,
    [RCPNO] int NOT NULL,
    [TRAN_DATE] datetime NOT NULL,
    [MEMO] varchar(150) NULL,
    [SUBTOTAL] money NOT NULL,
    [ORG_DISCOUNT] decimal(18,2) NOT NULL,
    [DISCOUNT] decimal(18,2) NOT NULL,
    [TOTALAMT] money NOT NULL,
    [CUSTNO] int NULL,
    [CUSTNAME] varchar(50) NULL,
    [PAYAMT] money NOT NULL,
    [CHGAMT] money NOT NULL,
    [GSTRATE] decimal(18,2) NULL,
    [GSTAMT] money NULL,
    [CREATEUSERNO] int NOT NULL,
    [EDITUSERNO] int NULL,
    [DELUSERNO] int NULL,
    [IS_DELETED] bit NOT NULL,
    CONSTRAINT [PK_TRN_POS] PRIMARY KEY ([POSNO])
)
GO
CREATE TABLE [dbo].[TRN_POSD] (
    [POSDNO] uniqueidentifier NOT NULL,
    [POSNO] uniqueidentifier NOT NULL,
    [ITEMNO] int NOT NULL,
    [ITEM_CODE] varchar(15) NOT NULL,
    [ITEM_NAME] varchar(50) NOT NULL,
    [BARCODE] varchar(20) NULL,
    [QTY] int NOT NULL,
    [ORG_PRICE] money NOT NULL,
    [PRICE] money NOT NULL,
    [ORG_DISCOUNT] money NOT NULL,
    [DISCOUNT] decimal(18,2) NOT NULL,
    [TOTALAMT] money NOT NULL,
    [TAXAMT] money NULL,
    [PRMNO] int NULL,
    [CREATEUSERNO] int NOT NULL,
    [EDITUSERNO] int NULL,
    [DELUSERNO] int NULL,
    [IS_DELETED] bit NOT NULL,
    CONSTRAINT [PK_TRN_POSD] PRIMARY KEY ([POSDNO])
)
GO
CREATE TABLE [dbo].[TRN_POSPAY] (
    [PAYNO] uniqueidentifier NOT NULL,
    [POSNO] uniqueidentifier NOT NULL,
    [ORG_CURR_AMT] money NOT NULL,
    [CURR_AMT] money NOT NULL,
    [CURR_CODE] varchar(10) NOT NULL,
    [CURR_NAME] varchar(30) NOT NULL,
    [CURR_RATE] decimal(18,4) NOT NULL,
    [REFNO] varchar(25) NULL,
    [MEMO] varchar(150) NULL,
    [PAYAMT] money NOT NULL,
    [CREATEUSERNO] int NOT NULL,
    [EDITUSERNO] int NULL,
    [DELUSERNO] int NULL,
    [IS_DELETED] bit NOT NULL,
    CONSTRAINT [PK_TRN_POSPAY] PRIMARY KEY ([PAYNO])
)
GO
CREATE TABLE [dbo].[TRN_POSTSL] (
    [POSTSLNO] int NOT NULL,
    [TRAN_DATE] datetime NOT NULL,
    [FRWHNO] int NOT NULL,
    [TOWHNO] int NOT NULL,
    [FRDATE] datetime NOT NULL,
    [TODATE] datetime NOT NULL,
    [CASHACC] varchar(10) NOT NULL,
    [SALESACC] varchar(10) NOT NULL,
    [DISCACC] varchar(10) NOT NULL,
    [TAXACC] varchar(10) NOT NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_PERIOD] int NOT NULL,
    [TCASHAMT] money NOT NULL,
    [TSALESAMT] money NOT NULL,
    [TDISCAMT] money NOT NULL,
    [TTAXAMT] money NOT NULL,
    CONSTRAINT [PK_TRN_POSTSL] PRIMARY KEY ([POSTSLNO])
)
GO
CREATE TABLE [dbo].[TRN_POSTSLD] (
    [POSTSLDNO] int NOT NULL,
    [POSTSLNO] int NOT NULL,
    [WHNO] int NOT NULL,
    [SALESAMT] money NOT NULL,
    [DISCAMT] money NOT NULL,
    [TAXAMT] money NOT NULL,
    [CASHAMT] money NOT NULL,
    CONSTRAINT [PK_TRN_POSTSLD] PRIMARY KEY ([POSTSLDNO])
)
GO
CREATE TABLE [dbo].[TRN_PRMRULES] (
    [PRMRULENO] int NOT NULL,
    [PRMNO] int NOT NULL,
    [FRQTY] int NOT NULL,
    [TOQTY] int NOT NULL,
    [DISCOUNT] decimal(18,2) NULL,
    [PRICE] money NULL,
    CONSTRAINT [PK_TRN_PRMRULES] PRIMARY KEY ([PRMRULENO])
)
GO
CREATE TABLE [dbo].[TRN_PROMO] (
    [PRMNO] int NOT NULL,
    [PRM_CODE] varchar(10) NOT NULL,
    [PRM_NAME] varchar(30) NOT NULL,
    [MEMO] varchar(150) NULL,
    [STARTDATE] datetime NOT NULL,
    [ENDDATE] datetime NOT NULL,
    CONSTRAINT [PK_TRN_PROMO] PRIMARY KEY ([PRMNO])
)
GO
CREATE TABLE [dbo].[TRN_PROMOITM] (
    [PRMITMNO] int NOT NULL,
    [PRMNO] int NOT NULL,
    [ITEM_NO] int NOT NULL,
    [ITEM_CODE] varchar(15) NOT NULL,
    [ITEM_NAME] varchar(50) NOT NULL,
    CONSTRAINT [PK_TRN_PROMOITM] PRIMARY KEY ([PRMITMNO])
)
GO
CREATE TABLE [dbo].[TRN_PROMORP] (
    [PRMRP] int NOT NULL,
    [PRMRULENO] int NOT NULL,
    [FRQTY] int NOT NULL,
    [TOQTY] int NOT NULL,
    [DISCOUNT] decimal(18,2) NULL,
    [PRICE] money NULL,
    CONSTRAINT [PK_TRN_PROMORP] PRIMARY KEY ([PRMRP])
)
GO
CREATE TABLE [dbo].[TRN_RC] (
    [RCNO] int NOT NULL,
    [TRAN_CODE] varchar(15) NOT NULL,
    [TRAN_DATE] datetime NOT NULL,
    [WHNO] int NOT NULL,
    [MEMO] varchar(150) NULL,
    [RC_AMT] money NOT NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_MONTH] int NOT NULL,
    [VENDOR_CODE] varchar(10) NOT NULL,
    CONSTRAINT [PK_TRN_RC] PRIMARY KEY ([RCNO])
)
GO
CREATE TABLE [dbo].[TRN_RCD] (
    [RCDNO] int NOT NULL,
    [RCNO] int NOT NULL,
    [WHNO] int NOT NULL,
    [ITEM_NO] int NOT NULL,
    [ITEM_CODE] varchar(15) NOT NULL,
    [QTY] int NOT NULL,
    [UNIT_PRICE] money NOT NULL,
    CONSTRAINT [PK_TRN_RCD] PRIMARY KEY ([RCDNO])
)
GO
CREATE TABLE [dbo].[TRN_RECON] (
    [RECONNO] int NOT NULL,
    [BANKNO] int NOT NULL,
    [ACC_YEAR] int NOT NULL,
    [ACC_MONTH] int NOT NULL,
    [OPEN_AMT] money NOT NULL,
    [CLOSE_AMT] money NOT NULL,
    CONSTRAINT [PK_TRN_RECON] PRIMARY KEY ([RECONNO])
)
GO
-- Seed rows that the jobs cannot start without.
-- Account types: the screens filter accounts by type 2 (current asset), 4 (current liability),
-- 6 (revenue) and 7 (expense).
INSERT INTO [dbo].[SYS_ACCTYPE] ([ACC_TYPE], [TYPE_NAME]) VALUES (1, 'Fixed Asset')
INSERT INTO [dbo].[SYS_ACCTYPE] ([ACC_TYPE], [TYPE_NAME]) VALUES (2, 'Current Asset')
INSERT INTO [dbo].[SYS_ACCTYPE] ([ACC_TYPE], [TYPE_NAME]) VALUES (3, 'Long Term Liability')
INSERT INTO [dbo].[SYS_ACCTYPE] ([ACC_TYPE], [TYPE_NAME]) VALUES (4, 'Current Liability')
INSERT INTO [dbo].[SYS_ACCTYPE] ([ACC_TYPE], [TYPE_NAME]) VALUES (5, 'Equity')
INSERT INTO [dbo].[SYS_ACCTYPE] ([ACC_TYPE], [TYPE_NAME]) VALUES (6, 'Revenue')
INSERT INTO [dbo].[SYS_ACCTYPE] ([ACC_TYPE], [TYPE_NAME]) VALUES (7, 'Expense')
-- Home currency (the POS terminal's default tender currency is RM).
INSERT INTO [dbo].[MST_CURRENCY] ([CURR_CODE], [CURR_NAME], [CURR_RATE]) VALUES ('RM', 'Ringgit Malaysia', 1)
-- The control accounts that the company row names.
INSERT INTO [dbo].[MST_ACCOUNT] ([ACC_CODE], [ACC_NAME], [ACC_TYPE], [RETAINED_EARNINGS], [IS_ACTIVE]) VALUES ('2100', 'Accounts Receivable', 2, 0, 1)
INSERT INTO [dbo].[MST_ACCOUNT] ([ACC_CODE], [ACC_NAME], [ACC_TYPE], [RETAINED_EARNINGS], [IS_ACTIVE]) VALUES ('4100', 'Accounts Payable', 4, 0, 1)
INSERT INTO [dbo].[MST_ACCOUNT] ([ACC_CODE], [ACC_NAME], [ACC_TYPE], [RETAINED_EARNINGS], [IS_ACTIVE]) VALUES ('6100', 'Sales', 6, 0, 1)
INSERT INTO [dbo].[MST_ACCOUNT] ([ACC_CODE], [ACC_NAME], [ACC_TYPE], [RETAINED_EARNINGS], [IS_ACTIVE]) VALUES ('6200', 'Discount Received', 6, 0, 1)
INSERT INTO [dbo].[MST_ACCOUNT] ([ACC_CODE], [ACC_NAME], [ACC_TYPE], [RETAINED_EARNINGS], [IS_ACTIVE]) VALUES ('7200', 'Discount Allowed', 7, 0, 1)
-- The company: fiscal year from January of the year the database is created.
INSERT INTO [dbo].[MST_COMPANY] ([COMP_NAME], [ACC_YEAR], [START_MONTH], [CURR_CODE], [ACC_AP], [ACC_APDISC], [ACC_AR], [ACC_ARDISC], [ACC_SALES]) VALUES ('{AlviNorDB1}', YEAR(GETDATE()), 1, 'RM', '4100', '6200', '2100', '7200', '6100')
-- Financial report template types and line types (FmAccReportTemp needs one of each to add a
-- template; it compares the names "Total" and "Total With Reverse Value").
INSERT INTO [dbo].[MST_TEMPLATE] ([TEMPLATE_CODE], [TEMPLATE_NAME]) VALUES ('BS', 'Balance Sheet')
INSERT INTO [dbo].[MST_TEMPLATE] ([TEMPLATE_CODE], [TEMPLATE_NAME]) VALUES ('PL', 'Profit and Loss')
INSERT INTO [dbo].[SYS_RPTTYPE] ([RPTTYPE_CODE], [RPTTYPE_NAME], [REVERSE_VALUE]) VALUES ('DETAIL', 'Detail', 0)
INSERT INTO [dbo].[SYS_RPTTYPE] ([RPTTYPE_CODE], [RPTTYPE_NAME], [REVERSE_VALUE]) VALUES ('DETAILR', 'Detail With Reverse Value', 1)
INSERT INTO [dbo].[SYS_RPTTYPE] ([RPTTYPE_CODE], [RPTTYPE_NAME], [REVERSE_VALUE]) VALUES ('TOTAL', 'Total', 0)
INSERT INTO [dbo].[SYS_RPTTYPE] ([RPTTYPE_CODE], [RPTTYPE_NAME], [REVERSE_VALUE]) VALUES ('TOTALR', 'Total With Reverse Value', 1)
-- First POS user ADMIN, password ADMIN (JalsaLia.CSSimpleCrypto.Encrypt("ADMIN")), group 2
-- (administrator); the terminals download it. Its number is the last POSUSERNO handed out.
INSERT INTO [dbo].[MST_POSUSER] ([POSUSERNO], [POSUSER_CODE], [POSUSER_NAME], [POSUSER_GRP], [POSUSER_PASS]) VALUES (1, 'ADMIN', 'Administrator', 2, 0x050B25213A2F)
INSERT INTO [dbo].[SYS_KEYS] ([KEYNAME], [LASTNO]) VALUES ('POSUSERNO', 1)
GO
