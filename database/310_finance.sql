-- 310_finance.sql: the finance module's own objects (004_Finance): the tables its screens keep that no
-- earlier script makes, and the procedures the screens' DataAdapters call, written as the DataAdapter
-- wizard writes them (Select returns the columns of the adapter's TableMapping, joined ones included;
-- Insert returns the new row; Update/Delete by the @Original_ key; a versioned table's Delete clears
-- its x_SysActive).

-- Partner types (daldelorClientType).

CREATE TABLE dbo.istClientType (
    clienttype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    clienttype_SysActive bit NOT NULL DEFAULT (1),
    clienttype_Name nvarchar(50)
)
GO

CREATE PROCEDURE dbo.istClientTypeSP_Select
AS
SELECT istClientType.clienttype_UniId, istClientType.clienttype_SysActive, istClientType.clienttype_Name
FROM istClientType
WHERE istClientType.clienttype_SysActive = 1
ORDER BY clienttype_Name
GO

CREATE PROCEDURE dbo.istClientTypeSP_Insert
(
    @clienttype_SysActive bit,
    @clienttype_Name nvarchar(50)
)
AS
INSERT INTO istClientType (clienttype_SysActive, clienttype_Name)
VALUES (ISNULL(@clienttype_SysActive, 1), @clienttype_Name);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istClientType.clienttype_UniId, istClientType.clienttype_SysActive, istClientType.clienttype_Name
FROM istClientType
WHERE (istClientType.clienttype_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istClientTypeSP_Update
(
    @clienttype_SysActive bit,
    @clienttype_Name nvarchar(50),
    @Original_clienttype_UniId int,
    @clienttype_UniId int = NULL
)
AS
UPDATE istClientType
SET clienttype_SysActive = ISNULL(@clienttype_SysActive, 1),
    clienttype_Name = @clienttype_Name
WHERE (clienttype_UniId = @Original_clienttype_UniId);
SELECT istClientType.clienttype_UniId, istClientType.clienttype_SysActive, istClientType.clienttype_Name
FROM istClientType
WHERE (istClientType.clienttype_UniId = @Original_clienttype_UniId)
GO

CREATE PROCEDURE dbo.istClientTypeSP_Delete
(
    @Original_clienttype_UniId int
)
AS
UPDATE istClientType SET clienttype_SysActive = 0 WHERE (clienttype_UniId = @Original_clienttype_UniId)
GO

-- Commission band names (daldelorBrokerageZoneName).

CREATE TABLE dbo.istBrokerageZoneName (
    brokzonename_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    brokzonename_SysActive bit NOT NULL DEFAULT (1),
    brokzonename_Name nvarchar(50)
)
GO

CREATE PROCEDURE dbo.istBrokerageZoneNameSP_Select
AS
SELECT istBrokerageZoneName.brokzonename_UniId, istBrokerageZoneName.brokzonename_SysActive, istBrokerageZoneName.brokzonename_Name
FROM istBrokerageZoneName
WHERE istBrokerageZoneName.brokzonename_SysActive = 1
ORDER BY brokzonename_Name
GO

CREATE PROCEDURE dbo.istBrokerageZoneNameSP_Insert
(
    @brokzonename_SysActive bit,
    @brokzonename_Name nvarchar(50)
)
AS
INSERT INTO istBrokerageZoneName (brokzonename_SysActive, brokzonename_Name)
VALUES (ISNULL(@brokzonename_SysActive, 1), @brokzonename_Name);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istBrokerageZoneName.brokzonename_UniId, istBrokerageZoneName.brokzonename_SysActive, istBrokerageZoneName.brokzonename_Name
FROM istBrokerageZoneName
WHERE (istBrokerageZoneName.brokzonename_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istBrokerageZoneNameSP_Update
(
    @brokzonename_SysActive bit,
    @brokzonename_Name nvarchar(50),
    @Original_brokzonename_UniId int,
    @brokzonename_UniId int = NULL
)
AS
UPDATE istBrokerageZoneName
SET brokzonename_SysActive = ISNULL(@brokzonename_SysActive, 1),
    brokzonename_Name = @brokzonename_Name
WHERE (brokzonename_UniId = @Original_brokzonename_UniId);
SELECT istBrokerageZoneName.brokzonename_UniId, istBrokerageZoneName.brokzonename_SysActive, istBrokerageZoneName.brokzonename_Name
FROM istBrokerageZoneName
WHERE (istBrokerageZoneName.brokzonename_UniId = @Original_brokzonename_UniId)
GO

CREATE PROCEDURE dbo.istBrokerageZoneNameSP_Delete
(
    @Original_brokzonename_UniId int
)
AS
UPDATE istBrokerageZoneName SET brokzonename_SysActive = 0 WHERE (brokzonename_UniId = @Original_brokzonename_UniId)
GO

-- Pretences (daldelorPretence).

CREATE PROCEDURE dbo.istPretenceSP_Select
(
    @pretence_Name nvarchar(200) = NULL
)
AS
SELECT istPretence.pretence_UniId, istPretence.pretence_TechId, istPretence.pretence_SysActive, istPretence.pretence_pretencetype_UniId, istPretence.pretence_Name, istPretence.pretence_LedgerNumInterior, istPretence.pretence_LedgerNumEU, istPretence.pretence_LedgerNumNonEU, istPretence.pretence_LedgerNumVAT, istPretence.pretence_CenterView, istPretence.pretence_PlantCode, istPretence.pretence_Package
FROM istPretence
WHERE istPretence.pretence_SysActive = 1 AND (@pretence_Name IS NULL OR istPretence.pretence_Name LIKE @pretence_Name + '%')
ORDER BY pretence_Name
GO

CREATE PROCEDURE dbo.istPretenceSP_Insert
(
    @pretence_TechId int,
    @pretence_SysActive bit,
    @pretence_pretencetype_UniId int,
    @pretence_Name nvarchar(200),
    @pretence_LedgerNumInterior nvarchar(10),
    @pretence_LedgerNumEU nvarchar(10),
    @pretence_LedgerNumNonEU nvarchar(10),
    @pretence_LedgerNumVAT nvarchar(10),
    @pretence_CenterView bit,
    @pretence_PlantCode nvarchar(5),
    @pretence_Package bit
)
AS
INSERT INTO istPretence (pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU, pretence_LedgerNumVAT, pretence_CenterView, pretence_PlantCode, pretence_Package)
VALUES (@pretence_TechId, ISNULL(@pretence_SysActive, 1), @pretence_pretencetype_UniId, @pretence_Name, @pretence_LedgerNumInterior, @pretence_LedgerNumEU, @pretence_LedgerNumNonEU, @pretence_LedgerNumVAT, ISNULL(@pretence_CenterView, 0), @pretence_PlantCode, ISNULL(@pretence_Package, 0));
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
UPDATE istPretence SET pretence_TechId = pretence_UniId WHERE pretence_UniId = @NewId AND ISNULL(pretence_TechId, 0) = 0;
SELECT istPretence.pretence_UniId, istPretence.pretence_TechId, istPretence.pretence_SysActive, istPretence.pretence_pretencetype_UniId, istPretence.pretence_Name, istPretence.pretence_LedgerNumInterior, istPretence.pretence_LedgerNumEU, istPretence.pretence_LedgerNumNonEU, istPretence.pretence_LedgerNumVAT, istPretence.pretence_CenterView, istPretence.pretence_PlantCode, istPretence.pretence_Package
FROM istPretence
WHERE (istPretence.pretence_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istPretenceSP_Update
(
    @pretence_TechId int,
    @pretence_SysActive bit,
    @pretence_pretencetype_UniId int,
    @pretence_Name nvarchar(200),
    @pretence_LedgerNumInterior nvarchar(10),
    @pretence_LedgerNumEU nvarchar(10),
    @pretence_LedgerNumNonEU nvarchar(10),
    @pretence_LedgerNumVAT nvarchar(10),
    @pretence_CenterView bit,
    @pretence_PlantCode nvarchar(5),
    @pretence_Package bit,
    @Original_pretence_UniId int,
    @pretence_UniId int = NULL
)
AS
UPDATE istPretence
SET pretence_TechId = @pretence_TechId,
    pretence_SysActive = ISNULL(@pretence_SysActive, 1),
    pretence_pretencetype_UniId = @pretence_pretencetype_UniId,
    pretence_Name = @pretence_Name,
    pretence_LedgerNumInterior = @pretence_LedgerNumInterior,
    pretence_LedgerNumEU = @pretence_LedgerNumEU,
    pretence_LedgerNumNonEU = @pretence_LedgerNumNonEU,
    pretence_LedgerNumVAT = @pretence_LedgerNumVAT,
    pretence_CenterView = ISNULL(@pretence_CenterView, 0),
    pretence_PlantCode = @pretence_PlantCode,
    pretence_Package = ISNULL(@pretence_Package, 0)
WHERE (pretence_UniId = @Original_pretence_UniId);
SELECT istPretence.pretence_UniId, istPretence.pretence_TechId, istPretence.pretence_SysActive, istPretence.pretence_pretencetype_UniId, istPretence.pretence_Name, istPretence.pretence_LedgerNumInterior, istPretence.pretence_LedgerNumEU, istPretence.pretence_LedgerNumNonEU, istPretence.pretence_LedgerNumVAT, istPretence.pretence_CenterView, istPretence.pretence_PlantCode, istPretence.pretence_Package
FROM istPretence
WHERE (istPretence.pretence_UniId = @Original_pretence_UniId)
GO

CREATE PROCEDURE dbo.istPretenceSP_Delete
(
    @Original_pretence_UniId int
)
AS
UPDATE istPretence SET pretence_SysActive = 0 WHERE (pretence_UniId = @Original_pretence_UniId)
GO

-- Daily currency rates (daldelorCurrencyRate), with the currency's name.

CREATE PROCEDURE dbo.istCurrencyRateSP_Select
AS
SELECT istCurrencyRate.currrate_UniId, istCurrencyRate.currrate_SysActive, istCurrencyRate.currrate_curr_UniId, istCurrencyRate.currrate_Date, istCurrencyRate.currrate_Rate, istCurrencyRate.currrate_Amount, curr_Name
FROM istCurrencyRate
LEFT OUTER JOIN istCurrency ON curr_UniId = currrate_curr_UniId
WHERE istCurrencyRate.currrate_SysActive = 1
ORDER BY currrate_Date DESC
GO

CREATE PROCEDURE dbo.istCurrencyRateSP_Insert
(
    @currrate_SysActive bit,
    @currrate_curr_UniId int,
    @currrate_Date datetime,
    @currrate_Rate decimal(12,2),
    @currrate_Amount tinyint
)
AS
INSERT INTO istCurrencyRate (currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount)
VALUES (ISNULL(@currrate_SysActive, 1), @currrate_curr_UniId, @currrate_Date, @currrate_Rate, @currrate_Amount);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istCurrencyRate.currrate_UniId, istCurrencyRate.currrate_SysActive, istCurrencyRate.currrate_curr_UniId, istCurrencyRate.currrate_Date, istCurrencyRate.currrate_Rate, istCurrencyRate.currrate_Amount, curr_Name
FROM istCurrencyRate
LEFT OUTER JOIN istCurrency ON curr_UniId = currrate_curr_UniId
WHERE (istCurrencyRate.currrate_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istCurrencyRateSP_Update
(
    @currrate_SysActive bit,
    @currrate_curr_UniId int,
    @currrate_Date datetime,
    @currrate_Rate decimal(12,2),
    @currrate_Amount tinyint,
    @Original_currrate_UniId int,
    @currrate_UniId int = NULL
)
AS
UPDATE istCurrencyRate
SET currrate_SysActive = ISNULL(@currrate_SysActive, 1),
    currrate_curr_UniId = @currrate_curr_UniId,
    currrate_Date = @currrate_Date,
    currrate_Rate = @currrate_Rate,
    currrate_Amount = @currrate_Amount
WHERE (currrate_UniId = @Original_currrate_UniId);
SELECT istCurrencyRate.currrate_UniId, istCurrencyRate.currrate_SysActive, istCurrencyRate.currrate_curr_UniId, istCurrencyRate.currrate_Date, istCurrencyRate.currrate_Rate, istCurrencyRate.currrate_Amount, curr_Name
FROM istCurrencyRate
LEFT OUTER JOIN istCurrency ON curr_UniId = currrate_curr_UniId
WHERE (istCurrencyRate.currrate_UniId = @Original_currrate_UniId)
GO

CREATE PROCEDURE dbo.istCurrencyRateSP_Delete
(
    @Original_currrate_UniId int
)
AS
UPDATE istCurrencyRate SET currrate_SysActive = 0 WHERE (currrate_UniId = @Original_currrate_UniId)
GO

-- Cash registers (daldelorCashRegister).

CREATE PROCEDURE dbo.istCashRegisterSP_Select
AS
SELECT istCashRegister.cashreg_UniId, istCashRegister.cashreg_SysActive, istCashRegister.cashreg_center_TechId, istCashRegister.cashreg_office_TechId, istCashRegister.cashreg_user_TechId, istCashRegister.cashreg_curr_UniId, istCashRegister.cashreg_cashregtype_UniId, istCashRegister.cashreg_Name, istCashRegister.cashreg_InOut, istCashRegister.cashreg_Prefix,
    istCashRegister.cashreg_BookKeeping, istCashRegister.cashreg_T, istCashRegister.cashreg_K, istCashRegister.cashreg_Number_T, istCashRegister.cashreg_Number_K, istCashRegister.cashreg_bankacc_UniId, istCashRegister.cashreg_RegisterBook, istCashRegister.cashreg_ReadOnly, istCashRegister.cashreg_NumberBegin
FROM istCashRegister
WHERE istCashRegister.cashreg_SysActive = 1
ORDER BY cashreg_Name
GO

CREATE PROCEDURE dbo.istCashRegisterSP_Insert
(
    @cashreg_SysActive bit,
    @cashreg_center_TechId int,
    @cashreg_office_TechId int,
    @cashreg_user_TechId int,
    @cashreg_curr_UniId int,
    @cashreg_cashregtype_UniId int,
    @cashreg_Name nvarchar(50),
    @cashreg_InOut bit,
    @cashreg_Prefix nvarchar(10),
    @cashreg_BookKeeping bit,
    @cashreg_T bit,
    @cashreg_K bit,
    @cashreg_Number_T nvarchar(20),
    @cashreg_Number_K nvarchar(20),
    @cashreg_bankacc_UniId int,
    @cashreg_RegisterBook nvarchar(4),
    @cashreg_ReadOnly bit,
    @cashreg_NumberBegin int
)
AS
INSERT INTO istCashRegister (cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_Name, cashreg_InOut, cashreg_Prefix, cashreg_BookKeeping, cashreg_T, cashreg_K, cashreg_Number_T, cashreg_Number_K, cashreg_bankacc_UniId, cashreg_RegisterBook, cashreg_ReadOnly, cashreg_NumberBegin)
VALUES (ISNULL(@cashreg_SysActive, 1), @cashreg_center_TechId, @cashreg_office_TechId, @cashreg_user_TechId, @cashreg_curr_UniId, @cashreg_cashregtype_UniId, @cashreg_Name, ISNULL(@cashreg_InOut, 0), @cashreg_Prefix, ISNULL(@cashreg_BookKeeping, 0), ISNULL(@cashreg_T, 0), ISNULL(@cashreg_K, 0), @cashreg_Number_T, @cashreg_Number_K, @cashreg_bankacc_UniId, @cashreg_RegisterBook, ISNULL(@cashreg_ReadOnly, 0), @cashreg_NumberBegin);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istCashRegister.cashreg_UniId, istCashRegister.cashreg_SysActive, istCashRegister.cashreg_center_TechId, istCashRegister.cashreg_office_TechId, istCashRegister.cashreg_user_TechId, istCashRegister.cashreg_curr_UniId, istCashRegister.cashreg_cashregtype_UniId, istCashRegister.cashreg_Name, istCashRegister.cashreg_InOut, istCashRegister.cashreg_Prefix,
    istCashRegister.cashreg_BookKeeping, istCashRegister.cashreg_T, istCashRegister.cashreg_K, istCashRegister.cashreg_Number_T, istCashRegister.cashreg_Number_K, istCashRegister.cashreg_bankacc_UniId, istCashRegister.cashreg_RegisterBook, istCashRegister.cashreg_ReadOnly, istCashRegister.cashreg_NumberBegin
FROM istCashRegister
WHERE (istCashRegister.cashreg_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istCashRegisterSP_Update
(
    @cashreg_SysActive bit,
    @cashreg_center_TechId int,
    @cashreg_office_TechId int,
    @cashreg_user_TechId int,
    @cashreg_curr_UniId int,
    @cashreg_cashregtype_UniId int,
    @cashreg_Name nvarchar(50),
    @cashreg_InOut bit,
    @cashreg_Prefix nvarchar(10),
    @Original_cashreg_UniId int,
    @cashreg_UniId int = NULL,
    @cashreg_T bit,
    @cashreg_K bit,
    @cashreg_Number_T nvarchar(20),
    @cashreg_Number_K nvarchar(20),
    @cashreg_BookKeeping bit,
    @cashreg_bankacc_UniId int,
    @cashreg_RegisterBook nvarchar(4),
    @cashreg_ReadOnly bit,
    @cashreg_NumberBegin int
)
AS
UPDATE istCashRegister
SET cashreg_SysActive = ISNULL(@cashreg_SysActive, 1),
    cashreg_center_TechId = @cashreg_center_TechId,
    cashreg_office_TechId = @cashreg_office_TechId,
    cashreg_user_TechId = @cashreg_user_TechId,
    cashreg_curr_UniId = @cashreg_curr_UniId,
    cashreg_cashregtype_UniId = @cashreg_cashregtype_UniId,
    cashreg_Name = @cashreg_Name,
    cashreg_InOut = ISNULL(@cashreg_InOut, 0),
    cashreg_Prefix = @cashreg_Prefix,
    cashreg_T = ISNULL(@cashreg_T, 0),
    cashreg_K = ISNULL(@cashreg_K, 0),
    cashreg_Number_T = @cashreg_Number_T,
    cashreg_Number_K = @cashreg_Number_K,
    cashreg_BookKeeping = ISNULL(@cashreg_BookKeeping, 0),
    cashreg_bankacc_UniId = @cashreg_bankacc_UniId,
    cashreg_RegisterBook = @cashreg_RegisterBook,
    cashreg_ReadOnly = ISNULL(@cashreg_ReadOnly, 0),
    cashreg_NumberBegin = @cashreg_NumberBegin
WHERE (cashreg_UniId = @Original_cashreg_UniId);
SELECT istCashRegister.cashreg_UniId, istCashRegister.cashreg_SysActive, istCashRegister.cashreg_center_TechId, istCashRegister.cashreg_office_TechId, istCashRegister.cashreg_user_TechId, istCashRegister.cashreg_curr_UniId, istCashRegister.cashreg_cashregtype_UniId, istCashRegister.cashreg_Name, istCashRegister.cashreg_InOut, istCashRegister.cashreg_Prefix,
    istCashRegister.cashreg_BookKeeping, istCashRegister.cashreg_T, istCashRegister.cashreg_K, istCashRegister.cashreg_Number_T, istCashRegister.cashreg_Number_K, istCashRegister.cashreg_bankacc_UniId, istCashRegister.cashreg_RegisterBook, istCashRegister.cashreg_ReadOnly, istCashRegister.cashreg_NumberBegin
FROM istCashRegister
WHERE (istCashRegister.cashreg_UniId = @Original_cashreg_UniId)
GO

CREATE PROCEDURE dbo.istCashRegisterSP_Delete
(
    @Original_cashreg_UniId int
)
AS
UPDATE istCashRegister SET cashreg_SysActive = 0 WHERE (cashreg_UniId = @Original_cashreg_UniId)
GO

-- Travel agencies (daldelorTravelAgency).

CREATE PROCEDURE dbo.istTravelAgencySP_Select
(
    @FilterSQL nvarchar(300) = NULL,
    @trag_Name nvarchar(200) = NULL
)
AS
SELECT istTravelAgency.trag_UniId, istTravelAgency.trag_SysActive, istTravelAgency.trag_country_UniId, istTravelAgency.trag_Name, istTravelAgency.trag_Active, istTravelAgency.trag_TAXNumber, istTravelAgency.trag_BankName, istTravelAgency.trag_UID, istTravelAgency.trag_Organizer, istTravelAgency.trag_Reseller, istTravelAgency.trag_Selectable, istTravelAgency.trag_trag_UniId, istTravelAgency.trag_MITENIA, istTravelAgency.trag_center_UniId, istTravelAgency.trag_LicenceNumber, istTravelAgency.trag_cprogtype_UniId, istTravelAgency.trag_ForeignId, istTravelAgency.trag_PCC
FROM istTravelAgency
WHERE istTravelAgency.trag_SysActive = 1
  AND (@trag_Name IS NULL OR istTravelAgency.trag_Name LIKE @trag_Name + '%')
ORDER BY trag_Name
GO

-- Partners (daldelorClient): the screen adds its partner kind to the filter (@FilterSQL, AND ...).

-- Partners of a kind (@ClientType 1 customers, 2 suppliers) with the screen's filter; the search fields
-- (name, code, PCC) narrow them.
CREATE PROCEDURE dbo.istClientSP_Select
(
    @MaxRowsInPage int = NULL,
    @CurrentPage int = NULL,
    @ClientType int = NULL,
    @FilterSQL nvarchar(300) = NULL,
    @client_Name nvarchar(100) = NULL,
    @Client_code nvarchar(10) = NULL,
    @client_PCC nvarchar(10) = NULL
)
AS
DECLARE @sql nvarchar(4000)
SET @sql = N'SELECT istClient.* FROM istClient WHERE istClient.client_SysActive = 1 '  + CASE @ClientType WHEN 1 THEN N' AND client_Client = 1 ' WHEN 2 THEN N' AND client_Supplier = 1 ' ELSE N'' END + ISNULL(@FilterSQL, N'')
    + N' AND (@Name IS NULL OR client_Name LIKE ''%'' + @Name + ''%'') AND (@Code IS NULL OR client_Code LIKE @Code + ''%'') AND (@PCC IS NULL OR client_PCC = @PCC)'
    + N' ORDER BY client_Name'
EXEC sp_executesql @sql, N'@Name nvarchar(100), @Code nvarchar(10), @PCC nvarchar(10)', @client_Name, @Client_code, @client_PCC
GO

CREATE PROCEDURE dbo.istClientSP_Insert
(
    @client_TechId int = NULL,
    @client_SysActive bit = NULL,
    @client_office_TechId int = NULL,
    @client_user_TechId int = NULL,
    @client_clienttype_UniId int = NULL,
    @client_country_UniId int = NULL,
    @client_Name nvarchar(100) = NULL,
    @client_CompressedName nvarchar(100) = NULL,
    @client_Code nvarchar(10) = NULL,
    @client_Date datetime = NULL,
    @client_KeepBookingClientCode nvarchar(20) = NULL,
    @client_Active bit = NULL,
    @client_TAXNumber nvarchar(50) = NULL,
    @client_BankName nvarchar(50) = NULL,
    @client_Client bit = NULL,
    @client_Supplier bit = NULL,
    @client_ClientBookingCode nvarchar(10) = NULL,
    @client_SupplierBookingCode nvarchar(10) = NULL,
    @client_Organizer bit = NULL,
    @client_Reseller bit = NULL,
    @client_OrganizerAgent bit = NULL,
    @client_OrganizerConsignee bit = NULL,
    @client_ResellerAgent bit = NULL,
    @client_ResellerConsignee bit = NULL,
    @client_Representation bit = NULL,
    @client_client_TechId int = NULL,
    @client_Comment nvarchar(1000) = NULL,
    @client_trag_UniId int = NULL,
    @client_B2C int = NULL,
    @client_B2B int = NULL,
    @client_OrganizerMixed bit = NULL,
    @client_ResellerMixed bit = NULL,
    @client_ContactName nvarchar(200) = NULL,
    @client_ContactPhone nvarchar(100) = NULL,
    @client_Delivered bit = NULL,
    @client_airline_BSPCode nvarchar(3) = NULL,
    @client_PCC nvarchar(10) = NULL,
    @client_CustomDeadline bit = NULL,
    @client_CustomDeadlineDays int = NULL,
    @client_Guide nvarchar(100) = NULL,
    @client_airline_UniId int = NULL,
    @clienttype_SysActive bit = NULL,
    @clienttype_Name nvarchar(50) = NULL
)
AS
INSERT INTO istClient (client_TechId, client_SysActive, client_office_TechId, client_user_TechId, client_clienttype_UniId, client_country_UniId, client_Name, client_CompressedName, client_Code, client_Date, client_KeepBookingClientCode, client_Active, client_TAXNumber, client_BankName, client_Client, client_Supplier, client_ClientBookingCode, client_SupplierBookingCode, client_Organizer, client_Reseller, client_OrganizerAgent, client_OrganizerConsignee, client_ResellerAgent, client_ResellerConsignee, client_Representation, client_client_TechId, client_Comment, client_trag_UniId, client_B2C, client_B2B, client_OrganizerMixed, client_ResellerMixed, client_ContactName, client_ContactPhone, client_Delivered, client_airline_BSPCode, client_PCC, client_CustomDeadline, client_CustomDeadlineDays, client_Guide, client_airline_UniId)
VALUES (@client_TechId, ISNULL(@client_SysActive, 1), @client_office_TechId, @client_user_TechId, @client_clienttype_UniId, @client_country_UniId, @client_Name, @client_CompressedName, @client_Code, @client_Date, @client_KeepBookingClientCode, ISNULL(@client_Active, 0), @client_TAXNumber, @client_BankName, ISNULL(@client_Client, 0), ISNULL(@client_Supplier, 0), @client_ClientBookingCode, @client_SupplierBookingCode, ISNULL(@client_Organizer, 0), ISNULL(@client_Reseller, 0), ISNULL(@client_OrganizerAgent, 0), ISNULL(@client_OrganizerConsignee, 0), ISNULL(@client_ResellerAgent, 0), ISNULL(@client_ResellerConsignee, 0), ISNULL(@client_Representation, 0), @client_client_TechId, @client_Comment, @client_trag_UniId, @client_B2C, @client_B2B, ISNULL(@client_OrganizerMixed, 0), ISNULL(@client_ResellerMixed, 0), @client_ContactName, @client_ContactPhone, ISNULL(@client_Delivered, 0), @client_airline_BSPCode, @client_PCC, ISNULL(@client_CustomDeadline, 0), @client_CustomDeadlineDays, @client_Guide, @client_airline_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
UPDATE istClient SET client_TechId = client_UniId WHERE client_UniId = @NewId AND ISNULL(client_TechId, 0) = 0;
SELECT istClient.*
FROM istClient
WHERE (istClient.client_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istClientSP_Update
(
    @client_TechId int = NULL,
    @client_SysActive bit = NULL,
    @client_office_TechId int = NULL,
    @client_user_TechId int = NULL,
    @client_clienttype_UniId int = NULL,
    @client_country_UniId int = NULL,
    @client_Name nvarchar(100) = NULL,
    @client_CompressedName nvarchar(100) = NULL,
    @client_Code nvarchar(10) = NULL,
    @client_Date datetime = NULL,
    @client_KeepBookingClientCode nvarchar(20) = NULL,
    @client_Active bit = NULL,
    @client_TAXNumber nvarchar(50) = NULL,
    @client_BankName nvarchar(50) = NULL,
    @client_Client bit = NULL,
    @client_Supplier bit = NULL,
    @client_ClientBookingCode nvarchar(10) = NULL,
    @client_SupplierBookingCode nvarchar(10) = NULL,
    @client_Organizer bit = NULL,
    @client_Reseller bit = NULL,
    @client_OrganizerAgent bit = NULL,
    @client_OrganizerConsignee bit = NULL,
    @client_ResellerAgent bit = NULL,
    @client_ResellerConsignee bit = NULL,
    @client_Representation bit = NULL,
    @Original_client_UniId int = NULL,
    @client_UniId int = NULL,
    @client_client_TechId int = NULL,
    @client_Comment nvarchar(1000) = NULL,
    @client_trag_UniId int = NULL,
    @client_B2C int = NULL,
    @client_B2B int = NULL,
    @client_OrganizerMixed bit = NULL,
    @client_ResellerMIxed bit = NULL,
    @client_ContactName nvarchar(200) = NULL,
    @client_ContactPhone nvarchar(100) = NULL,
    @client_Delivered bit = NULL,
    @client_airline_BSPCode nvarchar(3) = NULL,
    @client_PCC nvarchar(10) = NULL,
    @client_CustomDeadline bit = NULL,
    @client_CustomDeadlineDays int = NULL,
    @client_Guide nvarchar(100) = NULL,
    @client_airline_UniId int = NULL,
    @clienttype_SysActive bit = NULL,
    @clienttype_Name nvarchar(50) = NULL,
    @Original_clienttype_UniId int = NULL,
    @clienttype_UniId int = NULL
)
AS
UPDATE istClient
SET client_TechId = @client_TechId,
    client_SysActive = ISNULL(@client_SysActive, 1),
    client_office_TechId = @client_office_TechId,
    client_user_TechId = @client_user_TechId,
    client_clienttype_UniId = @client_clienttype_UniId,
    client_country_UniId = @client_country_UniId,
    client_Name = @client_Name,
    client_CompressedName = @client_CompressedName,
    client_Code = @client_Code,
    client_Date = @client_Date,
    client_KeepBookingClientCode = @client_KeepBookingClientCode,
    client_Active = ISNULL(@client_Active, 0),
    client_TAXNumber = @client_TAXNumber,
    client_BankName = @client_BankName,
    client_Client = ISNULL(@client_Client, 0),
    client_Supplier = ISNULL(@client_Supplier, 0),
    client_ClientBookingCode = @client_ClientBookingCode,
    client_SupplierBookingCode = @client_SupplierBookingCode,
    client_Organizer = ISNULL(@client_Organizer, 0),
    client_Reseller = ISNULL(@client_Reseller, 0),
    client_OrganizerAgent = ISNULL(@client_OrganizerAgent, 0),
    client_OrganizerConsignee = ISNULL(@client_OrganizerConsignee, 0),
    client_ResellerAgent = ISNULL(@client_ResellerAgent, 0),
    client_ResellerConsignee = ISNULL(@client_ResellerConsignee, 0),
    client_Representation = ISNULL(@client_Representation, 0),
    client_client_TechId = @client_client_TechId,
    client_Comment = @client_Comment,
    client_trag_UniId = @client_trag_UniId,
    client_B2C = @client_B2C,
    client_OrganizerMixed = ISNULL(@client_OrganizerMixed, 0),
    client_ResellerMIxed = ISNULL(@client_ResellerMIxed, 0),
    client_ContactName = @client_ContactName,
    client_ContactPhone = @client_ContactPhone,
    client_airline_BSPCode = @client_airline_BSPCode,
    client_PCC = @client_PCC,
    client_CustomDeadline = ISNULL(@client_CustomDeadline, 0),
    client_CustomDeadlineDays = @client_CustomDeadlineDays,
    client_Guide = @client_Guide,
    client_airline_UniId = @client_airline_UniId
WHERE (client_UniId = @Original_client_UniId);
SELECT istClient.*
FROM istClient
WHERE (istClient.client_UniId = @Original_client_UniId)
GO

CREATE PROCEDURE dbo.istClientSP_Delete
(
    @Original_client_UniId int = NULL,
    @Original_clienttype_UniId int = NULL
)
AS
UPDATE istClient SET client_SysActive = 0 WHERE (client_UniId = @Original_client_UniId)
GO

-- Passengers and their profiles (daldelorPassenger), with the name of the passenger's firm.

CREATE TABLE dbo.istPassenger (
    pass_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    pass_TechId int,
    pass_SysActive bit NOT NULL DEFAULT (1),
    pass_Office_TechId int,
    pass_User_TechId int,
    pass_Code nvarchar(10),
    pass_FirstName nvarchar(50),
    pass_LastName nvarchar(50),
    pass_MotherName nvarchar(50),
    pass_Name nvarchar(150),
    pass_CompressedName nvarchar(150),
    pass_CertNumber nvarchar(20),
    pass_CertFillOutDate datetime,
    pass_CertExpDate datetime,
    pass_Comment nvarchar(500),
    pass_DateOfBirth datetime,
    pass_Etiquette bit NOT NULL DEFAULT (0),
    pass_Date datetime,
    pass_Sex tinyint,
    pass_Mister_UniId int,
    pass_MembershipCard nvarchar(50),
    pass_Media_UniId int,
    pass_Child bit NOT NULL DEFAULT (0),
    pass_Banned bit NOT NULL DEFAULT (0),
    pass_FirstTripDate datetime,
    pass_LastTripDate datetime,
    pass_TripCount int,
    pass_Client_TechId int,
    pass_Price decimal(12,2),
    pass_prefix_UniId int,
    pass_client_TechId_Transfered int
)
GO

CREATE PROCEDURE dbo.istPassengerSP_Select
(
    @MaxRowsInPage int = NULL,
    @CurrentPage int = NULL,
    @pass_Name nvarchar(100) = NULL,
    @pass_MembershipCard nvarchar(50) = NULL,
    @pass_CertNumber nvarchar(50) = NULL,
    @pass_MotherName nvarchar(100) = NULL,
    @pass_DateOfBirth datetime = NULL
)
AS
SELECT istPassenger.pass_UniId, istPassenger.pass_TechId, istPassenger.pass_SysActive, istPassenger.pass_Office_TechId, istPassenger.pass_User_TechId, istPassenger.pass_Code, istPassenger.pass_FirstName, istPassenger.pass_LastName, istPassenger.pass_MotherName, istPassenger.pass_Name, istPassenger.pass_CompressedName, istPassenger.pass_CertNumber, istPassenger.pass_CertFillOutDate, istPassenger.pass_CertExpDate, istPassenger.pass_Comment, istPassenger.pass_DateOfBirth, istPassenger.pass_Etiquette, istPassenger.pass_Date, istPassenger.pass_Sex, istPassenger.pass_Mister_UniId, istPassenger.pass_MembershipCard, istPassenger.pass_Media_UniId, istPassenger.pass_Child, istPassenger.pass_Banned, istPassenger.pass_FirstTripDate, istPassenger.pass_LastTripDate, istPassenger.pass_TripCount, istPassenger.pass_Client_TechId, istPassenger.pass_Price, istPassenger.pass_prefix_UniId, istPassenger.pass_client_TechId_Transfered, client_Name
FROM istPassenger
LEFT OUTER JOIN istClient ON client_TechId = pass_Client_TechId AND client_SysActive = 1
WHERE istPassenger.pass_SysActive = 1
  AND (@pass_Name IS NULL OR pass_Name LIKE '%' + @pass_Name + '%') AND (@pass_MembershipCard IS NULL OR pass_MembershipCard = @pass_MembershipCard)
  AND (@pass_CertNumber IS NULL OR pass_CertNumber = @pass_CertNumber) AND (@pass_MotherName IS NULL OR pass_MotherName LIKE '%' + @pass_MotherName + '%')
  AND (@pass_DateOfBirth IS NULL OR pass_DateOfBirth = @pass_DateOfBirth)
ORDER BY pass_Name
GO

CREATE PROCEDURE dbo.istPassengerSP_Insert
(
    @pass_TechId int,
    @pass_SysActive bit,
    @pass_Office_TechId int,
    @pass_User_TechId int,
    @pass_Code nvarchar(10),
    @pass_FirstName nvarchar(50),
    @pass_LastName nvarchar(50),
    @pass_MotherName nvarchar(50),
    @pass_Name nvarchar(150),
    @pass_CompressedName nvarchar(150),
    @pass_CertNumber nvarchar(20),
    @pass_CertFillOutDate datetime,
    @pass_CertExpDate datetime,
    @pass_Comment nvarchar(500),
    @pass_DateOfBirth datetime,
    @pass_Etiquette bit,
    @pass_Date datetime,
    @pass_Sex tinyint,
    @pass_Mister_UniId int,
    @pass_MembershipCard nvarchar(50),
    @pass_Media_UniId int,
    @pass_Child bit,
    @pass_Banned bit,
    @pass_FirstTripDate datetime,
    @pass_LastTripDate datetime,
    @pass_TripCount int,
    @pass_Client_TechId int,
    @pass_Price decimal(12,2),
    @pass_prefix_UniId int,
    @pass_client_TechId_Transfered int
)
AS
INSERT INTO istPassenger (pass_TechId, pass_SysActive, pass_Office_TechId, pass_User_TechId, pass_Code, pass_FirstName, pass_LastName, pass_MotherName, pass_Name, pass_CompressedName, pass_CertNumber, pass_CertFillOutDate, pass_CertExpDate, pass_Comment, pass_DateOfBirth, pass_Etiquette, pass_Date, pass_Sex, pass_Mister_UniId, pass_MembershipCard, pass_Media_UniId, pass_Child, pass_Banned, pass_FirstTripDate, pass_LastTripDate, pass_TripCount, pass_Client_TechId, pass_Price, pass_prefix_UniId, pass_client_TechId_Transfered)
VALUES (@pass_TechId, ISNULL(@pass_SysActive, 1), @pass_Office_TechId, @pass_User_TechId, @pass_Code, @pass_FirstName, @pass_LastName, @pass_MotherName, @pass_Name, @pass_CompressedName, @pass_CertNumber, @pass_CertFillOutDate, @pass_CertExpDate, @pass_Comment, @pass_DateOfBirth, ISNULL(@pass_Etiquette, 0), @pass_Date, @pass_Sex, @pass_Mister_UniId, @pass_MembershipCard, @pass_Media_UniId, ISNULL(@pass_Child, 0), ISNULL(@pass_Banned, 0), @pass_FirstTripDate, @pass_LastTripDate, @pass_TripCount, @pass_Client_TechId, @pass_Price, @pass_prefix_UniId, @pass_client_TechId_Transfered);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
UPDATE istPassenger SET pass_TechId = pass_UniId WHERE pass_UniId = @NewId AND ISNULL(pass_TechId, 0) = 0;
SELECT istPassenger.pass_UniId, istPassenger.pass_TechId, istPassenger.pass_SysActive, istPassenger.pass_Office_TechId, istPassenger.pass_User_TechId, istPassenger.pass_Code, istPassenger.pass_FirstName, istPassenger.pass_LastName, istPassenger.pass_MotherName, istPassenger.pass_Name, istPassenger.pass_CompressedName, istPassenger.pass_CertNumber, istPassenger.pass_CertFillOutDate, istPassenger.pass_CertExpDate, istPassenger.pass_Comment, istPassenger.pass_DateOfBirth, istPassenger.pass_Etiquette, istPassenger.pass_Date, istPassenger.pass_Sex, istPassenger.pass_Mister_UniId, istPassenger.pass_MembershipCard, istPassenger.pass_Media_UniId, istPassenger.pass_Child, istPassenger.pass_Banned, istPassenger.pass_FirstTripDate, istPassenger.pass_LastTripDate, istPassenger.pass_TripCount, istPassenger.pass_Client_TechId, istPassenger.pass_Price, istPassenger.pass_prefix_UniId, istPassenger.pass_client_TechId_Transfered, client_Name
FROM istPassenger
LEFT OUTER JOIN istClient ON client_TechId = pass_Client_TechId AND client_SysActive = 1
WHERE (istPassenger.pass_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istPassengerSP_Update
(
    @pass_TechId int,
    @pass_SysActive bit,
    @pass_Office_TechId int,
    @pass_User_TechId int,
    @pass_Code nvarchar(10),
    @pass_FirstName nvarchar(50),
    @pass_LastName nvarchar(50),
    @pass_MotherName nvarchar(50),
    @pass_Name nvarchar(150),
    @pass_CompressedName nvarchar(150),
    @pass_CertNumber nvarchar(20),
    @pass_CertFillOutDate datetime,
    @pass_CertExpDate datetime,
    @pass_Comment nvarchar(500),
    @pass_DateOfBirth datetime,
    @pass_Etiquette bit,
    @pass_Date datetime,
    @pass_Sex tinyint,
    @pass_Mister_UniId int,
    @pass_MembershipCard nvarchar(50),
    @pass_Media_UniId int,
    @pass_Child bit,
    @pass_Banned bit,
    @pass_FirstTripDate datetime,
    @pass_LastTripDate datetime,
    @pass_TripCount int,
    @pass_Client_TechId int,
    @pass_Price decimal(12,2),
    @Original_pass_UniId int,
    @pass_UniId int = NULL,
    @pass_prefix_UniId int,
    @pass_client_TechId_Transfered int
)
AS
UPDATE istPassenger
SET pass_TechId = @pass_TechId,
    pass_SysActive = ISNULL(@pass_SysActive, 1),
    pass_Office_TechId = @pass_Office_TechId,
    pass_User_TechId = @pass_User_TechId,
    pass_Code = @pass_Code,
    pass_FirstName = @pass_FirstName,
    pass_LastName = @pass_LastName,
    pass_MotherName = @pass_MotherName,
    pass_Name = @pass_Name,
    pass_CompressedName = @pass_CompressedName,
    pass_CertNumber = @pass_CertNumber,
    pass_CertFillOutDate = @pass_CertFillOutDate,
    pass_CertExpDate = @pass_CertExpDate,
    pass_Comment = @pass_Comment,
    pass_DateOfBirth = @pass_DateOfBirth,
    pass_Etiquette = ISNULL(@pass_Etiquette, 0),
    pass_Date = @pass_Date,
    pass_Sex = @pass_Sex,
    pass_Mister_UniId = @pass_Mister_UniId,
    pass_MembershipCard = @pass_MembershipCard,
    pass_Media_UniId = @pass_Media_UniId,
    pass_Child = ISNULL(@pass_Child, 0),
    pass_Banned = ISNULL(@pass_Banned, 0),
    pass_FirstTripDate = @pass_FirstTripDate,
    pass_LastTripDate = @pass_LastTripDate,
    pass_TripCount = @pass_TripCount,
    pass_Client_TechId = @pass_Client_TechId,
    pass_Price = @pass_Price,
    pass_prefix_UniId = @pass_prefix_UniId,
    pass_client_TechId_Transfered = @pass_client_TechId_Transfered
WHERE (pass_UniId = @Original_pass_UniId);
SELECT istPassenger.pass_UniId, istPassenger.pass_TechId, istPassenger.pass_SysActive, istPassenger.pass_Office_TechId, istPassenger.pass_User_TechId, istPassenger.pass_Code, istPassenger.pass_FirstName, istPassenger.pass_LastName, istPassenger.pass_MotherName, istPassenger.pass_Name, istPassenger.pass_CompressedName, istPassenger.pass_CertNumber, istPassenger.pass_CertFillOutDate, istPassenger.pass_CertExpDate, istPassenger.pass_Comment, istPassenger.pass_DateOfBirth, istPassenger.pass_Etiquette, istPassenger.pass_Date, istPassenger.pass_Sex, istPassenger.pass_Mister_UniId, istPassenger.pass_MembershipCard, istPassenger.pass_Media_UniId, istPassenger.pass_Child, istPassenger.pass_Banned, istPassenger.pass_FirstTripDate, istPassenger.pass_LastTripDate, istPassenger.pass_TripCount, istPassenger.pass_Client_TechId, istPassenger.pass_Price, istPassenger.pass_prefix_UniId, istPassenger.pass_client_TechId_Transfered, client_Name
FROM istPassenger
LEFT OUTER JOIN istClient ON client_TechId = pass_Client_TechId AND client_SysActive = 1
WHERE (istPassenger.pass_UniId = @Original_pass_UniId)
GO

CREATE PROCEDURE dbo.istPassengerSP_Delete
(
    @Original_pass_UniId int
)
AS
UPDATE istPassenger SET pass_SysActive = 0 WHERE (pass_UniId = @Original_pass_UniId)
GO

CREATE TABLE dbo.istProfile (
    prof_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    prof_pass_TechId int,
    prof_profiletype_UniId int,
    prof_Date datetime,
    prof_Comment nvarchar(100)
)
GO

CREATE PROCEDURE dbo.istProfileSP_Select
(
    @prof_pass_TechId int = NULL
)
AS
SELECT istProfile.prof_pass_TechId, istProfile.prof_profiletype_UniId, istProfile.prof_Date, istProfile.prof_Comment, istProfileType.profiletype_Name
FROM istProfile LEFT OUTER JOIN istProfileType ON istProfileType.profiletype_UniId = istProfile.prof_profiletype_UniId
WHERE istProfile.prof_pass_TechId = @prof_pass_TechId
GO

CREATE PROCEDURE dbo.istProfileSP_Insert
(
    @prof_pass_TechId int,
    @prof_profiletype_UniId int,
    @prof_Date datetime,
    @prof_Comment nvarchar(100)
)
AS
INSERT INTO istProfile (prof_pass_TechId, prof_profiletype_UniId, prof_Date, prof_Comment)
VALUES (@prof_pass_TechId, @prof_profiletype_UniId, @prof_Date, @prof_Comment);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istProfile.prof_pass_TechId, istProfile.prof_profiletype_UniId, istProfile.prof_Date, istProfile.prof_Comment
FROM istProfile
WHERE (istProfile.prof_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istProfileSP_Update
(
    @prof_pass_TechId int,
    @prof_profiletype_UniId int,
    @prof_Date datetime,
    @prof_Comment nvarchar(100),
    @Original_prof_pass_TechId int,
    @Original_prof_profiletype_UniId int
)
AS
UPDATE istProfile
SET prof_pass_TechId = @prof_pass_TechId,
    prof_profiletype_UniId = @prof_profiletype_UniId,
    prof_Date = @prof_Date,
    prof_Comment = @prof_Comment
WHERE (prof_pass_TechId = @Original_prof_pass_TechId AND prof_profiletype_UniId = @Original_prof_profiletype_UniId);
SELECT istProfile.prof_pass_TechId, istProfile.prof_profiletype_UniId, istProfile.prof_Date, istProfile.prof_Comment
FROM istProfile
WHERE (istProfile.prof_pass_TechId = @prof_pass_TechId AND istProfile.prof_profiletype_UniId = @prof_profiletype_UniId)
GO

CREATE PROCEDURE dbo.istProfileSP_Delete
(
    @Original_prof_pass_TechId int,
    @Original_prof_profiletype_UniId int
)
AS
DELETE FROM istProfile WHERE (prof_pass_TechId = @Original_prof_pass_TechId AND prof_profiletype_UniId = @Original_prof_profiletype_UniId)
GO

-- Commission bands of one partner (daldelorBrokerageZone).

CREATE TABLE dbo.istBrokerageZone (
    brokzone_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    brokzone_SysActive bit NOT NULL DEFAULT (1),
    brokzone_client_TechId int,
    brokzone_Comission decimal(12,2),
    brokzone_brokzonename_UniId int
)
GO

CREATE PROCEDURE dbo.istBrokerageZoneSP_Select
(
    @client_TechId int = NULL
)
AS
SELECT istBrokerageZone.brokzone_UniId, istBrokerageZone.brokzone_SysActive, istBrokerageZone.brokzone_client_TechId, istBrokerageZone.brokzone_Comission, istBrokerageZone.brokzone_brokzonename_UniId, brokzonename_Name, client_Name
FROM istBrokerageZone
LEFT OUTER JOIN istBrokerageZoneName ON brokzonename_UniId = brokzone_brokzonename_UniId
LEFT OUTER JOIN istClient ON client_TechId = brokzone_client_TechId AND client_SysActive = 1
WHERE istBrokerageZone.brokzone_SysActive = 1 AND istBrokerageZone.brokzone_client_TechId = @client_TechId
GO

CREATE PROCEDURE dbo.istBrokerageZoneSP_Insert
(
    @brokzone_SysActive bit,
    @brokzone_client_TechId int,
    @brokzone_Comission decimal(12,2),
    @brokzone_brokzonename_UniId int
)
AS
INSERT INTO istBrokerageZone (brokzone_SysActive, brokzone_client_TechId, brokzone_Comission, brokzone_brokzonename_UniId)
VALUES (ISNULL(@brokzone_SysActive, 1), @brokzone_client_TechId, @brokzone_Comission, @brokzone_brokzonename_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istBrokerageZone.brokzone_UniId, istBrokerageZone.brokzone_SysActive, istBrokerageZone.brokzone_client_TechId, istBrokerageZone.brokzone_Comission, istBrokerageZone.brokzone_brokzonename_UniId, brokzonename_Name, client_Name
FROM istBrokerageZone
LEFT OUTER JOIN istBrokerageZoneName ON brokzonename_UniId = brokzone_brokzonename_UniId
LEFT OUTER JOIN istClient ON client_TechId = brokzone_client_TechId AND client_SysActive = 1
WHERE (istBrokerageZone.brokzone_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istBrokerageZoneSP_Update
(
    @brokzone_SysActive bit,
    @brokzone_client_TechId int,
    @brokzone_Comission decimal(12,2),
    @brokzone_brokzonename_UniId int,
    @Original_brokzone_UniId int
)
AS
UPDATE istBrokerageZone
SET brokzone_SysActive = ISNULL(@brokzone_SysActive, 1),
    brokzone_client_TechId = @brokzone_client_TechId,
    brokzone_Comission = @brokzone_Comission,
    brokzone_brokzonename_UniId = @brokzone_brokzonename_UniId
WHERE (brokzone_UniId = @Original_brokzone_UniId);
SELECT istBrokerageZone.brokzone_UniId, istBrokerageZone.brokzone_SysActive, istBrokerageZone.brokzone_client_TechId, istBrokerageZone.brokzone_Comission, istBrokerageZone.brokzone_brokzonename_UniId, brokzonename_Name, client_Name
FROM istBrokerageZone
LEFT OUTER JOIN istBrokerageZoneName ON brokzonename_UniId = brokzone_brokzonename_UniId
LEFT OUTER JOIN istClient ON client_TechId = brokzone_client_TechId AND client_SysActive = 1
WHERE (istBrokerageZone.brokzone_UniId = @Original_brokzone_UniId)
GO

CREATE PROCEDURE dbo.istBrokerageZoneSP_Delete
(
    @Original_brokzone_UniId int
)
AS
UPDATE istBrokerageZone SET brokzone_SysActive = 0 WHERE (brokzone_UniId = @Original_brokzone_UniId)
GO

-- List screen settings (daldelorListFormSettings).

CREATE PROCEDURE dbo.istListFormSP_Select
AS
SELECT istListForm.listform_UniId, istListForm.listform_Name
FROM istListForm
ORDER BY listform_Name
GO

CREATE PROCEDURE dbo.istListFormColumnSP_Select
(
    @listformcolumn_listform_UniId int = NULL
)
AS
SELECT istListFormColumn.listformcolumn_UniId, istListFormColumn.listformcolumn_listform_UniId, istListFormColumn.listformcolumn_Name, istListFormColumn.listformcolumn_Order, istListFormColumn.listformcolumn_Visible
FROM istListFormColumn
WHERE istListFormColumn.listformcolumn_listform_UniId = @listformcolumn_listform_UniId
ORDER BY listformcolumn_Order
GO

CREATE PROCEDURE dbo.istListFormColumnSP_Update
(
    @listformcolumn_listform_UniId int,
    @listformcolumn_Name nvarchar(50),
    @listformcolumn_Order int,
    @listformcolumn_Visible bit,
    @Original_listformcolumn_UniId int,
    @listformcolumn_UniId int = NULL
)
AS
UPDATE istListFormColumn
SET listformcolumn_listform_UniId = @listformcolumn_listform_UniId,
    listformcolumn_Name = @listformcolumn_Name,
    listformcolumn_Order = @listformcolumn_Order,
    listformcolumn_Visible = ISNULL(@listformcolumn_Visible, 0)
WHERE (listformcolumn_UniId = @Original_listformcolumn_UniId);
SELECT istListFormColumn.listformcolumn_UniId, istListFormColumn.listformcolumn_listform_UniId, istListFormColumn.listformcolumn_Name, istListFormColumn.listformcolumn_Order, istListFormColumn.listformcolumn_Visible
FROM istListFormColumn
WHERE (istListFormColumn.listformcolumn_UniId = @Original_listformcolumn_UniId)
GO

-- Invoice items (daldelorRealizeService): the list shows code and name; the VAT change of the item's VAT rate

-- comes with it.

CREATE PROCEDURE dbo.istRealizeServiceSP_Select
(
    @realserv_Name nvarchar(50) = NULL
)
AS
SELECT ISNULL(istRealizeService.realserv_Code, '') + ' ' + ISNULL(istRealizeService.realserv_Name, '') AS FullName, istRealizeService.*, vatchange_Date, vatchange_vat_TechId_To
FROM istRealizeService
LEFT OUTER JOIN istVATChange ON vatchange_vat_TechId_From = realserv_vat_TechId
WHERE istRealizeService.realserv_SysActive = 1 AND (@realserv_Name IS NULL OR istRealizeService.realserv_Name LIKE @realserv_Name + '%')
ORDER BY realserv_Name
GO

CREATE PROCEDURE dbo.istRealizeServiceSP_Insert
(
    @realserv_TechId int,
    @realserv_SysActive bit,
    @realserv_pretence_TechId int,
    @realserv_vat_TechId int,
    @realserv_Name nvarchar(50),
    @realserv_Code nvarchar(20),
    @realserv_Sign nvarchar(20),
    @realserv_Active bit,
    @realserv_CenterView bit,
    @realserv_Margin bit,
    @realserv_Protected bit,
    @realserv_Service bit,
    @realserv_Interior bit,
    @realserv_EU bit,
    @realserv_NonEU bit,
    @realserv_InvoiceString bit,
    @realserv_Comment nvarchar(200)
)
AS
INSERT INTO istRealizeService (realserv_TechId, realserv_SysActive, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Code, realserv_Sign, realserv_Active, realserv_CenterView, realserv_Margin, realserv_Protected, realserv_Service, realserv_Interior, realserv_EU, realserv_NonEU, realserv_InvoiceString, realserv_Comment)
VALUES (@realserv_TechId, ISNULL(@realserv_SysActive, 1), @realserv_pretence_TechId, @realserv_vat_TechId, @realserv_Name, @realserv_Code, @realserv_Sign, ISNULL(@realserv_Active, 0), ISNULL(@realserv_CenterView, 0), ISNULL(@realserv_Margin, 0), ISNULL(@realserv_Protected, 0), ISNULL(@realserv_Service, 0), ISNULL(@realserv_Interior, 0), ISNULL(@realserv_EU, 0), ISNULL(@realserv_NonEU, 0), ISNULL(@realserv_InvoiceString, 0), @realserv_Comment);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
UPDATE istRealizeService SET realserv_TechId = realserv_UniId WHERE realserv_UniId = @NewId AND ISNULL(realserv_TechId, 0) = 0;
SELECT ISNULL(istRealizeService.realserv_Code, '') + ' ' + ISNULL(istRealizeService.realserv_Name, '') AS FullName, istRealizeService.*, vatchange_Date, vatchange_vat_TechId_To
FROM istRealizeService
LEFT OUTER JOIN istVATChange ON vatchange_vat_TechId_From = realserv_vat_TechId
WHERE (istRealizeService.realserv_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istRealizeServiceSP_Update
(
    @realserv_TechId int,
    @realserv_SysActive bit,
    @realserv_pretence_TechId int,
    @realserv_vat_TechId int,
    @realserv_Name nvarchar(50),
    @realserv_Code nvarchar(20),
    @realserv_Sign nvarchar(20),
    @realserv_Active bit,
    @realserv_CenterView bit,
    @Original_realserv_UniId int,
    @realserv_UniId int = NULL,
    @realserv_Margin bit,
    @realserv_Protected bit,
    @realserv_Service bit,
    @realserv_Interior bit,
    @realserv_EU bit,
    @realserv_NonEU bit,
    @realserv_InvoiceString bit,
    @realserv_Comment nvarchar(200)
)
AS
UPDATE istRealizeService
SET realserv_TechId = @realserv_TechId,
    realserv_SysActive = ISNULL(@realserv_SysActive, 1),
    realserv_pretence_TechId = @realserv_pretence_TechId,
    realserv_vat_TechId = @realserv_vat_TechId,
    realserv_Name = @realserv_Name,
    realserv_Code = @realserv_Code,
    realserv_Sign = @realserv_Sign,
    realserv_Active = ISNULL(@realserv_Active, 0),
    realserv_CenterView = ISNULL(@realserv_CenterView, 0),
    realserv_Margin = ISNULL(@realserv_Margin, 0),
    realserv_Protected = ISNULL(@realserv_Protected, 0),
    realserv_Service = ISNULL(@realserv_Service, 0),
    realserv_Interior = ISNULL(@realserv_Interior, 0),
    realserv_EU = ISNULL(@realserv_EU, 0),
    realserv_NonEU = ISNULL(@realserv_NonEU, 0),
    realserv_InvoiceString = ISNULL(@realserv_InvoiceString, 0),
    realserv_Comment = @realserv_Comment
WHERE (realserv_UniId = @Original_realserv_UniId);
SELECT ISNULL(istRealizeService.realserv_Code, '') + ' ' + ISNULL(istRealizeService.realserv_Name, '') AS FullName, istRealizeService.*, vatchange_Date, vatchange_vat_TechId_To
FROM istRealizeService
LEFT OUTER JOIN istVATChange ON vatchange_vat_TechId_From = realserv_vat_TechId
WHERE (istRealizeService.realserv_UniId = @Original_realserv_UniId)
GO

CREATE PROCEDURE dbo.istRealizeServiceSP_Delete
(
    @Original_realserv_UniId int
)
AS
UPDATE istRealizeService SET realserv_SysActive = 0 WHERE (realserv_UniId = @Original_realserv_UniId)
GO

-- Cash receipts of one register (daldelorCashReceipt), in the finance year when one is given.

CREATE TABLE dbo.istCashReceipt (
    cashrec_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    cashrec_SysActive bit NOT NULL DEFAULT (1),
    cashrec_cashreg_UniId int,
    cashrec_office_TechId int,
    cashrec_user_TechId int,
    cashrec_res_TechId int,
    cashrec_inv_TechId int,
    cashrec_supp_TechId int,
    cashrec_insinv_TechId int,
    cashrec_tokentype_TechId int,
    cashrec_Number nvarchar(10),
    cashrec_Date datetime,
    cashrec_Name nvarchar(50),
    cashrec_curr_UniId int,
    cashrec_PriceSum decimal(12,2),
    cashrec_CurrencyRate decimal(12,4),
    cashrec_PriceSumHUF decimal(12,2),
    cashrec_Item1 nvarchar(100),
    cashrec_Item2 nvarchar(100),
    cashrec_Item3 nvarchar(100),
    cashrec_Price1 decimal(12,2),
    cashrec_Price2 decimal(12,2),
    cashrec_Price3 decimal(12,2),
    cashrec_PriceHUF1 decimal(12,2),
    cashrec_PriceHUF2 decimal(12,2),
    cashrec_PriceHUF3 decimal(12,2),
    cashrec_pretence_UniId int,
    cashrec_Printed bit NOT NULL DEFAULT (0),
    cashrec_Storno bit NOT NULL DEFAULT (0),
    cashrec_TransNumber nvarchar(20),
    cashrec_BankAccountNumber nvarchar(20),
    cashrec_TokenNumber nvarchar(200),
    cashrec_TokenMemberNumber nvarchar(20),
    cashrec_Delivered bit NOT NULL DEFAULT (0),
    cashrec_DeliveredDate datetime,
    cashrec_PositionNumber nvarchar(30),
    cashrec_TokenCardNumber nvarchar(19),
    cashrec_TokenLicenseNumber nvarchar(8),
    cashrec_BankReceiptNumber nvarchar(50),
    cashrec_BankReceiptDate datetime,
    cashrec_Comment nvarchar(500),
    cashrec_inv_UniId int,
    cashrec_supp_UniId int,
    cashrec_insinv_UniId int,
    cashrec_PricePayed decimal(12,2),
    cashrec_PriceBase decimal(12,2)
)
GO

CREATE PROCEDURE dbo.istCashReceiptSP_Select
(
    @MaxRowsInPage int = NULL,
    @CurrentPage int = NULL,
    @CashRegister_UniId int = NULL,
    @office_TechId int = NULL,
    @FinanceYear int = NULL,
    @cashrec_Number nvarchar(10) = NULL,
    @cashrec_Name nvarchar(50) = NULL,
    @cashrec_TransNumber nvarchar(20) = NULL,
    @cashrec_BankAccountNumber nvarchar(20) = NULL,
    @cashrec_PriceSum decimal(12,2) = NULL
)
AS
SELECT istCashReceipt.*
FROM istCashReceipt
WHERE istCashReceipt.cashrec_SysActive = 1 AND (@CashRegister_UniId IS NULL OR istCashReceipt.cashrec_cashreg_UniId = @CashRegister_UniId)
  AND (@cashrec_Number IS NULL OR cashrec_Number = @cashrec_Number) AND (@cashrec_Name IS NULL OR cashrec_Name LIKE '%' + @cashrec_Name + '%')
  AND (@cashrec_TransNumber IS NULL OR cashrec_TransNumber = @cashrec_TransNumber) AND (@cashrec_BankAccountNumber IS NULL OR cashrec_BankAccountNumber = @cashrec_BankAccountNumber)
  AND (@cashrec_PriceSum IS NULL OR cashrec_PriceSum = @cashrec_PriceSum) AND (ISNULL(@FinanceYear, 0) = 0 OR YEAR(istCashReceipt.cashrec_Date) = @FinanceYear)
ORDER BY cashrec_Number
GO

CREATE PROCEDURE dbo.istCashReceiptSP_Update
(
    @cashrec_SysActive bit,
    @cashrec_cashreg_UniId int,
    @cashrec_office_TechId int,
    @cashrec_user_TechId int,
    @cashrec_res_TechId int,
    @cashrec_inv_UniId int,
    @cashrec_supp_UniId int,
    @cashrec_insinv_UniId int,
    @cashrec_tokentype_TechId int,
    @cashrec_Number nvarchar(10),
    @cashrec_Date datetime,
    @cashrec_Name nvarchar(50),
    @cashrec_curr_UniId int,
    @cashrec_PriceSum decimal(12,2),
    @cashrec_PricePayed decimal(12,2),
    @cashrec_PriceSumHUF decimal(12,2),
    @cashrec_Item1 nvarchar(100),
    @cashrec_Item2 nvarchar(100),
    @cashrec_Item3 nvarchar(100),
    @cashrec_Price1 decimal(12,2),
    @cashrec_Price2 decimal(12,2),
    @cashrec_Price3 decimal(12,2),
    @cashrec_PriceHUF1 decimal(12,2),
    @cashrec_PriceHUF2 decimal(12,2),
    @cashrec_PriceHUF3 decimal(12,2),
    @cashrec_pretence_UniId int,
    @cashrec_Printed bit,
    @cashrec_Storno bit,
    @cashrec_TransNumber nvarchar(20),
    @cashrec_BankAccountNumber nvarchar(20),
    @cashrec_TokenNumber nvarchar(200),
    @cashrec_TokenMemberNumber nvarchar(20),
    @cashrec_Delivered bit,
    @cashrec_DeliveredDate datetime,
    @cashrec_PositionNumber nvarchar(30),
    @cashrec_TokenCardNumber nvarchar(19),
    @cashrec_TokenLicenseNumber nvarchar(8),
    @cashrec_BankReceiptNumber nvarchar(50),
    @cashrec_BankReceiptDate datetime,
    @cashrec_Comment nvarchar(500),
    @Original_cashrec_UniId int,
    @cashrec_UniId int = NULL,
    @cashrec_PriceBase decimal(12,2)
)
AS
UPDATE istCashReceipt
SET cashrec_SysActive = ISNULL(@cashrec_SysActive, 1),
    cashrec_cashreg_UniId = @cashrec_cashreg_UniId,
    cashrec_office_TechId = @cashrec_office_TechId,
    cashrec_user_TechId = @cashrec_user_TechId,
    cashrec_res_TechId = @cashrec_res_TechId,
    cashrec_inv_UniId = @cashrec_inv_UniId,
    cashrec_supp_UniId = @cashrec_supp_UniId,
    cashrec_insinv_UniId = @cashrec_insinv_UniId,
    cashrec_tokentype_TechId = @cashrec_tokentype_TechId,
    cashrec_Number = @cashrec_Number,
    cashrec_Date = @cashrec_Date,
    cashrec_Name = @cashrec_Name,
    cashrec_curr_UniId = @cashrec_curr_UniId,
    cashrec_PriceSum = @cashrec_PriceSum,
    cashrec_PricePayed = @cashrec_PricePayed,
    cashrec_PriceSumHUF = @cashrec_PriceSumHUF,
    cashrec_Item1 = @cashrec_Item1,
    cashrec_Item2 = @cashrec_Item2,
    cashrec_Item3 = @cashrec_Item3,
    cashrec_Price1 = @cashrec_Price1,
    cashrec_Price2 = @cashrec_Price2,
    cashrec_Price3 = @cashrec_Price3,
    cashrec_PriceHUF1 = @cashrec_PriceHUF1,
    cashrec_PriceHUF2 = @cashrec_PriceHUF2,
    cashrec_PriceHUF3 = @cashrec_PriceHUF3,
    cashrec_pretence_UniId = @cashrec_pretence_UniId,
    cashrec_Printed = ISNULL(@cashrec_Printed, 0),
    cashrec_Storno = ISNULL(@cashrec_Storno, 0),
    cashrec_TransNumber = @cashrec_TransNumber,
    cashrec_BankAccountNumber = @cashrec_BankAccountNumber,
    cashrec_TokenNumber = @cashrec_TokenNumber,
    cashrec_TokenMemberNumber = @cashrec_TokenMemberNumber,
    cashrec_Delivered = ISNULL(@cashrec_Delivered, 0),
    cashrec_DeliveredDate = @cashrec_DeliveredDate,
    cashrec_PositionNumber = @cashrec_PositionNumber,
    cashrec_TokenCardNumber = @cashrec_TokenCardNumber,
    cashrec_TokenLicenseNumber = @cashrec_TokenLicenseNumber,
    cashrec_BankReceiptNumber = @cashrec_BankReceiptNumber,
    cashrec_BankReceiptDate = @cashrec_BankReceiptDate,
    cashrec_Comment = @cashrec_Comment,
    cashrec_PriceBase = @cashrec_PriceBase
WHERE (cashrec_UniId = @Original_cashrec_UniId);
SELECT istCashReceipt.*
FROM istCashReceipt
WHERE (istCashReceipt.cashrec_UniId = @Original_cashrec_UniId)
GO

-- The storno of a receipt: it stays, marked cancelled (the screens tell cancelled ones by cashrec_Storno).
CREATE PROCEDURE dbo.istCashReceiptSP_Delete
(
    @Original_cashrec_UniId int
)
AS
UPDATE istCashReceipt SET cashrec_Storno = 1 WHERE (cashrec_UniId = @Original_cashrec_UniId)
GO

-- Scheduled flight tickets (daldelorFlightTicket): the screen builds its filter (@FilterSQL: CRS source, office,

-- active and not yet invoiced tickets); the invoice a ticket is on comes with it. Its segments, taxes and

-- payments.

-- The search (DataForm's seek) sends the screen's SEARCH fields: the ticket's number, MISRC and position number
-- as typed, a part of the passenger's name.
CREATE PROCEDURE dbo.istFlightTicketSP_Select
(
    @FilterSQL nvarchar(200) = NULL,
    @ft_Number nvarchar(10) = NULL,
    @ft_PassangerName nvarchar(100) = NULL,
    @ft_MISRC nvarchar(30) = NULL,
    @ft_PositionNumber nvarchar(30) = NULL
)
AS
DECLARE @sql nvarchar(4000)
SET @sql = N'SELECT istFlightTicket.*, inv_Number, inv_MakeOutDate FROM istFlightTicket LEFT OUTER JOIN istInvoice ON inv_UniId = ft_inv_UniId WHERE 1 = 1 '  + ISNULL(@FilterSQL, N'')
    + N' AND (@Number IS NULL OR ft_Number = @Number) AND (@Name IS NULL OR ft_PassangerName LIKE ''%'' + @Name + ''%'')'
    + N' AND (@MISRC IS NULL OR ft_MISRC = @MISRC) AND (@PositionNumber IS NULL OR ft_PositionNumber = @PositionNumber) ORDER BY ft_MakeOutDate DESC'
EXEC sp_executesql @sql, N'@Number nvarchar(10), @Name nvarchar(100), @MISRC nvarchar(30), @PositionNumber nvarchar(30)', @ft_Number, @ft_PassangerName, @ft_MISRC, @ft_PositionNumber
GO

CREATE PROCEDURE dbo.istFlightTicketSP_Insert
(
    @ft_SysActive bit,
    @ft_Type nvarchar(1),
    @ft_airlines_UniId int,
    @ft_inv_UniId int,
    @ft_user_TechId int,
    @ft_office_TechId int,
    @ft_bookinguser_TechId int,
    @ft_bookingoffice_TechId int,
    @ft_MakeOutDate datetime,
    @ft_Number nvarchar(10),
    @ft_Price decimal(12,2),
    @ft_Discount decimal(12,2),
    @ft_DiscountPercent decimal(12,2),
    @ft_TAX decimal(12,2),
    @ft_TAXExtra decimal(12,2),
    @ft_PassangerName nvarchar(100),
    @ft_PassangerType nvarchar(1),
    @ft_Route nvarchar(200),
    @ft_destcountry_UniId int,
    @ft_Distance int,
    @ft_Comment nvarchar(1000),
    @ft_cashrecdet_TechId int,
    @ft_Segments int,
    @ft_ImportFile nvarchar(50),
    @ft_ImportDate datetime,
    @ft_curr_UniId int,
    @ft_qualara_UniId int,
    @ft_paymode_UniId int,
    @ft_NotInvoice bit,
    @ft_ExchangeType nvarchar(1),
    @ft_RegistrationFee decimal(12,2),
    @ft_class_UniId int,
    @ft_DepartureDate datetime,
    @ft_RecordLocator nvarchar(10),
    @ft_TransactionNumber int,
    @ft_TourCode nvarchar(20),
    @ft_ElectronicTicket bit,
    @ft_ConnectingNumber nvarchar(5),
    @ft_Discount2 decimal(12,2),
    @ft_ManualPricing bit,
    @ft_GlobalFares bit,
    @ft_STP bit,
    @ft_ExchangeNumber nvarchar(10),
    @ft_PriceExtra decimal(12,2),
    @ft_HandlingFee decimal(12,2),
    @ft_FreeText ntext,
    @ft_GroupName nvarchar(50),
    @ft_PriceHUF decimal(12,2),
    @ft_client_TechId int,
    @ft_PositionNumber nvarchar(30),
    @ft_MISRC nvarchar(30)
)
AS
INSERT INTO istFlightTicket (ft_SysActive, ft_Type, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_bookinguser_TechId, ft_bookingoffice_TechId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_destcountry_UniId, ft_Distance, ft_Comment, ft_cashrecdet_TechId, ft_Segments, ft_ImportFile, ft_ImportDate, ft_curr_UniId, ft_qualara_UniId, ft_paymode_UniId, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, ft_class_UniId, ft_DepartureDate, ft_RecordLocator, ft_TransactionNumber, ft_TourCode, ft_ElectronicTicket, ft_ConnectingNumber, ft_Discount2, ft_ManualPricing, ft_GlobalFares, ft_STP, ft_ExchangeNumber, ft_PriceExtra, ft_HandlingFee, ft_FreeText, ft_GroupName, ft_PriceHUF, ft_client_TechId, ft_PositionNumber, ft_MISRC)
VALUES (ISNULL(@ft_SysActive, 1), @ft_Type, @ft_airlines_UniId, @ft_inv_UniId, @ft_user_TechId, @ft_office_TechId, @ft_bookinguser_TechId, @ft_bookingoffice_TechId, @ft_MakeOutDate, @ft_Number, @ft_Price, @ft_Discount, @ft_DiscountPercent, @ft_TAX, @ft_TAXExtra, @ft_PassangerName, @ft_PassangerType, @ft_Route, @ft_destcountry_UniId, @ft_Distance, @ft_Comment, @ft_cashrecdet_TechId, @ft_Segments, @ft_ImportFile, @ft_ImportDate, @ft_curr_UniId, @ft_qualara_UniId, @ft_paymode_UniId, ISNULL(@ft_NotInvoice, 0), @ft_ExchangeType, @ft_RegistrationFee, @ft_class_UniId, @ft_DepartureDate, @ft_RecordLocator, @ft_TransactionNumber, @ft_TourCode, ISNULL(@ft_ElectronicTicket, 0), @ft_ConnectingNumber, @ft_Discount2, ISNULL(@ft_ManualPricing, 0), ISNULL(@ft_GlobalFares, 0), ISNULL(@ft_STP, 0), @ft_ExchangeNumber, @ft_PriceExtra, @ft_HandlingFee, @ft_FreeText, @ft_GroupName, @ft_PriceHUF, @ft_client_TechId, @ft_PositionNumber, @ft_MISRC);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istFlightTicket.*, inv_Number, inv_MakeOutDate
FROM istFlightTicket
LEFT OUTER JOIN istInvoice ON inv_UniId = ft_inv_UniId
WHERE (istFlightTicket.ft_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istFlightTicketSP_Update
(
    @ft_SysActive bit,
    @ft_Type nvarchar(1),
    @ft_airlines_UniId int,
    @ft_inv_UniId int,
    @ft_user_TechId int,
    @ft_office_TechId int,
    @ft_MakeOutDate datetime,
    @ft_Number nvarchar(10),
    @ft_Price decimal(12,2),
    @ft_Discount decimal(12,2),
    @ft_DiscountPercent decimal(12,2),
    @ft_TAX decimal(12,2),
    @ft_TAXExtra decimal(12,2),
    @ft_PassangerName nvarchar(100),
    @ft_PassangerType nvarchar(1),
    @ft_Route nvarchar(200),
    @ft_destcountry_UniId int,
    @ft_Distance int,
    @ft_Comment nvarchar(1000),
    @ft_cashrecdet_TechId int,
    @ft_Segments int,
    @ft_ImportFile nvarchar(50),
    @ft_ImportDate datetime,
    @ft_curr_UniId int,
    @ft_qualara_UniId int,
    @ft_paymode_UniId int,
    @ft_NotInvoice bit,
    @ft_ExchangeType nvarchar(1),
    @ft_RegistrationFee decimal(12,2),
    @ft_class_UniId int,
    @ft_DepartureDate datetime,
    @Original_ft_UniId int,
    @ft_UniId int = NULL,
    @ft_RecordLocator nvarchar(10),
    @ft_TransactionNumber int,
    @ft_TourCode nvarchar(20),
    @ft_ElectronicTicket bit,
    @ft_ConnectingNumber nvarchar(5),
    @ft_Discount2 int,
    @ft_bookinguser_TechId int,
    @ft_bookingoffice_TechId int,
    @ft_ManualPricing bit,
    @ft_GlobalFares bit,
    @ft_STP bit,
    @ft_ExchangeNumber nvarchar(10),
    @ft_PriceExtra decimal(12,2),
    @ft_HandlingFee decimal(12,2),
    @ft_FreeText ntext,
    @ft_GroupName nvarchar(50),
    @ft_PriceHUF decimal(12,2),
    @ft_client_TechId int,
    @ft_PositionNumber nvarchar(30),
    @ft_MISRC nvarchar(30)
)
AS
UPDATE istFlightTicket
SET ft_SysActive = ISNULL(@ft_SysActive, 1),
    ft_Type = @ft_Type,
    ft_airlines_UniId = @ft_airlines_UniId,
    ft_inv_UniId = @ft_inv_UniId,
    ft_user_TechId = @ft_user_TechId,
    ft_office_TechId = @ft_office_TechId,
    ft_MakeOutDate = @ft_MakeOutDate,
    ft_Number = @ft_Number,
    ft_Price = @ft_Price,
    ft_Discount = @ft_Discount,
    ft_DiscountPercent = @ft_DiscountPercent,
    ft_TAX = @ft_TAX,
    ft_TAXExtra = @ft_TAXExtra,
    ft_PassangerName = @ft_PassangerName,
    ft_PassangerType = @ft_PassangerType,
    ft_Route = @ft_Route,
    ft_destcountry_UniId = @ft_destcountry_UniId,
    ft_Distance = @ft_Distance,
    ft_Comment = @ft_Comment,
    ft_cashrecdet_TechId = @ft_cashrecdet_TechId,
    ft_Segments = @ft_Segments,
    ft_ImportFile = @ft_ImportFile,
    ft_ImportDate = @ft_ImportDate,
    ft_curr_UniId = @ft_curr_UniId,
    ft_qualara_UniId = @ft_qualara_UniId,
    ft_paymode_UniId = @ft_paymode_UniId,
    ft_NotInvoice = ISNULL(@ft_NotInvoice, 0),
    ft_ExchangeType = @ft_ExchangeType,
    ft_RegistrationFee = @ft_RegistrationFee,
    ft_class_UniId = @ft_class_UniId,
    ft_DepartureDate = @ft_DepartureDate,
    ft_RecordLocator = @ft_RecordLocator,
    ft_TransactionNumber = @ft_TransactionNumber,
    ft_TourCode = @ft_TourCode,
    ft_ElectronicTicket = ISNULL(@ft_ElectronicTicket, 0),
    ft_ConnectingNumber = @ft_ConnectingNumber,
    ft_Discount2 = @ft_Discount2,
    ft_bookinguser_TechId = @ft_bookinguser_TechId,
    ft_bookingoffice_TechId = @ft_bookingoffice_TechId,
    ft_ManualPricing = ISNULL(@ft_ManualPricing, 0),
    ft_GlobalFares = ISNULL(@ft_GlobalFares, 0),
    ft_STP = ISNULL(@ft_STP, 0),
    ft_ExchangeNumber = @ft_ExchangeNumber,
    ft_PriceExtra = @ft_PriceExtra,
    ft_HandlingFee = @ft_HandlingFee,
    ft_FreeText = @ft_FreeText,
    ft_GroupName = @ft_GroupName,
    ft_PriceHUF = @ft_PriceHUF,
    ft_client_TechId = @ft_client_TechId,
    ft_PositionNumber = @ft_PositionNumber,
    ft_MISRC = @ft_MISRC
WHERE (ft_UniId = @Original_ft_UniId);
SELECT istFlightTicket.*, inv_Number, inv_MakeOutDate
FROM istFlightTicket
LEFT OUTER JOIN istInvoice ON inv_UniId = ft_inv_UniId
WHERE (istFlightTicket.ft_UniId = @Original_ft_UniId)
GO

CREATE PROCEDURE dbo.istFlightTicketSP_Delete
(
    @Original_ft_UniId int
)
AS
UPDATE istFlightTicket SET ft_SysActive = 0 WHERE (ft_UniId = @Original_ft_UniId)
GO

CREATE TABLE dbo.istFlightTicketSegments (
    ftseg_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ftseg_ft_UniId int,
    ftseg_NoOfSegment tinyint,
    ftseg_Departure nvarchar(50),
    ftseg_Arrival nvarchar(50),
    ftseg_Class nvarchar(1),
    ftseg_FlyTime smallint,
    ftseg_AirlineQUALARA nvarchar(2),
    ftseg_DepartureDate datetime,
    ftseg_departureairport_UniId int,
    ftseg_arrivalairport_UniId int,
    ftseg_FareBase nvarchar(50),
    ftseg_Aircraft nvarchar(5),
    ftseg_FlightNo nvarchar(5),
    ftseg_Baggage nvarchar(5)
)
GO

CREATE PROCEDURE dbo.istFlightTicketSegmentsSP_Select
(
    @ftseg_ft_UniId int = NULL
)
AS
SELECT istFlightTicketSegments.ftseg_UniId, istFlightTicketSegments.ftseg_ft_UniId, istFlightTicketSegments.ftseg_NoOfSegment, istFlightTicketSegments.ftseg_Departure, istFlightTicketSegments.ftseg_Arrival, istFlightTicketSegments.ftseg_Class, istFlightTicketSegments.ftseg_FlyTime, istFlightTicketSegments.ftseg_AirlineQUALARA, istFlightTicketSegments.ftseg_DepartureDate,
    istFlightTicketSegments.ftseg_departureairport_UniId, istFlightTicketSegments.ftseg_arrivalairport_UniId, istFlightTicketSegments.ftseg_FareBase, istFlightTicketSegments.ftseg_Aircraft, istFlightTicketSegments.ftseg_FlightNo, istFlightTicketSegments.ftseg_Baggage,
    dep.airport_Code AS departureairport_Code, arr.airport_Code AS arrivalairport_Code
FROM istFlightTicketSegments
LEFT OUTER JOIN istAirport dep ON dep.airport_UniId = istFlightTicketSegments.ftseg_departureairport_UniId
LEFT OUTER JOIN istAirport arr ON arr.airport_UniId = istFlightTicketSegments.ftseg_arrivalairport_UniId
WHERE istFlightTicketSegments.ftseg_ft_UniId = @ftseg_ft_UniId
ORDER BY ftseg_NoOfSegment
GO

CREATE PROCEDURE dbo.istFlightTicketSegmentsSP_Insert
(
    @ftseg_ft_UniId int,
    @ftseg_NoOfSegment tinyint,
    @ftseg_departureairport_UniId int,
    @ftseg_arrivalairport_UniId int,
    @ftseg_Class nvarchar(1),
    @ftseg_FlyTime smallint,
    @ftseg_AirlineQUALARA nvarchar(2),
    @ftseg_DepartureDate datetime,
    @ftseg_FareBase nvarchar(50),
    @ftseg_Aircraft nvarchar(5),
    @ftseg_FlightNo nvarchar(5),
    @ftseg_Baggage nvarchar(5)
)
AS
INSERT INTO istFlightTicketSegments (ftseg_ft_UniId, ftseg_NoOfSegment, ftseg_departureairport_UniId, ftseg_arrivalairport_UniId, ftseg_Class, ftseg_FlyTime, ftseg_AirlineQUALARA, ftseg_DepartureDate, ftseg_FareBase, ftseg_Aircraft, ftseg_FlightNo, ftseg_Baggage)
VALUES (@ftseg_ft_UniId, @ftseg_NoOfSegment, @ftseg_departureairport_UniId, @ftseg_arrivalairport_UniId, @ftseg_Class, @ftseg_FlyTime, @ftseg_AirlineQUALARA, @ftseg_DepartureDate, @ftseg_FareBase, @ftseg_Aircraft, @ftseg_FlightNo, @ftseg_Baggage);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istFlightTicketSegments.ftseg_UniId, istFlightTicketSegments.ftseg_ft_UniId, istFlightTicketSegments.ftseg_NoOfSegment, istFlightTicketSegments.ftseg_Departure, istFlightTicketSegments.ftseg_Arrival, istFlightTicketSegments.ftseg_Class, istFlightTicketSegments.ftseg_FlyTime, istFlightTicketSegments.ftseg_AirlineQUALARA, istFlightTicketSegments.ftseg_DepartureDate
FROM istFlightTicketSegments
WHERE (istFlightTicketSegments.ftseg_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istFlightTicketSegmentsSP_Update
(
    @ftseg_ft_UniId int,
    @ftseg_NoOfSegment tinyint,
    @ftseg_departureairport_UniId int,
    @ftseg_arrivalairport_UniId int,
    @ftseg_Class nvarchar(1),
    @ftseg_FlyTime smallint,
    @ftseg_AirlineQUALARA nvarchar(2),
    @ftseg_DepartureDate datetime,
    @Original_ftseg_UniId int,
    @ftseg_UniId int = NULL,
    @ftseg_FareBase nvarchar(50),
    @ftseg_Aircraft nvarchar(5),
    @ftseg_FlightNo nvarchar(5),
    @ftseg_Baggage nvarchar(5)
)
AS
UPDATE istFlightTicketSegments
SET ftseg_ft_UniId = @ftseg_ft_UniId,
    ftseg_NoOfSegment = @ftseg_NoOfSegment,
    ftseg_departureairport_UniId = @ftseg_departureairport_UniId,
    ftseg_arrivalairport_UniId = @ftseg_arrivalairport_UniId,
    ftseg_Class = @ftseg_Class,
    ftseg_FlyTime = @ftseg_FlyTime,
    ftseg_AirlineQUALARA = @ftseg_AirlineQUALARA,
    ftseg_DepartureDate = @ftseg_DepartureDate,
    ftseg_FareBase = @ftseg_FareBase,
    ftseg_Aircraft = @ftseg_Aircraft,
    ftseg_FlightNo = @ftseg_FlightNo,
    ftseg_Baggage = @ftseg_Baggage
WHERE (ftseg_UniId = @Original_ftseg_UniId);
SELECT istFlightTicketSegments.ftseg_UniId, istFlightTicketSegments.ftseg_ft_UniId, istFlightTicketSegments.ftseg_NoOfSegment, istFlightTicketSegments.ftseg_Departure, istFlightTicketSegments.ftseg_Arrival, istFlightTicketSegments.ftseg_Class, istFlightTicketSegments.ftseg_FlyTime, istFlightTicketSegments.ftseg_AirlineQUALARA, istFlightTicketSegments.ftseg_DepartureDate
FROM istFlightTicketSegments
WHERE (istFlightTicketSegments.ftseg_UniId = @Original_ftseg_UniId)
GO

CREATE PROCEDURE dbo.istFlightTicketSegmentsSP_Delete
(
    @Original_ftseg_UniId int
)
AS
DELETE FROM istFlightTicketSegments WHERE (ftseg_UniId = @Original_ftseg_UniId)
GO

CREATE TABLE dbo.istFlightTicketTax (
    fttax_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fttax_ft_UniId int,
    fttax_Type nvarchar(2),
    fttax_Amount decimal(12,2)
)
GO

CREATE PROCEDURE dbo.istFlightTicketTaxSP_Select
(
    @fttax_ft_UniId int = NULL
)
AS
SELECT istFlightTicketTax.fttax_UniId, istFlightTicketTax.fttax_ft_UniId, istFlightTicketTax.fttax_Type, istFlightTicketTax.fttax_Amount
FROM istFlightTicketTax
WHERE istFlightTicketTax.fttax_ft_UniId = @fttax_ft_UniId
GO

CREATE PROCEDURE dbo.istFlightTicketTaxSP_Insert
(
    @fttax_ft_UniId int,
    @fttax_Type nvarchar(2),
    @fttax_Amount decimal(12,2)
)
AS
INSERT INTO istFlightTicketTax (fttax_ft_UniId, fttax_Type, fttax_Amount)
VALUES (@fttax_ft_UniId, @fttax_Type, @fttax_Amount);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istFlightTicketTax.fttax_UniId, istFlightTicketTax.fttax_ft_UniId, istFlightTicketTax.fttax_Type, istFlightTicketTax.fttax_Amount
FROM istFlightTicketTax
WHERE (istFlightTicketTax.fttax_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istFlightTicketTaxSP_Update
(
    @fttax_ft_UniId int,
    @fttax_Type nvarchar(2),
    @fttax_Amount decimal(12,2),
    @Original_fttax_UniId int,
    @fttax_UniId int = NULL
)
AS
UPDATE istFlightTicketTax
SET fttax_ft_UniId = @fttax_ft_UniId,
    fttax_Type = @fttax_Type,
    fttax_Amount = @fttax_Amount
WHERE (fttax_UniId = @Original_fttax_UniId);
SELECT istFlightTicketTax.fttax_UniId, istFlightTicketTax.fttax_ft_UniId, istFlightTicketTax.fttax_Type, istFlightTicketTax.fttax_Amount
FROM istFlightTicketTax
WHERE (istFlightTicketTax.fttax_UniId = @Original_fttax_UniId)
GO

CREATE PROCEDURE dbo.istFlightTicketTaxSP_Delete
(
    @Original_fttax_UniId int
)
AS
DELETE FROM istFlightTicketTax WHERE (fttax_UniId = @Original_fttax_UniId)
GO

CREATE TABLE dbo.istFlightTicketPayment (
    ftpay_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ftpay_ft_UniId int,
    ftpay_PaymentCode nvarchar(50),
    ftpay_Amount decimal(12,2),
    ftpay_CreditCardType nvarchar(2),
    ftpay_CreditCardNumber nvarchar(25),
    ftpay_CreditCardExpiry datetime,
    ftpay_CreditCardApproval nvarchar(10),
    ftpay_paymode_UniId int
)
GO

CREATE PROCEDURE dbo.istFlightTicketPaymentSP_Select
(
    @ftpay_ft_UniId int = NULL
)
AS
SELECT istFlightTicketPayment.ftpay_UniId, istFlightTicketPayment.ftpay_ft_UniId, istFlightTicketPayment.ftpay_PaymentCode, istFlightTicketPayment.ftpay_Amount, istFlightTicketPayment.ftpay_CreditCardType, istFlightTicketPayment.ftpay_CreditCardNumber, istFlightTicketPayment.ftpay_CreditCardExpiry, istFlightTicketPayment.ftpay_CreditCardApproval,
    istFlightTicketPayment.ftpay_paymode_UniId, istPaymentMode.paymode_NameHun
FROM istFlightTicketPayment
LEFT OUTER JOIN istPaymentMode ON istPaymentMode.paymode_UniId = istFlightTicketPayment.ftpay_paymode_UniId
WHERE istFlightTicketPayment.ftpay_ft_UniId = @ftpay_ft_UniId
GO

CREATE PROCEDURE dbo.istFlightTicketPaymentSP_Insert
(
    @ftpay_ft_UniId int,
    @ftpay_paymode_UniId int,
    @ftpay_Amount decimal(12,2),
    @ftpay_CreditCardType nvarchar(2),
    @ftpay_CreditCardNumber nvarchar(25),
    @ftpay_CreditCardExpiry datetime,
    @ftpay_CreditCardApproval nvarchar(10)
)
AS
INSERT INTO istFlightTicketPayment (ftpay_ft_UniId, ftpay_paymode_UniId, ftpay_Amount, ftpay_CreditCardType, ftpay_CreditCardNumber, ftpay_CreditCardExpiry, ftpay_CreditCardApproval)
VALUES (@ftpay_ft_UniId, @ftpay_paymode_UniId, @ftpay_Amount, @ftpay_CreditCardType, @ftpay_CreditCardNumber, @ftpay_CreditCardExpiry, @ftpay_CreditCardApproval);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istFlightTicketPayment.ftpay_UniId, istFlightTicketPayment.ftpay_ft_UniId, istFlightTicketPayment.ftpay_PaymentCode, istFlightTicketPayment.ftpay_Amount, istFlightTicketPayment.ftpay_CreditCardType, istFlightTicketPayment.ftpay_CreditCardNumber, istFlightTicketPayment.ftpay_CreditCardExpiry, istFlightTicketPayment.ftpay_CreditCardApproval
FROM istFlightTicketPayment
WHERE (istFlightTicketPayment.ftpay_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istFlightTicketPaymentSP_Update
(
    @ftpay_ft_UniId int,
    @ftpay_paymode_UniId int,
    @ftpay_Amount decimal(12,2),
    @ftpay_CreditCardType nvarchar(2),
    @ftpay_CreditCardNumber nvarchar(25),
    @ftpay_CreditCardExpiry datetime,
    @ftpay_CreditCardApproval nvarchar(10),
    @Original_ftpay_UniId int,
    @ftpay_UniId int = NULL
)
AS
UPDATE istFlightTicketPayment
SET ftpay_ft_UniId = @ftpay_ft_UniId,
    ftpay_paymode_UniId = @ftpay_paymode_UniId,
    ftpay_Amount = @ftpay_Amount,
    ftpay_CreditCardType = @ftpay_CreditCardType,
    ftpay_CreditCardNumber = @ftpay_CreditCardNumber,
    ftpay_CreditCardExpiry = @ftpay_CreditCardExpiry,
    ftpay_CreditCardApproval = @ftpay_CreditCardApproval
WHERE (ftpay_UniId = @Original_ftpay_UniId);
SELECT istFlightTicketPayment.ftpay_UniId, istFlightTicketPayment.ftpay_ft_UniId, istFlightTicketPayment.ftpay_PaymentCode, istFlightTicketPayment.ftpay_Amount, istFlightTicketPayment.ftpay_CreditCardType, istFlightTicketPayment.ftpay_CreditCardNumber, istFlightTicketPayment.ftpay_CreditCardExpiry, istFlightTicketPayment.ftpay_CreditCardApproval
FROM istFlightTicketPayment
WHERE (istFlightTicketPayment.ftpay_UniId = @Original_ftpay_UniId)
GO

CREATE PROCEDURE dbo.istFlightTicketPaymentSP_Delete
(
    @Original_ftpay_UniId int
)
AS
DELETE FROM istFlightTicketPayment WHERE (ftpay_UniId = @Original_ftpay_UniId)
GO

-- Bookkeeping settings (daldelorSetBookKeeping; read by the bookkeeping export): one row of ledger numbers,
-- register books and switches. The export reads the register books as text: left empty, they are '' (not NULL).
CREATE TABLE dbo.istBookKeepingConfig (
    bookcfg_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    bookcfg_Customer bit NOT NULL DEFAULT (0),
    bookcfg_Customer_T nvarchar(50),
    bookcfg_Customer_Else bit NOT NULL DEFAULT (0),
    bookcfg_Advance bit NOT NULL DEFAULT (0),
    bookcfg_Advance_T nvarchar(50),
    bookcfg_Advance_K nvarchar(50),
    bookcfg_Advance_AFA nvarchar(50),
    bookcfg_ExternalCustomer bit NOT NULL DEFAULT (0),
    bookcfg_ExternalCustomer_T nvarchar(50),
    bookcfg_ExternalCustomerRepr_T nvarchar(50),
    bookcfg_ExternalAdvance bit NOT NULL DEFAULT (0),
    bookcfg_ExternalAdvance_T nvarchar(50),
    bookcfg_ExternalAdvance_K nvarchar(50),
    bookcfg_ExternalAdvance_AFA nvarchar(50),
    bookcfg_ExternalAdvanceRepr_T nvarchar(50),
    bookcfg_Supplier bit NOT NULL DEFAULT (0),
    bookcfg_Supplier_T nvarchar(50),
    bookcfg_ExternalSupplier bit NOT NULL DEFAULT (0),
    bookcfg_ExternalSupplier_T nvarchar(50),
    bookcfg_InvoiceOrBookingReference bit NOT NULL DEFAULT (0),
    bookcfg_CheckBefore bit NOT NULL DEFAULT (0),
    bookcfg_CloseAfter bit NOT NULL DEFAULT (0),
    bookcfg_SettlementInterior bit NOT NULL DEFAULT (0),
    bookcfg_SettlementInterior_T nvarchar(50),
    bookcfg_SettlementExterior bit NOT NULL DEFAULT (0),
    bookcfg_SettlementExterior_T nvarchar(50),
    bookcfg_CustomerRegisterBook nvarchar(50) DEFAULT (N''),
    bookcfg_ExternalCustomerRegisterBook nvarchar(50) DEFAULT (N''),
    bookcfg_AdvanceRegisterBook nvarchar(50) DEFAULT (N''),
    bookcfg_ExternalAdvanceRegisterBook nvarchar(50) DEFAULT (N''),
    bookcfg_SupplierRegisterBook nvarchar(50) DEFAULT (N''),
    bookcfg_ExternalSupplierRegisterBook nvarchar(50) DEFAULT (N''),
    bookcfg_SettlementInteriorRegisterBook nvarchar(50) DEFAULT (N''),
    bookcfg_SettlementExteriorRegisterBook nvarchar(50) DEFAULT (N''),
    bookcfg_CustomerFlightTicketNumber nvarchar(50),
    bookcfg_CustomerTaxNumber nvarchar(50),
    bookcfg_CustomerRegFeeNumber nvarchar(50),
    bookcfg_SupplierFlightTicketNumber nvarchar(50),
    bookcfg_SupplierTaxNumber nvarchar(50),
    bookcfg_SupplierOutFlightTicketNumber nvarchar(50),
    bookcfg_SupplierOutTaxNumber nvarchar(50),
    bookcfg_AdvanceCredit bit NOT NULL DEFAULT (0),
    bookcfg_InsuranceOnReservation bit NOT NULL DEFAULT (0),
    bookcfg_OnlyRegFeeOnQUALARA bit NOT NULL DEFAULT (0)
)
GO

INSERT INTO istBookKeepingConfig DEFAULT VALUES
GO

-- Ledger numbers and register book of each insurer's invoices (daldelorSetBookkeepingInsurance).
CREATE TABLE dbo.istBookkeepingConfigInsurance (
    bookcfgins_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    bookcfgins_insco_TechId int,
    bookcfgins_LedgerNum_K nvarchar(20),
    bookcfgins_LedgerNum_T nvarchar(20),
    bookcfgins_RegisterBook nvarchar(20)
)
GO

-- Stock items, the kinds of stock moves (sign: +1 adds to the stock, -1 takes from it), the stock of
-- each office and the moves (daldelorStock, daldelorStockOwn, daldelorStockMove).
CREATE TABLE dbo.istStock (
    stock_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    stock_TechId int,
    stock_SysActive bit NOT NULL DEFAULT (1),
    stock_Name nvarchar(50),
    stock_Price money NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istStockMoveType (
    stockmovetype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    stockmovetype_SysActive bit NOT NULL DEFAULT (1),
    stockmovetype_Name nvarchar(50),
    stockmovetype_Sign int NOT NULL DEFAULT (1)
)
GO

SET IDENTITY_INSERT dbo.istStockMoveType ON
INSERT INTO istStockMoveType (stockmovetype_UniId, stockmovetype_SysActive, stockmovetype_Name, stockmovetype_Sign) VALUES (1, 1, 'Bevételezés', 1)
INSERT INTO istStockMoveType (stockmovetype_UniId, stockmovetype_SysActive, stockmovetype_Name, stockmovetype_Sign) VALUES (2, 1, 'Kiadás', -1)
INSERT INTO istStockMoveType (stockmovetype_UniId, stockmovetype_SysActive, stockmovetype_Name, stockmovetype_Sign) VALUES (3, 1, 'Selejtezés', -1)
INSERT INTO istStockMoveType (stockmovetype_UniId, stockmovetype_SysActive, stockmovetype_Name, stockmovetype_Sign) VALUES (4, 1, 'Törlés', -1)
SET IDENTITY_INSERT dbo.istStockMoveType OFF
GO

CREATE TABLE dbo.istStockOwn (
    stockown_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    stockown_SysActive bit NOT NULL DEFAULT (1),
    stockown_office_TechId int,
    stockown_stock_TechId int,
    stockown_Amount int NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istStockMove (
    stockmove_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    stockmove_stock_UniId int,
    stockmove_stockmovetype_UniId int,
    stockmove_office_TechId int,
    stockmove_user_TechId int,
    stockmove_Date datetime,
    stockmove_Amount int NOT NULL DEFAULT (0),
    stockmove_Comment nvarchar(200)
)
GO

CREATE PROCEDURE dbo.istStockSP_Select
(
    @stock_Name nvarchar(50) = NULL
)
AS
SELECT istStock.stock_UniId, istStock.stock_TechId, istStock.stock_SysActive, istStock.stock_Name, istStock.stock_Price
FROM istStock
WHERE istStock.stock_SysActive = 1 AND (@stock_Name IS NULL OR istStock.stock_Name LIKE @stock_Name + '%')
ORDER BY stock_Name
GO

CREATE PROCEDURE dbo.istStockSP_Insert
(
    @stock_Name nvarchar(50),
    @stock_Price money
)
AS
INSERT INTO istStock (stock_SysActive, stock_Name, stock_Price) VALUES (1, @stock_Name, ISNULL(@stock_Price, 0));
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
UPDATE istStock SET stock_TechId = stock_UniId WHERE stock_UniId = @NewId;
SELECT istStock.stock_UniId, istStock.stock_TechId, istStock.stock_SysActive, istStock.stock_Name, istStock.stock_Price
FROM istStock
WHERE (istStock.stock_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istStockSP_Update
(
    @stock_Name nvarchar(50),
    @stock_Price money,
    @Original_stock_UniId int
)
AS
UPDATE istStock SET stock_Name = @stock_Name, stock_Price = ISNULL(@stock_Price, 0) WHERE (stock_UniId = @Original_stock_UniId);
SELECT istStock.stock_UniId, istStock.stock_TechId, istStock.stock_SysActive, istStock.stock_Name, istStock.stock_Price
FROM istStock
WHERE (istStock.stock_UniId = @Original_stock_UniId)
GO

CREATE PROCEDURE dbo.istStockSP_Delete
(
    @Original_stock_UniId int
)
AS
UPDATE istStock SET stock_SysActive = 0 WHERE (stock_UniId = @Original_stock_UniId)
GO

-- The stock of one office: each item with its amount.
CREATE PROCEDURE dbo.istStockOwnSP_Select
(
    @office_TechId int = NULL
)
AS
SELECT istStockOwn.stockown_UniId, istStockOwn.stockown_SysActive, istStockOwn.stockown_office_TechId, istStockOwn.stockown_stock_TechId, istStockOwn.stockown_Amount, stock_Name, istStockOwn.stockown_Amount AS Amount
FROM istStockOwn
LEFT OUTER JOIN istStock ON stock_TechId = stockown_stock_TechId AND stock_SysActive = 1
WHERE istStockOwn.stockown_SysActive = 1 AND (@office_TechId IS NULL OR istStockOwn.stockown_office_TechId = @office_TechId)
ORDER BY stock_Name
GO

-- The new amount of an item in an office: the office's row of the item is kept, one a pair.
CREATE PROCEDURE dbo.istStockOwnSP_Insert
(
    @stockown_SysActive bit,
    @stockown_office_TechId int,
    @stockown_stock_TechId int,
    @stockown_Amount int
)
AS
DECLARE @Id int
SELECT @Id = stockown_UniId FROM istStockOwn WHERE stockown_SysActive = 1 AND stockown_office_TechId = @stockown_office_TechId AND stockown_stock_TechId = @stockown_stock_TechId
IF @Id IS NULL
BEGIN
    INSERT INTO istStockOwn (stockown_SysActive, stockown_office_TechId, stockown_stock_TechId, stockown_Amount)
    VALUES (ISNULL(@stockown_SysActive, 1), @stockown_office_TechId, @stockown_stock_TechId, ISNULL(@stockown_Amount, 0));
    SET @Id = SCOPE_IDENTITY()
END
ELSE
    UPDATE istStockOwn SET stockown_Amount = ISNULL(@stockown_Amount, 0) WHERE stockown_UniId = @Id;
SELECT istStockOwn.stockown_UniId, istStockOwn.stockown_SysActive, istStockOwn.stockown_office_TechId, istStockOwn.stockown_stock_TechId, istStockOwn.stockown_Amount, stock_Name, istStockOwn.stockown_Amount AS Amount
FROM istStockOwn
LEFT OUTER JOIN istStock ON stock_TechId = stockown_stock_TechId AND stock_SysActive = 1
WHERE (istStockOwn.stockown_UniId = @Id)
GO

CREATE PROCEDURE dbo.istStockMoveSP_Insert
(
    @stockmove_stock_UniId int,
    @stockmove_stockmovetype_UniId int,
    @stockmove_office_TechId int,
    @stockmove_user_TechId int,
    @stockmove_Date datetime = NULL,
    @stockmove_Amount int,
    @stockmove_Comment nvarchar(200) = NULL
)
AS
INSERT INTO istStockMove (stockmove_stock_UniId, stockmove_stockmovetype_UniId, stockmove_office_TechId, stockmove_user_TechId, stockmove_Date, stockmove_Amount, stockmove_Comment)
VALUES (@stockmove_stock_UniId, @stockmove_stockmovetype_UniId, @stockmove_office_TechId, @stockmove_user_TechId, ISNULL(@stockmove_Date, GETDATE()), ISNULL(@stockmove_Amount, 0), @stockmove_Comment)
GO

-- The HUF rate, 1, that the currency rate screen keeps on top.
INSERT INTO istCurrencyRate (currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount) VALUES (1, 1, '2000-01-01', 1, 1)
GO

-- Items of customer and supplier invoices (daldelorInvoice, daldelorSupplier, the e-invoice).
CREATE TABLE dbo.istInvoiceDetail (
    invdet_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    invdet_inv_UniId int,
    invdet_realserv_UniId int,
    invdet_vat_UniId int,
    invdet_Name nvarchar(200),
    invdet_Amount decimal(12,2),
    invdet_NetPrice decimal(12,2),
    invdet_GrossPrice decimal(12,2),
    invdet_stock_UniId int,
    invdet_ft_UniId int NOT NULL DEFAULT (0),
    invdet_NetPriceHUF decimal(12,2),
    invdet_GrossPriceHUF decimal(12,2)
)
GO

CREATE TABLE dbo.istSupplierDetail (
    suppdet_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    suppdet_supp_UniId int,
    suppdet_VAT_UniId int,
    suppdet_NetPrice decimal(12,2),
    suppdet_VATPrice decimal(12,2),
    suppdet_PositionNumber nvarchar(30),
    suppdet_ReservationNumber nvarchar(30),
    suppdet_Comment nvarchar(200)
)
GO

-- Customer invoices of one kind (inv_invtype_UniId; inland ones in HUF, foreign ones in other currencies),
-- one invoice by its id, or those whose name holds the searched text (the screen's search field).
CREATE PROCEDURE dbo.istInvoiceSP_Select
(
    @inv_invtype_UniId int = NULL,
    @Interior bit = NULL,
    @inv_UniId int = NULL,
    @inv_Name nvarchar(200) = NULL
)
AS
SELECT istInvoice.*
FROM istInvoice
WHERE (ISNULL(@inv_UniId, 0) > 0 AND inv_UniId = @inv_UniId)
   OR (@inv_Name IS NOT NULL AND inv_Name LIKE '%' + @inv_Name + '%')
   OR (ISNULL(@inv_UniId, 0) = 0 AND @inv_Name IS NULL AND inv_invtype_UniId = @inv_invtype_UniId
       AND ((ISNULL(@Interior, 1) = 1 AND inv_curr_UniId = 1) OR (ISNULL(@Interior, 1) = 0 AND inv_curr_UniId <> 1)))
ORDER BY inv_Number DESC
GO

-- A new invoice's number: the code of its kind and a six-digit running number of that kind (VB and VK:
-- invoices inland and foreign, EB and EK: advance invoices, as the bookkeeping export and the flight ticket
-- screen read them; DB and DK: payment requests, TB and TK: recharge invoices).
CREATE PROCEDURE dbo.istInvoiceSP_Insert
(
    @inv_invtype_UniId int,
    @inv_client_UniId int = NULL,
    @inv_curr_UniId int = NULL,
    @inv_paymode_UniId int = NULL,
    @inv_office_UniId int = NULL,
    @inv_user_UniId int = NULL,
    @inv_Name nvarchar(100) = NULL,
    @inv_PostCode nvarchar(10) = NULL,
    @inv_City nvarchar(50) = NULL,
    @inv_Address nvarchar(100) = NULL,
    @inv_MakeOutDate datetime = NULL,
    @inv_FulFilmentDate datetime = NULL,
    @inv_DeadlineDate datetime = NULL,
    @inv_Price money = NULL,
    @inv_CommentHeader nvarchar(200) = NULL,
    @inv_center_UniId int = NULL,
    @inv_res_TechId int = NULL
)
AS
DECLARE @Prefix nvarchar(2)
SET @Prefix = CASE ISNULL(@inv_invtype_UniId, 1) WHEN 2 THEN 'E' WHEN 3 THEN 'D' WHEN 4 THEN 'T' ELSE 'V' END
    + CASE WHEN ISNULL(@inv_curr_UniId, 1) = 1 THEN 'B' ELSE 'K' END
INSERT INTO istInvoice (inv_invtype_UniId, inv_center_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_client_UniId_Agent, inv_country_UniId, inv_bankacc_UniId, inv_lang_UniId, inv_client_UniId, inv_curr_UniId, inv_paymode_UniId, inv_office_UniId, inv_user_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_Price, inv_PriceHUF, inv_CommentHeader, inv_CurrRateFulFill)
VALUES (@inv_invtype_UniId, @inv_center_UniId, ISNULL(@inv_res_TechId, 0), 0, 0, 0, 1, 0, 1, ISNULL(@inv_client_UniId, 0), ISNULL(@inv_curr_UniId, 1), ISNULL(@inv_paymode_UniId, 1), @inv_office_UniId, @inv_user_UniId,
        @Prefix + RIGHT('000000' + CAST((SELECT COUNT(*) + 1 FROM istInvoice WHERE inv_Number LIKE @Prefix + '%') AS nvarchar(10)), 6),
        @inv_Name, @inv_PostCode, @inv_City, @inv_Address, @inv_MakeOutDate, @inv_FulFilmentDate, @inv_DeadlineDate, ISNULL(@inv_Price, 0),
        CASE WHEN ISNULL(@inv_curr_UniId, 1) = 1 THEN ISNULL(@inv_Price, 0) ELSE 0 END, @inv_CommentHeader,
        -- the fulfilment's rate: 1 for the house currency, else the currency's latest rate for one unit
        CASE WHEN ISNULL(@inv_curr_UniId, 1) = 1 THEN 1 ELSE ISNULL((SELECT TOP 1 currrate_Rate / ISNULL(NULLIF(currrate_Amount, 0), 1) FROM istCurrencyRate
            WHERE currrate_curr_UniId = @inv_curr_UniId AND currrate_SysActive = 1 AND currrate_Date <= ISNULL(@inv_FulFilmentDate, GETDATE()) ORDER BY currrate_Date DESC), 0) END);
SELECT istInvoice.* FROM istInvoice WHERE inv_UniId = SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istInvoiceSP_Update
(
    @inv_invtype_UniId int,
    @inv_client_UniId int = NULL,
    @inv_curr_UniId int = NULL,
    @inv_paymode_UniId int = NULL,
    @inv_office_UniId int = NULL,
    @inv_user_UniId int = NULL,
    @inv_Name nvarchar(100) = NULL,
    @inv_PostCode nvarchar(10) = NULL,
    @inv_City nvarchar(50) = NULL,
    @inv_Address nvarchar(100) = NULL,
    @inv_MakeOutDate datetime = NULL,
    @inv_FulFilmentDate datetime = NULL,
    @inv_DeadlineDate datetime = NULL,
    @inv_Price money = NULL,
    @inv_CommentHeader nvarchar(200) = NULL,
    @inv_center_UniId int = NULL,
    @inv_res_TechId int = NULL,
    @Original_inv_UniId int
)
AS
UPDATE istInvoice
SET inv_client_UniId = ISNULL(@inv_client_UniId, 0),
    inv_curr_UniId = ISNULL(@inv_curr_UniId, 1),
    inv_paymode_UniId = ISNULL(@inv_paymode_UniId, 1),
    inv_Name = @inv_Name,
    inv_PostCode = @inv_PostCode,
    inv_City = @inv_City,
    inv_Address = @inv_Address,
    inv_MakeOutDate = @inv_MakeOutDate,
    inv_FulFilmentDate = @inv_FulFilmentDate,
    inv_DeadlineDate = @inv_DeadlineDate,
    inv_Price = ISNULL(@inv_Price, 0),
    inv_PriceHUF = CASE WHEN ISNULL(@inv_curr_UniId, 1) = 1 THEN ISNULL(@inv_Price, 0) ELSE inv_PriceHUF END,
    inv_CommentHeader = @inv_CommentHeader,
    inv_center_UniId = ISNULL(@inv_center_UniId, inv_center_UniId),
    inv_res_TechId = ISNULL(@inv_res_TechId, inv_res_TechId)
WHERE inv_UniId = @Original_inv_UniId;
SELECT istInvoice.* FROM istInvoice WHERE inv_UniId = @Original_inv_UniId
GO

-- Program types of travel agencies (daldelorTravelAgency's list; the partner screen's agencies).
CREATE TABLE dbo.istClientProgType (
    cprogtype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    cprogtype_SysActive bit NOT NULL DEFAULT (1),
    cprogtype_Name nvarchar(50)
)
GO

-- Lookup lists of the passenger and partner screens: forms of address, name prefixes, how the passenger
-- heard of the agency, profile kinds, sexes, and the fields each screen requires.
CREATE TABLE dbo.istMister (
    mist_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    mist_SysActive bit NOT NULL DEFAULT (1),
    mist_Name nvarchar(50)
)
GO

CREATE TABLE dbo.istPrefix (
    prefix_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    prefix_SysActive bit NOT NULL DEFAULT (1),
    prefix_Name nvarchar(50)
)
GO

CREATE TABLE dbo.istMedia (
    media_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    media_SysActive bit NOT NULL DEFAULT (1),
    media_Name nvarchar(50)
)
GO

CREATE TABLE dbo.istProfileType (
    profiletype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    profiletype_SysActive bit NOT NULL DEFAULT (1),
    profiletype_Name nvarchar(50),
    profiletype_Discount bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istSex (
    sex_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    sex_Name nvarchar(20)
)
GO

INSERT INTO istSex (sex_Name) VALUES ('Férfi')
INSERT INTO istSex (sex_Name) VALUES ('Nő')
GO

CREATE TABLE dbo.istPassengerRequiredField (
    passreqfield_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    passreqfield_SysActive bit NOT NULL DEFAULT (1),
    passreqfield_Name nvarchar(50),
    passreqfield_Value bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istClientRequiredField (
    clientreqfield_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    clientreqfield_SysActive bit NOT NULL DEFAULT (1),
    clientreqfield_Name nvarchar(50),
    clientreqfield_Value bit NOT NULL DEFAULT (0)
)
GO

-- A cash receipt (daldelorCashReceipt, the payment tools, the insurance policy screen): the parameters in
-- the order of the screen's columns, as the callers that pass them by position expect. A receipt without a
-- number gets its register's prefix and the register's next running number; without a date, today.
-- The amounts come in the order of the positional callers (the insurance policy's receipt): PriceSum,
-- PricePayed, PriceBase, PriceSumHUF; the other callers name them.
CREATE PROCEDURE dbo.istCashReceiptSP_Insert
(
    @cashrec_SysActive bit = NULL,
    @cashrec_cashreg_UniId int = NULL,
    @cashrec_office_TechId int = NULL,
    @cashrec_user_TechId int = NULL,
    @cashrec_res_TechId int = NULL,
    @cashrec_inv_UniId int = NULL,
    @cashrec_supp_UniId int = NULL,
    @cashrec_insinv_UniId int = NULL,
    @cashrec_tokentype_TechId int = NULL,
    @cashrec_Number nvarchar(10) = NULL,
    @cashrec_Date datetime = NULL,
    @cashrec_Name nvarchar(50) = NULL,
    @cashrec_curr_UniId int = NULL,
    @cashrec_PriceSum decimal(12,2) = NULL,
    @cashrec_PricePayed decimal(12,2) = NULL,
    @cashrec_PriceBase decimal(12,2) = NULL,
    @cashrec_PriceSumHUF decimal(12,2) = NULL,
    @cashrec_Item1 nvarchar(100) = NULL,
    @cashrec_Item2 nvarchar(100) = NULL,
    @cashrec_Item3 nvarchar(100) = NULL,
    @cashrec_Price1 decimal(12,2) = NULL,
    @cashrec_Price2 decimal(12,2) = NULL,
    @cashrec_Price3 decimal(12,2) = NULL,
    @cashrec_PriceHUF1 decimal(12,2) = NULL,
    @cashrec_PriceHUF2 decimal(12,2) = NULL,
    @cashrec_PriceHUF3 decimal(12,2) = NULL,
    @cashrec_pretence_UniId int = NULL,
    @cashrec_Printed bit = NULL,
    @cashrec_Storno bit = NULL,
    @cashrec_TransNumber nvarchar(20) = NULL,
    @cashrec_BankAccountNumber nvarchar(20) = NULL,
    @cashrec_TokenNumber nvarchar(200) = NULL,
    @cashrec_TokenMemberNumber nvarchar(20) = NULL,
    @cashrec_Delivered bit = NULL,
    @cashrec_DeliveredDate datetime = NULL,
    @cashrec_PositionNumber nvarchar(30) = NULL,
    @cashrec_TokenCardNumber nvarchar(19) = NULL,
    @cashrec_TokenLicenseNumber nvarchar(8) = NULL,
    @cashrec_BankReceiptNumber nvarchar(50) = NULL,
    @cashrec_BankReceiptDate datetime = NULL,
    @cashrec_Comment nvarchar(500) = NULL
)
AS
DECLARE @Number nvarchar(10)
SET @Number = NULLIF(@cashrec_Number, '')
IF @Number IS NULL
    SELECT @Number = ISNULL(cashreg_Prefix, '') + CAST((SELECT COUNT(*) + 1 FROM istCashReceipt WHERE cashrec_cashreg_UniId = @cashrec_cashreg_UniId) AS nvarchar(10))
    FROM istCashRegister WHERE cashreg_UniId = @cashrec_cashreg_UniId
INSERT INTO istCashReceipt (cashrec_SysActive, cashrec_cashreg_UniId, cashrec_office_TechId, cashrec_user_TechId, cashrec_res_TechId, cashrec_inv_UniId, cashrec_supp_UniId, cashrec_insinv_UniId, cashrec_tokentype_TechId, cashrec_Number, cashrec_Date, cashrec_Name, cashrec_curr_UniId, cashrec_PriceSum, cashrec_PricePayed, cashrec_PriceSumHUF, cashrec_Item1, cashrec_Item2, cashrec_Item3, cashrec_Price1, cashrec_Price2, cashrec_Price3, cashrec_PriceHUF1, cashrec_PriceHUF2, cashrec_PriceHUF3, cashrec_pretence_UniId, cashrec_Printed, cashrec_Storno, cashrec_TransNumber, cashrec_BankAccountNumber, cashrec_TokenNumber, cashrec_TokenMemberNumber, cashrec_Delivered, cashrec_DeliveredDate, cashrec_PositionNumber, cashrec_TokenCardNumber, cashrec_TokenLicenseNumber, cashrec_BankReceiptNumber, cashrec_BankReceiptDate, cashrec_Comment, cashrec_PriceBase)
VALUES (ISNULL(@cashrec_SysActive, 1), @cashrec_cashreg_UniId, @cashrec_office_TechId, @cashrec_user_TechId, ISNULL(@cashrec_res_TechId, 0), ISNULL(@cashrec_inv_UniId, 0), ISNULL(@cashrec_supp_UniId, 0), ISNULL(@cashrec_insinv_UniId, 0), ISNULL(@cashrec_tokentype_TechId, 0), @Number, ISNULL(@cashrec_Date, GETDATE()), @cashrec_Name, ISNULL(@cashrec_curr_UniId, 1), ISNULL(@cashrec_PriceSum, 0), ISNULL(@cashrec_PricePayed, 0), ISNULL(@cashrec_PriceSumHUF, 0), @cashrec_Item1, @cashrec_Item2, @cashrec_Item3, ISNULL(@cashrec_Price1, 0), ISNULL(@cashrec_Price2, 0), ISNULL(@cashrec_Price3, 0), ISNULL(@cashrec_PriceHUF1, 0), ISNULL(@cashrec_PriceHUF2, 0), ISNULL(@cashrec_PriceHUF3, 0), ISNULL(@cashrec_pretence_UniId, 0), ISNULL(@cashrec_Printed, 0), ISNULL(@cashrec_Storno, 0), @cashrec_TransNumber, @cashrec_BankAccountNumber, @cashrec_TokenNumber, @cashrec_TokenMemberNumber, ISNULL(@cashrec_Delivered, 0), @cashrec_DeliveredDate, @cashrec_PositionNumber, @cashrec_TokenCardNumber, @cashrec_TokenLicenseNumber, @cashrec_BankReceiptNumber, @cashrec_BankReceiptDate, @cashrec_Comment, ISNULL(@cashrec_PriceBase, 0));
SELECT istCashReceipt.* FROM istCashReceipt WHERE cashrec_UniId = SCOPE_IDENTITY()
GO

-- Travel classes of flight tickets (daldelorFlightTicket's list).
CREATE TABLE dbo.istClass (
    class_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    class_SysActive bit NOT NULL DEFAULT (1),
    class_Name nvarchar(50)
)
GO

-- Lines of the imported BSP (IATA billing) files (daldelorBSP; the supplier invoices the BSP generation
-- makes from them are noted in bsp_supp_UniId).
CREATE TABLE dbo.istBSP (
    bsp_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    bsp_bsptranstype_UniId int,
    bsp_FlightTicketNumber nvarchar(10),
    bsp_AirlineCode nvarchar(3),
    bsp_IATACode nvarchar(8),
    bsp_PriceNet decimal(12,2) NOT NULL DEFAULT (0),
    bsp_PriceGross decimal(12,2) NOT NULL DEFAULT (0),
    bsp_QUALARAPriceGross decimal(12,2) NOT NULL DEFAULT (0),
    bsp_Tax decimal(12,2) NOT NULL DEFAULT (0),
    bsp_Commission decimal(12,2) NOT NULL DEFAULT (0),
    bsp_CommissionRate decimal(12,2) NOT NULL DEFAULT (0),
    bsp_MakeoutDate datetime,
    bsp_QUALARA bit NOT NULL DEFAULT (0),
    bsp_Month datetime,
    bsp_CancelationPenalty decimal(12,2) NOT NULL DEFAULT (0),
    bsp_Line nvarchar(400),
    bsp_supp_UniId int NOT NULL DEFAULT (0)
)
GO

-- Supplier invoices (daldelorSupplier, SupplierModel of the BSP generation). A new invoice's number is the
-- code of its kind (@Prefix: SB and SK supplier invoices inland and foreign, PB and PK settlements; SB when
-- not given) and a six-digit running number of that kind, as the bookkeeping export selects them.
CREATE PROCEDURE dbo.istSupplierSP_Insert
(
    @supp_supptype_UniId int = NULL,
    @supp_paymode_UniId int = NULL,
    @supp_curr_UniId int = NULL,
    @supp_office_UniId int = NULL,
    @supp_user_UniId int = NULL,
    @supp_client_UniId int = NULL,
    @supp_res_TechId int = NULL,
    @supp_supp_UniId_Storno int = NULL,
    @supp_Number nvarchar(13) = NULL,
    @supp_OriginalNumber nvarchar(50) = NULL,
    @supp_Name nvarchar(100) = NULL,
    @supp_PostCode nvarchar(5) = NULL,
    @supp_City nvarchar(50) = NULL,
    @supp_Address nvarchar(100) = NULL,
    @supp_country_UniId int = NULL,
    @supp_MakeOutDate datetime = NULL,
    @supp_OriginalMakeOutDate datetime = NULL,
    @supp_FulFilmentDate datetime = NULL,
    @supp_DeadlineDate datetime = NULL,
    @supp_PaymentDate datetime = NULL,
    @supp_TripDateFrom datetime = NULL,
    @supp_TripDateTo datetime = NULL,
    @supp_Price decimal(12,2) = NULL,
    @supp_PriceHUF decimal(12,2) = NULL,
    @supp_CurrRateFulFill decimal(12,2) = NULL,
    @supp_CurrRatePayment decimal(12,2) = NULL,
    @supp_CommentHeader nvarchar(200) = NULL,
    @supp_OriginalInvoicePdfFileName nvarchar(200) = NULL,
    @supp_Package bit = NULL,
    @supp_StornoDate datetime = NULL,
    @supp_Delivered bit = NULL,
    @supp_DeliveredDate datetime = NULL,
    @supp_PositionNumber nvarchar(30) = NULL,
    @supp_Generated bit = NULL,
    @supp_Premium bit = NULL,
    @supp_VATClosed bit = NULL,
    @supp_office_TechId_Cost int = NULL,
    @supp_Verified bit = NULL,
    @supp_pretence_UniId int = NULL,
    @supp_Detailed bit = NULL,
    @supp_VAT_UniId int = NULL,
    @supp_NetPrice decimal(12,2) = NULL,
    @supp_VATPrice decimal(12,2) = NULL,
    @supp_PremiumPrice decimal(12,2) = NULL,
    @supp_confirmed_user_TechId int = NULL,
    @supp_confirmedDate datetime = NULL,
    @supp_vatDate datetime = NULL,
    @supp_MainPassanger nvarchar(150) = NULL,
    @supp_ContractPrice decimal(12,2) = NULL,
    @supp_CustomerName nvarchar(100) = NULL,
    @supp_CustomerPostCode nvarchar(5) = NULL,
    @supp_CustomerCity nvarchar(50) = NULL,
    @supp_CustomerAddress nvarchar(100) = NULL,
    @supp_CustomerCountry_UniId int = NULL,
    @supp_Penalty bit = NULL,
    @supp_fp_UniId bit = NULL,
    @Prefix nvarchar(10) = NULL
)
AS
DECLARE @Number nvarchar(13)
SET @Prefix = ISNULL(@Prefix, 'SB')
SET @Number = ISNULL(NULLIF(@supp_Number, ''), @Prefix + RIGHT('000000' + CAST((SELECT COUNT(*) + 1 FROM istSupplier WHERE supp_Number LIKE @Prefix + '%') AS nvarchar(10)), 6) + '/' + CAST(YEAR(GETDATE()) AS nvarchar(4)))
INSERT INTO istSupplier (supp_Number, supp_supptype_UniId, supp_paymode_UniId, supp_curr_UniId, supp_office_UniId, supp_user_UniId, supp_client_UniId, supp_res_TechId, supp_supp_UniId_Storno, supp_OriginalNumber, supp_Name, supp_PostCode, supp_City, supp_Address, supp_country_UniId, supp_MakeOutDate, supp_OriginalMakeOutDate, supp_FulFilmentDate, supp_DeadlineDate, supp_PaymentDate, supp_TripDateFrom, supp_TripDateTo, supp_Price, supp_PriceHUF, supp_CurrRateFulFill, supp_CurrRatePayment, supp_CommentHeader, supp_OriginalInvoicePdfFileName, supp_Package, supp_StornoDate, supp_Delivered, supp_DeliveredDate, supp_PositionNumber, supp_Generated, supp_Premium, supp_VATClosed, supp_office_TechId_Cost, supp_Verified, supp_pretence_UniId, supp_Detailed, supp_VAT_UniId, supp_NetPrice, supp_VATPrice, supp_PremiumPrice, supp_confirmed_user_TechId, supp_ConfirmedDate, supp_VATDate, supp_MainPassanger, supp_ContractPrice, supp_CustomerName, supp_CustomerPostCode, supp_CustomerCity, supp_CustomerAddress, supp_CustomerCountry_UniId, supp_Penalty, supp_fp_UniId)
VALUES (@Number, ISNULL(@supp_supptype_UniId, 0), ISNULL(@supp_paymode_UniId, 0), ISNULL(@supp_curr_UniId, 0), ISNULL(@supp_office_UniId, 0), ISNULL(@supp_user_UniId, 0), ISNULL(@supp_client_UniId, 0), ISNULL(@supp_res_TechId, 0), ISNULL(@supp_supp_UniId_Storno, 0), @supp_OriginalNumber, @supp_Name, @supp_PostCode, @supp_City, @supp_Address, ISNULL(@supp_country_UniId, 0), @supp_MakeOutDate, @supp_OriginalMakeOutDate, @supp_FulFilmentDate, @supp_DeadlineDate, @supp_PaymentDate, @supp_TripDateFrom, @supp_TripDateTo, ISNULL(@supp_Price, 0), ISNULL(@supp_PriceHUF, 0), ISNULL(@supp_CurrRateFulFill, 0), ISNULL(@supp_CurrRatePayment, 0), @supp_CommentHeader, @supp_OriginalInvoicePdfFileName, ISNULL(@supp_Package, 0), @supp_StornoDate, ISNULL(@supp_Delivered, 0), @supp_DeliveredDate, ISNULL(@supp_PositionNumber, ''), ISNULL(@supp_Generated, 0), ISNULL(@supp_Premium, 0), ISNULL(@supp_VATClosed, 0), ISNULL(@supp_office_TechId_Cost, 0), ISNULL(@supp_Verified, 0), ISNULL(@supp_pretence_UniId, 0), ISNULL(@supp_Detailed, 0), ISNULL(@supp_VAT_UniId, 0), ISNULL(@supp_NetPrice, 0), ISNULL(@supp_VATPrice, 0), ISNULL(@supp_PremiumPrice, 0), ISNULL(@supp_confirmed_user_TechId, 0), @supp_confirmedDate, @supp_vatDate, @supp_MainPassanger, ISNULL(@supp_ContractPrice, 0), @supp_CustomerName, @supp_CustomerPostCode, @supp_CustomerCity, @supp_CustomerAddress, ISNULL(@supp_CustomerCountry_UniId, 0), ISNULL(@supp_Penalty, 0), ISNULL(@supp_fp_UniId, 0));
SELECT * FROM istSupplier WHERE supp_UniId = SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istSupplierSP_Update
(
    @supp_supptype_UniId int = NULL,
    @supp_paymode_UniId int = NULL,
    @supp_curr_UniId int = NULL,
    @supp_office_UniId int = NULL,
    @supp_user_UniId int = NULL,
    @supp_client_UniId int = NULL,
    @supp_res_TechId int = NULL,
    @supp_supp_UniId_Storno int = NULL,
    @supp_Number nvarchar(13) = NULL,
    @supp_OriginalNumber nvarchar(50) = NULL,
    @supp_Name nvarchar(100) = NULL,
    @supp_PostCode nvarchar(5) = NULL,
    @supp_City nvarchar(50) = NULL,
    @supp_Address nvarchar(100) = NULL,
    @supp_country_UniId int = NULL,
    @supp_MakeOutDate datetime = NULL,
    @supp_OriginalMakeOutDate datetime = NULL,
    @supp_FulFilmentDate datetime = NULL,
    @supp_DeadlineDate datetime = NULL,
    @supp_PaymentDate datetime = NULL,
    @supp_TripDateFrom datetime = NULL,
    @supp_TripDateTo datetime = NULL,
    @supp_Price decimal(12,2) = NULL,
    @supp_PriceHUF decimal(12,2) = NULL,
    @supp_CurrRateFulFill decimal(12,2) = NULL,
    @supp_CurrRatePayment decimal(12,2) = NULL,
    @supp_CommentHeader nvarchar(200) = NULL,
    @supp_OriginalInvoicePdfFileName nvarchar(200) = NULL,
    @supp_Package bit = NULL,
    @supp_StornoDate datetime = NULL,
    @supp_Delivered bit = NULL,
    @supp_DeliveredDate datetime = NULL,
    @supp_PositionNumber nvarchar(30) = NULL,
    @supp_Generated bit = NULL,
    @supp_Premium bit = NULL,
    @supp_VATClosed bit = NULL,
    @supp_office_TechId_Cost int = NULL,
    @supp_Verified bit = NULL,
    @supp_pretence_UniId int = NULL,
    @supp_Detailed bit = NULL,
    @supp_VAT_UniId int = NULL,
    @supp_NetPrice decimal(12,2) = NULL,
    @supp_VATPrice decimal(12,2) = NULL,
    @supp_PremiumPrice decimal(12,2) = NULL,
    @supp_confirmed_user_TechId int = NULL,
    @supp_confirmedDate datetime = NULL,
    @supp_vatDate datetime = NULL,
    @supp_MainPassanger nvarchar(150) = NULL,
    @supp_ContractPrice decimal(12,2) = NULL,
    @supp_CustomerName nvarchar(100) = NULL,
    @supp_CustomerPostCode nvarchar(5) = NULL,
    @supp_CustomerCity nvarchar(50) = NULL,
    @supp_CustomerAddress nvarchar(100) = NULL,
    @supp_CustomerCountry_UniId int = NULL,
    @supp_Penalty bit = NULL,
    @supp_fp_UniId bit = NULL,
    @Original_supp_UniId int
)
AS
UPDATE istSupplier
SET supp_supptype_UniId = ISNULL(@supp_supptype_UniId, supp_supptype_UniId),
    supp_paymode_UniId = ISNULL(@supp_paymode_UniId, supp_paymode_UniId),
    supp_curr_UniId = ISNULL(@supp_curr_UniId, supp_curr_UniId),
    supp_office_UniId = ISNULL(@supp_office_UniId, supp_office_UniId),
    supp_user_UniId = ISNULL(@supp_user_UniId, supp_user_UniId),
    supp_client_UniId = ISNULL(@supp_client_UniId, supp_client_UniId),
    supp_res_TechId = ISNULL(@supp_res_TechId, supp_res_TechId),
    supp_supp_UniId_Storno = ISNULL(@supp_supp_UniId_Storno, supp_supp_UniId_Storno),
    supp_OriginalNumber = ISNULL(@supp_OriginalNumber, supp_OriginalNumber),
    supp_Name = ISNULL(@supp_Name, supp_Name),
    supp_PostCode = ISNULL(@supp_PostCode, supp_PostCode),
    supp_City = ISNULL(@supp_City, supp_City),
    supp_Address = ISNULL(@supp_Address, supp_Address),
    supp_country_UniId = ISNULL(@supp_country_UniId, supp_country_UniId),
    supp_MakeOutDate = ISNULL(@supp_MakeOutDate, supp_MakeOutDate),
    supp_OriginalMakeOutDate = ISNULL(@supp_OriginalMakeOutDate, supp_OriginalMakeOutDate),
    supp_FulFilmentDate = ISNULL(@supp_FulFilmentDate, supp_FulFilmentDate),
    supp_DeadlineDate = ISNULL(@supp_DeadlineDate, supp_DeadlineDate),
    supp_PaymentDate = ISNULL(@supp_PaymentDate, supp_PaymentDate),
    supp_TripDateFrom = ISNULL(@supp_TripDateFrom, supp_TripDateFrom),
    supp_TripDateTo = ISNULL(@supp_TripDateTo, supp_TripDateTo),
    supp_Price = ISNULL(@supp_Price, supp_Price),
    supp_PriceHUF = ISNULL(@supp_PriceHUF, supp_PriceHUF),
    supp_CurrRateFulFill = ISNULL(@supp_CurrRateFulFill, supp_CurrRateFulFill),
    supp_CurrRatePayment = ISNULL(@supp_CurrRatePayment, supp_CurrRatePayment),
    supp_CommentHeader = ISNULL(@supp_CommentHeader, supp_CommentHeader),
    supp_OriginalInvoicePdfFileName = ISNULL(@supp_OriginalInvoicePdfFileName, supp_OriginalInvoicePdfFileName),
    supp_Package = ISNULL(@supp_Package, supp_Package),
    supp_StornoDate = ISNULL(@supp_StornoDate, supp_StornoDate),
    supp_Delivered = ISNULL(@supp_Delivered, supp_Delivered),
    supp_DeliveredDate = ISNULL(@supp_DeliveredDate, supp_DeliveredDate),
    supp_PositionNumber = ISNULL(@supp_PositionNumber, supp_PositionNumber),
    supp_Generated = ISNULL(@supp_Generated, supp_Generated),
    supp_Premium = ISNULL(@supp_Premium, supp_Premium),
    supp_VATClosed = ISNULL(@supp_VATClosed, supp_VATClosed),
    supp_office_TechId_Cost = ISNULL(@supp_office_TechId_Cost, supp_office_TechId_Cost),
    supp_Verified = ISNULL(@supp_Verified, supp_Verified),
    supp_pretence_UniId = ISNULL(@supp_pretence_UniId, supp_pretence_UniId),
    supp_Detailed = ISNULL(@supp_Detailed, supp_Detailed),
    supp_VAT_UniId = ISNULL(@supp_VAT_UniId, supp_VAT_UniId),
    supp_NetPrice = ISNULL(@supp_NetPrice, supp_NetPrice),
    supp_VATPrice = ISNULL(@supp_VATPrice, supp_VATPrice),
    supp_PremiumPrice = ISNULL(@supp_PremiumPrice, supp_PremiumPrice),
    supp_confirmed_user_TechId = ISNULL(@supp_confirmed_user_TechId, supp_confirmed_user_TechId),
    supp_ConfirmedDate = ISNULL(@supp_confirmedDate, supp_ConfirmedDate),
    supp_VATDate = ISNULL(@supp_vatDate, supp_VATDate),
    supp_MainPassanger = ISNULL(@supp_MainPassanger, supp_MainPassanger),
    supp_ContractPrice = ISNULL(@supp_ContractPrice, supp_ContractPrice),
    supp_CustomerName = ISNULL(@supp_CustomerName, supp_CustomerName),
    supp_CustomerPostCode = ISNULL(@supp_CustomerPostCode, supp_CustomerPostCode),
    supp_CustomerCity = ISNULL(@supp_CustomerCity, supp_CustomerCity),
    supp_CustomerAddress = ISNULL(@supp_CustomerAddress, supp_CustomerAddress),
    supp_CustomerCountry_UniId = ISNULL(@supp_CustomerCountry_UniId, supp_CustomerCountry_UniId),
    supp_Penalty = ISNULL(@supp_Penalty, supp_Penalty),
    supp_fp_UniId = ISNULL(@supp_fp_UniId, supp_fp_UniId)
WHERE supp_UniId = @Original_supp_UniId;
SELECT * FROM istSupplier WHERE supp_UniId = @Original_supp_UniId
GO


-- The VAT summary of a customer invoice: one row a VAT rate with the net and VAT amounts of its items
-- (the invoice screen writes it on save; the e-invoice, the print and the bookkeeping export read it).
CREATE TABLE dbo.istInvoiceVAT (
    invvat_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    invvat_inv_UniId int,
    invvat_vat_UniId int,
    invvat_NetPrice decimal(12,2),
    invvat_VATPrice decimal(12,2)
)
GO

-- Adds the amounts to the invoice's row of that VAT rate, or makes the row (Base.2.vb's correction).
CREATE PROCEDURE dbo.istInvoiceVATCheckFromSP_Insert
(
    @invvat_inv_UniId int,
    @invvat_vat_UniId int,
    @invvat_NetPrice decimal(12,2),
    @invvat_VATPrice decimal(12,2)
)
AS
IF EXISTS (SELECT invvat_UniId FROM istInvoiceVAT WHERE invvat_inv_UniId = @invvat_inv_UniId AND invvat_vat_UniId = @invvat_vat_UniId)
    UPDATE istInvoiceVAT SET invvat_NetPrice = invvat_NetPrice + @invvat_NetPrice, invvat_VATPrice = invvat_VATPrice + @invvat_VATPrice
    WHERE invvat_inv_UniId = @invvat_inv_UniId AND invvat_vat_UniId = @invvat_vat_UniId
ELSE
    INSERT INTO istInvoiceVAT (invvat_inv_UniId, invvat_vat_UniId, invvat_NetPrice, invvat_VATPrice)
    VALUES (@invvat_inv_UniId, @invvat_vat_UniId, @invvat_NetPrice, @invvat_VATPrice)
GO

-- The VAT rate in force on a date: where istVATChange moves the rate's TechId to another from a date on,
-- the newest row of the new rate from that date, else the rate itself (as Globals.GetVATUniId).
CREATE FUNCTION dbo.GetVATUniId (@vat_UniId int, @Date datetime)
RETURNS int
AS
BEGIN
    DECLARE @ChangeDate datetime, @To int
    SELECT TOP 1 @ChangeDate = vatchange_Date, @To = vatchange_vat_TechId_To
    FROM istVATChange, istVAT WHERE vatchange_vat_TechId_From = vat_TechId AND vat_UniId = @vat_UniId
    IF @ChangeDate IS NULL OR @Date < @ChangeDate RETURN @vat_UniId
    RETURN (SELECT TOP 1 vat_UniId FROM istVAT WHERE vat_TechId = @To ORDER BY vat_UniId DESC)
END
GO

-- Storno of a customer invoice: a copy with a new number of its series, today's dates and the amounts of
-- its items and VAT negated; the two point at each other (inv_inv_UniId_Storno) and the original gets its
-- storno date. The user, office and centre of the copy are the given ones, or the original's where 0.
-- Returns the storno invoice's id.
CREATE PROCEDURE dbo.istInvoiceSP_Delete
(
    @inv_UniId int,
    @user_UniId int = 0,
    @office_UniId int = 0,
    @center_UniId int = 0,
    @FlightTicket bit = 0
)
AS
DECLARE @Prefix nvarchar(2), @New int
SELECT @Prefix = LEFT(inv_Number, 2) FROM istInvoice WHERE inv_UniId = @inv_UniId
INSERT INTO istInvoice (inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId,
    inv_res_TechId, inv_inv_UniId_Storno, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address,
    inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_Price, inv_PriceHUF, inv_CurrRateFulFill, inv_CommentHeader, inv_CommentFooter,
    inv_StornoDate, inv_Generated, inv_ReservationNumber, inv_bankacc_UniId)
SELECT inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId,
    CASE WHEN ISNULL(@office_UniId, 0) = 0 THEN inv_office_UniId ELSE @office_UniId END,
    CASE WHEN ISNULL(@center_UniId, 0) = 0 THEN inv_center_UniId ELSE @center_UniId END,
    CASE WHEN ISNULL(@user_UniId, 0) = 0 THEN inv_user_UniId ELSE @user_UniId END,
    inv_client_UniId, inv_res_TechId, @inv_UniId, inv_country_UniId,
    @Prefix + RIGHT('000000' + CAST((SELECT COUNT(*) + 1 FROM istInvoice WHERE inv_Number LIKE @Prefix + '%') AS nvarchar(10)), 6),
    inv_Name, inv_PostCode, inv_City, inv_Address, dbo.GetDateOnly(GETDATE()), dbo.GetDateOnly(GETDATE()), dbo.GetDateOnly(GETDATE()),
    -inv_Price, -inv_PriceHUF, inv_CurrRateFulFill, inv_CommentHeader, 'Sztornózott számla: ' + inv_Number, GETDATE(), 1,
    inv_ReservationNumber, inv_bankacc_UniId
FROM istInvoice WHERE inv_UniId = @inv_UniId
SET @New = SCOPE_IDENTITY()
INSERT INTO istInvoiceDetail (invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice, invdet_stock_UniId, invdet_ft_UniId, invdet_NetPriceHUF, invdet_GrossPriceHUF)
SELECT @New, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, -invdet_Amount, -invdet_NetPrice, -invdet_GrossPrice, invdet_stock_UniId, invdet_ft_UniId, -invdet_NetPriceHUF, -invdet_GrossPriceHUF
FROM istInvoiceDetail WHERE invdet_inv_UniId = @inv_UniId
INSERT INTO istInvoiceVAT (invvat_inv_UniId, invvat_vat_UniId, invvat_NetPrice, invvat_VATPrice)
SELECT @New, invvat_vat_UniId, -invvat_NetPrice, -invvat_VATPrice FROM istInvoiceVAT WHERE invvat_inv_UniId = @inv_UniId
UPDATE istInvoice SET inv_inv_UniId_Storno = @New, inv_StornoDate = GETDATE() WHERE inv_UniId = @inv_UniId
SELECT @New
GO

-- The payment modes that each payment tool offers (FinanceTool2.GetPaymodeGroup: 1 customer invoices,
-- 2 supplier invoices, 3 reservations, 4 insurance invoices).
CREATE TABLE dbo.istPaymentModeGroup (
    paymodegroup_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    paymodegroup_paygroup_UniId int,
    paymodegroup_paymode_UniId int
)
GO
INSERT INTO istPaymentModeGroup (paymodegroup_paygroup_UniId, paymodegroup_paymode_UniId) SELECT 1, paymode_UniId FROM istPaymentMode
INSERT INTO istPaymentModeGroup (paymodegroup_paygroup_UniId, paymodegroup_paymode_UniId) SELECT 2, paymode_UniId FROM istPaymentMode
INSERT INTO istPaymentModeGroup (paymodegroup_paygroup_UniId, paymodegroup_paymode_UniId) SELECT 3, paymode_UniId FROM istPaymentMode
INSERT INTO istPaymentModeGroup (paymodegroup_paygroup_UniId, paymodegroup_paymode_UniId) SELECT 4, paymode_UniId FROM istPaymentMode
GO

-- A cancelled receipt gives back the voucher it redeemed: the voucher is issued again (status 3) with no
-- reservation or payment date.
CREATE PROCEDURE dbo.istCashReceiptTokenSP_Delete
(
    @cashrec_UniId int
)
AS
UPDATE istTokenDetail SET tokendet_tokenstat_UniId = 3, tokendet_ReservationNumber = NULL, tokendet_PayDate = NULL
WHERE tokendet_tokenstat_UniId = 5 AND tokendet_Number IN (SELECT cashrec_TokenNumber FROM istCashReceipt WHERE cashrec_UniId = @cashrec_UniId AND cashrec_TokenNumber <> '')
GO

-- Customer invoices with their currency's name and the sum paid on them by receipts that are not cancelled,
-- an advance invoice's also on the payment request it was made from (inv_inv_UniId_Advance)
-- (Fizetve: the payment reminders list those whose deadline has passed and that are not paid in full).
CREATE VIEW dbo.isvInvoice
AS
SELECT istInvoice.*, curr_Name,
    Fizetve = ISNULL((SELECT SUM(cashrec_PriceBase) FROM istCashReceipt WHERE (cashrec_inv_UniId = inv_UniId OR cashrec_inv_UniId IN (SELECT req.inv_UniId FROM istInvoice req WHERE req.inv_inv_UniId_Advance = istInvoice.inv_UniId)) AND cashrec_SysActive = 1 AND cashrec_Storno = 0), 0)
FROM istInvoice LEFT OUTER JOIN istCurrency ON curr_UniId = inv_curr_UniId
GO

-- 1 when an active flight ticket of that number is on a customer invoice (the BSP supplier invoices take
-- those lines).
CREATE FUNCTION dbo.IsFlightTicketInvoiced (@ft_Number nvarchar(50))
RETURNS bit
AS
BEGIN
    IF EXISTS (SELECT ft_UniId FROM istFlightTicket WHERE ft_Number = @ft_Number AND ft_SysActive = 1 AND ISNULL(ft_inv_UniId, 0) > 0) RETURN 1
    RETURN 0
END
GO

-- The centre's letterhead logo on the payment reminder: an empty picture until one is given.
UPDATE istCenter SET center_CompanyLogo = 0x WHERE center_CompanyLogo IS NULL
GO

-- Vouchers of a cancelled reservation (daldelorReservationStornoFinance): a copy of the voucher, whose
-- items are made again with istTokenDetailSP_Insert, and the receipt of the new voucher's value in the
-- chosen register. Each returns the new row's id.
CREATE PROCEDURE dbo.istTokenSP_Duplicate
(
    @token_UniId int
)
AS
INSERT INTO istToken (token_Name, token_cashrec_UniId, token_inv_UniId)
SELECT token_Name, token_cashrec_UniId, token_inv_UniId FROM istToken WHERE token_UniId = @token_UniId
SELECT SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istTokenDetailSP_Insert
(
    @tokendet_token_UniId int,
    @tokendet_office_TechId int = NULL,
    @tokendet_Number nvarchar(50) = NULL,
    @tokendet_Price decimal(12,2) = NULL,
    @tokendet_Sheet nvarchar(10) = NULL,
    @tokendet_Validity datetime = NULL,
    @tokendet_ReservationNumber nvarchar(50) = NULL,
    @tokendet_PayDate datetime = NULL,
    @tokendet_tokenstat_UniId int = NULL,
    @tokendet_Comment nvarchar(500) = NULL,
    @tokendet_Code nvarchar(50) = NULL
)
AS
INSERT INTO istTokenDetail (tokendet_token_UniId, tokendet_office_TechId, tokendet_Number, tokendet_Price, tokendet_Sheet, tokendet_Validity, tokendet_ReservationNumber, tokendet_PayDate, tokendet_tokenstat_UniId, tokendet_Comment, tokendet_Code)
VALUES (@tokendet_token_UniId, @tokendet_office_TechId, @tokendet_Number, ISNULL(@tokendet_Price, 0), CAST(NULLIF(@tokendet_Sheet, '') AS int), @tokendet_Validity, @tokendet_ReservationNumber, @tokendet_PayDate, NULLIF(@tokendet_tokenstat_UniId, 0), @tokendet_Comment, @tokendet_Code)
SELECT SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istGenerateTokenReceiptSP
(
    @token_UniId int,
    @CashIn_UniId int,
    @OfficeTechID_Client int,
    @User_View_TechId int,
    @token_inv_UniId int = 0,
    @token_Name nvarchar(200) = '',
    @SumPrice decimal(12,2) = 0
)
AS
DECLARE @Number nvarchar(10), @New int
SELECT @Number = ISNULL(cashreg_Prefix, '') + CAST((SELECT COUNT(*) + 1 FROM istCashReceipt WHERE cashrec_cashreg_UniId = @CashIn_UniId) AS nvarchar(10))
FROM istCashRegister WHERE cashreg_UniId = @CashIn_UniId
INSERT INTO istCashReceipt (cashrec_SysActive, cashrec_cashreg_UniId, cashrec_office_TechId, cashrec_user_TechId, cashrec_res_TechId, cashrec_inv_UniId, cashrec_supp_UniId, cashrec_insinv_UniId, cashrec_tokentype_TechId, cashrec_Number, cashrec_Date, cashrec_Name, cashrec_curr_UniId, cashrec_PriceSum, cashrec_PricePayed, cashrec_PriceBase, cashrec_PriceSumHUF, cashrec_Item1, cashrec_Price1, cashrec_PriceHUF1, cashrec_Printed, cashrec_Storno, cashrec_Delivered)
SELECT 1, @CashIn_UniId, @OfficeTechID_Client, @User_View_TechId, 0, ISNULL(NULLIF(@token_inv_UniId, 0), token_inv_UniId), 0, 0, 0, @Number, GETDATE(), @token_Name, 1, @SumPrice, @SumPrice, @SumPrice, @SumPrice,
    'Utalvány: ' + ISNULL(@token_Name, ''), @SumPrice, @SumPrice, 0, 0, 0
FROM istToken WHERE token_UniId = @token_UniId
SET @New = SCOPE_IDENTITY()
UPDATE istToken SET token_cashrec_UniId = @New WHERE token_UniId = @token_UniId
SELECT @New
GO

-- A refunded ticket's new row (daldelorFlightTicket's refund): a copy of the ticket with its SysActive and
-- invoice as given and the changes of @set (column=value pairs) applied. Returns the new ticket's id.
CREATE PROCEDURE dbo.istFlightTicketSP_Duplicate
(
    @ft_UniId int,
    @ft_SysActive bit = 1,
    @ft_inv_UniId int = 0,
    @set nvarchar(2000) = ''
)
AS
DECLARE @New int, @Sql nvarchar(4000)
INSERT INTO istFlightTicket (ft_SysActive, ft_Type, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_destcountry_UniId, ft_Distance, ft_Comment, ft_ExtraPrice, ft_cashrecdet_TechId, ft_Segments, ft_ImportFile, ft_ImportDate, ft_curr_UniId, ft_qualara_UniId, ft_paymode_UniId, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, ft_class_UniId, ft_DepartureDate, ft_RecordLocator, ft_TransactionNumber, ft_TourCode, ft_ElectronicTicket, ft_ConnectingNumber, ft_Discount2, ft_Discount2Percent, ft_ManualPricing, ft_GlobalFares, ft_STP, ft_ExchangeNumber, ft_bookinguser_TechId, ft_bookingoffice_TechId, ft_PriceExtra, ft_HandlingFee, ft_FreeText, ft_GroupName, ft_PriceHUF, ft_client_TechId, ft_PositionNumber, ft_MISRC, ft_SellPrice, ft_ComissionPercent, ft_curr_Name, ft_Class, ft_Regfee)
SELECT ft_SysActive, ft_Type, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_destcountry_UniId, ft_Distance, ft_Comment, ft_ExtraPrice, ft_cashrecdet_TechId, ft_Segments, ft_ImportFile, ft_ImportDate, ft_curr_UniId, ft_qualara_UniId, ft_paymode_UniId, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, ft_class_UniId, ft_DepartureDate, ft_RecordLocator, ft_TransactionNumber, ft_TourCode, ft_ElectronicTicket, ft_ConnectingNumber, ft_Discount2, ft_Discount2Percent, ft_ManualPricing, ft_GlobalFares, ft_STP, ft_ExchangeNumber, ft_bookinguser_TechId, ft_bookingoffice_TechId, ft_PriceExtra, ft_HandlingFee, ft_FreeText, ft_GroupName, ft_PriceHUF, ft_client_TechId, ft_PositionNumber, ft_MISRC, ft_SellPrice, ft_ComissionPercent, ft_curr_Name, ft_Class, ft_Regfee FROM istFlightTicket WHERE ft_UniId = @ft_UniId
SET @New = SCOPE_IDENTITY()
UPDATE istFlightTicket SET ft_SysActive = @ft_SysActive, ft_inv_UniId = @ft_inv_UniId WHERE ft_UniId = @New
SET @Sql = 'UPDATE istFlightTicket SET ' + @set + ' WHERE ft_UniId = ' + CAST(@New AS nvarchar(20))
IF @set <> ''
    EXEC (@Sql)
SELECT @New
GO

-- A passenger moved into the customers (the passenger screen's save): a customer with the passenger's
-- name, office and user, and the passenger keeps its key.
CREATE PROCEDURE dbo.istTransferPassangerToClient
(
    @TechId int
)
AS
DECLARE @New int
INSERT INTO istClient (client_SysActive, client_office_TechId, client_user_TechId, client_Name, client_CompressedName, client_Date, client_Active, client_Client, client_Supplier)
SELECT 1, pass_Office_TechId, pass_User_TechId, pass_Name, pass_CompressedName, GETDATE(), 1, 1, 0
FROM istPassenger WHERE pass_TechId = @TechId AND pass_SysActive = 1
SET @New = SCOPE_IDENTITY()
UPDATE istClient SET client_TechId = client_UniId WHERE client_UniId = @New
UPDATE istPassenger SET pass_client_TechId_Transfered = @New WHERE pass_TechId = @TechId AND pass_SysActive = 1
GO

-- The storno or copy of a receipt (the reservation's cancellation, the flight ticket's refund): a new receipt
-- in the same register with the next number and today's date, its amounts negated when @negative, and the
-- changes of @set (column=value pairs) applied. Returns the new receipt's id.
CREATE PROCEDURE dbo.istCashReceiptSP_Duplicate
(
    @cashrec_UniId int,
    @negative bit = 0,
    @set nvarchar(2000) = ''
)
AS
DECLARE @New int, @Number nvarchar(10), @Sql nvarchar(4000)
SELECT @Number = ISNULL(cashreg_Prefix, '') + CAST((SELECT COUNT(*) + 1 FROM istCashReceipt WHERE cashrec_cashreg_UniId = cashreg_UniId) AS nvarchar(10))
FROM istCashRegister, istCashReceipt WHERE cashreg_UniId = cashrec_cashreg_UniId AND cashrec_UniId = @cashrec_UniId
INSERT INTO istCashReceipt (cashrec_SysActive, cashrec_cashreg_UniId, cashrec_office_TechId, cashrec_user_TechId, cashrec_res_TechId, cashrec_inv_TechId, cashrec_supp_TechId, cashrec_insinv_TechId, cashrec_tokentype_TechId, cashrec_Number, cashrec_Date, cashrec_Name, cashrec_curr_UniId, cashrec_PriceSum, cashrec_CurrencyRate, cashrec_PriceSumHUF, cashrec_Item1, cashrec_Item2, cashrec_Item3, cashrec_Price1, cashrec_Price2, cashrec_Price3, cashrec_PriceHUF1, cashrec_PriceHUF2, cashrec_PriceHUF3, cashrec_pretence_UniId, cashrec_Printed, cashrec_Storno, cashrec_TransNumber, cashrec_BankAccountNumber, cashrec_TokenNumber, cashrec_TokenMemberNumber, cashrec_Delivered, cashrec_DeliveredDate, cashrec_PositionNumber, cashrec_TokenCardNumber, cashrec_TokenLicenseNumber, cashrec_BankReceiptNumber, cashrec_BankReceiptDate, cashrec_Comment, cashrec_inv_UniId, cashrec_supp_UniId, cashrec_insinv_UniId, cashrec_PricePayed, cashrec_PriceBase)
SELECT cashrec_SysActive, cashrec_cashreg_UniId, cashrec_office_TechId, cashrec_user_TechId, cashrec_res_TechId, cashrec_inv_TechId, cashrec_supp_TechId, cashrec_insinv_TechId, cashrec_tokentype_TechId, @Number, GETDATE(), cashrec_Name, cashrec_curr_UniId, CASE WHEN @negative = 1 THEN -cashrec_PriceSum ELSE cashrec_PriceSum END, cashrec_CurrencyRate, CASE WHEN @negative = 1 THEN -cashrec_PriceSumHUF ELSE cashrec_PriceSumHUF END, cashrec_Item1, cashrec_Item2, cashrec_Item3, CASE WHEN @negative = 1 THEN -cashrec_Price1 ELSE cashrec_Price1 END, CASE WHEN @negative = 1 THEN -cashrec_Price2 ELSE cashrec_Price2 END, CASE WHEN @negative = 1 THEN -cashrec_Price3 ELSE cashrec_Price3 END, CASE WHEN @negative = 1 THEN -cashrec_PriceHUF1 ELSE cashrec_PriceHUF1 END, CASE WHEN @negative = 1 THEN -cashrec_PriceHUF2 ELSE cashrec_PriceHUF2 END, CASE WHEN @negative = 1 THEN -cashrec_PriceHUF3 ELSE cashrec_PriceHUF3 END, cashrec_pretence_UniId, 0, 0, cashrec_TransNumber, cashrec_BankAccountNumber, cashrec_TokenNumber, cashrec_TokenMemberNumber, 0, NULL, cashrec_PositionNumber, cashrec_TokenCardNumber, cashrec_TokenLicenseNumber, cashrec_BankReceiptNumber, cashrec_BankReceiptDate, cashrec_Comment, cashrec_inv_UniId, cashrec_supp_UniId, cashrec_insinv_UniId, CASE WHEN @negative = 1 THEN -cashrec_PricePayed ELSE cashrec_PricePayed END, CASE WHEN @negative = 1 THEN -cashrec_PriceBase ELSE cashrec_PriceBase END FROM istCashReceipt WHERE cashrec_UniId = @cashrec_UniId
SET @New = SCOPE_IDENTITY()
SET @Sql = 'UPDATE istCashReceipt SET ' + @set + ' WHERE cashrec_UniId = ' + CAST(@New AS nvarchar(20))
IF @set <> ''
    EXEC (@Sql)
SELECT @New
GO

-- A flight ticket taken off its invoice (the ticket's void or refund): a correction invoice of the same
-- kind with the ticket's items negated; the new ticket of a refund points at it. Returns its id.
CREATE PROCEDURE dbo.istInvoiceFlightTicketSP_Delete
(
    @inv_UniId int,
    @ft_UniId int,
    @ft_UniId_New int = 0,
    @Price decimal(12,2) = NULL,
    @TAX decimal(12,2) = NULL,
    @RegFee decimal(12,2) = NULL,
    @HandlingFee decimal(12,2) = NULL,
    @Discount decimal(12,2) = NULL
)
AS
DECLARE @New int, @Prefix nvarchar(2)
SELECT @Prefix = LEFT(inv_Number, 2) FROM istInvoice WHERE inv_UniId = @inv_UniId
INSERT INTO istInvoice (inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId,
    inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address,
    inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_Price, inv_PriceHUF, inv_CommentFooter, inv_Generated)
SELECT inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId,
    inv_res_TechId, 0, @inv_UniId, inv_country_UniId,
    @Prefix + RIGHT('000000' + CAST((SELECT COUNT(*) + 1 FROM istInvoice WHERE inv_Number LIKE @Prefix + '%') AS nvarchar(10)), 6),
    inv_Name, inv_PostCode, inv_City, inv_Address, dbo.GetDateOnly(GETDATE()), dbo.GetDateOnly(GETDATE()), dbo.GetDateOnly(GETDATE()),
    -(SELECT ISNULL(SUM(invdet_GrossPrice), 0) FROM istInvoiceDetail WHERE invdet_inv_UniId = @inv_UniId AND invdet_ft_UniId = @ft_UniId), 0,
    'Helyesbített számla: ' + inv_Number, 1
FROM istInvoice WHERE inv_UniId = @inv_UniId
SET @New = SCOPE_IDENTITY()
INSERT INTO istInvoiceDetail (invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice, invdet_ft_UniId)
SELECT @New, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, -invdet_Amount, -invdet_NetPrice, -invdet_GrossPrice, invdet_ft_UniId
FROM istInvoiceDetail WHERE invdet_inv_UniId = @inv_UniId AND invdet_ft_UniId = @ft_UniId
UPDATE istInvoice SET inv_inv_UniId_Correction = @New WHERE inv_UniId = @inv_UniId
IF ISNULL(@ft_UniId_New, 0) <> 0 AND @ft_UniId_New <> @ft_UniId
    UPDATE istFlightTicket SET ft_inv_UniId = @New WHERE ft_UniId = @ft_UniId_New
SELECT @New
GO

-- issue 19: cash registers of each kind
INSERT INTO istCashRegister (cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_paymode_UniId, cashreg_Name, cashreg_InOut, cashreg_in_UniId, cashreg_Prefix, cashreg_RegisterBook, cashreg_NumberBegin) VALUES (1, 1, 1, 0, 1, 2, 2, N'Bank', 1, 0, N'BA', N'', 1)
INSERT INTO istCashRegister (cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_paymode_UniId, cashreg_Name, cashreg_InOut, cashreg_in_UniId, cashreg_Prefix, cashreg_RegisterBook, cashreg_NumberBegin) VALUES (1, 1, 1, 0, 1, 3, 1, N'Utalvány', 1, 0, N'U', N'', 1)
INSERT INTO istCashRegister (cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_paymode_UniId, cashreg_Name, cashreg_InOut, cashreg_in_UniId, cashreg_Prefix, cashreg_RegisterBook, cashreg_NumberBegin) VALUES (1, 1, 1, 0, 1, 4, 4, N'Hitelkártya', 1, 0, N'H', N'', 1)
INSERT INTO istCashRegister (cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_paymode_UniId, cashreg_Name, cashreg_InOut, cashreg_in_UniId, cashreg_Prefix, cashreg_RegisterBook, cashreg_NumberBegin) VALUES (1, 1, 1, 0, 1, 5, 5, N'QUALARA hitelkártya', 1, 0, N'Q', N'', 1)
INSERT INTO istCashRegister (cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_paymode_UniId, cashreg_Name, cashreg_InOut, cashreg_in_UniId, cashreg_Prefix, cashreg_RegisterBook, cashreg_NumberBegin) VALUES (1, 1, 1, 0, 1, 9, 9, N'Hitelkártya kedvezmény', 1, 0, N'L', N'', 1)
GO
