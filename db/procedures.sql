-- One stored procedure for each clear-text procedure name that the adapters and pages call,
-- with the parameters in the order they send them. MariaDB dialect; re-runnable.

-- ==== catalogue ====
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

-- ==== customers ====
-- Stored procedures of the customers area (customers, orders, invoices, saved baskets, wish lists,
-- discounts, promotions, affiliates, mailing list, support tickets), one for each procedure name
-- that CustomersTblAdptr and TicketsTblAdptr call, with their parameters in the adapters' order.
-- Paged lists: intType 0 gives the rows numbered PageIndexStart..PageIndexEnd (1-based),
-- intType 1 gives the count of all rows (TotalRec).
-- Columns are always qualified by a table alias: parameters share some column names.

DELIMITER //

-- Copies the items (and their options) of one basket, saved basket or wish list into another.
DROP PROCEDURE IF EXISTS CustomersCopyBasketValues //
CREATE PROCEDURE CustomersCopyBasketValues(IN FromType CHAR(1), IN FromID BIGINT, IN ToType CHAR(1), IN ToID BIGINT, IN NowTime DATETIME)
BEGIN
  DECLARE OldID BIGINT DEFAULT 0;
  DECLARE NewID BIGINT;
  copying: LOOP
    SELECT MIN(b.BV_ID) INTO OldID FROM tblKartrisBasketValues b
      WHERE b.BV_ParentType = FromType AND b.BV_ParentID = FromID AND b.BV_ID > OldID;
    IF OldID IS NULL THEN LEAVE copying; END IF;
    INSERT INTO tblKartrisBasketValues (BV_ParentType, BV_ParentID, BV_VersionID, BV_Quantity, BV_CustomText, BV_DateTimeAdded, BV_LastUpdated)
      SELECT ToType, ToID, b.BV_VersionID, b.BV_Quantity, b.BV_CustomText, NowTime, NowTime
      FROM tblKartrisBasketValues b WHERE b.BV_ID = OldID;
    SET NewID = LAST_INSERT_ID();
    INSERT INTO tblKartrisBasketOptionValues (BSKOPT_BasketValueID, BSKTOPT_OptionID)
      SELECT NewID, o.BSKTOPT_OptionID FROM tblKartrisBasketOptionValues o WHERE o.BSKOPT_BasketValueID = OldID;
  END LOOP;
END //

-- ===== Customers =====

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetCustomer //
CREATE PROCEDURE spKartrisCustomers_GetCustomer(IN UserID INT, IN Email VARCHAR(200), IN Password VARCHAR(200))
BEGIN
  -- By ID when one is given, else by e-mail address and password.
  SELECT u.U_ID, u.U_EmailAddress, u.U_AccountHolderName, u.U_LanguageID, u.U_CustomerGroupID,
    u.U_CustomerDiscount, u.U_DefBillingAddressID, u.U_DefShippingAddressID, u.U_Approved,
    u.U_IsAffiliate, u.U_AffiliateCommission, u.U_AffiliateID, u.U_ML_Format, u.U_ML_SendMail
  FROM tblKartrisUsers u
  WHERE (UserID IS NOT NULL AND u.U_ID = UserID)
     OR (UserID IS NULL AND u.U_EmailAddress = Email AND u.U_Password = Password);
END //

DROP PROCEDURE IF EXISTS spKartrisCustomer_ConfirmMail //
CREATE PROCEDURE spKartrisCustomer_ConfirmMail(IN U_ID INT, IN Password VARCHAR(100), IN ConfirmDate DATETIME, IN ConfirmIP VARCHAR(20))
BEGIN
  -- Confirms a mailing-list address: Password is the key sent to it at sign-up.
  DECLARE Changed INT;
  UPDATE tblKartrisUsers u
    SET u.U_ML_SendMail = 1, u.U_ML_ConfirmationDateTime = ConfirmDate, u.U_ML_ConfirmationIP = ConfirmIP
    WHERE u.U_ID = U_ID AND u.U_ML_RandomKey = Password;
  SET Changed = ROW_COUNT();
  SELECT u.U_ID, u.U_EmailAddress, u.U_ML_ConfirmationDateTime
  FROM tblKartrisUsers u WHERE u.U_ID = U_ID AND Changed > 0;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_UpdateMailSubscription //
CREATE PROCEDURE spKartrisCustomers_UpdateMailSubscription(IN EmailAddress VARCHAR(100), IN SignupDateTime DATETIME, IN SignupIP VARCHAR(20), IN SignupRandomKey VARCHAR(100), IN MailFormat VARCHAR(5), IN LanguageID TINYINT)
BEGIN
  -- Signs an address up for the mailing list (a new user row if the address is unknown);
  -- mail is sent once the address is confirmed with the random key.
  IF EXISTS (SELECT 1 FROM tblKartrisUsers u WHERE u.U_EmailAddress = EmailAddress) THEN
    UPDATE tblKartrisUsers u
      SET u.U_ML_SignupDateTime = SignupDateTime, u.U_ML_SignupIP = SignupIP, u.U_ML_RandomKey = SignupRandomKey,
          u.U_ML_Format = MailFormat, u.U_LanguageID = LanguageID, u.U_ML_SendMail = 0,
          u.U_ML_ConfirmationDateTime = NULL, u.U_ML_ConfirmationIP = NULL
      WHERE u.U_EmailAddress = EmailAddress;
  ELSE
    INSERT INTO tblKartrisUsers (U_EmailAddress, U_LanguageID, U_ML_Format, U_ML_SendMail, U_ML_SignupDateTime, U_ML_SignupIP, U_ML_RandomKey)
      VALUES (EmailAddress, LanguageID, MailFormat, 0, SignupDateTime, SignupIP, SignupRandomKey);
  END IF;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_UpdateMailFormat //
CREATE PROCEDURE spKartrisCustomers_UpdateMailFormat(IN LanguageID INT, IN UserID INT, IN MailFormat VARCHAR(1))
BEGIN
  UPDATE tblKartrisUsers u SET u.U_ML_Format = MailFormat, u.U_LanguageID = LanguageID WHERE u.U_ID = UserID;
END //

-- ===== Discounts, prices, charges, promotions =====

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetCustomerDiscount //
CREATE PROCEDURE spKartrisCustomers_GetCustomerDiscount(IN CustomerID INT, IN bitAdd TINYINT(1))
BEGIN
  -- The customer's discount (%) with the customer group's: added up when bitAdd is set, else the larger.
  SELECT u.U_CustomerDiscount, COALESCE(g.CG_Discount, 0) AS CG_Discount,
    CASE WHEN bitAdd = 1 THEN u.U_CustomerDiscount + COALESCE(g.CG_Discount, 0)
         ELSE GREATEST(u.U_CustomerDiscount, COALESCE(g.CG_Discount, 0)) END AS CustomerDiscount
  FROM tblKartrisUsers u
  LEFT JOIN tblKartrisCustomerGroups g ON g.CG_ID = u.U_CustomerGroupID AND g.CG_Live = 1
  WHERE u.U_ID = CustomerID;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetCustomerGroupPrice //
CREATE PROCEDURE spKartrisCustomers_GetCustomerGroupPrice(IN CustomerID INT, IN VersionID INT)
BEGIN
  SELECT p.CGP_Price, p.CGP_CustomerGroupID
  FROM tblKartrisUsers u
  JOIN tblKartrisCustomerGroups g ON g.CG_ID = u.U_CustomerGroupID AND g.CG_Live = 1
  JOIN tblKartrisCustomerGroupPrices p ON p.CGP_CustomerGroupID = g.CG_ID AND p.CGP_VersionID = VersionID
  WHERE u.U_ID = CustomerID;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetQtyDiscount //
CREATE PROCEDURE spKartrisCustomers_GetQtyDiscount(IN VersionID INT, IN Quantity DOUBLE)
BEGIN
  -- The price of the largest quantity band that the quantity reaches.
  SELECT q.QD_Quantity, q.QD_Price
  FROM tblKartrisQuantityDiscounts q
  WHERE q.QD_VersionID = VersionID AND q.QD_Quantity <= Quantity
  ORDER BY q.QD_Quantity DESC LIMIT 1;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetOrderHandlingCharge //
CREATE PROCEDURE spKartrisCustomers_GetOrderHandlingCharge(IN ShippingCountryID INT, IN TaxBand DOUBLE)
BEGIN
  -- The handling charge for the shipping country and its tax at the rate TaxBand (%).
  SELECT h.HC_Charge AS OrderHandlingCharge,
    CAST(ROUND(h.HC_Charge * TaxBand / 100, 4) AS DECIMAL(18,4)) AS OrderHandlingChargeTax
  FROM tblKartrisHandlingCharges h WHERE h.HC_ShippingCountryID = ShippingCountryID;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetPromotions //
CREATE PROCEDURE spKartrisCustomers_GetPromotions(IN intLanguageID INT)
BEGIN
  -- The live promotions running now, with their texts in the language.
  SELECT p.PROM_ID, t.PROMT_Name AS PROM_Name, t.PROMT_Text AS PROM_Text, p.PROM_StartDate, p.PROM_EndDate, p.PROM_MaxQuantity
  FROM tblKartrisPromotions p
  LEFT JOIN tblKartrisPromotionTexts t ON t.PROMT_PromotionID = p.PROM_ID AND t.PROMT_LanguageID = intLanguageID
  WHERE p.PROM_Live = 1 AND (p.PROM_StartDate IS NULL OR p.PROM_StartDate <= NOW())
    AND (p.PROM_EndDate IS NULL OR p.PROM_EndDate >= NOW())
  ORDER BY p.PROM_OrderByValue, p.PROM_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetOptionText //
CREATE PROCEDURE spKartrisCustomers_GetOptionText(IN LanguageID INT, IN BasketItemID INT)
BEGIN
  -- The texts of the options chosen for a basket item.
  SELECT o.BSKTOPT_OptionID, t.OT_Text
  FROM tblKartrisBasketOptionValues o
  JOIN tblKartrisOptionTexts t ON t.OT_OptionID = o.BSKTOPT_OptionID AND t.OT_LanguageID = LanguageID
  WHERE o.BSKOPT_BasketValueID = BasketItemID
  ORDER BY o.BSKTOPT_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomerCustomizations_GetCustomizations //
CREATE PROCEDURE spKartrisCustomerCustomizations_GetCustomizations(IN V_ID BIGINT)
BEGIN
  SELECT c.CZ_VersionID, c.CZ_Type, c.CZ_Description, c.CZ_Cost
  FROM tblKartrisCustomizations c WHERE c.CZ_VersionID = V_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetCategoryID //
CREATE PROCEDURE spKartrisCustomers_GetCategoryID(IN ProductID INT)
BEGIN
  -- The (first) category that the product is in.
  SELECT l.PCAT_CategoryID AS CAT_ID
  FROM tblKartrisProductCategoryLink l WHERE l.PCAT_ProductID = ProductID
  ORDER BY l.PCAT_OrderNo, l.PCAT_CategoryID LIMIT 1;
END //

-- ===== Orders and invoices =====

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetCustomerOrders //
CREATE PROCEDURE spKartrisCustomers_GetCustomerOrders(IN intType SMALLINT, IN CustomerID INT, IN PageIndexStart INT, IN PageIndexEnd INT)
BEGIN
  IF intType = 0 THEN
    SELECT r.O_ID, r.O_Date, r.O_Paid, r.O_Sent, r.O_TotalPrice, r.O_LanguageID, r.RowNum
    FROM (SELECT o.*, ROW_NUMBER() OVER (ORDER BY o.O_Date DESC, o.O_ID DESC) AS RowNum
          FROM tblKartrisOrders o WHERE o.O_CustomerID = CustomerID) r
    WHERE r.RowNum BETWEEN PageIndexStart AND PageIndexEnd ORDER BY r.RowNum;
  ELSE
    SELECT COUNT(*) AS TotalRec FROM tblKartrisOrders o WHERE o.O_CustomerID = CustomerID;
  END IF;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetOrderDetails //
CREATE PROCEDURE spKartrisCustomers_GetOrderDetails(IN O_ID INT)
BEGIN
  SELECT o.O_ID, o.O_CustomerID, u.U_EmailAddress, o.O_Date, o.O_Paid, o.O_Sent, o.O_LanguageID,
    o.O_BillingAddress, o.O_ShippingAddress, o.O_Details, o.O_ShippingPrice, o.O_OrderHandlingCharge,
    o.O_TotalPrice, o.O_PurchaseOrderNo
  FROM tblKartrisOrders o LEFT JOIN tblKartrisUsers u ON u.U_ID = o.O_CustomerID
  WHERE o.O_ID = O_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetInvoice //
CREATE PROCEDURE spKartrisCustomers_GetInvoice(IN O_ID INT, IN U_ID INT, IN intType INT)
BEGIN
  -- The invoice of the customer's order: intType 0 its lines, otherwise its heading and totals.
  IF intType = 0 THEN
    SELECT r.IR_ID, r.IR_VersionCode, r.IR_VersionName, r.IR_OptionsText, r.IR_Quantity, r.IR_PricePerItem, r.IR_TaxPerItem,
      CAST(r.IR_Quantity * (r.IR_PricePerItem + r.IR_TaxPerItem) AS DECIMAL(18,4)) AS IR_RowTotal
    FROM tblKartrisOrders o JOIN tblKartrisInvoiceRows r ON r.IR_OrderNumberID = o.O_ID
    WHERE o.O_ID = O_ID AND o.O_CustomerID = U_ID ORDER BY r.IR_ID;
  ELSE
    SELECT o.O_ID, o.O_Date, o.O_PurchaseOrderNo, o.O_BillingAddress, o.O_ShippingAddress, u.U_EmailAddress,
      o.O_ShippingPrice, o.O_OrderHandlingCharge, o.O_TotalPrice, o.O_LanguageID
    FROM tblKartrisOrders o LEFT JOIN tblKartrisUsers u ON u.U_ID = o.O_CustomerID
    WHERE o.O_ID = O_ID AND o.O_CustomerID = U_ID;
  END IF;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetDownloadableProducts //
CREATE PROCEDURE spKartrisCustomers_GetDownloadableProducts(IN U_ID INT, IN MustBeShipped TINYINT(1), IN AvailableUpTo DATETIME)
BEGIN
  -- Downloads that the customer has paid for (and that were sent, if MustBeShipped),
  -- in orders placed since AvailableUpTo (any date when it is NULL).
  SELECT o.O_ID, o.O_Date, r.IR_VersionCode, r.IR_VersionName, d.VD_DownloadInfo
  FROM tblKartrisOrders o
  JOIN tblKartrisInvoiceRows r ON r.IR_OrderNumberID = o.O_ID
  JOIN tblKartrisVersionDownloads d ON d.VD_VersionCode = r.IR_VersionCode
  WHERE o.O_CustomerID = U_ID AND o.O_Paid = 1
    AND (MustBeShipped IS NULL OR MustBeShipped = 0 OR o.O_Sent = 1)
    AND (AvailableUpTo IS NULL OR o.O_Date >= AvailableUpTo)
  ORDER BY o.O_Date DESC, r.IR_ID;
END //

-- ===== Saved baskets and wish lists (BV_ParentType b = basket, s = saved basket, w = wish list) =====

DROP PROCEDURE IF EXISTS spKartrisCustomers_SaveBasket //
CREATE PROCEDURE spKartrisCustomers_SaveBasket(IN CustomerID INT, IN BasketName VARCHAR(200), IN BasketID BIGINT, IN NowOffset DATETIME)
BEGIN
  DECLARE NewID BIGINT;
  INSERT INTO tblKartrisSavedBaskets (SBSKT_UserID, SBSKT_Name, SBSKT_DateTimeAdded, SBSKT_LastUpdated)
    VALUES (CustomerID, BasketName, NowOffset, NowOffset);
  SET NewID = LAST_INSERT_ID();
  CALL CustomersCopyBasketValues('b', BasketID, 's', NewID, NowOffset);
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_LoadSavedBasket //
CREATE PROCEDURE spKartrisCustomers_LoadSavedBasket(IN BasketSavedID BIGINT, IN BasketID BIGINT, IN NowOffset DATETIME)
BEGIN
  -- Adds the saved basket's items to the basket.
  CALL CustomersCopyBasketValues('s', BasketSavedID, 'b', BasketID, NowOffset);
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetSavedBasket //
CREATE PROCEDURE spKartrisCustomers_GetSavedBasket(IN intType SMALLINT, IN CustomerID INT, IN PageIndexStart INT, IN PageIndexEnd INT)
BEGIN
  IF intType = 0 THEN
    SELECT r.SBSKT_ID, r.SBSKT_Name, r.SBSKT_DateTimeAdded, r.SBSKT_LastUpdated, r.RowNum
    FROM (SELECT s.*, ROW_NUMBER() OVER (ORDER BY s.SBSKT_LastUpdated DESC, s.SBSKT_ID DESC) AS RowNum
          FROM tblKartrisSavedBaskets s WHERE s.SBSKT_UserID = CustomerID) r
    WHERE r.RowNum BETWEEN PageIndexStart AND PageIndexEnd ORDER BY r.RowNum;
  ELSE
    SELECT COUNT(*) AS TotalRec FROM tblKartrisSavedBaskets s WHERE s.SBSKT_UserID = CustomerID;
  END IF;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_SaveWishList //
CREATE PROCEDURE spKartrisCustomers_SaveWishList(IN WL_ID BIGINT, IN BasketID INT, IN WL_UserID INT, IN WL_Name VARCHAR(200), IN WL_PublicPassword VARCHAR(200), IN WL_Message VARCHAR(2000), IN NowOffset DATETIME)
BEGIN
  -- A new wish list (WL_ID NULL or 0) or changes to the user's wish list; its items become the basket's.
  DECLARE ListID BIGINT DEFAULT WL_ID;
  IF ListID IS NULL OR ListID = 0 THEN
    INSERT INTO tblKartrisWishLists (WL_UserID, WL_Name, WL_PublicPassword, WL_Message, WL_DateTimeAdded, WL_LastUpdated)
      VALUES (WL_UserID, WL_Name, WL_PublicPassword, WL_Message, NowOffset, NowOffset);
    SET ListID = LAST_INSERT_ID();
  ELSE
    UPDATE tblKartrisWishLists w
      SET w.WL_Name = WL_Name, w.WL_PublicPassword = WL_PublicPassword, w.WL_Message = WL_Message, w.WL_LastUpdated = NowOffset
      WHERE w.WL_ID = ListID AND w.WL_UserID = WL_UserID;
    IF ROW_COUNT() = 0 THEN
      SET BasketID = NULL;  -- not this user's wish list: its items stay
    ELSEIF BasketID IS NOT NULL THEN
      DELETE o FROM tblKartrisBasketOptionValues o JOIN tblKartrisBasketValues b ON b.BV_ID = o.BSKOPT_BasketValueID
        WHERE b.BV_ParentType = 'w' AND b.BV_ParentID = ListID;
      DELETE b FROM tblKartrisBasketValues b WHERE b.BV_ParentType = 'w' AND b.BV_ParentID = ListID;
    END IF;
  END IF;
  IF BasketID IS NOT NULL THEN
    CALL CustomersCopyBasketValues('b', BasketID, 'w', ListID, NowOffset);
  END IF;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_LoadWishList //
CREATE PROCEDURE spKartrisCustomers_LoadWishList(IN WishlistsID BIGINT, IN BasketID BIGINT, IN NowOffset DATETIME)
BEGIN
  -- Adds the wish list's items to the basket.
  CALL CustomersCopyBasketValues('w', WishlistsID, 'b', BasketID, NowOffset);
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_GetWishList //
CREATE PROCEDURE spKartrisCustomers_GetWishList(IN intType SMALLINT, IN CustomerID INT, IN PageIndexStart INT, IN PageIndexEnd INT, IN WishListID INT, IN Email VARCHAR(100), IN Password VARCHAR(100), IN Language TINYINT)
BEGIN
  -- 0: a page of the customer's wish lists; 1: their count; 2: one of the customer's wish lists;
  -- 3: the items of the wish lists that the owner (Email) shares with Password, with their names in Language.
  IF intType = 0 THEN
    SELECT r.WL_ID, r.WL_Name, r.WL_PublicPassword, r.WL_Message, r.WL_DateTimeAdded, r.WL_LastUpdated, r.RowNum
    FROM (SELECT w.*, ROW_NUMBER() OVER (ORDER BY w.WL_LastUpdated DESC, w.WL_ID DESC) AS RowNum
          FROM tblKartrisWishLists w WHERE w.WL_UserID = CustomerID) r
    WHERE r.RowNum BETWEEN PageIndexStart AND PageIndexEnd ORDER BY r.RowNum;
  ELSEIF intType = 1 THEN
    SELECT COUNT(*) AS TotalRec FROM tblKartrisWishLists w WHERE w.WL_UserID = CustomerID;
  ELSEIF intType = 2 THEN
    SELECT w.WL_ID, w.WL_Name, w.WL_PublicPassword, w.WL_Message, w.WL_DateTimeAdded, w.WL_LastUpdated
    FROM tblKartrisWishLists w WHERE w.WL_ID = WishListID AND w.WL_UserID = CustomerID;
  ELSE
    SELECT w.WL_ID, w.WL_Name, w.WL_Message, b.BV_ID, b.BV_VersionID, b.BV_Quantity, e.LE_Data AS V_Name
    FROM tblKartrisUsers u
    JOIN tblKartrisWishLists w ON w.WL_UserID = u.U_ID AND w.WL_PublicPassword = Password
    JOIN tblKartrisBasketValues b ON b.BV_ParentType = 'w' AND b.BV_ParentID = w.WL_ID
    LEFT JOIN tblKartrisLanguageElements e ON e.LE_TypeID = 3 AND e.LE_FieldID = 1 AND e.LE_ParentID = b.BV_VersionID AND e.LE_LanguageID = Language
    WHERE u.U_EmailAddress = Email
    ORDER BY w.WL_ID, b.BV_ID;
  END IF;
END //

-- ===== Affiliates (an order's affiliate is O_AffiliateID; commission = O_AffiliateTotalPrice * O_AffiliatePercentage / 100) =====

DROP PROCEDURE IF EXISTS spKartrisCustomers_UpdateAffiliateLog //
CREATE PROCEDURE spKartrisCustomers_UpdateAffiliateLog(IN AffiliateID INT, IN Referer VARCHAR(255), IN IP VARCHAR(30), IN RequestedItem VARCHAR(255), IN NowOffset DATETIME)
BEGIN
  INSERT INTO tblKartrisAffiliateLog (AFLG_AffiliateID, AFLG_Referer, AFLG_IP, AFLG_RequestedItem, AFLG_DateTime)
    VALUES (AffiliateID, Referer, IP, RequestedItem, NowOffset);
END //

DROP PROCEDURE IF EXISTS spKartrisCustomers_UpdateAffiliate //
CREATE PROCEDURE spKartrisCustomers_UpdateAffiliate(IN Type SMALLINT, IN UserID INT, IN AffiliateCommission DOUBLE, IN AffiliateID INT)
BEGIN
  -- Type 1: the customer was referred by affiliate AffiliateID; type 2: the user is an affiliate with this commission (%).
  IF Type = 1 THEN
    UPDATE tblKartrisUsers u SET u.U_AffiliateID = AffiliateID WHERE u.U_ID = UserID;
  ELSEIF Type = 2 THEN
    UPDATE tblKartrisUsers u SET u.U_IsAffiliate = 1, u.U_AffiliateCommission = AffiliateCommission WHERE u.U_ID = UserID;
  END IF;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomerAffiliate_AddPayments //
CREATE PROCEDURE spKartrisCustomerAffiliate_AddPayments(IN AffiliateID INT, IN NowOffset DATETIME)
BEGIN
  -- Pays the affiliate's unpaid commission: a new payment made at NowOffset takes all paid orders not yet paid out.
  DECLARE NewID INT;
  INSERT INTO tblKartrisAffiliatePayments (AFP_AffiliateID, AFP_DateTime) VALUES (AffiliateID, NowOffset);
  SET NewID = LAST_INSERT_ID();
  UPDATE tblKartrisOrders o SET o.O_AffiliatePaymentID = NewID
    WHERE o.O_AffiliateID = AffiliateID AND o.O_Paid = 1 AND o.O_AffiliatePaymentID IS NULL;
  SELECT p.AFP_ID, p.AFP_AffiliateID, p.AFP_DateTime, COUNT(o.O_ID) AS Orders,
    CAST(COALESCE(SUM(o.O_AffiliateTotalPrice * o.O_AffiliatePercentage / 100), 0) AS DECIMAL(18,4)) AS Commission
  FROM tblKartrisAffiliatePayments p LEFT JOIN tblKartrisOrders o ON o.O_AffiliatePaymentID = p.AFP_ID
  WHERE p.AFP_ID = NewID GROUP BY p.AFP_ID, p.AFP_AffiliateID, p.AFP_DateTime;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomerAffiliate_UpdateOrders //
CREATE PROCEDURE spKartrisCustomerAffiliate_UpdateOrders(IN intType INT, IN AffiliatePaymentID INT, IN OrderID INT)
BEGIN
  -- intType 1: the order joins the payment; otherwise it leaves its payment (unpaid again).
  IF intType = 1 THEN
    UPDATE tblKartrisOrders o SET o.O_AffiliatePaymentID = AffiliatePaymentID WHERE o.O_ID = OrderID;
  ELSE
    UPDATE tblKartrisOrders o SET o.O_AffiliatePaymentID = NULL WHERE o.O_ID = OrderID;
  END IF;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomerAffiliate_GetCommission //
CREATE PROCEDURE spKartrisCustomerAffiliate_GetCommission(IN intType INT, IN UserID INT, IN Paid TINYINT(1), IN PageIndexStart INT, IN PageIndexEnd INT)
BEGIN
  -- The affiliate's commission on paid orders; Paid 1: paid out, 0: not yet, NULL: both.
  IF intType = 0 THEN
    SELECT r.O_ID, r.O_Date, r.O_AffiliateTotalPrice, r.O_AffiliatePercentage, r.Commission, r.O_AffiliatePaymentID, r.RowNum
    FROM (SELECT o.O_ID, o.O_Date, o.O_AffiliateTotalPrice, o.O_AffiliatePercentage, o.O_AffiliatePaymentID,
            CAST(o.O_AffiliateTotalPrice * o.O_AffiliatePercentage / 100 AS DECIMAL(18,4)) AS Commission,
            ROW_NUMBER() OVER (ORDER BY o.O_Date DESC, o.O_ID DESC) AS RowNum
          FROM tblKartrisOrders o
          WHERE o.O_AffiliateID = UserID AND o.O_Paid = 1
            AND (Paid IS NULL OR (o.O_AffiliatePaymentID IS NOT NULL) = Paid)) r
    WHERE r.RowNum BETWEEN PageIndexStart AND PageIndexEnd ORDER BY r.RowNum;
  ELSE
    SELECT COUNT(*) AS TotalRec,
      CAST(COALESCE(SUM(o.O_AffiliateTotalPrice * o.O_AffiliatePercentage / 100), 0) AS DECIMAL(18,4)) AS Commission
    FROM tblKartrisOrders o
    WHERE o.O_AffiliateID = UserID AND o.O_Paid = 1
      AND (Paid IS NULL OR (o.O_AffiliatePaymentID IS NOT NULL) = Paid);
  END IF;
END //

DROP PROCEDURE IF EXISTS spKartrisCustomerAffiliate_GetReport //
CREATE PROCEDURE spKartrisCustomerAffiliate_GetReport(IN intType TINYINT, IN ReportMonth INT, IN ReportYear INT, IN ReportStartDate DATETIME, IN Paid TINYINT(1), IN AffiliateID INT, IN PageIndexStart INT, IN PageIndexEnd INT)
BEGIN
  -- 0: every affiliate's hits, orders and commission in ReportMonth/ReportYear;
  -- 1: a page of one affiliate's commission orders since ReportStartDate (Paid as in GetCommission); 2: their count.
  IF intType = 0 THEN
    SELECT u.U_ID AS AffiliateID, u.U_EmailAddress,
      (SELECT COUNT(*) FROM tblKartrisAffiliateLog l WHERE l.AFLG_AffiliateID = u.U_ID
         AND MONTH(l.AFLG_DateTime) = ReportMonth AND YEAR(l.AFLG_DateTime) = ReportYear) AS Hits,
      (SELECT COUNT(*) FROM tblKartrisOrders o WHERE o.O_AffiliateID = u.U_ID AND o.O_Paid = 1
         AND MONTH(o.O_Date) = ReportMonth AND YEAR(o.O_Date) = ReportYear) AS Orders,
      (SELECT CAST(COALESCE(SUM(o.O_AffiliateTotalPrice * o.O_AffiliatePercentage / 100), 0) AS DECIMAL(18,4))
         FROM tblKartrisOrders o WHERE o.O_AffiliateID = u.U_ID AND o.O_Paid = 1
         AND MONTH(o.O_Date) = ReportMonth AND YEAR(o.O_Date) = ReportYear) AS Commission
    FROM tblKartrisUsers u WHERE u.U_IsAffiliate = 1 ORDER BY u.U_ID;
  ELSEIF intType = 1 THEN
    SELECT r.O_ID, r.O_Date, r.O_AffiliateTotalPrice, r.O_AffiliatePercentage, r.Commission, r.O_AffiliatePaymentID, r.RowNum
    FROM (SELECT o.O_ID, o.O_Date, o.O_AffiliateTotalPrice, o.O_AffiliatePercentage, o.O_AffiliatePaymentID,
            CAST(o.O_AffiliateTotalPrice * o.O_AffiliatePercentage / 100 AS DECIMAL(18,4)) AS Commission,
            ROW_NUMBER() OVER (ORDER BY o.O_Date DESC, o.O_ID DESC) AS RowNum
          FROM tblKartrisOrders o
          WHERE o.O_AffiliateID = AffiliateID AND o.O_Paid = 1 AND o.O_Date >= ReportStartDate
            AND (Paid IS NULL OR (o.O_AffiliatePaymentID IS NOT NULL) = Paid)) r
    WHERE r.RowNum BETWEEN PageIndexStart AND PageIndexEnd ORDER BY r.RowNum;
  ELSE
    SELECT COUNT(*) AS TotalRec FROM tblKartrisOrders o
    WHERE o.O_AffiliateID = AffiliateID AND o.O_Paid = 1 AND o.O_Date >= ReportStartDate
      AND (Paid IS NULL OR (o.O_AffiliatePaymentID IS NOT NULL) = Paid);
  END IF;
END //

DROP PROCEDURE IF EXISTS spKartris_GetAffiliateData //
CREATE PROCEDURE spKartris_GetAffiliateData(IN Type SMALLINT, IN AffiliateID INT, IN Month SMALLINT, IN Year SMALLINT)
BEGIN
  -- The affiliate's month by day: Type 1 hits, otherwise paid orders and commission.
  IF Type = 1 THEN
    SELECT DAY(l.AFLG_DateTime) AS Day, COUNT(*) AS Hits
    FROM tblKartrisAffiliateLog l
    WHERE l.AFLG_AffiliateID = AffiliateID AND MONTH(l.AFLG_DateTime) = Month AND YEAR(l.AFLG_DateTime) = Year
    GROUP BY DAY(l.AFLG_DateTime) ORDER BY Day;
  ELSE
    SELECT DAY(o.O_Date) AS Day, COUNT(*) AS Orders,
      CAST(SUM(o.O_AffiliateTotalPrice * o.O_AffiliatePercentage / 100) AS DECIMAL(18,4)) AS Commission
    FROM tblKartrisOrders o
    WHERE o.O_AffiliateID = AffiliateID AND o.O_Paid = 1 AND MONTH(o.O_Date) = Month AND YEAR(o.O_Date) = Year
    GROUP BY DAY(o.O_Date) ORDER BY Day;
  END IF;
END //

-- ===== Support tickets (TicketsTblAdptr) =====

DROP PROCEDURE IF EXISTS spKartrisTickets_GetAll //
CREATE PROCEDURE spKartrisTickets_GetAll()
BEGIN
  SELECT t.TIC_ID, t.TIC_U_ID, u.U_Username, t.TIC_CreateDate, t.TIC_Title, t.TIC_ExtArtNo, t.TIC_Message, t.TIC_Replied, t.TIC_Status
  FROM tblKartrisSupportTickets t LEFT JOIN tblKartrisUsers u ON u.U_ID = t.TIC_U_ID
  ORDER BY t.TIC_CreateDate DESC, t.TIC_ID DESC;
END //

DROP PROCEDURE IF EXISTS spKartrisTickets_GetDetailsbyID //
CREATE PROCEDURE spKartrisTickets_GetDetailsbyID(IN TIC_ID BIGINT)
BEGIN
  SELECT t.TIC_ID, t.TIC_U_ID, u.U_Username, t.TIC_CreateDate, t.TIC_Title, t.TIC_ExtArtNo, t.TIC_Message, t.TIC_Replied, t.TIC_Status
  FROM tblKartrisSupportTickets t LEFT JOIN tblKartrisUsers u ON u.U_ID = t.TIC_U_ID
  WHERE t.TIC_ID = TIC_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisTickets_GetDetailsbyIDUserID //
CREATE PROCEDURE spKartrisTickets_GetDetailsbyIDUserID(IN TIC_ID BIGINT, IN TIC_U_ID INT)
BEGIN
  -- The ticket, only if it is the user's.
  SELECT t.TIC_ID, t.TIC_U_ID, u.U_Username, t.TIC_CreateDate, t.TIC_Title, t.TIC_ExtArtNo, t.TIC_Message, t.TIC_Replied, t.TIC_Status
  FROM tblKartrisSupportTickets t LEFT JOIN tblKartrisUsers u ON u.U_ID = t.TIC_U_ID
  WHERE t.TIC_ID = TIC_ID AND t.TIC_U_ID = TIC_U_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisTickets_GetUnAnswered //
CREATE PROCEDURE spKartrisTickets_GetUnAnswered()
BEGIN
  -- Open tickets without a reply, oldest first.
  SELECT t.TIC_ID, t.TIC_U_ID, u.U_Username, t.TIC_CreateDate, t.TIC_Title, t.TIC_ExtArtNo, t.TIC_Message, t.TIC_Replied, t.TIC_Status
  FROM tblKartrisSupportTickets t LEFT JOIN tblKartrisUsers u ON u.U_ID = t.TIC_U_ID
  WHERE t.TIC_Replied = 0 AND t.TIC_Status <> 'c'
  ORDER BY t.TIC_CreateDate, t.TIC_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisTickets_SearchTickets //
CREATE PROCEDURE spKartrisTickets_SearchTickets(IN Keyword VARCHAR(100), IN LangID SMALLINT, IN AssignedID SMALLINT, IN TypeID SMALLINT, IN Status CHAR(1))
BEGIN
  -- Each criterion that is NULL (or an empty keyword/status) matches every ticket.
  SELECT t.TIC_ID, t.TIC_U_ID, u.U_Username, t.TIC_CreateDate, t.TIC_Title, t.TIC_ExtArtNo, t.TIC_Message, t.TIC_Replied, t.TIC_Status
  FROM tblKartrisSupportTickets t LEFT JOIN tblKartrisUsers u ON u.U_ID = t.TIC_U_ID
  WHERE (Keyword IS NULL OR Keyword = ''
         OR t.TIC_Title LIKE CONCAT('%', Keyword, '%') OR t.TIC_Message LIKE CONCAT('%', Keyword, '%')
         OR t.TIC_ExtArtNo LIKE CONCAT('%', Keyword, '%') OR u.U_Username LIKE CONCAT('%', Keyword, '%'))
    AND (LangID IS NULL OR t.TIC_LangID = LangID)
    AND (AssignedID IS NULL OR t.TIC_AssignedID = AssignedID)
    AND (TypeID IS NULL OR t.TIC_TypeID = TypeID)
    AND (Status IS NULL OR Status = '' OR t.TIC_Status = Status)
  ORDER BY t.TIC_CreateDate DESC, t.TIC_ID DESC;
END //

DROP PROCEDURE IF EXISTS spKartrisTickets_GetByUserID //
CREATE PROCEDURE spKartrisTickets_GetByUserID(IN TIC_U_ID INT)
BEGIN
  -- Called by TicketsTblAdptr.GetByUserID: the user's tickets, newest first.
  SELECT t.TIC_ID, t.TIC_U_ID, u.U_Username, t.TIC_CreateDate, t.TIC_Title, t.TIC_ExtArtNo, t.TIC_Message, t.TIC_Replied, t.TIC_Status
  FROM tblKartrisSupportTickets t LEFT JOIN tblKartrisUsers u ON u.U_ID = t.TIC_U_ID
  WHERE t.TIC_U_ID = TIC_U_ID
  ORDER BY t.TIC_CreateDate DESC, t.TIC_ID DESC;
END //

DROP PROCEDURE IF EXISTS spKartrisTickets_Reply //
CREATE PROCEDURE spKartrisTickets_Reply(INOUT MSG_ID INT, INOUT TIC_ID INT, IN LangID INT)
BEGIN
  -- Replies to ticket TIC_ID (or to the ticket of message MSG_ID when TIC_ID is NULL): adds a reply
  -- message in LangID, marks the ticket replied and hands back the new message's and the ticket's IDs.
  IF TIC_ID IS NULL THEN
    SELECT m.STM_TicketID INTO TIC_ID FROM tblKartrisSupportTicketMessages m WHERE m.STM_ID = MSG_ID;
  END IF;
  INSERT INTO tblKartrisSupportTicketMessages (STM_TicketID, STM_LangID, STM_DateCreated) VALUES (TIC_ID, LangID, NOW());
  SET MSG_ID = LAST_INSERT_ID();
  UPDATE tblKartrisSupportTickets t SET t.TIC_Replied = 1 WHERE t.TIC_ID = TIC_ID;
END //

DELIMITER ;

-- ==== web ====
-- Procedures of the web-site area: custom pages (list, save), page-hit statistics, order
-- turnover, top search terms. MariaDB dialect; re-runnable.

DELIMITER //

-- Custom pages ------------------------------------------------------------------------------

DROP PROCEDURE IF EXISTS spKartrisPages_Get //
CREATE PROCEDURE spKartrisPages_Get()
BEGIN
  SELECT PAGE_ID, PAGE_Name, LANG_ID, PAGE_Title, PAGE_MetaDescription, PAGE_MetaKeywords, PAGE_Text,
    PAGE_DateAdded, PAGE_LastUpdated, PAGE_Live
  FROM tblKartrisPages ORDER BY PAGE_Name, PAGE_ID;
END //

DROP PROCEDURE IF EXISTS spKartrisPages_Update //
CREATE PROCEDURE spKartrisPages_Update(IN PAGE_ID SMALLINT, IN PAGE_Name VARCHAR(50), IN PAGE_Title TEXT,
  IN PAGE_MetaDescription TEXT, IN PAGE_MetaKeywords TEXT, IN PAGE_Text LONGTEXT, IN PAGE_Live TINYINT(1),
  IN NowOffset DATETIME)
BEGIN
  UPDATE tblKartrisPages p SET p.PAGE_Name = PAGE_Name, p.PAGE_Title = PAGE_Title,
    p.PAGE_MetaDescription = PAGE_MetaDescription, p.PAGE_MetaKeywords = PAGE_MetaKeywords,
    p.PAGE_Text = PAGE_Text, p.PAGE_Live = PAGE_Live, p.PAGE_LastUpdated = NowOffset
  WHERE p.PAGE_ID = PAGE_ID;
END //

-- Statistics --------------------------------------------------------------------------------

-- Hits per category, most opened first, with the category's name in language 1.
DROP PROCEDURE IF EXISTS spKartrisStatistics_GetCategoryHits //
CREATE PROCEDURE spKartrisStatistics_GetCategoryHits()
BEGIN
  SELECT s.ST_ItemID AS CAT_ID,
    (SELECT e.LE_Data FROM tblKartrisLanguageElements e WHERE e.LE_TypeID = 1 AND e.LE_FieldID = 1
       AND e.LE_ParentID = s.ST_ItemID AND e.LE_LanguageID = 1) AS CAT_Name,
    COUNT(*) AS Hits
  FROM tblKartrisStatistics s WHERE s.ST_Type = 'c'
  GROUP BY s.ST_ItemID ORDER BY Hits DESC, s.ST_ItemID;
END //

-- Hits per product, most opened first, with the product's name in language 1.
DROP PROCEDURE IF EXISTS spKartrisStatistics_GetProductHits //
CREATE PROCEDURE spKartrisStatistics_GetProductHits()
BEGIN
  SELECT s.ST_ItemID AS P_ID,
    (SELECT e.LE_Data FROM tblKartrisLanguageElements e WHERE e.LE_TypeID = 2 AND e.LE_FieldID = 1
       AND e.LE_ParentID = s.ST_ItemID AND e.LE_LanguageID = 1) AS P_Name,
    COUNT(*) AS Hits
  FROM tblKartrisStatistics s WHERE s.ST_Type = 'p'
  GROUP BY s.ST_ItemID ORDER BY Hits DESC, s.ST_ItemID;
END //

-- Paid orders and their turnover per month, latest month first.
DROP PROCEDURE IF EXISTS spKartrisStatistics_GetOrderTurnover //
CREATE PROCEDURE spKartrisStatistics_GetOrderTurnover()
BEGIN
  SELECT YEAR(o.O_Date) AS TheYear, MONTH(o.O_Date) AS TheMonth, COUNT(*) AS Orders,
    SUM(o.O_TotalPrice) AS Turnover
  FROM tblKartrisOrders o WHERE o.O_Paid = 1
  GROUP BY YEAR(o.O_Date), MONTH(o.O_Date) ORDER BY TheYear DESC, TheMonth DESC;
END //

-- The most searched keywords, at most TopN of them.
DROP PROCEDURE IF EXISTS spKartrisStatistics_GetTopSearches //
CREATE PROCEDURE spKartrisStatistics_GetTopSearches(IN TopN INT)
BEGIN
  SELECT s.SS_Keyword, SUM(s.SS_Searches) AS Searches
  FROM tblKartrisSearchStatistics s
  GROUP BY s.SS_Keyword ORDER BY Searches DESC, s.SS_Keyword LIMIT TopN;
END //

DELIMITER ;

