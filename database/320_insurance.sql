-- 320_insurance.sql: the insurance module's own objects (005_Insurance, screen daldelorInsurancePolicy):
-- products, prices, add-ons and geographic zones of the insurers, the policies with their insured persons
-- and add-ons, the policy view and the procedures the screen's DataAdapters call (wizard style: Select
-- returns the columns of the adapter's TableMapping, Insert returns the new row, Update/Delete by the
-- @Original_ key). Tables the module reads that other parts own (istCountry, istCashReceipt,
-- istInsuranceInvoice) are made here only when no earlier script made them.

CREATE TABLE dbo.istInsuranceGeo (
    insgeo_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insgeo_SysActive bit NOT NULL DEFAULT (1),
    insgeo_insco_TechId int,
    insgeo_Name nvarchar(100)
)
GO

-- inspord_insgeo_UniId: the geographic zone of the product, named as the screen reads it.
CREATE TABLE dbo.istInsuranceProduct (
    insprod_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insprod_SysActive bit NOT NULL DEFAULT (1),
    insprod_insco_TechId int,
    inspord_insgeo_UniId int NOT NULL DEFAULT (0),
    insprod_Name nvarchar(100),
    insprod_Code nvarchar(10) NOT NULL DEFAULT (''),
    insprod_Single bit NOT NULL DEFAULT (0),
    insprod_Family bit NOT NULL DEFAULT (0),
    insprod_Group bit NOT NULL DEFAULT (0),
    insprod_MinimumStrength tinyint NOT NULL DEFAULT (1),
    insprod_MaximumStrength tinyint NOT NULL DEFAULT (1),
    insprod_MinimumDays int NOT NULL DEFAULT (1),
    insprod_MaximumDays int NOT NULL DEFAULT (365),
    insprod_MinimumAge tinyint NOT NULL DEFAULT (0),
    insprod_MaximumAge tinyint NOT NULL DEFAULT (255),
    insprod_ChildMinAge tinyint NOT NULL DEFAULT (0),
    insprod_ChildMaxAge tinyint NOT NULL DEFAULT (0),
    insprod_ChildNumber tinyint NOT NULL DEFAULT (0),
    insprod_OrderBy tinyint NOT NULL DEFAULT (0),
    insprod_DateFrom datetime,
    insprod_DateTo datetime,
    insprod_IsFreq bit NOT NULL DEFAULT (0),
    insprod_Frequency int NOT NULL DEFAULT (0),
    insprod_NameOnPolicy nvarchar(100),
    insprod_DeliveryCode nvarchar(20),
    insprod_Manual bit NOT NULL DEFAULT (0),
    insprod_Auto bit NOT NULL DEFAULT (0)
)
GO

-- A fixed (insprice_Fix) or daily (insprice_Daily) price of a product for an age and day range.
CREATE TABLE dbo.istInsurancePrice (
    insprice_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insprice_SysActive bit NOT NULL DEFAULT (1),
    insprice_insprod_UniId int,
    insprice_DateFrom datetime,
    insprice_DateTo datetime,
    insprice_Fix bit NOT NULL DEFAULT (0),
    insprice_Daily bit NOT NULL DEFAULT (0),
    insprice_MinAge tinyint NOT NULL DEFAULT (0),
    insprice_MaxAge tinyint NOT NULL DEFAULT (255),
    insprice_MinimumDays int NOT NULL DEFAULT (1),
    insprice_MaximumDays int NOT NULL DEFAULT (365),
    insprice_Price decimal(12,2) NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istInsuranceAddition (
    insadd_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insadd_SysActive bit NOT NULL DEFAULT (1),
    insadd_insco_TechId int,
    insadd_Name nvarchar(100),
    insadd_Price decimal(12,2) NOT NULL DEFAULT (0),
    insadd_Percent decimal(12,2) NOT NULL DEFAULT (0),
    insadd_PricePercent bit NOT NULL DEFAULT (0),
    insadd_Show bit NOT NULL DEFAULT (1),
    insadd_AgeFrom tinyint NOT NULL DEFAULT (0),
    insadd_AgeTo tinyint NOT NULL DEFAULT (255),
    insadd_DateFrom datetime,
    insadd_DateTo datetime,
    insadd_Discount bit NOT NULL DEFAULT (0),
    insadd_Addition bit NOT NULL DEFAULT (1),
    insadd_MinimumDays int NOT NULL DEFAULT (0),
    insadd_MaximumDays int NOT NULL DEFAULT (0),
    insadd_Daily bit NOT NULL DEFAULT (0),
    insadd_Fix bit NOT NULL DEFAULT (0),
    insadd_AgeFilter bit NOT NULL DEFAULT (0),
    insadd_DateFilter bit NOT NULL DEFAULT (0),
    insadd_DayFilter bit NOT NULL DEFAULT (0),
    insadd_DailyPrice decimal(12,2) NOT NULL DEFAULT (0),
    insadd_DailyMinDays int NOT NULL DEFAULT (0),
    insadd_DailyMaxDays int NOT NULL DEFAULT (0),
    insadd_FixPrice decimal(12,2) NOT NULL DEFAULT (0),
    insadd_FixMinDays int NOT NULL DEFAULT (0),
    insadd_FixMaxDays int NOT NULL DEFAULT (0),
    insadd_Eu bit NOT NULL DEFAULT (0),
    insadd_Child bit NOT NULL DEFAULT (0),
    insadd_Junior bit NOT NULL DEFAULT (0),
    insadd_Auto bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istInsuranceProductAddition (
    insprodadd_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insprodadd_SysActive bit NOT NULL DEFAULT (1),
    insprodadd_insprod_UniId int,
    insprodadd_insadd_UniId int
)
GO

CREATE TABLE dbo.istInsurancePolicy (
    ins_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ins_SysActive bit NOT NULL DEFAULT (1),
    ins_user_TechId int,
    ins_office_TechId int,
    ins_insprod_UniId int,
    ins_client_TechId int,
    ins_pass_TechId int,
    ins_PaybackNumber nvarchar(8),
    ins_insinv_UniId int,
    ins_cashrec_UniId int,
    ins_LengthenNumber nvarchar(8),
    ins_Number nvarchar(8),
    ins_Date datetime,
    ins_DateFrom datetime,
    ins_DateTo datetime,
    ins_ClientName nvarchar(100),
    ins_ClientPostCode nvarchar(8),
    ins_ClientCity nvarchar(100),
    ins_ClientAddress nvarchar(100),
    ins_ClientCountry_UniId int,
    ins_Manual bit NOT NULL DEFAULT (0),
    ins_Price decimal(12,2),
    ins_PriceBase decimal(12,2),
    ins_Comment nvarchar(200),
    ins_Storno bit NOT NULL DEFAULT (0),
    ins_Printed bit NOT NULL DEFAULT (0),
    ins_PrintCount tinyint,
    ins_SheetNumber nvarchar(10),
    ins_GeoDateFrom datetime,
    ins_GeoDateTo datetime,
    ins_Strength tinyint,
    ins_Strength65 tinyint,
    ins_Group bit NOT NULL DEFAULT (0),
    ins_Destination nvarchar(100),
    ins_Lengthen bit NOT NULL DEFAULT (0),
    ins_PositionNumber nvarchar(100),
    ins_geo_UniId int,
    ins_CarPlate nvarchar(20),
    ins_TrafficPutDate datetime,
    ins_Paybacked bit NOT NULL DEFAULT (0),
    ins_TravelDateFrom datetime,
    ins_TravelDateTo datetime,
    ins_FlightNumber nvarchar(40),
    ins_FlightTicketNumber nvarchar(15),
    ins_CancelDateFrom datetime,
    ins_CancelDateTo datetime,
    ins_Imported nvarchar(10),
    ins_PayBack bit NOT NULL DEFAULT (0)
)
GO

-- insdet_respass_UniId: the reservation passenger the insured person was taken from.
CREATE TABLE dbo.istInsuranceDetail (
    insdet_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insdet_ins_UniId int,
    insdet_pass_TechId int,
    insdet_Name nvarchar(100),
    insdet_PostCode nvarchar(8),
    insdet_City nvarchar(100),
    insdet_Address nvarchar(100),
    insdet_country_UniId int,
    insdet_DateOfBirth datetime,
    insdet_MaidenName nvarchar(100),
    insdet_Nationality nvarchar(50),
    insdet_MotherName nvarchar(100),
    insdet_PassportNumber nvarchar(20),
    insdet_PassportDate datetime,
    insdet_PassportOrg nvarchar(100),
    insdet_respass_UniId int,
    insdet_Price decimal(12,2)
)
GO

CREATE TABLE dbo.istInsuranceAdditionDetail (
    insadddet_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insadddet_ins_UniId int,
    insadddet_insadd_UniId int,
    insadddet_Price decimal(12,2),
    insadddet_HeadCount int
)
GO

IF OBJECT_ID('dbo.istCountry') IS NULL
CREATE TABLE dbo.istCountry (
    country_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    country_SysActive bit NOT NULL DEFAULT (1),
    country_NameHun nvarchar(100)
)
GO

-- The insurance invoices (Finance's daldelorInsuranceInvoice) and their lines, one line a policy.
CREATE TABLE dbo.istInsuranceInvoice (
    insinv_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insinv_SysActive bit NOT NULL DEFAULT (1),
    insinv_Name nvarchar(50),
    insinv_Postcode nvarchar(4),
    insinv_City nvarchar(50),
    insinv_Address nvarchar(100),
    insinv_country_UniId int,
    insinv_MakeOutDate datetime,
    insinv_FulfilmentDateFrom datetime,
    insinv_FulfilmentDateTo datetime,
    insinv_DeadlineDate datetime,
    insinv_PaymentDate datetime,
    insinv_StornoDate datetime,
    insinv_Printed bit NOT NULL DEFAULT (0),
    insinv_PrintCount int NOT NULL DEFAULT (0),
    insinv_Storno bit NOT NULL DEFAULT (0),
    insinv_Comment nvarchar(250),
    insinv_StornoNumber nvarchar(8) NOT NULL DEFAULT (''),
    insinv_Number nvarchar(8),
    insinv_office_TechId int,
    insinv_user_TechId int,
    insinv_payment_UniId int,
    insinv_Price decimal(12,2) NOT NULL DEFAULT (0),
    insinv_insco_TechId int,
    insinv_Paid bit NOT NULL DEFAULT (0),
    insinv_curr_UniId int NOT NULL DEFAULT (1),
    insinv_Delivered bit NOT NULL DEFAULT (0),
    insinv_DeliveredDate datetime,
    insinv_res_TechId int NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istInsuranceInvoiceDetail (
    insinvdet_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insinvdet_TechId int,
    insinvdet_SysActive bit NOT NULL DEFAULT (1),
    insinvdet_insinv_UniId int,
    insinvdet_InsNumber nvarchar(8),
    insinvdet_Price decimal(12,2) NOT NULL DEFAULT (0),
    insinvdet_Amount int NOT NULL DEFAULT (1),
    insinvdet_Name nvarchar(50),
    insinvdet_SumPrice decimal(12,2) NOT NULL DEFAULT (0),
    insinvdet_Constant nvarchar(10),
    insinvdet_ins_UniId int
)
GO

-- The policy numbers of an insurer: the range inscardrange_NumberFrom..inscardrange_NumberTo, of which
-- inscardrange_NumberNext is the next one to give (istInsurancePolicySP_Insert).
ALTER TABLE dbo.istInsuranceCardRange ADD inscardrange_NumberFrom int
GO
ALTER TABLE dbo.istInsuranceCardRange ADD inscardrange_NumberTo int
GO
ALTER TABLE dbo.istInsuranceCardRange ADD inscardrange_NumberNext int
GO

IF OBJECT_ID('dbo.istCashReceipt') IS NULL
CREATE TABLE dbo.istCashReceipt (
    cashrec_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    cashrec_Number nvarchar(50),
    cashrec_Date datetime,
    cashrec_insinv_UniId int NOT NULL DEFAULT (0)
)
GO

-- The policies as the screens show them: the product's insurer, the invoice and cash receipt numbers, the
-- reservation of the insured persons' passengers, and for an extension (ins_LengthenNumber) the dates of the
-- original policy it extends.
CREATE VIEW dbo.isvInsurancePolicy
AS
SELECT istInsurancePolicy.ins_UniId, istInsurancePolicy.ins_user_TechId, istInsurancePolicy.ins_office_TechId, istInsurancePolicy.ins_insprod_UniId, istInsurancePolicy.ins_client_TechId, istInsurancePolicy.ins_pass_TechId, istInsurancePolicy.ins_PaybackNumber, istInsurancePolicy.ins_insinv_UniId, istInsurancePolicy.ins_cashrec_UniId, istInsurancePolicy.ins_LengthenNumber, istInsurancePolicy.ins_Number, istInsurancePolicy.ins_Date, istInsurancePolicy.ins_DateFrom, istInsurancePolicy.ins_DateTo, istInsurancePolicy.ins_ClientName, istInsurancePolicy.ins_ClientPostCode, istInsurancePolicy.ins_ClientCity, istInsurancePolicy.ins_ClientAddress, istInsurancePolicy.ins_ClientCountry_UniId, istInsurancePolicy.ins_Manual, istInsurancePolicy.ins_Price, istInsurancePolicy.ins_PriceBase, istInsurancePolicy.ins_Comment, istInsurancePolicy.ins_Storno, istInsurancePolicy.ins_Printed, istInsurancePolicy.ins_PrintCount, istInsurancePolicy.ins_SheetNumber, istInsurancePolicy.ins_GeoDateFrom, istInsurancePolicy.ins_GeoDateTo, istInsurancePolicy.ins_Strength, istInsurancePolicy.ins_Strength65, istInsurancePolicy.ins_Group, istInsurancePolicy.ins_Destination, istInsurancePolicy.ins_Lengthen, istInsurancePolicy.ins_PositionNumber, istInsurancePolicy.ins_geo_UniId, istInsurancePolicy.ins_CarPlate, istInsurancePolicy.ins_TrafficPutDate, istInsurancePolicy.ins_Paybacked, istInsurancePolicy.ins_TravelDateFrom, istInsurancePolicy.ins_TravelDateTo, istInsurancePolicy.ins_FlightNumber, istInsurancePolicy.ins_FlightTicketNumber, istInsurancePolicy.ins_CancelDateFrom, istInsurancePolicy.ins_CancelDateTo, istInsurancePolicy.ins_Imported, istInsurancePolicy.ins_PayBack,
    istInsuranceProduct.insprod_insco_TechId, istCashReceipt.cashrec_Number, istInsuranceInvoice.insinv_Number,
    orig.ins_Date AS orig_Date, orig.ins_DateFrom AS orig_DateFrom, orig.ins_DateTo AS orig_DateTo,
    istReservation.res_TechId, istReservation.res_Number
FROM istInsurancePolicy
    LEFT OUTER JOIN istInsuranceProduct ON istInsuranceProduct.insprod_UniId = istInsurancePolicy.ins_insprod_UniId
    LEFT OUTER JOIN istCashReceipt ON istCashReceipt.cashrec_UniId = istInsurancePolicy.ins_cashrec_UniId
    LEFT OUTER JOIN istInsuranceInvoice ON istInsuranceInvoice.insinv_UniId = istInsurancePolicy.ins_insinv_UniId
    LEFT OUTER JOIN istInsurancePolicy orig ON orig.ins_Number = istInsurancePolicy.ins_LengthenNumber AND orig.ins_Lengthen = 1
        AND orig.ins_insprod_UniId = istInsurancePolicy.ins_insprod_UniId AND orig.ins_SysActive = 1 AND istInsurancePolicy.ins_LengthenNumber <> ''
    LEFT OUTER JOIN istReservation ON istReservation.res_TechId = (SELECT MAX(respass_res_TechId) FROM istInsuranceDetail, istReservationPassenger
        WHERE insdet_ins_UniId = istInsurancePolicy.ins_UniId AND respass_UniId = insdet_respass_UniId) AND istReservation.res_SysActive = 1
WHERE istInsurancePolicy.ins_SysActive = 1
GO

-- daldelorInsurancePolicy, daldelorInsuranceInvoiceSelect: the policies of one insurer; @ins_Manual 0/1, or -1
-- for both; @FilterSQL is a condition fragment built by the screen (" AND ins_Price>0 ..."). The rows come in
-- one page: @MaxRowsInPage and @CurrentPage are taken and not used. The search (DataForm's seek) sends the
-- screen's SEARCH fields, @ins_Number and @ins_ClientName, matched from their beginning.
CREATE PROCEDURE dbo.istInsurancePolicySP_Select
(
    @MaxRowsInPage int = NULL,
    @CurrentPage int = NULL,
    @insco_TechId int = NULL,
    @ins_Manual int = -1,
    @FilterSQL nvarchar(4000) = NULL,
    @ins_Number nvarchar(8) = NULL,
    @ins_ClientName nvarchar(100) = NULL
)
AS
DECLARE @sql nvarchar(4000)
SET @sql = 'SELECT * FROM isvInsurancePolicy WHERE (@insco_TechId IS NULL OR insprod_insco_TechId = @insco_TechId)'
    + ' AND (@ins_Number IS NULL OR ins_Number LIKE @ins_Number + ''%'') AND (@ins_ClientName IS NULL OR ins_ClientName LIKE @ins_ClientName + ''%'')'
IF ISNULL(@ins_Manual, -1) <> -1
    SET @sql = @sql + ' AND ins_Manual = ' + CAST(@ins_Manual AS nvarchar(20))
SET @sql = @sql + ISNULL(@FilterSQL, '') + ' ORDER BY ins_Date, ins_UniId'
EXEC sp_executesql @sql, N'@insco_TechId int, @ins_Number nvarchar(8), @ins_ClientName nvarchar(100)', @insco_TechId, @ins_Number, @ins_ClientName
GO

-- An automatic policy without a number takes the next one of its insurer's card range, eight digits.
CREATE PROCEDURE dbo.istInsurancePolicySP_Insert
(
    @ins_user_TechId int,
    @ins_office_TechId int,
    @ins_insprod_UniId int,
    @ins_client_TechId int,
    @ins_pass_TechId int,
    @ins_PaybackNumber nvarchar(8),
    @ins_insinv_UniId int,
    @ins_cashrec_UniId int,
    @ins_LengthenNumber nvarchar(8),
    @ins_Number nvarchar(8),
    @ins_Date datetime,
    @ins_DateFrom datetime,
    @ins_DateTo datetime,
    @ins_ClientName nvarchar(100),
    @ins_ClientPostCode nvarchar(8),
    @ins_ClientCity nvarchar(100),
    @ins_ClientAddress nvarchar(100),
    @ins_ClientCountry_UniId int,
    @ins_Manual bit,
    @ins_Price decimal(12,2),
    @ins_PriceBase decimal(12,2),
    @ins_Comment nvarchar(200),
    @ins_Storno bit,
    @ins_Printed bit,
    @ins_PrintCount tinyint,
    @ins_SheetNumber nvarchar(10),
    @ins_GeoDateFrom datetime,
    @ins_GeoDateTo datetime,
    @ins_Strength tinyint,
    @ins_Strength65 tinyint,
    @ins_Group bit,
    @ins_Destination nvarchar(100),
    @ins_Lengthen bit,
    @ins_PositionNumber nvarchar(100),
    @ins_geo_UniId int,
    @ins_CarPlate nvarchar(20),
    @ins_TrafficPutDate datetime,
    @ins_Paybacked bit,
    @ins_TravelDateFrom datetime,
    @ins_TravelDateTo datetime,
    @ins_FlightNumber nvarchar(40),
    @ins_FlightTicketNumber nvarchar(15),
    @ins_CancelDateFrom datetime,
    @ins_CancelDateTo datetime,
    @ins_Imported nvarchar(10)
)
AS
DECLARE @Next int
IF ISNULL(@ins_Number, '') = '' AND ISNULL(@ins_Manual, 0) = 0
BEGIN
    SET @Next = (SELECT MIN(inscardrange_NumberNext) FROM istInsuranceCardRange, istInsuranceProduct
        WHERE insprod_UniId = @ins_insprod_UniId AND inscardrange_insco_TechId = insprod_insco_TechId AND inscardrange_SysActive = 1
        AND inscardrange_NumberNext <= inscardrange_NumberTo
        AND (inscardrange_DateFrom <= GETDATE() OR inscardrange_DateFrom IS NULL) AND (GETDATE() <= inscardrange_DateTo OR inscardrange_DateTo IS NULL))
    IF @Next IS NOT NULL
    BEGIN
        UPDATE istInsuranceCardRange SET inscardrange_NumberNext = @Next + 1
        WHERE inscardrange_NumberNext = @Next AND inscardrange_SysActive = 1
            AND inscardrange_insco_TechId = (SELECT insprod_insco_TechId FROM istInsuranceProduct WHERE insprod_UniId = @ins_insprod_UniId)
        SET @ins_Number = RIGHT('00000000' + CAST(@Next AS nvarchar(8)), 8)
    END
END
INSERT INTO istInsurancePolicy (ins_user_TechId, ins_office_TechId, ins_insprod_UniId, ins_client_TechId, ins_pass_TechId, ins_PaybackNumber, ins_insinv_UniId, ins_cashrec_UniId, ins_LengthenNumber, ins_Number, ins_Date, ins_DateFrom, ins_DateTo, ins_ClientName, ins_ClientPostCode, ins_ClientCity, ins_ClientAddress, ins_ClientCountry_UniId, ins_Manual, ins_Price, ins_PriceBase, ins_Comment, ins_Storno, ins_Printed, ins_PrintCount, ins_SheetNumber, ins_GeoDateFrom, ins_GeoDateTo, ins_Strength, ins_Strength65, ins_Group, ins_Destination, ins_Lengthen, ins_PositionNumber, ins_geo_UniId, ins_CarPlate, ins_TrafficPutDate, ins_Paybacked, ins_TravelDateFrom, ins_TravelDateTo, ins_FlightNumber, ins_FlightTicketNumber, ins_CancelDateFrom, ins_CancelDateTo, ins_Imported)
VALUES (@ins_user_TechId, @ins_office_TechId, @ins_insprod_UniId, @ins_client_TechId, @ins_pass_TechId, ISNULL(@ins_PaybackNumber, ''), ISNULL(@ins_insinv_UniId, 0), ISNULL(@ins_cashrec_UniId, 0), ISNULL(@ins_LengthenNumber, ''), @ins_Number, @ins_Date, @ins_DateFrom, @ins_DateTo, @ins_ClientName, @ins_ClientPostCode, @ins_ClientCity, @ins_ClientAddress, @ins_ClientCountry_UniId, ISNULL(@ins_Manual, 0), @ins_Price, @ins_PriceBase, @ins_Comment, ISNULL(@ins_Storno, 0), ISNULL(@ins_Printed, 0), @ins_PrintCount, @ins_SheetNumber, @ins_GeoDateFrom, @ins_GeoDateTo, @ins_Strength, @ins_Strength65, ISNULL(@ins_Group, 0), @ins_Destination, ISNULL(@ins_Lengthen, 0), @ins_PositionNumber, @ins_geo_UniId, @ins_CarPlate, @ins_TrafficPutDate, ISNULL(@ins_Paybacked, 0), @ins_TravelDateFrom, @ins_TravelDateTo, @ins_FlightNumber, @ins_FlightTicketNumber, @ins_CancelDateFrom, @ins_CancelDateTo, @ins_Imported);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT * FROM isvInsurancePolicy
WHERE (isvInsurancePolicy.ins_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istInsurancePolicySP_Update
(
    @ins_user_TechId int,
    @ins_office_TechId int,
    @ins_insprod_UniId int,
    @ins_client_TechId int,
    @ins_pass_TechId int,
    @ins_PaybackNumber nvarchar(8),
    @ins_insinv_UniId int,
    @ins_cashrec_UniId int,
    @ins_LengthenNumber nvarchar(8),
    @ins_Number nvarchar(8),
    @ins_Date datetime,
    @ins_DateFrom datetime,
    @ins_DateTo datetime,
    @ins_ClientName nvarchar(100),
    @ins_ClientPostCode nvarchar(8),
    @ins_ClientCity nvarchar(100),
    @ins_ClientAddress nvarchar(100),
    @ins_ClientCountry_UniId int,
    @ins_Manual bit,
    @ins_Price decimal(12,2),
    @ins_PriceBase decimal(12,2),
    @ins_Comment nvarchar(200),
    @ins_Storno bit,
    @ins_Printed bit,
    @ins_PrintCount tinyint,
    @ins_SheetNumber nvarchar(10),
    @ins_GeoDateFrom datetime,
    @ins_GeoDateTo datetime,
    @ins_Strength tinyint,
    @ins_Strength65 tinyint,
    @ins_Group bit,
    @ins_Destination nvarchar(100),
    @ins_Lengthen bit,
    @ins_PositionNumber nvarchar(100),
    @ins_geo_UniId int,
    @ins_CarPlate nvarchar(20),
    @ins_TrafficPutDate datetime,
    @ins_Paybacked bit,
    @ins_TravelDateFrom datetime,
    @ins_TravelDateTo datetime,
    @ins_FlightNumber nvarchar(40),
    @ins_FlightTicketNumber nvarchar(15),
    @ins_CancelDateFrom datetime,
    @ins_CancelDateTo datetime,
    @ins_Imported nvarchar(10),
    @Original_ins_UniId int,
    @ins_UniId int = NULL
)
AS
UPDATE istInsurancePolicy SET
    ins_user_TechId = @ins_user_TechId,
    ins_office_TechId = @ins_office_TechId,
    ins_insprod_UniId = @ins_insprod_UniId,
    ins_client_TechId = @ins_client_TechId,
    ins_pass_TechId = @ins_pass_TechId,
    ins_PaybackNumber = @ins_PaybackNumber,
    ins_insinv_UniId = @ins_insinv_UniId,
    ins_cashrec_UniId = @ins_cashrec_UniId,
    ins_LengthenNumber = @ins_LengthenNumber,
    ins_Number = @ins_Number,
    ins_Date = @ins_Date,
    ins_DateFrom = @ins_DateFrom,
    ins_DateTo = @ins_DateTo,
    ins_ClientName = @ins_ClientName,
    ins_ClientPostCode = @ins_ClientPostCode,
    ins_ClientCity = @ins_ClientCity,
    ins_ClientAddress = @ins_ClientAddress,
    ins_ClientCountry_UniId = @ins_ClientCountry_UniId,
    ins_Manual = ISNULL(@ins_Manual, 0),
    ins_Price = @ins_Price,
    ins_PriceBase = @ins_PriceBase,
    ins_Comment = @ins_Comment,
    ins_Storno = ISNULL(@ins_Storno, 0),
    ins_Printed = ISNULL(@ins_Printed, 0),
    ins_PrintCount = @ins_PrintCount,
    ins_SheetNumber = @ins_SheetNumber,
    ins_GeoDateFrom = @ins_GeoDateFrom,
    ins_GeoDateTo = @ins_GeoDateTo,
    ins_Strength = @ins_Strength,
    ins_Strength65 = @ins_Strength65,
    ins_Group = ISNULL(@ins_Group, 0),
    ins_Destination = @ins_Destination,
    ins_Lengthen = ISNULL(@ins_Lengthen, 0),
    ins_PositionNumber = @ins_PositionNumber,
    ins_geo_UniId = @ins_geo_UniId,
    ins_CarPlate = @ins_CarPlate,
    ins_TrafficPutDate = @ins_TrafficPutDate,
    ins_Paybacked = ISNULL(@ins_Paybacked, 0),
    ins_TravelDateFrom = @ins_TravelDateFrom,
    ins_TravelDateTo = @ins_TravelDateTo,
    ins_FlightNumber = @ins_FlightNumber,
    ins_FlightTicketNumber = @ins_FlightTicketNumber,
    ins_CancelDateFrom = @ins_CancelDateFrom,
    ins_CancelDateTo = @ins_CancelDateTo,
    ins_Imported = @ins_Imported
WHERE (ins_UniId = @Original_ins_UniId);
SELECT * FROM isvInsurancePolicy
WHERE (isvInsurancePolicy.ins_UniId = @Original_ins_UniId)
GO

-- A policy leaves the lists: its row stays with ins_SysActive cleared.
CREATE PROCEDURE dbo.istInsurancePolicySP_Delete
(
    @Original_ins_UniId int
)
AS
UPDATE istInsurancePolicy SET ins_SysActive = 0 WHERE (ins_UniId = @Original_ins_UniId)
GO

CREATE PROCEDURE dbo.istInsuranceDetailSP_Select
(
    @insdet_ins_UniId int
)
AS
SELECT istInsuranceDetail.insdet_UniId, istInsuranceDetail.insdet_ins_UniId, istInsuranceDetail.insdet_pass_TechId, istInsuranceDetail.insdet_Name, istInsuranceDetail.insdet_PostCode, istInsuranceDetail.insdet_City, istInsuranceDetail.insdet_Address, istInsuranceDetail.insdet_country_UniId, istInsuranceDetail.insdet_DateOfBirth, istInsuranceDetail.insdet_MaidenName, istInsuranceDetail.insdet_Nationality, istInsuranceDetail.insdet_MotherName, istInsuranceDetail.insdet_PassportNumber, istInsuranceDetail.insdet_PassportDate, istInsuranceDetail.insdet_PassportOrg, istInsuranceDetail.insdet_respass_UniId AS respass_UniId, istInsuranceDetail.insdet_Price
FROM istInsuranceDetail
WHERE (istInsuranceDetail.insdet_ins_UniId = @insdet_ins_UniId)
ORDER BY istInsuranceDetail.insdet_UniId
GO

-- The reservation passenger the person was taken from (@respass_UniId) gets the new row's id (respass_insdet_UniId).
CREATE PROCEDURE dbo.istInsuranceDetailSP_Insert
(
    @insdet_ins_UniId int,
    @insdet_pass_TechId int,
    @insdet_Name nvarchar(100),
    @insdet_PostCode nvarchar(8),
    @insdet_City nvarchar(100),
    @insdet_Address nvarchar(100),
    @insdet_country_UniId int,
    @insdet_DateOfBirth datetime,
    @insdet_MaidenName nvarchar(100),
    @insdet_Nationality nvarchar(50),
    @insdet_MotherName nvarchar(100),
    @insdet_PassportNumber nvarchar(20),
    @insdet_PassportDate datetime,
    @insdet_PassportOrg nvarchar(100),
    @respass_UniId int,
    @insdet_Price decimal(12,2)
)
AS
INSERT INTO istInsuranceDetail (insdet_ins_UniId, insdet_pass_TechId, insdet_Name, insdet_PostCode, insdet_City, insdet_Address, insdet_country_UniId, insdet_DateOfBirth, insdet_MaidenName, insdet_Nationality, insdet_MotherName, insdet_PassportNumber, insdet_PassportDate, insdet_PassportOrg, insdet_respass_UniId, insdet_Price)
VALUES (@insdet_ins_UniId, @insdet_pass_TechId, @insdet_Name, @insdet_PostCode, @insdet_City, @insdet_Address, @insdet_country_UniId, @insdet_DateOfBirth, @insdet_MaidenName, @insdet_Nationality, @insdet_MotherName, @insdet_PassportNumber, @insdet_PassportDate, @insdet_PassportOrg, @respass_UniId, @insdet_Price);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
UPDATE istReservationPassenger SET respass_insdet_UniId = @NewId WHERE respass_UniId = @respass_UniId
SELECT istInsuranceDetail.insdet_UniId, istInsuranceDetail.insdet_ins_UniId, istInsuranceDetail.insdet_pass_TechId, istInsuranceDetail.insdet_Name, istInsuranceDetail.insdet_PostCode, istInsuranceDetail.insdet_City, istInsuranceDetail.insdet_Address, istInsuranceDetail.insdet_country_UniId, istInsuranceDetail.insdet_DateOfBirth, istInsuranceDetail.insdet_MaidenName, istInsuranceDetail.insdet_Nationality, istInsuranceDetail.insdet_MotherName, istInsuranceDetail.insdet_PassportNumber, istInsuranceDetail.insdet_PassportDate, istInsuranceDetail.insdet_PassportOrg, istInsuranceDetail.insdet_respass_UniId AS respass_UniId, istInsuranceDetail.insdet_Price
FROM istInsuranceDetail
WHERE (istInsuranceDetail.insdet_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istInsuranceDetailSP_Update
(
    @insdet_ins_UniId int,
    @insdet_pass_TechId int,
    @insdet_Name nvarchar(100),
    @insdet_PostCode nvarchar(8),
    @insdet_City nvarchar(100),
    @insdet_Address nvarchar(100),
    @insdet_country_UniId int,
    @insdet_DateOfBirth datetime,
    @insdet_MaidenName nvarchar(100),
    @insdet_Nationality nvarchar(50),
    @insdet_MotherName nvarchar(100),
    @insdet_PassportNumber nvarchar(20),
    @insdet_PassportDate datetime,
    @insdet_PassportOrg nvarchar(100),
    @insdet_Price decimal(12,2),
    @Original_insdet_UniId int,
    @insdet_UniId int = NULL
)
AS
UPDATE istInsuranceDetail SET
    insdet_ins_UniId = @insdet_ins_UniId,
    insdet_pass_TechId = @insdet_pass_TechId,
    insdet_Name = @insdet_Name,
    insdet_PostCode = @insdet_PostCode,
    insdet_City = @insdet_City,
    insdet_Address = @insdet_Address,
    insdet_country_UniId = @insdet_country_UniId,
    insdet_DateOfBirth = @insdet_DateOfBirth,
    insdet_MaidenName = @insdet_MaidenName,
    insdet_Nationality = @insdet_Nationality,
    insdet_MotherName = @insdet_MotherName,
    insdet_PassportNumber = @insdet_PassportNumber,
    insdet_PassportDate = @insdet_PassportDate,
    insdet_PassportOrg = @insdet_PassportOrg,
    insdet_Price = @insdet_Price
WHERE (insdet_UniId = @Original_insdet_UniId);
SELECT istInsuranceDetail.insdet_UniId, istInsuranceDetail.insdet_ins_UniId, istInsuranceDetail.insdet_pass_TechId, istInsuranceDetail.insdet_Name, istInsuranceDetail.insdet_PostCode, istInsuranceDetail.insdet_City, istInsuranceDetail.insdet_Address, istInsuranceDetail.insdet_country_UniId, istInsuranceDetail.insdet_DateOfBirth, istInsuranceDetail.insdet_MaidenName, istInsuranceDetail.insdet_Nationality, istInsuranceDetail.insdet_MotherName, istInsuranceDetail.insdet_PassportNumber, istInsuranceDetail.insdet_PassportDate, istInsuranceDetail.insdet_PassportOrg, istInsuranceDetail.insdet_respass_UniId AS respass_UniId, istInsuranceDetail.insdet_Price
FROM istInsuranceDetail
WHERE (istInsuranceDetail.insdet_UniId = @Original_insdet_UniId)
GO

CREATE PROCEDURE dbo.istInsuranceDetailSP_Delete
(
    @Original_insdet_UniId int
)
AS
DELETE FROM istInsuranceDetail WHERE (insdet_UniId = @Original_insdet_UniId)
GO

CREATE PROCEDURE dbo.istInsuranceAdditionDetailSP_Select
(
    @insadddet_ins_UniId int
)
AS
SELECT istInsuranceAdditionDetail.insadddet_UniId, istInsuranceAdditionDetail.insadddet_ins_UniId, istInsuranceAdditionDetail.insadddet_insadd_UniId, istInsuranceAdditionDetail.insadddet_Price, istInsuranceAdditionDetail.insadddet_HeadCount
FROM istInsuranceAdditionDetail
WHERE (istInsuranceAdditionDetail.insadddet_ins_UniId = @insadddet_ins_UniId)
GO

CREATE PROCEDURE dbo.istInsuranceAdditionDetailSP_Insert
(
    @insadddet_ins_UniId int,
    @insadddet_insadd_UniId int,
    @insadddet_Price decimal(12,2),
    @insadddet_HeadCount int
)
AS
INSERT INTO istInsuranceAdditionDetail (insadddet_ins_UniId, insadddet_insadd_UniId, insadddet_Price, insadddet_HeadCount)
VALUES (@insadddet_ins_UniId, @insadddet_insadd_UniId, @insadddet_Price, @insadddet_HeadCount);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istInsuranceAdditionDetail.insadddet_UniId, istInsuranceAdditionDetail.insadddet_ins_UniId, istInsuranceAdditionDetail.insadddet_insadd_UniId, istInsuranceAdditionDetail.insadddet_Price, istInsuranceAdditionDetail.insadddet_HeadCount
FROM istInsuranceAdditionDetail
WHERE (istInsuranceAdditionDetail.insadddet_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istInsuranceAdditionDetailSP_Update
(
    @insadddet_ins_UniId int,
    @insadddet_insadd_UniId int,
    @insadddet_Price decimal(12,2),
    @insadddet_HeadCount int,
    @Original_insadddet_UniId int,
    @insadddet_UniId int = NULL
)
AS
UPDATE istInsuranceAdditionDetail SET
    insadddet_ins_UniId = @insadddet_ins_UniId,
    insadddet_insadd_UniId = @insadddet_insadd_UniId,
    insadddet_Price = @insadddet_Price,
    insadddet_HeadCount = @insadddet_HeadCount
WHERE (insadddet_UniId = @Original_insadddet_UniId);
SELECT istInsuranceAdditionDetail.insadddet_UniId, istInsuranceAdditionDetail.insadddet_ins_UniId, istInsuranceAdditionDetail.insadddet_insadd_UniId, istInsuranceAdditionDetail.insadddet_Price, istInsuranceAdditionDetail.insadddet_HeadCount
FROM istInsuranceAdditionDetail
WHERE (istInsuranceAdditionDetail.insadddet_UniId = @Original_insadddet_UniId)
GO

CREATE PROCEDURE dbo.istInsuranceAdditionDetailSP_Delete
(
    @Original_insadddet_UniId int
)
AS
DELETE FROM istInsuranceAdditionDetail WHERE (insadddet_UniId = @Original_insadddet_UniId)
GO

-- Refund (daldelorInsurancePolicy RefundButton): a copy of the policy, its insured persons and add-ons, as the
-- payback of the original (ins_PayBack, ins_PaybackNumber = the original's number), its prices multiplied by
-- @Multiplier (-1: paid back); the original is marked ins_Paybacked. Returns the id of the copy.
CREATE PROCEDURE dbo.istInsurancePolicySP_Duplicate
(
    @ins_UniId int,
    @Multiplier int
)
AS
DECLARE @NewId int
INSERT INTO istInsurancePolicy (ins_user_TechId, ins_office_TechId, ins_insprod_UniId, ins_client_TechId, ins_pass_TechId, ins_PaybackNumber, ins_insinv_UniId, ins_cashrec_UniId, ins_LengthenNumber, ins_Number, ins_Date, ins_DateFrom, ins_DateTo, ins_ClientName, ins_ClientPostCode, ins_ClientCity, ins_ClientAddress, ins_ClientCountry_UniId, ins_Manual, ins_Price, ins_PriceBase, ins_Comment, ins_Storno, ins_Printed, ins_PrintCount, ins_SheetNumber, ins_GeoDateFrom, ins_GeoDateTo, ins_Strength, ins_Strength65, ins_Group, ins_Destination, ins_Lengthen, ins_PositionNumber, ins_geo_UniId, ins_CarPlate, ins_TrafficPutDate, ins_Paybacked, ins_TravelDateFrom, ins_TravelDateTo, ins_FlightNumber, ins_FlightTicketNumber, ins_CancelDateFrom, ins_CancelDateTo, ins_Imported, ins_PayBack)
SELECT ins_user_TechId, ins_office_TechId, ins_insprod_UniId, ins_client_TechId, ins_pass_TechId, ins_PaybackNumber, ins_insinv_UniId, ins_cashrec_UniId, ins_LengthenNumber, ins_Number, ins_Date, ins_DateFrom, ins_DateTo, ins_ClientName, ins_ClientPostCode, ins_ClientCity, ins_ClientAddress, ins_ClientCountry_UniId, ins_Manual, ins_Price, ins_PriceBase, ins_Comment, ins_Storno, ins_Printed, ins_PrintCount, ins_SheetNumber, ins_GeoDateFrom, ins_GeoDateTo, ins_Strength, ins_Strength65, ins_Group, ins_Destination, ins_Lengthen, ins_PositionNumber, ins_geo_UniId, ins_CarPlate, ins_TrafficPutDate, ins_Paybacked, ins_TravelDateFrom, ins_TravelDateTo, ins_FlightNumber, ins_FlightTicketNumber, ins_CancelDateFrom, ins_CancelDateTo, ins_Imported, 1
FROM istInsurancePolicy WHERE ins_UniId = @ins_UniId
SET @NewId = SCOPE_IDENTITY()
UPDATE istInsurancePolicy SET ins_PaybackNumber = ins_Number, ins_Price = ins_Price * @Multiplier, ins_PriceBase = ins_PriceBase * @Multiplier,
    ins_insinv_UniId = 0, ins_cashrec_UniId = 0, ins_Printed = 0, ins_PrintCount = 0, ins_Paybacked = 0, ins_Date = GETDATE()
WHERE ins_UniId = @NewId
UPDATE istInsurancePolicy SET ins_Paybacked = 1 WHERE ins_UniId = @ins_UniId
INSERT INTO istInsuranceDetail (insdet_ins_UniId, insdet_pass_TechId, insdet_Name, insdet_PostCode, insdet_City, insdet_Address, insdet_country_UniId, insdet_DateOfBirth, insdet_MaidenName, insdet_Nationality, insdet_MotherName, insdet_PassportNumber, insdet_PassportDate, insdet_PassportOrg, insdet_respass_UniId, insdet_Price)
SELECT @NewId, insdet_pass_TechId, insdet_Name, insdet_PostCode, insdet_City, insdet_Address, insdet_country_UniId, insdet_DateOfBirth, insdet_MaidenName, insdet_Nationality, insdet_MotherName, insdet_PassportNumber, insdet_PassportDate, insdet_PassportOrg, insdet_respass_UniId, insdet_Price FROM istInsuranceDetail WHERE insdet_ins_UniId = @ins_UniId
UPDATE istInsuranceDetail SET insdet_Price = insdet_Price * @Multiplier WHERE insdet_ins_UniId = @NewId
INSERT INTO istInsuranceAdditionDetail (insadddet_ins_UniId, insadddet_insadd_UniId, insadddet_Price, insadddet_HeadCount)
SELECT @NewId, insadddet_insadd_UniId, insadddet_Price, insadddet_HeadCount FROM istInsuranceAdditionDetail WHERE insadddet_ins_UniId = @ins_UniId
UPDATE istInsuranceAdditionDetail SET insadddet_Price = insadddet_Price * @Multiplier WHERE insadddet_ins_UniId = @NewId
SELECT @NewId
GO

-- daldelorInsuranceInvoice: the invoices of one insurer, with the reservation's number and position number
-- (FoglalasSzam, PoziSzam; '' without a reservation) and the year of issue (KiallitasEv) the screen sorts by; 0 for @FinanceYear or
-- @office_TechId means any.
CREATE PROCEDURE dbo.istInsuranceInvoiceSP_Select
(
    @FinanceYear int = 0,
    @insco_TechId int,
    @office_TechId int = 0
)
AS
SELECT istInsuranceInvoice.insinv_UniId, istInsuranceInvoice.insinv_SysActive, istInsuranceInvoice.insinv_Name, istInsuranceInvoice.insinv_Postcode, istInsuranceInvoice.insinv_City, istInsuranceInvoice.insinv_Address, istInsuranceInvoice.insinv_country_UniId, istInsuranceInvoice.insinv_MakeOutDate, istInsuranceInvoice.insinv_FulfilmentDateFrom, istInsuranceInvoice.insinv_FulfilmentDateTo, istInsuranceInvoice.insinv_DeadlineDate, istInsuranceInvoice.insinv_PaymentDate, istInsuranceInvoice.insinv_StornoDate, istInsuranceInvoice.insinv_Printed, istInsuranceInvoice.insinv_PrintCount, istInsuranceInvoice.insinv_Storno, istInsuranceInvoice.insinv_Comment, istInsuranceInvoice.insinv_StornoNumber, istInsuranceInvoice.insinv_Number, istInsuranceInvoice.insinv_office_TechId, istInsuranceInvoice.insinv_user_TechId, istInsuranceInvoice.insinv_payment_UniId, istInsuranceInvoice.insinv_Price, istInsuranceInvoice.insinv_insco_TechId, istInsuranceInvoice.insinv_Paid, istInsuranceInvoice.insinv_curr_UniId, istInsuranceInvoice.insinv_Delivered, istInsuranceInvoice.insinv_DeliveredDate, istInsuranceInvoice.insinv_res_TechId,
    ISNULL(istReservation.res_Number, '') AS FoglalasSzam, ISNULL(istReservation.res_PositionNumber, '') AS PoziSzam, YEAR(istInsuranceInvoice.insinv_MakeOutDate) AS KiallitasEv
FROM istInsuranceInvoice
    LEFT OUTER JOIN istReservation ON istReservation.res_TechId = istInsuranceInvoice.insinv_res_TechId AND istReservation.res_SysActive = 1 AND istInsuranceInvoice.insinv_res_TechId <> 0
WHERE istInsuranceInvoice.insinv_SysActive = 1 AND istInsuranceInvoice.insinv_insco_TechId = @insco_TechId
    AND (ISNULL(@FinanceYear, 0) = 0 OR YEAR(istInsuranceInvoice.insinv_MakeOutDate) = @FinanceYear)
    AND (ISNULL(@office_TechId, 0) = 0 OR istInsuranceInvoice.insinv_office_TechId = @office_TechId)
ORDER BY istInsuranceInvoice.insinv_Number
GO

-- A new invoice without a number takes the next one, eight digits.
CREATE PROCEDURE dbo.istInsuranceInvoiceSP_Insert
(
    @insinv_SysActive bit,
    @insinv_Name nvarchar(50),
    @insinv_Postcode nvarchar(4),
    @insinv_City nvarchar(50),
    @insinv_Address nvarchar(100),
    @insinv_country_UniId int,
    @insinv_MakeOutDate datetime,
    @insinv_FulfilmentDateFrom datetime,
    @insinv_FulfilmentDateTo datetime,
    @insinv_DeadlineDate datetime,
    @insinv_PaymentDate datetime,
    @insinv_StornoDate datetime,
    @insinv_Printed bit,
    @insinv_PrintCount int,
    @insinv_Storno bit,
    @insinv_Comment nvarchar(250),
    @insinv_StornoNumber nvarchar(8),
    @insinv_Number nvarchar(8),
    @insinv_office_TechId int,
    @insinv_user_TechId int,
    @insinv_payment_UniId int,
    @insinv_Price decimal(12,2),
    @insinv_insco_TechId int,
    @insinv_Paid bit,
    @insinv_curr_UniId int,
    @insinv_Delivered bit,
    @insinv_DeliveredDate datetime,
    @insinv_res_TechId int
)
AS
IF ISNULL(@insinv_Number, '') = ''
    SET @insinv_Number = RIGHT('00000000' + CAST((SELECT COUNT(*) FROM istInsuranceInvoice) + 1 AS nvarchar(8)), 8)
INSERT INTO istInsuranceInvoice (insinv_SysActive, insinv_Name, insinv_Postcode, insinv_City, insinv_Address, insinv_country_UniId, insinv_MakeOutDate, insinv_FulfilmentDateFrom, insinv_FulfilmentDateTo, insinv_DeadlineDate, insinv_PaymentDate, insinv_StornoDate, insinv_Printed, insinv_PrintCount, insinv_Storno, insinv_Comment, insinv_StornoNumber, insinv_Number, insinv_office_TechId, insinv_user_TechId, insinv_payment_UniId, insinv_Price, insinv_insco_TechId, insinv_Paid, insinv_curr_UniId, insinv_Delivered, insinv_DeliveredDate, insinv_res_TechId)
VALUES (ISNULL(@insinv_SysActive, 1), @insinv_Name, @insinv_Postcode, @insinv_City, @insinv_Address, @insinv_country_UniId, ISNULL(@insinv_MakeOutDate, GETDATE()), @insinv_FulfilmentDateFrom, @insinv_FulfilmentDateTo, @insinv_DeadlineDate, @insinv_PaymentDate, @insinv_StornoDate, ISNULL(@insinv_Printed, 0), ISNULL(@insinv_PrintCount, 0), ISNULL(@insinv_Storno, 0), @insinv_Comment, ISNULL(@insinv_StornoNumber, ''), @insinv_Number, @insinv_office_TechId, @insinv_user_TechId, @insinv_payment_UniId, ISNULL(@insinv_Price, 0), @insinv_insco_TechId, ISNULL(@insinv_Paid, 0), ISNULL(@insinv_curr_UniId, 1), ISNULL(@insinv_Delivered, 0), @insinv_DeliveredDate, ISNULL(@insinv_res_TechId, 0));
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istInsuranceInvoice.insinv_UniId, istInsuranceInvoice.insinv_SysActive, istInsuranceInvoice.insinv_Name, istInsuranceInvoice.insinv_Postcode, istInsuranceInvoice.insinv_City, istInsuranceInvoice.insinv_Address, istInsuranceInvoice.insinv_country_UniId, istInsuranceInvoice.insinv_MakeOutDate, istInsuranceInvoice.insinv_FulfilmentDateFrom, istInsuranceInvoice.insinv_FulfilmentDateTo, istInsuranceInvoice.insinv_DeadlineDate, istInsuranceInvoice.insinv_PaymentDate, istInsuranceInvoice.insinv_StornoDate, istInsuranceInvoice.insinv_Printed, istInsuranceInvoice.insinv_PrintCount, istInsuranceInvoice.insinv_Storno, istInsuranceInvoice.insinv_Comment, istInsuranceInvoice.insinv_StornoNumber, istInsuranceInvoice.insinv_Number, istInsuranceInvoice.insinv_office_TechId, istInsuranceInvoice.insinv_user_TechId, istInsuranceInvoice.insinv_payment_UniId, istInsuranceInvoice.insinv_Price, istInsuranceInvoice.insinv_insco_TechId, istInsuranceInvoice.insinv_Paid, istInsuranceInvoice.insinv_curr_UniId, istInsuranceInvoice.insinv_Delivered, istInsuranceInvoice.insinv_DeliveredDate, istInsuranceInvoice.insinv_res_TechId,
    ISNULL(istReservation.res_Number, '') AS FoglalasSzam, ISNULL(istReservation.res_PositionNumber, '') AS PoziSzam, YEAR(istInsuranceInvoice.insinv_MakeOutDate) AS KiallitasEv
FROM istInsuranceInvoice
    LEFT OUTER JOIN istReservation ON istReservation.res_TechId = istInsuranceInvoice.insinv_res_TechId AND istReservation.res_SysActive = 1 AND istInsuranceInvoice.insinv_res_TechId <> 0
WHERE istInsuranceInvoice.insinv_UniId = @NewId
GO

CREATE PROCEDURE dbo.istInsuranceInvoiceSP_Update
(
    @insinv_SysActive bit,
    @insinv_Name nvarchar(50),
    @insinv_Postcode nvarchar(4),
    @insinv_City nvarchar(50),
    @insinv_Address nvarchar(100),
    @insinv_country_UniId int,
    @insinv_MakeOutDate datetime,
    @insinv_FulfilmentDateFrom datetime,
    @insinv_FulfilmentDateTo datetime,
    @insinv_DeadlineDate datetime,
    @insinv_PaymentDate datetime,
    @insinv_StornoDate datetime,
    @insinv_Printed bit,
    @insinv_PrintCount int,
    @insinv_Storno bit,
    @insinv_Comment nvarchar(250),
    @insinv_StornoNumber nvarchar(8),
    @insinv_Number nvarchar(8),
    @insinv_office_TechId int,
    @insinv_user_TechId int,
    @insinv_payment_UniId int,
    @insinv_Price decimal(12,2),
    @insinv_insco_TechId int,
    @insinv_Paid bit,
    @insinv_curr_UniId int,
    @insinv_Delivered bit,
    @insinv_DeliveredDate datetime,
    @insinv_res_TechId int,
    @Original_insinv_UniId int,
    @insinv_UniId int = NULL
)
AS
UPDATE istInsuranceInvoice SET
    insinv_SysActive = ISNULL(@insinv_SysActive, 1),
    insinv_Name = @insinv_Name,
    insinv_Postcode = @insinv_Postcode,
    insinv_City = @insinv_City,
    insinv_Address = @insinv_Address,
    insinv_country_UniId = @insinv_country_UniId,
    insinv_MakeOutDate = ISNULL(@insinv_MakeOutDate, GETDATE()),
    insinv_FulfilmentDateFrom = @insinv_FulfilmentDateFrom,
    insinv_FulfilmentDateTo = @insinv_FulfilmentDateTo,
    insinv_DeadlineDate = @insinv_DeadlineDate,
    insinv_PaymentDate = @insinv_PaymentDate,
    insinv_StornoDate = @insinv_StornoDate,
    insinv_Printed = ISNULL(@insinv_Printed, 0),
    insinv_PrintCount = ISNULL(@insinv_PrintCount, 0),
    insinv_Storno = ISNULL(@insinv_Storno, 0),
    insinv_Comment = @insinv_Comment,
    insinv_StornoNumber = ISNULL(@insinv_StornoNumber, ''),
    insinv_Number = @insinv_Number,
    insinv_office_TechId = @insinv_office_TechId,
    insinv_user_TechId = @insinv_user_TechId,
    insinv_payment_UniId = @insinv_payment_UniId,
    insinv_Price = ISNULL(@insinv_Price, 0),
    insinv_insco_TechId = @insinv_insco_TechId,
    insinv_Paid = ISNULL(@insinv_Paid, 0),
    insinv_curr_UniId = ISNULL(@insinv_curr_UniId, 1),
    insinv_Delivered = ISNULL(@insinv_Delivered, 0),
    insinv_DeliveredDate = @insinv_DeliveredDate,
    insinv_res_TechId = ISNULL(@insinv_res_TechId, 0)
WHERE (insinv_UniId = @Original_insinv_UniId);
SELECT istInsuranceInvoice.insinv_UniId, istInsuranceInvoice.insinv_SysActive, istInsuranceInvoice.insinv_Name, istInsuranceInvoice.insinv_Postcode, istInsuranceInvoice.insinv_City, istInsuranceInvoice.insinv_Address, istInsuranceInvoice.insinv_country_UniId, istInsuranceInvoice.insinv_MakeOutDate, istInsuranceInvoice.insinv_FulfilmentDateFrom, istInsuranceInvoice.insinv_FulfilmentDateTo, istInsuranceInvoice.insinv_DeadlineDate, istInsuranceInvoice.insinv_PaymentDate, istInsuranceInvoice.insinv_StornoDate, istInsuranceInvoice.insinv_Printed, istInsuranceInvoice.insinv_PrintCount, istInsuranceInvoice.insinv_Storno, istInsuranceInvoice.insinv_Comment, istInsuranceInvoice.insinv_StornoNumber, istInsuranceInvoice.insinv_Number, istInsuranceInvoice.insinv_office_TechId, istInsuranceInvoice.insinv_user_TechId, istInsuranceInvoice.insinv_payment_UniId, istInsuranceInvoice.insinv_Price, istInsuranceInvoice.insinv_insco_TechId, istInsuranceInvoice.insinv_Paid, istInsuranceInvoice.insinv_curr_UniId, istInsuranceInvoice.insinv_Delivered, istInsuranceInvoice.insinv_DeliveredDate, istInsuranceInvoice.insinv_res_TechId,
    ISNULL(istReservation.res_Number, '') AS FoglalasSzam, ISNULL(istReservation.res_PositionNumber, '') AS PoziSzam, YEAR(istInsuranceInvoice.insinv_MakeOutDate) AS KiallitasEv
FROM istInsuranceInvoice
    LEFT OUTER JOIN istReservation ON istReservation.res_TechId = istInsuranceInvoice.insinv_res_TechId AND istReservation.res_SysActive = 1 AND istInsuranceInvoice.insinv_res_TechId <> 0
WHERE istInsuranceInvoice.insinv_UniId = @Original_insinv_UniId
GO

-- Storno of an invoice: the invoice is marked stornoed (insinv_Storno); a storno invoice with its own number,
-- the original's number as insinv_StornoNumber, today's date and the negated amounts and lines takes its
-- place, and the policies of the invoice are free to be invoiced again. Returns the storno invoice's id.
CREATE PROCEDURE dbo.istInsuranceInvoiceSP_Delete
(
    @Original_insinv_UniId int
)
AS
DECLARE @NewId int
DECLARE @Number nvarchar(8)
SET @Number = RIGHT('00000000' + CAST((SELECT COUNT(*) FROM istInsuranceInvoice) + 1 AS nvarchar(8)), 8)
INSERT INTO istInsuranceInvoice (insinv_SysActive, insinv_Name, insinv_Postcode, insinv_City, insinv_Address, insinv_country_UniId, insinv_MakeOutDate, insinv_FulfilmentDateFrom, insinv_FulfilmentDateTo, insinv_DeadlineDate, insinv_PaymentDate, insinv_StornoDate, insinv_Printed, insinv_PrintCount, insinv_Storno, insinv_Comment, insinv_StornoNumber, insinv_Number, insinv_office_TechId, insinv_user_TechId, insinv_payment_UniId, insinv_Price, insinv_insco_TechId, insinv_Paid, insinv_curr_UniId, insinv_Delivered, insinv_DeliveredDate, insinv_res_TechId)
SELECT insinv_SysActive, insinv_Name, insinv_Postcode, insinv_City, insinv_Address, insinv_country_UniId, GETDATE(), insinv_FulfilmentDateFrom, insinv_FulfilmentDateTo, insinv_DeadlineDate, NULL, GETDATE(), 0, 0, insinv_Storno, insinv_Comment, insinv_Number, @Number, insinv_office_TechId, insinv_user_TechId, insinv_payment_UniId, -insinv_Price, insinv_insco_TechId, 0, insinv_curr_UniId, insinv_Delivered, insinv_DeliveredDate, insinv_res_TechId
FROM istInsuranceInvoice WHERE insinv_UniId = @Original_insinv_UniId
SET @NewId = SCOPE_IDENTITY()
INSERT INTO istInsuranceInvoiceDetail (insinvdet_TechId, insinvdet_SysActive, insinvdet_insinv_UniId, insinvdet_InsNumber, insinvdet_Price, insinvdet_Amount, insinvdet_Name, insinvdet_SumPrice, insinvdet_Constant, insinvdet_ins_UniId)
SELECT insinvdet_TechId, insinvdet_SysActive, @NewId, insinvdet_InsNumber, -insinvdet_Price, insinvdet_Amount, insinvdet_Name, -insinvdet_SumPrice, insinvdet_Constant, insinvdet_ins_UniId
FROM istInsuranceInvoiceDetail WHERE insinvdet_insinv_UniId = @Original_insinv_UniId
UPDATE istInsurancePolicy SET ins_insinv_UniId = 0 WHERE ins_insinv_UniId = @Original_insinv_UniId
UPDATE istInsuranceInvoice SET insinv_Storno = 1 WHERE insinv_UniId = @Original_insinv_UniId
SELECT @NewId
GO

CREATE PROCEDURE dbo.istInsuranceInvoiceDetailSP_Select
(
    @insinvdet_insinv_UniId int
)
AS
SELECT insinvdet_UniId, insinvdet_TechId, insinvdet_SysActive, insinvdet_insinv_UniId, insinvdet_InsNumber, insinvdet_Price, insinvdet_Amount, insinvdet_Name, insinvdet_SumPrice, insinvdet_Constant, insinvdet_ins_UniId
FROM istInsuranceInvoiceDetail
WHERE insinvdet_insinv_UniId = @insinvdet_insinv_UniId AND insinvdet_SysActive = 1
ORDER BY insinvdet_UniId
GO

CREATE PROCEDURE dbo.istInsuranceInvoiceDetailSP_Insert
(
    @insinvdet_TechId int,
    @insinvdet_SysActive bit,
    @insinvdet_insinv_UniId int,
    @insinvdet_InsNumber nvarchar(8),
    @insinvdet_Price decimal(12,2),
    @insinvdet_Amount int,
    @insinvdet_Name nvarchar(50),
    @insinvdet_SumPrice decimal(12,2),
    @insinvdet_Constant nvarchar(10),
    @insinvdet_ins_UniId int
)
AS
INSERT INTO istInsuranceInvoiceDetail (insinvdet_TechId, insinvdet_SysActive, insinvdet_insinv_UniId, insinvdet_InsNumber, insinvdet_Price, insinvdet_Amount, insinvdet_Name, insinvdet_SumPrice, insinvdet_Constant, insinvdet_ins_UniId)
VALUES (@insinvdet_TechId, ISNULL(@insinvdet_SysActive, 1), @insinvdet_insinv_UniId, @insinvdet_InsNumber, ISNULL(@insinvdet_Price, 0), ISNULL(@insinvdet_Amount, 1), @insinvdet_Name, ISNULL(@insinvdet_SumPrice, 0), @insinvdet_Constant, @insinvdet_ins_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT insinvdet_UniId, insinvdet_TechId, insinvdet_SysActive, insinvdet_insinv_UniId, insinvdet_InsNumber, insinvdet_Price, insinvdet_Amount, insinvdet_Name, insinvdet_SumPrice, insinvdet_Constant, insinvdet_ins_UniId
FROM istInsuranceInvoiceDetail
WHERE insinvdet_UniId = @NewId
GO

CREATE PROCEDURE dbo.istInsuranceInvoiceDetailSP_Update
(
    @insinvdet_TechId int,
    @insinvdet_SysActive bit,
    @insinvdet_insinv_UniId int,
    @insinvdet_InsNumber nvarchar(8),
    @insinvdet_Price decimal(12,2),
    @insinvdet_Amount int,
    @insinvdet_Name nvarchar(50),
    @insinvdet_SumPrice decimal(12,2),
    @insinvdet_Constant nvarchar(10),
    @insinvdet_ins_UniId int,
    @Original_insinvdet_UniId int,
    @insinvdet_UniId int = NULL
)
AS
UPDATE istInsuranceInvoiceDetail SET
    insinvdet_TechId = @insinvdet_TechId,
    insinvdet_SysActive = ISNULL(@insinvdet_SysActive, 1),
    insinvdet_insinv_UniId = @insinvdet_insinv_UniId,
    insinvdet_InsNumber = @insinvdet_InsNumber,
    insinvdet_Price = ISNULL(@insinvdet_Price, 0),
    insinvdet_Amount = ISNULL(@insinvdet_Amount, 1),
    insinvdet_Name = @insinvdet_Name,
    insinvdet_SumPrice = ISNULL(@insinvdet_SumPrice, 0),
    insinvdet_Constant = @insinvdet_Constant,
    insinvdet_ins_UniId = @insinvdet_ins_UniId
WHERE (insinvdet_UniId = @Original_insinvdet_UniId);
SELECT insinvdet_UniId, insinvdet_TechId, insinvdet_SysActive, insinvdet_insinv_UniId, insinvdet_InsNumber, insinvdet_Price, insinvdet_Amount, insinvdet_Name, insinvdet_SumPrice, insinvdet_Constant, insinvdet_ins_UniId
FROM istInsuranceInvoiceDetail
WHERE insinvdet_UniId = @Original_insinvdet_UniId
GO

CREATE PROCEDURE dbo.istInsuranceInvoiceDetailSP_Delete
(
    @Original_insinvdet_UniId int
)
AS
DELETE FROM istInsuranceInvoiceDetail WHERE (insinvdet_UniId = @Original_insinvdet_UniId)
GO

-- Seed: one insurer with one geographic zone and one machine ("auto") product priced by the day, so the
-- insurance menus and the policy screen have something to offer.
INSERT INTO istInsuranceCompany (insco_TechId, insco_SysActive, insco_Name, insco_CompanyName, insco_Active, insco_InvoiceEnabled, insco_InvoiceStorno)
VALUES (7, 1, 'EUB', 'EUB Biztosító', 1, 1, 1)
GO
INSERT INTO istInsuranceGeo (insgeo_SysActive, insgeo_insco_TechId, insgeo_Name) VALUES (1, 7, 'Európa')
GO
INSERT INTO istInsuranceProduct (insprod_SysActive, insprod_insco_TechId, inspord_insgeo_UniId, insprod_Name, insprod_Code, insprod_Single, insprod_Family, insprod_Group, insprod_MinimumStrength, insprod_MaximumStrength, insprod_MinimumDays, insprod_MaximumDays, insprod_MinimumAge, insprod_MaximumAge, insprod_OrderBy, insprod_DateFrom, insprod_DateTo, insprod_NameOnPolicy, insprod_Manual, insprod_Auto)
VALUES (1, 7, 1, 'Utasbiztosítás Európa', '100', 1, 0, 0, 1, 10, 1, 365, 0, 99, 1, '1/1/2000', '12/31/2099', 'Utasbiztosítás', 1, 1)
GO
INSERT INTO istInsurancePrice (insprice_SysActive, insprice_insprod_UniId, insprice_DateFrom, insprice_DateTo, insprice_Fix, insprice_Daily, insprice_MinAge, insprice_MaxAge, insprice_MinimumDays, insprice_MaximumDays, insprice_Price)
VALUES (1, 1, '1/1/2000', '12/31/2099', 0, 1, 0, 99, 1, 365, 500)
GO
-- Its policy numbers: 10000001..10999999.
INSERT INTO istInsuranceCardRange (inscardrange_SysActive, inscardrange_DateFrom, inscardrange_DateTo, inscardrange_insco_TechId, inscardrange_NumberFrom, inscardrange_NumberTo, inscardrange_NumberNext)
VALUES (1, '1/1/2000', '12/31/2099', 7, 10000001, 10999999, 10000001)
GO
