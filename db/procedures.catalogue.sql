-- Catalogue procedures (languages, language strings and elements, products, categories).
-- MariaDB dialect; re-runnable. Page indexes count from 0. A customer group of NULL or 0 on an
-- item means every group may see it.

DELIMITER //

-- Languages ---------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spKartrisLanguages_GetIDByCulture //
CREATE PROCEDURE spKartrisLanguages_GetIDByCulture(IN LANG_Culture VARCHAR(50))
BEGIN
  SELECT l.LANG_ID FROM tblKartrisLanguages l WHERE l.LANG_Culture = LANG_Culture;
END //

-- Language strings --------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS LanguageString_SelectByLanguageID //
CREATE PROCEDURE LanguageString_SelectByLanguageID(IN LanguageID TINYINT UNSIGNED)
BEGIN
  SELECT LS_ID, LS_LangID AS LS_LANGID, LS_Value AS LS_VALUE, LS_Name, LS_FrontBack, LS_Description,
    LS_VersionAdded, LS_DefaultValue, LS_VirtualPath, LS_ClassName
  FROM tblKartrisLanguageStrings WHERE LS_LangID = LanguageID ORDER BY LS_Name;
END //

DROP PROCEDURE IF EXISTS LanguageString_SelectbyID //
CREATE PROCEDURE LanguageString_SelectbyID(IN LS_FrontBack CHAR(1), IN LS_LANGID TINYINT UNSIGNED, IN LS_Name VARCHAR(255))
BEGIN
  SELECT s.LS_ID, s.LS_LangID AS LS_LANGID, s.LS_Value AS LS_VALUE, s.LS_Name, s.LS_FrontBack, s.LS_Description,
    s.LS_VersionAdded, s.LS_DefaultValue, s.LS_VirtualPath, s.LS_ClassName
  FROM tblKartrisLanguageStrings s
  WHERE s.LS_FrontBack = LS_FrontBack AND s.LS_LangID = LS_LANGID AND s.LS_Name = LS_Name;
END //

-- SearchBy 'Name' looks in the names, 'Value' in the texts, anything else in both;
-- an empty FrontBack means front and back.
DROP PROCEDURE IF EXISTS LanguageString_SelectSearch //
CREATE PROCEDURE LanguageString_SelectSearch(IN SearchBy VARCHAR(10), IN `Key` VARCHAR(100), IN LANG_ID TINYINT UNSIGNED, IN FrontBack VARCHAR(1))
BEGIN
  SELECT LS_ID, LS_LangID AS LS_LANGID, LS_Value AS LS_VALUE, LS_Name, LS_FrontBack, LS_Description,
    LS_VersionAdded, LS_DefaultValue, LS_VirtualPath, LS_ClassName
  FROM tblKartrisLanguageStrings
  WHERE LS_LangID = LANG_ID
    AND (IFNULL(FrontBack, '') = '' OR LS_FrontBack = FrontBack)
    AND ((SearchBy <> 'Value' AND LS_Name LIKE CONCAT('%', `Key`, '%'))
      OR (SearchBy <> 'Name' AND LS_Value LIKE CONCAT('%', `Key`, '%')))
  ORDER BY LS_Name;
END //

-- Strings of the default language that match the search, each with its row in LANG_ID
-- (value NULL where it has no translation yet) and the default language's text.
DROP PROCEDURE IF EXISTS LanguageString_SelectSearchUpdate //
CREATE PROCEDURE LanguageString_SelectSearchUpdate(IN SearchBy VARCHAR(10), IN `Key` VARCHAR(100), IN FrontBack VARCHAR(1), IN DefaultLANG_ID TINYINT UNSIGNED, IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT t.LS_ID, LANG_ID AS LS_LANGID, t.LS_Value AS LS_VALUE, d.LS_Name, d.LS_FrontBack, d.LS_Description,
    d.LS_VersionAdded, d.LS_Value AS LS_DefaultValue, d.LS_VirtualPath, d.LS_ClassName
  FROM tblKartrisLanguageStrings d
  LEFT JOIN tblKartrisLanguageStrings t
    ON t.LS_LangID = LANG_ID AND t.LS_Name = d.LS_Name AND t.LS_FrontBack = d.LS_FrontBack
  WHERE d.LS_LangID = DefaultLANG_ID
    AND (IFNULL(FrontBack, '') = '' OR d.LS_FrontBack = FrontBack)
    AND ((SearchBy <> 'Value' AND d.LS_Name LIKE CONCAT('%', `Key`, '%'))
      OR (SearchBy <> 'Name' AND d.LS_Value LIKE CONCAT('%', `Key`, '%')))
  ORDER BY d.LS_Name;
END //

DROP PROCEDURE IF EXISTS LanguageString_SelectByClassName //
CREATE PROCEDURE LanguageString_SelectByClassName(IN LanguageID TINYINT UNSIGNED, IN ClassName VARCHAR(50))
BEGIN
  SELECT LS_Name AS PP_Name, LS_Value AS PP_Translation, LS_ID, LS_LangID AS LS_LANGID, LS_Value AS LS_VALUE,
    LS_Name, LS_FrontBack, LS_VirtualPath, LS_ClassName
  FROM tblKartrisLanguageStrings WHERE LS_LangID = LanguageID AND LS_ClassName = ClassName ORDER BY LS_Name;
END //

DROP PROCEDURE IF EXISTS LanguageString_SelectByVirtualPath //
CREATE PROCEDURE LanguageString_SelectByVirtualPath(IN LanguageID TINYINT UNSIGNED, IN VirtualPath VARCHAR(50))
BEGIN
  SELECT LS_Name AS PP_Name, LS_Value AS PP_Translation, LS_ID, LS_LangID AS LS_LANGID, LS_Value AS LS_VALUE,
    LS_Name, LS_FrontBack, LS_VirtualPath, LS_ClassName
  FROM tblKartrisLanguageStrings WHERE LS_LangID = LanguageID AND LS_VirtualPath = VirtualPath ORDER BY LS_Name;
END //

-- Language elements -------------------------------------------------------------------------

-- The element's text in the language asked for, else in the lowest-numbered language that has one.
DROP PROCEDURE IF EXISTS spKartrisLanguageElements_GetByLanguageFallback //
CREATE PROCEDURE spKartrisLanguageElements_GetByLanguageFallback(IN LE_LanguageID TINYINT UNSIGNED, IN LE_TypeID TINYINT UNSIGNED, IN LE_FieldID TINYINT UNSIGNED, IN LE_ParentID BIGINT)
BEGIN
  SELECT e.LE_Data FROM tblKartrisLanguageElements e
  WHERE e.LE_TypeID = LE_TypeID AND e.LE_FieldID = LE_FieldID AND e.LE_ParentID = LE_ParentID
    AND IFNULL(e.LE_Data, '') <> ''
  ORDER BY e.LE_LanguageID = LE_LanguageID DESC, e.LE_LanguageID
  LIMIT 1;
END //

-- Products ----------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spKartrisProducts_GetProductByID //
CREATE PROCEDURE spKartrisProducts_GetProductByID(IN P_ID INT, IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT * FROM vKartrisProducts p WHERE p.P_ID = P_ID AND p.LANG_ID = LANG_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisProducts_GetProductsBySupplier //
CREATE PROCEDURE spKartrisProducts_GetProductsBySupplier(IN LANG_ID TINYINT UNSIGNED, IN SupplierID SMALLINT)
BEGIN
  SELECT * FROM vKartrisProducts p WHERE p.LANG_ID = LANG_ID AND p.P_SupplierID = SupplierID ORDER BY p.P_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisProducts_GetData //
CREATE PROCEDURE spKartrisProducts_GetData(IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT * FROM vKartrisProducts p WHERE p.LANG_ID = LANG_ID ORDER BY p.P_ID;
END //

-- Live featured products, most featured first.
DROP PROCEDURE IF EXISTS spKartrisProducts_GetFeatured //
CREATE PROCEDURE spKartrisProducts_GetFeatured(IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT * FROM vKartrisProducts p WHERE p.LANG_ID = LANG_ID AND p.P_Live = 1 AND p.P_Featured > 0
  ORDER BY p.P_Featured DESC, p.P_ID;
END //

-- A live (enabled) product, one row for each language.
DROP PROCEDURE IF EXISTS spKartrisProducts_GetProductByID_SEnabled //
CREATE PROCEDURE spKartrisProducts_GetProductByID_SEnabled(IN P_ID INT)
BEGIN
  SELECT * FROM vKartrisProducts p WHERE p.P_ID = P_ID AND p.P_Live = 1 ORDER BY p.LANG_ID;
END //

-- One page of the products in a category, in the category's order.
DROP PROCEDURE IF EXISTS spKartrisProducts_GetProductsPageByCategoryID //
CREATE PROCEDURE spKartrisProducts_GetProductsPageByCategoryID(IN LANG_ID TINYINT UNSIGNED, IN CAT_ID INT, IN PageIndex TINYINT UNSIGNED, IN RowsPerPage SMALLINT)
BEGIN
  DECLARE skip INT DEFAULT PageIndex * RowsPerPage;
  SELECT p.* FROM vKartrisProducts p JOIN tblKartrisProductCategoryLink l ON l.PCAT_ProductID = p.P_ID
  WHERE p.LANG_ID = LANG_ID AND l.PCAT_CategoryID = CAT_ID
  ORDER BY l.PCAT_OrderNo, p.P_ID LIMIT skip, RowsPerPage;
END //

DROP PROCEDURE IF EXISTS spKartrisProducts_SearchByName //
CREATE PROCEDURE spKartrisProducts_SearchByName(IN `Key` VARCHAR(50), IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT * FROM vKartrisProducts p WHERE p.LANG_ID = LANG_ID AND p.P_Name LIKE CONCAT('%', `Key`, '%')
  ORDER BY p.P_Name;
END //

-- The categories that hold a product.
DROP PROCEDURE IF EXISTS spKartrisProducts_FillParentCategories //
CREATE PROCEDURE spKartrisProducts_FillParentCategories(IN LANG_ID TINYINT UNSIGNED, IN P_ID INT)
BEGIN
  SELECT l.PCAT_ProductID AS P_ID, c.LANG_ID, c.CAT_ID, c.CAT_Name
  FROM tblKartrisProductCategoryLink l JOIN vKartrisCategories c ON c.CAT_ID = l.PCAT_CategoryID
  WHERE l.PCAT_ProductID = P_ID AND c.LANG_ID = LANG_ID ORDER BY c.CAT_ID;
END //

-- The live products related to a product.
DROP PROCEDURE IF EXISTS spKartrisProducts_FillRelatedProducts //
CREATE PROCEDURE spKartrisProducts_FillRelatedProducts(IN P_ID INT, IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT p.* FROM tblKartrisRelatedProducts r JOIN vKartrisProducts p ON p.P_ID = r.RP_ChildID
  WHERE r.RP_ParentID = P_ID AND p.LANG_ID = LANG_ID AND p.P_Live = 1 ORDER BY p.P_ID;
END //

-- Every featured product, one row for each language.
DROP PROCEDURE IF EXISTS spKartrisProducts_GetFeaturedList //
CREATE PROCEDURE spKartrisProducts_GetFeaturedList()
BEGIN
  SELECT * FROM vKartrisProducts p WHERE p.P_Featured > 0 ORDER BY p.P_Featured DESC, p.P_ID, p.LANG_ID;
END //

-- Live products, newest first.
DROP PROCEDURE IF EXISTS spKartrisProducts_GetNewest //
CREATE PROCEDURE spKartrisProducts_GetNewest(IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT * FROM vKartrisProducts p WHERE p.LANG_ID = LANG_ID AND p.P_Live = 1
  ORDER BY p.P_DateCreated DESC, p.P_ID DESC;
END //

-- People who bought this also bought: other live products in the orders of the customers who
-- ordered this one, most customers first, at most numPeopleWhoBoughtThis of them.
-- Type 1 counts paid orders only, 0 every order.
DROP PROCEDURE IF EXISTS spKartrisProducts_GetUpsellItems //
CREATE PROCEDURE spKartrisProducts_GetUpsellItems(IN P_ID INT, IN LANG_ID TINYINT UNSIGNED, IN numPeopleWhoBoughtThis INT, IN `Type` TINYINT(1))
BEGIN
  SELECT p.*, COUNT(DISTINCT o.O_CustomerID) AS NoOfCustomers
  FROM tblKartrisOrders o
  JOIN tblKartrisInvoiceRows ir ON ir.IR_OrderNumberID = o.O_ID
  JOIN tblKartrisVersions v ON v.V_CodeNumber = ir.IR_VersionCode
  JOIN vKartrisProducts p ON p.P_ID = v.V_ProductID
  WHERE p.LANG_ID = LANG_ID AND p.P_Live = 1 AND p.P_ID <> P_ID AND (`Type` = 0 OR o.O_Paid = 1)
    AND o.O_CustomerID IN (
      SELECT o1.O_CustomerID FROM tblKartrisOrders o1
      JOIN tblKartrisInvoiceRows ir1 ON ir1.IR_OrderNumberID = o1.O_ID
      JOIN tblKartrisVersions v1 ON v1.V_CodeNumber = ir1.IR_VersionCode
      WHERE v1.V_ProductID = P_ID AND (`Type` = 0 OR o1.O_Paid = 1))
  GROUP BY p.P_ID
  ORDER BY NoOfCustomers DESC, p.P_ID
  LIMIT numPeopleWhoBoughtThis;
END //

-- One page of the live products in a category that a customer group may see.
DROP PROCEDURE IF EXISTS spKartrisProducts_GetProductsPageByCategory_ID //
CREATE PROCEDURE spKartrisProducts_GetProductsPageByCategory_ID(IN LANG_ID TINYINT UNSIGNED, IN CAT_ID INT, IN PageIndex TINYINT UNSIGNED, IN RowsPerPage SMALLINT, IN CGroupID SMALLINT)
BEGIN
  DECLARE skip INT DEFAULT PageIndex * RowsPerPage;
  SELECT p.* FROM vKartrisProducts p JOIN tblKartrisProductCategoryLink l ON l.PCAT_ProductID = p.P_ID
  WHERE p.LANG_ID = LANG_ID AND l.PCAT_CategoryID = CAT_ID AND p.P_Live = 1
    AND (IFNULL(p.P_CustomerGroupID, 0) = 0 OR p.P_CustomerGroupID = CGroupID)
  ORDER BY l.PCAT_OrderNo, p.P_ID LIMIT skip, RowsPerPage;
END //

-- Every product in a category.
DROP PROCEDURE IF EXISTS spKartrisProducts_GetSummaryByCatID //
CREATE PROCEDURE spKartrisProducts_GetSummaryByCatID(IN CAT_ID INT, IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT p.* FROM vKartrisProducts p JOIN tblKartrisProductCategoryLink l ON l.PCAT_ProductID = p.P_ID
  WHERE p.LANG_ID = LANG_ID AND l.PCAT_CategoryID = CAT_ID ORDER BY l.PCAT_OrderNo, p.P_ID;
END //

-- Best sellers: the live products most ordered (by quantity) since StartDate, at most Limit.
DROP PROCEDURE IF EXISTS spKartrisProducts_GetTop //
CREATE PROCEDURE spKartrisProducts_GetTop(IN `Limit` INT, IN LANG_ID TINYINT UNSIGNED, IN StartDate DATETIME)
BEGIN
  SELECT p.*, SUM(ir.IR_Quantity) AS ProductTotal
  FROM tblKartrisOrders o
  JOIN tblKartrisInvoiceRows ir ON ir.IR_OrderNumberID = o.O_ID
  JOIN tblKartrisVersions v ON v.V_CodeNumber = ir.IR_VersionCode
  JOIN vKartrisProducts p ON p.P_ID = v.V_ProductID
  WHERE p.LANG_ID = LANG_ID AND p.P_Live = 1 AND o.O_Date >= StartDate
  GROUP BY p.P_ID
  ORDER BY ProductTotal DESC, p.P_ID
  LIMIT `Limit`;
END //

-- Related products ----------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS GetRelatedProductsByParent //
CREATE PROCEDURE GetRelatedProductsByParent(IN ProductID INT)
BEGIN
  SELECT RP_ParentID, RP_ChildID FROM tblKartrisRelatedProducts WHERE RP_ParentID = ProductID ORDER BY RP_ChildID;
END //

-- Categories ----------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS kspCMS_Categories_SelectAll //
CREATE PROCEDURE kspCMS_Categories_SelectAll(IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT * FROM vKartrisCategories c WHERE c.LANG_ID = LANG_ID ORDER BY c.CAT_ID;
END //

-- A category, one row for each language.
DROP PROCEDURE IF EXISTS kspCMS_Categories_SelectOne //
CREATE PROCEDURE kspCMS_Categories_SelectOne(IN CAT_ID INT)
BEGIN
  SELECT * FROM vKartrisCategories c WHERE c.CAT_ID = CAT_ID ORDER BY c.LANG_ID;
END //

-- One page of the subcategories of ParentID (0 = top level), in the hierarchy's order.
DROP PROCEDURE IF EXISTS kspCMS_Categories_SelectByParentID //
CREATE PROCEDURE kspCMS_Categories_SelectByParentID(IN LANG_ID TINYINT UNSIGNED, IN ParentID INT, IN PageIndex TINYINT UNSIGNED, IN RowsPerPage SMALLINT)
BEGIN
  DECLARE skip INT DEFAULT PageIndex * RowsPerPage;
  SELECT c.* FROM vKartrisCategories c JOIN tblKartrisCategoryHierarchy h ON h.CH_ChildID = c.CAT_ID
  WHERE c.LANG_ID = LANG_ID AND h.CH_ParentID = ParentID
  ORDER BY h.CH_OrderNo, c.CAT_ID LIMIT skip, RowsPerPage;
END //

-- How many categories have a name in a language.
DROP PROCEDURE IF EXISTS kspCMS_Categories_GetTotalCategoriesInLanguage //
CREATE PROCEDURE kspCMS_Categories_GetTotalCategoriesInLanguage(IN LANG_ID TINYINT UNSIGNED, INOUT NoOfCategories INT)
BEGIN
  SELECT COUNT(*) INTO NoOfCategories FROM vKartrisCategories c WHERE c.LANG_ID = LANG_ID AND c.CAT_Name IS NOT NULL;
END //

-- How many subcategories of ParentID have a name in a language.
DROP PROCEDURE IF EXISTS kspCMS_Categories_GetTotalSubCategoriesByParent //
CREATE PROCEDURE kspCMS_Categories_GetTotalSubCategoriesByParent(IN LANG_ID TINYINT UNSIGNED, IN ParentID INT, INOUT TotalCategories INT)
BEGIN
  SELECT COUNT(*) INTO TotalCategories
  FROM vKartrisCategories c JOIN tblKartrisCategoryHierarchy h ON h.CH_ChildID = c.CAT_ID
  WHERE c.LANG_ID = LANG_ID AND h.CH_ParentID = ParentID AND c.CAT_Name IS NOT NULL;
END //

DROP PROCEDURE IF EXISTS kspCMS_Categories_SearchByName //
CREATE PROCEDURE kspCMS_Categories_SearchByName(IN `Key` VARCHAR(50), IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT * FROM vKartrisCategories c WHERE c.LANG_ID = LANG_ID AND c.CAT_Name LIKE CONCAT('%', `Key`, '%')
  ORDER BY c.CAT_Name;
END //

-- Every subcategory of ParentCategoryID (0 = top level), in the hierarchy's order.
DROP PROCEDURE IF EXISTS kspCMS_Categories_SelectCategoriesInCategory //
CREATE PROCEDURE kspCMS_Categories_SelectCategoriesInCategory(IN LanguageID TINYINT UNSIGNED, IN ParentCategoryID INT)
BEGIN
  SELECT c.* FROM vKartrisCategories c JOIN tblKartrisCategoryHierarchy h ON h.CH_ChildID = c.CAT_ID
  WHERE c.LANG_ID = LanguageID AND h.CH_ParentID = ParentCategoryID ORDER BY h.CH_OrderNo, c.CAT_ID;
END //

-- A category in a language.
DROP PROCEDURE IF EXISTS kspCMS_Categories_SelectCategoryList //
CREATE PROCEDURE kspCMS_Categories_SelectCategoryList(IN CAT_ID INT, IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT * FROM vKartrisCategories c WHERE c.CAT_ID = CAT_ID AND c.LANG_ID = LANG_ID;
END //

-- The categories in which a product sits.
DROP PROCEDURE IF EXISTS kspCMS_Categories_SelectProductCategoryLocation //
CREATE PROCEDURE kspCMS_Categories_SelectProductCategoryLocation(IN P_ID INT, IN LANG_ID TINYINT UNSIGNED)
BEGIN
  SELECT c.* FROM vKartrisCategories c JOIN tblKartrisProductCategoryLink l ON l.PCAT_CategoryID = c.CAT_ID
  WHERE l.PCAT_ProductID = P_ID AND c.LANG_ID = LANG_ID ORDER BY c.CAT_ID;
END //

-- One page of the live subcategories of ParentID that a customer group may see.
DROP PROCEDURE IF EXISTS kspCMS_Categories_SelectByParentID_kv15 //
CREATE PROCEDURE kspCMS_Categories_SelectByParentID_kv15(IN LANG_ID TINYINT UNSIGNED, IN ParentID INT, IN PageIndex TINYINT UNSIGNED, IN RowsPerPage SMALLINT, IN CGroupID SMALLINT)
BEGIN
  DECLARE skip INT DEFAULT PageIndex * RowsPerPage;
  SELECT c.* FROM vKartrisCategories c JOIN tblKartrisCategoryHierarchy h ON h.CH_ChildID = c.CAT_ID
  WHERE c.LANG_ID = LANG_ID AND h.CH_ParentID = ParentID AND c.CAT_Live = 1
    AND (IFNULL(c.CAT_CustomerGroupID, 0) = 0 OR c.CAT_CustomerGroupID = CGroupID)
  ORDER BY h.CH_OrderNo, c.CAT_ID LIMIT skip, RowsPerPage;
END //

DELIMITER ;
