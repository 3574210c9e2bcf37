-- The database that the table adapters call, in MariaDB's dialect: the tables of the catalogue
-- and languages, of the customers, orders and tickets, and of the web site. Re-runnable.

-- ==== catalogue ====
-- Catalogue tables: languages, language strings, language elements, products, versions,
-- categories and their links. MariaDB dialect; re-runnable.
--
-- Texts per language (names, descriptions, page titles, strap lines) live in
-- tblKartrisLanguageElements, keyed by element type, parent ID, language and field:
--   LE_TypeID:  1 = category, 2 = product, 3 = version
--   LE_FieldID: 1 = name, 2 = description, 3 = page title, 4 = strap line
-- A category with no parent has a hierarchy row with CH_ParentID = 0.
-- Orders (tblKartrisOrders) and their lines (tblKartrisInvoiceRows, IR_VersionCode = V_CodeNumber)
-- belong to the customers area.

DROP VIEW IF EXISTS vKartrisProducts;
DROP VIEW IF EXISTS vKartrisCategories;
DROP TABLE IF EXISTS tblKartrisLanguages;
DROP TABLE IF EXISTS tblKartrisLanguageStrings;
DROP TABLE IF EXISTS tblKartrisLanguageElements;
DROP TABLE IF EXISTS tblKartrisProducts;
DROP TABLE IF EXISTS tblKartrisVersions;
DROP TABLE IF EXISTS tblKartrisCategories;
DROP TABLE IF EXISTS tblKartrisCategoryHierarchy;
DROP TABLE IF EXISTS tblKartrisProductCategoryLink;
DROP TABLE IF EXISTS tblKartrisRelatedProducts;

CREATE TABLE tblKartrisLanguages (
  LANG_ID TINYINT UNSIGNED NOT NULL PRIMARY KEY,
  LANG_BackName VARCHAR(50),
  LANG_FrontName VARCHAR(50),
  LANG_SkinLocation VARCHAR(50),
  LANG_LiveFront TINYINT(1) NOT NULL DEFAULT 0,
  LANG_LiveBack TINYINT(1) NOT NULL DEFAULT 0,
  LANG_EmailFrom VARCHAR(255),
  LANG_EmailTo VARCHAR(255),
  LANG_EmailToContact VARCHAR(255),
  LANG_DateFormat VARCHAR(50),
  LANG_DateAndTimeFormat VARCHAR(50),
  LANG_Culture VARCHAR(50) NOT NULL UNIQUE,
  LANG_UICulture VARCHAR(50),
  LANG_Master VARCHAR(50),
  LANG_Theme VARCHAR(50)
);

CREATE TABLE tblKartrisLanguageStrings (
  LS_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  LS_FrontBack CHAR(1) NOT NULL,
  LS_Name VARCHAR(255) NOT NULL,
  LS_Value VARCHAR(4000),
  LS_Description VARCHAR(255),
  LS_VersionAdded FLOAT,
  LS_DefaultValue VARCHAR(4000),
  LS_VirtualPath VARCHAR(50),
  LS_ClassName VARCHAR(50),
  LS_LangID TINYINT UNSIGNED NOT NULL,
  UNIQUE KEY (LS_FrontBack, LS_LangID, LS_Name)
);

CREATE TABLE tblKartrisLanguageElements (
  LE_LanguageID TINYINT UNSIGNED NOT NULL,
  LE_TypeID TINYINT UNSIGNED NOT NULL,
  LE_FieldID TINYINT UNSIGNED NOT NULL,
  LE_ParentID BIGINT NOT NULL,
  LE_Data LONGTEXT,
  PRIMARY KEY (LE_TypeID, LE_ParentID, LE_LanguageID, LE_FieldID)
);

CREATE TABLE tblKartrisProducts (
  P_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  P_Live TINYINT(1) NOT NULL DEFAULT 1,
  P_Featured TINYINT UNSIGNED NOT NULL DEFAULT 0,
  P_OrderVersionsBy VARCHAR(50),
  P_VersionsSortDirection CHAR(1),
  P_VersionDisplayType CHAR(1),
  P_Reviews CHAR(1),
  P_Type CHAR(1),
  P_CustomerGroupID SMALLINT,
  P_SupplierID SMALLINT,
  P_DateCreated DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE tblKartrisVersions (
  V_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  V_ProductID INT NOT NULL,
  V_CodeNumber VARCHAR(25) NOT NULL UNIQUE,
  V_Price DECIMAL(18,4) NOT NULL DEFAULT 0,
  V_Tax DECIMAL(18,4) NOT NULL DEFAULT 0,
  V_Live TINYINT(1) NOT NULL DEFAULT 1,
  KEY (V_ProductID)
);

CREATE TABLE tblKartrisCategories (
  CAT_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CAT_Live TINYINT(1) NOT NULL DEFAULT 1,
  CAT_ProductDisplayType CHAR(1),
  CAT_SubCatDisplayType CHAR(1),
  CAT_OrderProductsBy VARCHAR(50),
  CAT_ProductsSortDirection CHAR(1),
  CAT_OrderCategoriesBy VARCHAR(50),
  CAT_CategoriesSortDirection CHAR(1),
  CAT_CustomerGroupID SMALLINT
);

CREATE TABLE tblKartrisCategoryHierarchy (
  CH_ParentID INT NOT NULL,
  CH_ChildID INT NOT NULL,
  CH_OrderNo SMALLINT NOT NULL DEFAULT 0,
  PRIMARY KEY (CH_ParentID, CH_ChildID)
);

CREATE TABLE tblKartrisProductCategoryLink (
  PCAT_ProductID INT NOT NULL,
  PCAT_CategoryID INT NOT NULL,
  PCAT_OrderNo SMALLINT NOT NULL DEFAULT 0,
  PRIMARY KEY (PCAT_CategoryID, PCAT_ProductID)
);

CREATE TABLE tblKartrisRelatedProducts (
  RP_ParentID INT NOT NULL,
  RP_ChildID INT NOT NULL,
  PRIMARY KEY (RP_ParentID, RP_ChildID)
);

-- Products and categories in each language, with their texts from the language elements and
-- the lowest live version price and tax of each product.
CREATE VIEW vKartrisProducts AS
SELECT p.P_ID, l.LANG_ID, p.P_Live, p.P_SupplierID, p.P_DateCreated,
  p.P_OrderVersionsBy, p.P_VersionDisplayType, p.P_Type,
  (SELECT CAST(MIN(v.V_Price) AS FLOAT) FROM tblKartrisVersions v WHERE v.V_ProductID = p.P_ID AND v.V_Live = 1) AS MinPrice,
  (SELECT e.LE_Data FROM tblKartrisLanguageElements e WHERE e.LE_TypeID = 2 AND e.LE_FieldID = 1 AND e.LE_ParentID = p.P_ID AND e.LE_LanguageID = l.LANG_ID) AS P_Name,
  (SELECT e.LE_Data FROM tblKartrisLanguageElements e WHERE e.LE_TypeID = 2 AND e.LE_FieldID = 2 AND e.LE_ParentID = p.P_ID AND e.LE_LanguageID = l.LANG_ID) AS P_Desc,
  (SELECT e.LE_Data FROM tblKartrisLanguageElements e WHERE e.LE_TypeID = 2 AND e.LE_FieldID = 4 AND e.LE_ParentID = p.P_ID AND e.LE_LanguageID = l.LANG_ID) AS P_StrapLine,
  p.P_Featured,
  (SELECT CAST(MIN(v.V_Tax) AS FLOAT) FROM tblKartrisVersions v WHERE v.V_ProductID = p.P_ID AND v.V_Live = 1) AS MinTax,
  p.P_VersionsSortDirection, p.P_Reviews,
  (SELECT e.LE_Data FROM tblKartrisLanguageElements e WHERE e.LE_TypeID = 2 AND e.LE_FieldID = 3 AND e.LE_ParentID = p.P_ID AND e.LE_LanguageID = l.LANG_ID) AS P_PageTitle,
  p.P_CustomerGroupID
FROM tblKartrisProducts p CROSS JOIN tblKartrisLanguages l;

CREATE VIEW vKartrisCategories AS
SELECT c.CAT_ID, l.LANG_ID,
  (SELECT e.LE_Data FROM tblKartrisLanguageElements e WHERE e.LE_TypeID = 1 AND e.LE_FieldID = 1 AND e.LE_ParentID = c.CAT_ID AND e.LE_LanguageID = l.LANG_ID) AS CAT_Name,
  (SELECT e.LE_Data FROM tblKartrisLanguageElements e WHERE e.LE_TypeID = 1 AND e.LE_FieldID = 2 AND e.LE_ParentID = c.CAT_ID AND e.LE_LanguageID = l.LANG_ID) AS CAT_Desc,
  c.CAT_Live, c.CAT_ProductDisplayType, c.CAT_SubCatDisplayType, c.CAT_OrderProductsBy,
  c.CAT_CustomerGroupID, c.CAT_ProductsSortDirection,
  (SELECT e.LE_Data FROM tblKartrisLanguageElements e WHERE e.LE_TypeID = 1 AND e.LE_FieldID = 3 AND e.LE_ParentID = c.CAT_ID AND e.LE_LanguageID = l.LANG_ID) AS CAT_PageTitle,
  c.CAT_OrderCategoriesBy, c.CAT_CategoriesSortDirection
FROM tblKartrisCategories c CROSS JOIN tblKartrisLanguages l;

-- ==== customers ====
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

-- ==== web ====
-- Tables of the web-site area: custom pages, page-hit statistics, search statistics; and the
-- language strings of the site's own pages (the 404 page), in language 1 (en-GB).
-- MariaDB dialect; re-runnable.

DROP TABLE IF EXISTS tblKartrisPages;
CREATE TABLE tblKartrisPages (
  PAGE_ID SMALLINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PAGE_Name VARCHAR(50) NOT NULL,
  LANG_ID TINYINT UNSIGNED NOT NULL,
  PAGE_Title TEXT NULL,
  PAGE_MetaDescription TEXT NULL,
  PAGE_MetaKeywords TEXT NULL,
  PAGE_Text LONGTEXT NULL,
  PAGE_DateAdded DATETIME NOT NULL,
  PAGE_LastUpdated DATETIME NOT NULL,
  PAGE_Live TINYINT(1) NOT NULL DEFAULT 0
);

-- One row per hit; ST_Type: c = category (ST_ItemParentID its parent category),
-- p = product (ST_ItemParentID the category it was opened in).
DROP TABLE IF EXISTS tblKartrisStatistics;
CREATE TABLE tblKartrisStatistics (
  ST_ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ST_Type CHAR(1) NOT NULL,
  ST_ItemParentID BIGINT NULL,
  ST_ItemID BIGINT NOT NULL,
  ST_Date DATETIME NOT NULL,
  ST_IP VARCHAR(50) NULL,
  KEY (ST_Type, ST_ItemID)
);

-- Searches of each keyword per day.
DROP TABLE IF EXISTS tblKartrisSearchStatistics;
CREATE TABLE tblKartrisSearchStatistics (
  SS_ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  SS_Keyword VARCHAR(150) NOT NULL,
  SS_Year SMALLINT NOT NULL,
  SS_Month TINYINT UNSIGNED NOT NULL,
  SS_Day TINYINT UNSIGNED NOT NULL,
  SS_Searches SMALLINT NOT NULL DEFAULT 0,
  SS_Date DATETIME NOT NULL
);

-- Language 1 and the 404 page's texts (read through the site's resource provider by the
-- page's virtual path).
INSERT IGNORE INTO tblKartrisLanguages (LANG_ID, LANG_BackName, LANG_FrontName, LANG_LiveFront, LANG_LiveBack, LANG_Culture, LANG_UICulture)
  VALUES (1, 'English', 'English', 1, 1, 'en-GB', 'en-GB');
INSERT IGNORE INTO tblKartrisLanguageStrings (LS_FrontBack, LS_Name, LS_Value, LS_DefaultValue, LS_VirtualPath, LS_LangID) VALUES
  ('f', 'PageTitle_404', 'Page not found', 'Page not found', '~/404.aspx', 1),
  ('f', 'ContentText_404', 'Sorry, the page you asked for does not exist or has moved.', 'Sorry, the page you asked for does not exist or has moved.', '~/404.aspx', 1),
  ('f', 'ContentText_ReturnToHomepage', 'Return to the home page', 'Return to the home page', '~/404.aspx', 1);

