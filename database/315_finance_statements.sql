-- 315_finance_statements.sql: the cash statement, cash flow and post-costing of the finance module, and the
-- objects of the bookkeeping export. Runs after 310_finance.sql.

-- Cash statements (daldelorCashStatement, Penztarjelentes.rpt): a period of one cash-in and cash-out register pair.
CREATE TABLE dbo.istCashStatement (
    cashstat_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    cashstat_cashregcashin_UniId int,
    cashstat_cashregcashout_UniId int,
    cashstat_office_TechId int,
    cashstat_user_Techid int,
    cashstat_Number varchar(50),
    cashstat_RegDate datetime,
    cashstat_DateFrom datetime,
    cashstat_DateTo datetime,
    cashstat_Printed bit NOT NULL DEFAULT (0)
)
GO

-- The balance of a register pair before a day: the receipts of the cash-in register less those of the
-- cash-out register.
CREATE FUNCTION dbo.GetCashBalance (@cashin_UniId int, @cashout_UniId int, @Before datetime)
RETURNS decimal(14,2)
AS
BEGIN
    RETURN ISNULL((SELECT SUM(CASE WHEN cashrec_cashreg_UniId = @cashin_UniId THEN cashrec_PriceSum ELSE -cashrec_PriceSum END)
        FROM istCashReceipt
        WHERE cashrec_SysActive = 1 AND cashrec_cashreg_UniId IN (@cashin_UniId, @cashout_UniId) AND cashrec_Date < @Before), 0)
END
GO

-- The statements of a register pair (all pairs' when not given), or the search by number; one page of all
-- (@MaxRowsInPage and @CurrentPage are taken and not used).
CREATE PROCEDURE dbo.istCashStatement_Select
(
    @cashstat_cashregcashin_UniId int = NULL,
    @cashstat_cashregcashout_UniId int = NULL,
    @MaxRowsInPage int = NULL,
    @CurrentPage int = NULL,
    @cashstat_Number varchar(50) = NULL
)
AS
SELECT istCashStatement.* FROM istCashStatement
WHERE (@cashstat_cashregcashin_UniId IS NULL OR cashstat_cashregcashin_UniId = @cashstat_cashregcashin_UniId)
  AND (@cashstat_cashregcashout_UniId IS NULL OR cashstat_cashregcashout_UniId = @cashstat_cashregcashout_UniId)
  AND (@cashstat_Number IS NULL OR cashstat_Number LIKE @cashstat_Number + '%')
ORDER BY cashstat_Number
GO

-- A new statement. @ErrorCode: 0 saved; 1 the period overlaps a statement of the pair; 2 the period begins after
-- it ends; 3 the number is taken; 4 a date is missing. An empty number becomes the year and the next running
-- number of the pair ("2026/3").
CREATE PROCEDURE dbo.istCashStatement_Insert
(
    @cashstat_cashregcashin_UniId int,
    @cashstat_cashregcashout_UniId int,
    @cashstat_office_TechId int = NULL,
    @cashstat_user_Techid int = NULL,
    @cashstat_Number varchar(50) = NULL,
    @cashstat_RegDate datetime = NULL,
    @cashstat_DateFrom datetime = NULL,
    @cashstat_DateTo datetime = NULL,
    @cashstat_Printed bit = NULL,
    @ErrorCode varchar(4) = NULL OUTPUT
)
AS
SET @ErrorCode = '0'
SET @cashstat_DateFrom = dbo.GetDateOnly(@cashstat_DateFrom)
SET @cashstat_DateTo = dbo.GetDateOnly(@cashstat_DateTo)
IF @cashstat_DateFrom IS NULL OR @cashstat_DateTo IS NULL
    SET @ErrorCode = '4'
ELSE IF @cashstat_DateFrom > @cashstat_DateTo
    SET @ErrorCode = '2'
ELSE IF EXISTS (SELECT 1 FROM istCashStatement WHERE cashstat_cashregcashin_UniId = @cashstat_cashregcashin_UniId AND cashstat_cashregcashout_UniId = @cashstat_cashregcashout_UniId
                AND cashstat_DateFrom <= @cashstat_DateTo AND cashstat_DateTo >= @cashstat_DateFrom)
    SET @ErrorCode = '1'
ELSE IF EXISTS (SELECT 1 FROM istCashStatement WHERE cashstat_cashregcashin_UniId = @cashstat_cashregcashin_UniId AND cashstat_cashregcashout_UniId = @cashstat_cashregcashout_UniId
                AND cashstat_Number = @cashstat_Number)
    SET @ErrorCode = '3'
IF @ErrorCode = '0'
BEGIN
    IF ISNULL(@cashstat_Number, '') = ''
        SET @cashstat_Number = CAST(YEAR(@cashstat_DateTo) AS varchar(4)) + '/' + CAST((SELECT COUNT(*) + 1 FROM istCashStatement
            WHERE cashstat_cashregcashin_UniId = @cashstat_cashregcashin_UniId AND cashstat_cashregcashout_UniId = @cashstat_cashregcashout_UniId
            AND YEAR(cashstat_DateTo) = YEAR(@cashstat_DateTo)) AS varchar(10))
    INSERT INTO istCashStatement (cashstat_cashregcashin_UniId, cashstat_cashregcashout_UniId, cashstat_office_TechId, cashstat_user_Techid, cashstat_Number, cashstat_RegDate, cashstat_DateFrom, cashstat_DateTo, cashstat_Printed)
    VALUES (@cashstat_cashregcashin_UniId, @cashstat_cashregcashout_UniId, @cashstat_office_TechId, @cashstat_user_Techid, @cashstat_Number, ISNULL(@cashstat_RegDate, GETDATE()), @cashstat_DateFrom, @cashstat_DateTo, ISNULL(@cashstat_Printed, 0));
    SELECT istCashStatement.* FROM istCashStatement WHERE cashstat_UniId = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.istCashStatement_Update
(
    @cashstat_cashregcashin_UniId int,
    @cashstat_cashregcashout_UniId int,
    @cashstat_office_TechId int = NULL,
    @cashstat_user_Techid int = NULL,
    @cashstat_Number varchar(50) = NULL,
    @cashstat_RegDate datetime = NULL,
    @cashstat_DateFrom datetime = NULL,
    @cashstat_DateTo datetime = NULL,
    @cashstat_Printed bit = NULL,
    @Original_cashstat_UniId int,
    @cashstat_UniId int = NULL
)
AS
UPDATE istCashStatement SET cashstat_office_TechId = @cashstat_office_TechId, cashstat_user_Techid = @cashstat_user_Techid,
    cashstat_Number = @cashstat_Number, cashstat_Printed = ISNULL(@cashstat_Printed, 0)
WHERE cashstat_UniId = @Original_cashstat_UniId;
SELECT istCashStatement.* FROM istCashStatement WHERE cashstat_UniId = @Original_cashstat_UniId
GO

CREATE PROCEDURE dbo.istCashStatement_Delete
(
    @Original_cashstat_UniId int
)
AS
DELETE FROM istCashStatement WHERE cashstat_UniId = @Original_cashstat_UniId
GO

-- The opening balance of a statement (the report's "Nyitoegyenleg"): the balance of the pair before its first day,
-- which is the closing balance of the statement before it.
CREATE PROCEDURE dbo.istGetLastCashStatement
(
    @cashstat_UniId int,
    @cashin_UniId int,
    @cashout_UniId int
)
AS
SELECT dbo.GetCashBalance(@cashin_UniId, @cashout_UniId, cashstat_DateFrom) FROM istCashStatement WHERE cashstat_UniId = @cashstat_UniId
GO

-- The lines of a statement (Penztarjelentes.rpt): each receipt of the pair in the period, its income (cash-in
-- register) or expense (cash-out register), with the statement's opening and closing balance.
CREATE VIEW dbo.isvCashStatement
AS
SELECT istCashStatement.*, cin.cashreg_Name AS cashreg_Name, istOffice.office_Name, istUser.user_Name,
    cashrec_UniId, cashrec_Number, cashrec_Date, cashrec_Name, cashrec_Item1, cashrec_curr_UniId,
    CASE WHEN cashrec_cashreg_UniId = cashstat_cashregcashin_UniId THEN cashrec_PriceSum ELSE 0 END AS Bevetel,
    CASE WHEN cashrec_cashreg_UniId = cashstat_cashregcashout_UniId THEN cashrec_PriceSum ELSE 0 END AS Kiadas,
    dbo.GetCashBalance(cashstat_cashregcashin_UniId, cashstat_cashregcashout_UniId, cashstat_DateFrom) AS Nyitoegyenleg,
    dbo.GetCashBalance(cashstat_cashregcashin_UniId, cashstat_cashregcashout_UniId, DATEADD(day, 1, cashstat_DateTo)) AS Zaroegyenleg
FROM istCashStatement
LEFT OUTER JOIN istCashRegister cin ON cin.cashreg_UniId = cashstat_cashregcashin_UniId
LEFT OUTER JOIN istOffice ON office_TechId = cashstat_office_TechId AND office_SysActive = 1
LEFT OUTER JOIN istUser ON user_TechId = cashstat_user_Techid AND user_SysActive = 1
LEFT OUTER JOIN istCashReceipt ON cashrec_SysActive = 1 AND cashrec_cashreg_UniId IN (cashstat_cashregcashin_UniId, cashstat_cashregcashout_UniId)
    AND cashrec_Date >= cashstat_DateFrom AND cashrec_Date < DATEADD(day, 1, cashstat_DateTo)
GO

-- Cash flow up to a day (daldelorCashFlow, CashFlowKimutatas.rpt), in HUF: what the customer invoices, advance
-- invoices and payment requests made out by then still expect to come in, less what the supplier invoices and
-- settlements still expect to go out (the invoice less its receipts, at the invoice's rate), and the balance of
-- the cash (type 1) and bank (type 2) registers.
CREATE PROCEDURE dbo.CashFlow
(
    @dateTo datetime = NULL
)
AS
SET @dateTo = DATEADD(day, 1, dbo.GetDateOnly(ISNULL(@dateTo, GETDATE())))
SELECT
    ISNULL(SUM(CASE WHEN k = 'VB' THEN v ELSE 0 END), 0) AS BelfoldiVevoiSzamla,
    ISNULL(SUM(CASE WHEN k = 'VK' THEN v ELSE 0 END), 0) AS KulfoldiVevoiSzamla,
    ISNULL(SUM(CASE WHEN k = 'E' THEN v ELSE 0 END), 0) AS Elolegszamla,
    ISNULL(SUM(CASE WHEN k = 'D' THEN v ELSE 0 END), 0) AS FizetesBekero,
    ISNULL(SUM(CASE WHEN k = 'SB' THEN v ELSE 0 END), 0) AS BelfoldiSzallitoiSzamla,
    ISNULL(SUM(CASE WHEN k = 'SK' THEN v ELSE 0 END), 0) AS KulfoldiSzallitoiSzamla,
    ISNULL(SUM(CASE WHEN k = 'P' THEN v ELSE 0 END), 0) AS PenzugyiElszamolas,
    ISNULL(SUM(CASE WHEN k = 'C' THEN v ELSE 0 END), 0) AS Penztar,
    ISNULL(SUM(CASE WHEN k = 'B' THEN v ELSE 0 END), 0) AS Bank
FROM (
    SELECT CASE inv_invtype_UniId WHEN 2 THEN 'E' WHEN 3 THEN 'D' ELSE CASE WHEN inv_curr_UniId = 1 THEN 'VB' ELSE 'VK' END END AS k,
        (inv_Price - ISNULL((SELECT SUM(cashrec_PriceSum) FROM istCashReceipt WHERE cashrec_SysActive = 1 AND cashrec_inv_UniId = inv_UniId AND cashrec_Date < @dateTo), 0))
        * CASE WHEN inv_curr_UniId = 1 THEN 1 ELSE ISNULL(NULLIF(inv_CurrRateFulFill, 0), 1) END AS v
    FROM istInvoice WHERE inv_MakeOutDate < @dateTo AND inv_invtype_UniId IN (1, 2, 3)
    UNION ALL
    SELECT CASE WHEN supp_Number LIKE 'P%' THEN 'P' WHEN supp_curr_UniId = 1 THEN 'SB' ELSE 'SK' END,
        -(supp_Price - ISNULL((SELECT SUM(cashrec_PriceSum) FROM istCashReceipt WHERE cashrec_SysActive = 1 AND cashrec_supp_UniId = supp_UniId AND cashrec_Date < @dateTo), 0))
        * CASE WHEN supp_curr_UniId = 1 THEN 1 ELSE ISNULL(NULLIF(supp_CurrRateFulFill, 0), 1) END
    FROM istSupplier WHERE supp_MakeOutDate < @dateTo
    UNION ALL
    SELECT CASE cashreg_cashregtype_UniId WHEN 2 THEN 'B' ELSE 'C' END,
        CASE WHEN cashreg_InOut = 1 THEN 1 ELSE -1 END * CASE WHEN cashrec_curr_UniId = 1 THEN cashrec_PriceSum ELSE cashrec_PriceSumHUF END
    FROM istCashReceipt INNER JOIN istCashRegister ON cashreg_UniId = cashrec_cashreg_UniId
    WHERE cashrec_SysActive = 1 AND cashrec_Date < @dateTo AND cashreg_cashregtype_UniId IN (1, 2)
) AS flow
GO

-- Post-costing (daldelorPostCosting, Utokalkulacio.rpt): istPostCosting holds the last run's rows, one a
-- reservation that departs in the period, with its income (customer invoices) and cost (supplier invoices) in HUF.
CREATE TABLE dbo.istPostCosting (
    postcost_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    postcost_res_TechId int,
    postcost_res_Number nvarchar(200),
    postcost_PositionNumber nvarchar(200),
    postcost_DateFrom datetime,
    postcost_DateTo datetime,
    postcost_ClientName nvarchar(200),
    postcost_prog_UniId int,
    postcost_prog_Name nvarchar(200),
    postcost_progtype_UniId int,
    postcost_user_TechId int,
    postcost_curr_UniId int,
    postcost_Income decimal(14,2),
    postcost_Cost decimal(14,2),
    postcost_Margin decimal(14,2)
)
GO

-- @Type: 1 package, 2 non-package, 3 both (inv_Package, supp_Package); @Premium 1 takes the incoming commission
-- invoices (supp_Premium) among the costs; @progtype_UniId and @prog_UniId 0 are no filter; @PositionNumber with
-- @FilterType '=' (equal), '~' (like) or '#' (no filter; nor is an empty number). @EUType, @country_UniId and @region_UniId are taken
-- and not used.
CREATE PROCEDURE dbo.istPostCostingSP_Insert
(
    @Type int = 3,
    @EUType int = 3,
    @Premium bit = 0,
    @DateFrom datetime = NULL,
    @DateTo datetime = NULL,
    @progtype_UniId int = 0,
    @prog_UniId int = 0,
    @country_UniId int = 0,
    @region_UniId int = 0,
    @PositionNumber nvarchar(200) = '',
    @FilterType varchar(1) = '#'
)
AS
DELETE FROM istPostCosting;
INSERT INTO istPostCosting (postcost_res_TechId, postcost_res_Number, postcost_PositionNumber, postcost_DateFrom, postcost_DateTo, postcost_ClientName, postcost_prog_UniId, postcost_prog_Name, postcost_progtype_UniId, postcost_user_TechId, postcost_curr_UniId, postcost_Income, postcost_Cost, postcost_Margin)
SELECT res_TechId, res_Number, res_PositionNumber, res_DateFrom, res_DateTo, res_ClientName, res_program_UniId, prog_Name, prog_progtype_UniId, res_user_TechId, res_curr_UniId, Income, Cost, Income - Cost
FROM (
    SELECT istReservation.*, prog_Name, prog_progtype_UniId,
        ISNULL((SELECT SUM(CASE WHEN inv_curr_UniId = 1 THEN inv_Price ELSE inv_Price * ISNULL(NULLIF(inv_CurrRateFulFill, 0), 1) END) FROM istInvoice
            WHERE inv_res_TechId = res_TechId AND inv_invtype_UniId = 1 AND (@Type = 3 OR inv_Package = CASE WHEN @Type = 1 THEN 1 ELSE 0 END)), 0) AS Income,
        ISNULL((SELECT SUM(CASE WHEN supp_curr_UniId = 1 THEN supp_Price ELSE supp_Price * ISNULL(NULLIF(supp_CurrRateFulFill, 0), 1) END) FROM istSupplier
            WHERE supp_res_TechId = res_TechId AND (@Premium = 1 OR supp_Premium = 0) AND (@Type = 3 OR supp_Package = CASE WHEN @Type = 1 THEN 1 ELSE 0 END)), 0) AS Cost
    FROM istReservation
    LEFT OUTER JOIN istProgram ON prog_UniId = res_program_UniId
    WHERE res_SysActive = 1 AND res_DateFrom >= dbo.GetDateOnly(@DateFrom) AND res_DateFrom < DATEADD(day, 1, dbo.GetDateOnly(@DateTo))
      AND (ISNULL(@progtype_UniId, 0) = 0 OR prog_progtype_UniId = @progtype_UniId)
      AND (ISNULL(@prog_UniId, 0) = 0 OR res_program_UniId = @prog_UniId)
      AND (@FilterType = '#' OR ISNULL(@PositionNumber, '') = '' OR (@FilterType = '=' AND res_PositionNumber = @PositionNumber) OR (@FilterType = '~' AND res_PositionNumber LIKE @PositionNumber))
) AS costing
WHERE Income <> 0 OR Cost <> 0
GO

-- A currency's rate of today from the import of the published rates (daldelorCurrencyRate): today's active row of
-- the currency takes the new rate, or a row dated today is added.
CREATE PROCEDURE dbo.istCurrencyRateCheckSP_Insert
(
    @currrate_curr_UniId int,
    @currrate_Rate decimal(12,4),
    @currrate_Amount int = 1
)
AS
DECLARE @Today datetime
SET @Today = dbo.GetDateOnly(GETDATE())
IF EXISTS (SELECT 1 FROM istCurrencyRate WHERE currrate_SysActive = 1 AND currrate_curr_UniId = @currrate_curr_UniId AND currrate_Date = @Today)
    UPDATE istCurrencyRate SET currrate_Rate = @currrate_Rate, currrate_Amount = @currrate_Amount
    WHERE currrate_SysActive = 1 AND currrate_curr_UniId = @currrate_curr_UniId AND currrate_Date = @Today
ELSE
    INSERT INTO istCurrencyRate (currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount)
    VALUES (1, @currrate_curr_UniId, @Today, @currrate_Rate, @currrate_Amount)
GO

-- The pretence types that the screens filter by (daldelorPretence's tree): 1 invoice items (daldelorRealizeService),
-- 2 supplier invoices (the BSP pretences of daldelorSetFinance), and those of the cash receipts by register
-- (daldelorCashReceipt): 3 cash in, 4 cash out, 5 bank, 6 voucher, 7 credit card, 9 QUALARA card, 10 low-cost card.
SET IDENTITY_INSERT dbo.istPretenceType ON
INSERT INTO istPretenceType (pretype_UniId, pretype_SysActive, pretype_Name) VALUES (1, 1, 'Számlaelemek')
INSERT INTO istPretenceType (pretype_UniId, pretype_SysActive, pretype_Name) VALUES (2, 1, 'Szállítói számlák')
INSERT INTO istPretenceType (pretype_UniId, pretype_SysActive, pretype_Name) VALUES (3, 1, 'Pénztár bevétel')
INSERT INTO istPretenceType (pretype_UniId, pretype_SysActive, pretype_Name) VALUES (4, 1, 'Pénztár kiadás')
INSERT INTO istPretenceType (pretype_UniId, pretype_SysActive, pretype_Name) VALUES (5, 1, 'Bank')
INSERT INTO istPretenceType (pretype_UniId, pretype_SysActive, pretype_Name) VALUES (6, 1, 'Utalvány')
INSERT INTO istPretenceType (pretype_UniId, pretype_SysActive, pretype_Name) VALUES (7, 1, 'Hitelkártya')
INSERT INTO istPretenceType (pretype_UniId, pretype_SysActive, pretype_Name) VALUES (9, 1, 'Hitelkártya QUALARA')
INSERT INTO istPretenceType (pretype_UniId, pretype_SysActive, pretype_Name) VALUES (10, 1, 'Hitelkártya fapad')
SET IDENTITY_INSERT dbo.istPretenceType OFF
GO

-- The bookkeeping export (BookkeepingSending): the elements of the last runs that are marked delivered but not yet
-- closed (de_TableName istInvoice, istSupplier, istCashReceipt, istInsuranceInvoice, CreditedAdvance, Insurance);
-- the closing sets the element's own delivered flag and removes its row. A delivered element is left out of the
-- next run (the isvBookkeeping_* views).
CREATE TABLE dbo.istDeliveredElements (
    de_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    de_Element_UniId int,
    de_TableName nvarchar(50),
    de_DeliveredDate datetime
)
GO

CREATE PROCEDURE dbo.istDeliveredElementsSP_Select
AS
SELECT de_UniId, de_Element_UniId, de_TableName, de_DeliveredDate,
    CASE de_TableName WHEN 'istInvoice' THEN inv_Number WHEN 'istSupplier' THEN supp_Number WHEN 'istCashReceipt' THEN cashrec_Number WHEN 'istInsuranceInvoice' THEN insinv_Number END AS ElementNumber
FROM istDeliveredElements
    LEFT JOIN istInvoice ON de_TableName = 'istInvoice' AND inv_UniId = de_Element_UniId
    LEFT JOIN istSupplier ON de_TableName = 'istSupplier' AND supp_UniId = de_Element_UniId
    LEFT JOIN istCashReceipt ON de_TableName = 'istCashReceipt' AND cashrec_UniId = de_Element_UniId
    LEFT JOIN istInsuranceInvoice ON de_TableName = 'istInsuranceInvoice' AND insinv_UniId = de_Element_UniId
ORDER BY de_UniId
GO

CREATE PROCEDURE dbo.istDeliveredElementsSP_Insert
(
    @de_Element_UniId int,
    @de_TableName nvarchar(50),
    @de_DeliveredDate datetime
)
AS
INSERT INTO istDeliveredElements (de_Element_UniId, de_TableName, de_DeliveredDate) VALUES (@de_Element_UniId, @de_TableName, @de_DeliveredDate);
SELECT de_UniId, de_Element_UniId, de_TableName, de_DeliveredDate FROM istDeliveredElements WHERE de_UniId = SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istDeliveredElementsSP_Update
(
    @de_Element_UniId int,
    @de_TableName nvarchar(50),
    @de_DeliveredDate datetime,
    @Original_de_UniId int,
    @de_UniId int = NULL
)
AS
UPDATE istDeliveredElements SET de_Element_UniId = @de_Element_UniId, de_TableName = @de_TableName, de_DeliveredDate = @de_DeliveredDate
WHERE de_UniId = @Original_de_UniId;
SELECT de_UniId, de_Element_UniId, de_TableName, de_DeliveredDate FROM istDeliveredElements WHERE de_UniId = @Original_de_UniId
GO

CREATE PROCEDURE dbo.istDeliveredElementsSP_Delete
(
    @Original_de_UniId int
)
AS
DELETE FROM istDeliveredElements WHERE de_UniId = @Original_de_UniId
GO

-- The reservation insurance lines (istReservationDetail) that the annual closing has booked.
CREATE TABLE dbo.istClosedInsurance (
    closedins_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    closedins_resdet_UniId int,
    closedins_Date datetime
)
GO

-- The customer invoices to export, one row an invoice line, with its invoice item, pretence, VAT, currency and
-- latest rate, the client and payment mode, and the type of the register that took the invoice's payment.
CREATE VIEW dbo.isvBookkeeping_Invoice
AS
SELECT istInvoice.*, istRealizeService.*,
    invdet_UniId, invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice,
    invdet_NetPriceHUF, invdet_GrossPriceHUF, invdet_stock_UniId, ISNULL(invdet_ft_UniId, 0) AS invdet_ft_UniId, 0 AS invdet_fp_UniId,
    istPretence.*, istVAT.*, istCurrency.*, istCurrencyRate.*, istClient.*, inv_paymode_UniId AS paymode_UniId, paymode_NameHun, inv_office_UniId AS office_TechId,
    (SELECT MIN(cashreg_cashregtype_UniId) FROM istCashReceipt INNER JOIN istCashRegister ON cashreg_UniId = cashrec_cashreg_UniId
     WHERE cashrec_SysActive = 1 AND cashrec_inv_UniId = inv_UniId) AS cashreg_cashregtype_UniId
FROM istInvoice
LEFT OUTER JOIN istInvoiceDetail ON invdet_inv_UniId = inv_UniId
LEFT OUTER JOIN istRealizeService ON realserv_UniId = invdet_realserv_UniId
LEFT OUTER JOIN istPretence ON pretence_TechId = realserv_pretence_TechId AND pretence_SysActive = 1
LEFT OUTER JOIN istVAT ON vat_UniId = invdet_vat_UniId
LEFT OUTER JOIN istCurrency ON curr_UniId = inv_curr_UniId
LEFT OUTER JOIN istCurrencyRate ON currrate_UniId = (SELECT MAX(currrate_UniId) FROM istCurrencyRate WHERE currrate_SysActive = 1 AND currrate_curr_UniId = inv_curr_UniId)
LEFT OUTER JOIN istClient ON client_UniId = inv_client_UniId
LEFT OUTER JOIN istPaymentMode ON paymode_UniId = inv_paymode_UniId
WHERE inv_UniId NOT IN (SELECT de_Element_UniId FROM istDeliveredElements WHERE de_TableName = 'istInvoice')
GO

-- The advance invoices to credit (BookkeepingSending's InvoiceCreditedDA): the invoice lines as above, with the
-- pretence's type.
CREATE VIEW dbo.isvBookkeeping_InvoiceCredited
AS
SELECT isvBookkeeping_Invoice.*, pretence_Name AS Megnevezes, pretype_Name AS Tipus, pretype_UniId, pretype_SysActive, pretype_Name
FROM isvBookkeeping_Invoice
LEFT OUTER JOIN istPretenceType ON pretype_UniId = pretence_pretencetype_UniId
WHERE inv_UniId NOT IN (SELECT de_Element_UniId FROM istDeliveredElements WHERE de_TableName = 'CreditedAdvance')
GO

-- The supplier invoices and settlements to export, one row a VAT line, with the reservation, pretence, VAT (AFAKulcs
-- the rate as a fraction, AfaAzon its name), currency and latest rate, supplier, country and payment mode.
CREATE VIEW dbo.isvBookkeeping_Supplier
AS
SELECT istSupplier.*, istCurrency.*, istReservation.*, istPretence.*, istCurrencyRate.*, istVAT.*, istClient.*, istCountry.*, supp_paymode_UniId AS paymode_UniId,
    suppdet_UniId, suppdet_supp_UniId, suppdet_PositionNumber, suppdet_VAT_UniId, suppdet_NetPrice, suppdet_VATPrice, suppdet_Comment, suppdet_ReservationNumber,
    CASE WHEN vat_Multiply >= 1 THEN vat_Multiply - 1 ELSE vat_Multiply END AS AFAKulcs, vat_Name AS AfaAzon, supp_office_TechId_Cost AS office_TechId,
    (SELECT MIN(cashreg_cashregtype_UniId) FROM istCashReceipt INNER JOIN istCashRegister ON cashreg_UniId = cashrec_cashreg_UniId
     WHERE cashrec_SysActive = 1 AND cashrec_supp_UniId = supp_UniId) AS cashreg_cashregtype_UniId
FROM istSupplier
LEFT OUTER JOIN istSupplierDetail ON suppdet_supp_UniId = supp_UniId
LEFT OUTER JOIN istCurrency ON curr_UniId = supp_curr_UniId
LEFT OUTER JOIN istReservation ON res_TechId = supp_res_TechId AND res_SysActive = 1
LEFT OUTER JOIN istPretence ON pretence_UniId = supp_pretence_UniId
LEFT OUTER JOIN istCurrencyRate ON currrate_UniId = (SELECT MAX(currrate_UniId) FROM istCurrencyRate WHERE currrate_SysActive = 1 AND currrate_curr_UniId = supp_curr_UniId)
LEFT OUTER JOIN istVAT ON vat_UniId = ISNULL(suppdet_VAT_UniId, supp_VAT_UniId)
LEFT OUTER JOIN istClient ON client_UniId = supp_client_UniId
LEFT OUTER JOIN istCountry ON country_UniId = supp_country_UniId
LEFT OUTER JOIN istPaymentMode ON paymode_UniId = supp_paymode_UniId
WHERE supp_UniId NOT IN (SELECT de_Element_UniId FROM istDeliveredElements WHERE de_TableName = 'istSupplier')
GO
