-- 350_finance_generate.sql: what the automatic (advance) invoice generation lists (daldelorGenerateInvoice) and the
-- kinds of supplier invoices; after the reservation scripts, whose tables it reads.

-- Reservations with their programme, currency and customer (the generation screen's first fill).
CREATE VIEW dbo.isvReservation
AS
SELECT res_UniId, res_TechId, res_Number, res_DateFrom, res_DateTo, prog_Name, res_Price, curr_Name, res_PositionNumber,
    client_Name = res_ClientName, user_TechId = res_user_TechId
FROM istReservation
LEFT OUTER JOIN istProgram ON prog_UniId = res_program_UniId
LEFT OUTER JOIN istCurrency ON curr_UniId = res_curr_UniId
WHERE res_SysActive = 1
GO

-- Reservations to invoice: active, not cancelled (status 6, 7), whose trip has ended, with no customer
-- invoice that is not cancelled.
CREATE PROCEDURE dbo.AutomaticInvoiceGenerateTest
AS
SELECT res_UniId, res_TechId, Generate = CAST(0 AS bit), res_Number, res_DateFrom, res_DateTo, prog_Name, res_Price, Szamlazando = res_Price, curr_Name,
    res_PositionNumber, client_Name = res_ClientName, respass_Name = res_ClientName, user_TechId = res_user_TechId
FROM istReservation
LEFT OUTER JOIN istProgram ON prog_UniId = res_program_UniId
LEFT OUTER JOIN istCurrency ON curr_UniId = res_curr_UniId
WHERE res_SysActive = 1 AND ISNULL(res_resstat_UniId, 0) NOT IN (6, 7) AND res_DateTo < GETDATE()
  AND (SELECT COUNT(*) FROM istInvoice WHERE inv_res_TechId = res_TechId AND inv_invtype_UniId = 1 AND ISNULL(inv_inv_UniId_Storno, 0) = 0) = 0
ORDER BY res_Number
GO

-- Paid payment requests (Díjbekérő, kind 3, with a payment date) that have no advance invoice yet and are not
-- cancelled, of active reservations that are not cancelled: the request's number, its price (what is to be
-- invoiced, NeedToPay) and its payment date.
CREATE PROCEDURE dbo.AutomaticAdvanceGenerateTest
AS
SELECT res_UniId, res_TechId, Generate = CAST(0 AS bit), res_Number, res_DateFrom, res_DateTo, prog_Name, res_Price,
    inv_UniId, inv_Number, inv_Price, NeedToPay = inv_Price, Szamlazando = inv_Price, inv_PaymentDate,
    curr_Name, res_PositionNumber, client_Name = res_ClientName, respass_Name = res_ClientName, user_TechId = res_user_TechId
FROM istInvoice
INNER JOIN istReservation ON res_TechId = inv_res_TechId AND res_SysActive = 1
LEFT OUTER JOIN istProgram ON prog_UniId = res_program_UniId
LEFT OUTER JOIN istCurrency ON curr_UniId = res_curr_UniId
WHERE inv_invtype_UniId = 3 AND inv_PaymentDate IS NOT NULL AND ISNULL(inv_inv_UniId_Advance, 0) = 0
  AND ISNULL(inv_inv_UniId_Storno, 0) = 0 AND ISNULL(res_resstat_UniId, 0) NOT IN (6, 7)
ORDER BY res_Number
GO

-- The kinds of supplier invoices the supplier screen makes: 1 supplier invoice, 2 financial settlement.
IF (SELECT COUNT(*) FROM istSupplierType WHERE supptype_UniId = 2) = 0
INSERT INTO istSupplierType (supptype_Name) VALUES (N'Pénzügyi elszámolás')
GO
