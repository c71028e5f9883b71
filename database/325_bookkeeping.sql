-- 325_bookkeeping.sql: the bookkeeping export's views that read the insurance invoices (320_insurance.sql), so they
-- come after them; the rest of the export's objects are in 315_finance_statements.sql.

-- The cash, bank and card receipts to export, with the register, pretence (fokonyviszam its inland ledger number),
-- reservation, currency and latest rate, the invoice, supplier invoice or insurance invoice paid (Biztosito the
-- insurer) and the day of the receipt (cashrec_Date_Only).
CREATE VIEW dbo.isvBookkeeping_CashReceipt
AS
SELECT istCashReceipt.*, istCashRegister.*, istPretence.*, istReservation.*, istCurrency.*, istCurrencyRate.*, istSupplier.*, istInvoice.*, istInsuranceInvoice.*,
    dbo.GetDateOnly(cashrec_Date) AS cashrec_Date_Only, pretence_LedgerNumInterior AS fokonyviszam, insco_Name AS Biztosito, paymode_NameHun
FROM istCashReceipt
INNER JOIN istCashRegister ON cashreg_UniId = cashrec_cashreg_UniId
LEFT OUTER JOIN istPretence ON pretence_UniId = cashrec_pretence_UniId
LEFT OUTER JOIN istReservation ON res_TechId = cashrec_res_TechId AND res_SysActive = 1
LEFT OUTER JOIN istCurrency ON curr_UniId = cashrec_curr_UniId
LEFT OUTER JOIN istCurrencyRate ON currrate_UniId = (SELECT MAX(currrate_UniId) FROM istCurrencyRate WHERE currrate_SysActive = 1 AND currrate_curr_UniId = cashrec_curr_UniId)
LEFT OUTER JOIN istSupplier ON supp_UniId = cashrec_supp_UniId
LEFT OUTER JOIN istInvoice ON inv_UniId = cashrec_inv_UniId
LEFT OUTER JOIN istInsuranceInvoice ON insinv_UniId = cashrec_insinv_UniId
LEFT OUTER JOIN istInsuranceCompany ON insco_TechId = insinv_insco_TechId AND insco_SysActive = 1
LEFT OUTER JOIN istPaymentMode ON paymode_UniId = cashreg_paymode_UniId
WHERE cashrec_SysActive = 1 AND cashrec_UniId NOT IN (SELECT de_Element_UniId FROM istDeliveredElements WHERE de_TableName = 'istCashReceipt')
GO

-- The insurance invoices to export, one row an invoice line, with the currency, its latest rate and the insurer.
CREATE VIEW dbo.isvBookkeeping_InsuranceInvoice
AS
SELECT istInsuranceInvoice.*, istCurrency.*, istCurrencyRate.*, istInsuranceCompany.*, istInsuranceInvoiceDetail.*, res_TechId, res_Number
FROM istInsuranceInvoice
LEFT OUTER JOIN istReservation ON res_TechId = insinv_res_TechId AND res_SysActive = 1
LEFT OUTER JOIN istCurrency ON curr_UniId = insinv_curr_UniId
LEFT OUTER JOIN istCurrencyRate ON currrate_UniId = (SELECT MAX(currrate_UniId) FROM istCurrencyRate WHERE currrate_SysActive = 1 AND currrate_curr_UniId = insinv_curr_UniId)
LEFT OUTER JOIN istInsuranceCompany ON insco_TechId = insinv_insco_TechId AND insco_SysActive = 1
LEFT OUTER JOIN istInsuranceInvoiceDetail ON insinvdet_insinv_UniId = insinv_UniId AND insinvdet_SysActive = 1
WHERE insinv_UniId NOT IN (SELECT de_Element_UniId FROM istDeliveredElements WHERE de_TableName = 'istInsuranceInvoice')
GO
