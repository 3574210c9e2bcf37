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
