-- Tables of the customers area: users, customers, orders and invoice rows, saved baskets,
-- wish lists, customer groups, discounts, promotions, affiliates, mailing list, support tickets.

DROP TABLE IF EXISTS tblKartrisUsers;
CREATE TABLE tblKartrisUsers (
  U_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  U_Username VARCHAR(100) NULL,
  U_EmailAddress VARCHAR(100) NOT NULL,
  U_Password VARCHAR(200) NULL,
  U_AccountHolderName VARCHAR(100) NULL,
  U_LanguageID TINYINT NULL,
  U_CustomerGroupID INT NULL,
  U_CustomerDiscount FLOAT NOT NULL DEFAULT 0,
  U_DefBillingAddressID INT NULL,
  U_DefShippingAddressID INT NULL,
  U_Approved TINYINT(1) NOT NULL DEFAULT 1,
  U_IsAffiliate TINYINT(1) NOT NULL DEFAULT 0,
  U_AffiliateCommission FLOAT NOT NULL DEFAULT 0,
  U_AffiliateID INT NULL,                     -- the affiliate who referred this customer
  U_TempPassword VARCHAR(200) NULL,
  U_TempPasswordExpiry DATETIME NULL,
  U_ML_Format VARCHAR(5) NULL,                -- mailing list: mail format (t = text, h = html)
  U_ML_SendMail TINYINT(1) NOT NULL DEFAULT 0, -- mailing list: address confirmed, send mail
  U_ML_SignupDateTime DATETIME NULL,
  U_ML_SignupIP VARCHAR(20) NULL,
  U_ML_RandomKey VARCHAR(100) NULL,
  U_ML_ConfirmationDateTime DATETIME NULL,
  U_ML_ConfirmationIP VARCHAR(20) NULL,
  KEY (U_EmailAddress)
);

-- Named by the customers table adapter's given SQL, with the columns it uses.
DROP TABLE IF EXISTS tblKartrisCustomers;
CREATE TABLE tblKartrisCustomers (
  CustomerID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CustomerUsername VARCHAR(100) NULL,
  CustomerPassword VARCHAR(200) NULL,
  CustomerEmail VARCHAR(100) NULL,
  CustomerAffiliateCommission FLOAT NULL,
  CustomerDateCreated DATETIME NULL,
  CustomerDateModified DATETIME NULL,
  CustomerGlobalDiscount FLOAT NULL,
  CustomerSpecialDiscount FLOAT NULL,
  CustomerStatus TINYINT NULL,
  CustomerUICultureName VARCHAR(10) NULL,
  CustomerTotalSpend DECIMAL(18,4) NULL,
  AffiliateID INT NULL,
  AffiliateType TINYINT NULL,
  AffiliateRevenueModel TINYINT NULL,
  CustomerConfirmIP VARCHAR(20) NULL,
  CustomerConfirmDate DATETIME NULL,
  CustomerNotes TEXT NULL
);

DROP TABLE IF EXISTS tblKartrisCustomerGroups;
CREATE TABLE tblKartrisCustomerGroups (
  CG_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CG_Discount FLOAT NOT NULL DEFAULT 0,
  CG_Live TINYINT(1) NOT NULL DEFAULT 1
);

DROP TABLE IF EXISTS tblKartrisCustomerGroupPrices;
CREATE TABLE tblKartrisCustomerGroupPrices (
  CGP_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CGP_CustomerGroupID INT NOT NULL,
  CGP_VersionID INT NOT NULL,
  CGP_Price DECIMAL(18,4) NOT NULL
);

DROP TABLE IF EXISTS tblKartrisQuantityDiscounts;
CREATE TABLE tblKartrisQuantityDiscounts (
  QD_VersionID INT NOT NULL,
  QD_Quantity FLOAT NOT NULL,
  QD_Price DECIMAL(18,4) NOT NULL,
  PRIMARY KEY (QD_VersionID, QD_Quantity)
);

-- Order handling charge for each shipping country.
DROP TABLE IF EXISTS tblKartrisHandlingCharges;
CREATE TABLE tblKartrisHandlingCharges (
  HC_ShippingCountryID INT NOT NULL PRIMARY KEY,
  HC_Charge DECIMAL(18,4) NOT NULL
);

DROP TABLE IF EXISTS tblKartrisPromotions;
CREATE TABLE tblKartrisPromotions (
  PROM_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PROM_StartDate DATETIME NULL,
  PROM_EndDate DATETIME NULL,
  PROM_Live TINYINT(1) NOT NULL DEFAULT 1,
  PROM_OrderByValue SMALLINT NOT NULL DEFAULT 0,
  PROM_MaxQuantity SMALLINT NOT NULL DEFAULT 0
);

DROP TABLE IF EXISTS tblKartrisPromotionTexts;
CREATE TABLE tblKartrisPromotionTexts (
  PROMT_PromotionID INT NOT NULL,
  PROMT_LanguageID TINYINT NOT NULL,
  PROMT_Name VARCHAR(200) NOT NULL,
  PROMT_Text TEXT NULL,
  PRIMARY KEY (PROMT_PromotionID, PROMT_LanguageID)
);

DROP TABLE IF EXISTS tblKartrisOrders;
CREATE TABLE tblKartrisOrders (
  O_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  O_CustomerID INT NOT NULL,
  O_Date DATETIME NOT NULL,
  O_Paid TINYINT(1) NOT NULL DEFAULT 0,
  O_Sent TINYINT(1) NOT NULL DEFAULT 0,
  O_LanguageID TINYINT NULL,
  O_BillingAddress TEXT NULL,
  O_ShippingAddress TEXT NULL,
  O_Details TEXT NULL,
  O_ShippingPrice DECIMAL(18,4) NOT NULL DEFAULT 0,
  O_OrderHandlingCharge DECIMAL(18,4) NOT NULL DEFAULT 0,
  O_TotalPrice DECIMAL(18,4) NOT NULL DEFAULT 0,
  O_PurchaseOrderNo VARCHAR(50) NULL,
  O_AffiliateID INT NULL,                  -- the affiliate (user) credited with this order
  O_AffiliatePercentage FLOAT NOT NULL DEFAULT 0,
  O_AffiliateTotalPrice DECIMAL(18,4) NOT NULL DEFAULT 0,
  O_AffiliatePaymentID INT NULL,
  KEY (O_CustomerID)
);

DROP TABLE IF EXISTS tblKartrisInvoiceRows;
CREATE TABLE tblKartrisInvoiceRows (
  IR_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  IR_OrderNumberID INT NOT NULL,
  IR_VersionCode VARCHAR(25) NOT NULL,
  IR_VersionName VARCHAR(255) NULL,
  IR_OptionsText TEXT NULL,
  IR_Quantity FLOAT NOT NULL,
  IR_PricePerItem DECIMAL(18,4) NOT NULL,
  IR_TaxPerItem DECIMAL(18,4) NOT NULL DEFAULT 0,
  KEY (IR_OrderNumberID)
);

-- Basket items; BV_ParentType: b = basket, s = saved basket, w = wish list.
DROP TABLE IF EXISTS tblKartrisBasketValues;
CREATE TABLE tblKartrisBasketValues (
  BV_ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  BV_ParentType CHAR(1) NOT NULL,
  BV_ParentID BIGINT NOT NULL,
  BV_VersionID BIGINT NOT NULL,
  BV_Quantity FLOAT NOT NULL,
  BV_CustomText TEXT NULL,
  BV_DateTimeAdded DATETIME NULL,
  BV_LastUpdated DATETIME NULL,
  KEY (BV_ParentType, BV_ParentID)
);

DROP TABLE IF EXISTS tblKartrisBasketOptionValues;
CREATE TABLE tblKartrisBasketOptionValues (
  BSKTOPT_ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  BSKOPT_BasketValueID BIGINT NOT NULL,
  BSKTOPT_OptionID SMALLINT NOT NULL
);

-- An option's text in each language.
DROP TABLE IF EXISTS tblKartrisOptionTexts;
CREATE TABLE tblKartrisOptionTexts (
  OT_OptionID SMALLINT NOT NULL,
  OT_LanguageID TINYINT NOT NULL,
  OT_Text VARCHAR(255) NOT NULL,
  PRIMARY KEY (OT_OptionID, OT_LanguageID)
);

DROP TABLE IF EXISTS tblKartrisSavedBaskets;
CREATE TABLE tblKartrisSavedBaskets (
  SBSKT_ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  SBSKT_UserID INT NOT NULL,
  SBSKT_Name VARCHAR(200) NULL,
  SBSKT_DateTimeAdded DATETIME NULL,
  SBSKT_LastUpdated DATETIME NULL
);

DROP TABLE IF EXISTS tblKartrisWishLists;
CREATE TABLE tblKartrisWishLists (
  WL_ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  WL_UserID INT NOT NULL,
  WL_Name VARCHAR(200) NULL,
  WL_PublicPassword VARCHAR(200) NULL,
  WL_Message VARCHAR(2000) NULL,
  WL_DateTimeAdded DATETIME NULL,
  WL_LastUpdated DATETIME NULL
);

-- A version's customization: type (n = none, r = required, o = optional), description, cost.
DROP TABLE IF EXISTS tblKartrisCustomizations;
CREATE TABLE tblKartrisCustomizations (
  CZ_VersionID BIGINT NOT NULL PRIMARY KEY,
  CZ_Type CHAR(1) NOT NULL,
  CZ_Description VARCHAR(255) NULL,
  CZ_Cost DECIMAL(18,4) NOT NULL DEFAULT 0
);

-- The download file of a version, by its code (V_CodeNumber = IR_VersionCode).
DROP TABLE IF EXISTS tblKartrisVersionDownloads;
CREATE TABLE tblKartrisVersionDownloads (
  VD_VersionCode VARCHAR(25) NOT NULL PRIMARY KEY,
  VD_DownloadInfo VARCHAR(255) NOT NULL
);

DROP TABLE IF EXISTS tblKartrisAffiliatePayments;
CREATE TABLE tblKartrisAffiliatePayments (
  AFP_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  AFP_AffiliateID INT NOT NULL,
  AFP_DateTime DATETIME NOT NULL
);

DROP TABLE IF EXISTS tblKartrisAffiliateLog;
CREATE TABLE tblKartrisAffiliateLog (
  AFLG_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  AFLG_AffiliateID INT NOT NULL,
  AFLG_Referer VARCHAR(255) NULL,
  AFLG_IP VARCHAR(30) NULL,
  AFLG_RequestedItem VARCHAR(255) NULL,
  AFLG_DateTime DATETIME NOT NULL
);

-- Support tickets; TIC_Status: o = open, c = closed.
DROP TABLE IF EXISTS tblKartrisSupportTickets;
CREATE TABLE tblKartrisSupportTickets (
  TIC_ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  TIC_U_ID INT NOT NULL,
  TIC_CreateDate DATETIME NOT NULL,
  TIC_Title VARCHAR(100) NOT NULL,
  TIC_ExtArtNo VARCHAR(50) NULL,
  TIC_Message TEXT NULL,
  TIC_Replied TINYINT(1) NOT NULL DEFAULT 0,
  TIC_Status CHAR(1) NOT NULL DEFAULT 'o',
  TIC_LangID SMALLINT NULL,
  TIC_AssignedID SMALLINT NULL,
  TIC_TypeID SMALLINT NULL
);

DROP TABLE IF EXISTS tblKartrisSupportTicketMessages;
CREATE TABLE tblKartrisSupportTicketMessages (
  STM_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  STM_TicketID BIGINT NOT NULL,
  STM_LangID INT NULL,
  STM_DateCreated DATETIME NOT NULL,
  STM_Text TEXT NULL
);
