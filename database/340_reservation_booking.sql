-- 340_reservation_booking.sql: the reservation itself (daldelorReservation and its pieces, nu3b2bParser,
-- the seating plan, the insurance from a reservation): its lines, contingent lines, turns and passengers
-- with their procedures, the functions the reservation's finance and search call, the lookup lists they
-- read, and the invoice made from a reservation. Runs after 330_reservation.sql, whose master data
-- (programmes, services, prices, contingents, transport) these read.

-- The reservation list (istListForm 4) opens a reservation by reflection.
UPDATE istListForm SET listform_AssemblyName = 'Reservation.dll', listform_FormName = 'Reservation.daldelorReservation' WHERE listform_UniId = 4
GO

-- The reservation screen's checks.
SET IDENTITY_INSERT dbo.istMessage ON
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (3401, 'daldelorReservation', 'A foglaláshoz ügyfelet kell választani!', 'The reservation needs a client!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (3402, 'daldelorReservation', 'Az utazás kezdete és vége kötelező, a vége nem lehet a kezdete előtt!', 'The travel dates are required, and the end cannot be before the start!', '')
SET IDENTITY_INSERT dbo.istMessage OFF
GO

-- Lookup lists of the reservation screens.
-- The units of 330_reservation.sql also say whether a price counts nights, days, the trip or the turn
-- (the reservation's line prices, the search and the booking wizard read them).
ALTER TABLE istUnitType ADD unittype_Night bit NOT NULL DEFAULT (0), unittype_Day bit NOT NULL DEFAULT (0), unittype_Trip bit NOT NULL DEFAULT (0), unittype_Turn bit NOT NULL DEFAULT (0)
GO

IF OBJECT_ID('dbo.istDateInterval') IS NULL
CREATE TABLE dbo.istDateInterval (
    dateint_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    dateint_SysActive bit NOT NULL DEFAULT (1),
    dateint_Name nvarchar(50),
    dateint_Value int
)
GO

IF (SELECT COUNT(*) FROM istDateInterval) = 0
INSERT INTO istDateInterval (dateint_Name, dateint_Value) VALUES ('1 hét', 7), ('2 hét', 14)
GO

-- The value in HUF of one unit of a currency on a day (the payment tool's rates): the last rate given for
-- that day or before (@Date, else @Now); HUF itself is 1.
CREATE FUNCTION dbo.GetCurrencyFulFillment (@curr_UniId int, @Date datetime, @Now datetime)
RETURNS decimal(12,4)
AS
BEGIN
    IF @curr_UniId = 1 RETURN 1
    RETURN ISNULL((SELECT TOP 1 currrate_Rate / CASE WHEN ISNULL(currrate_Amount, 0) = 0 THEN 1 ELSE currrate_Amount END FROM istCurrencyRate
        WHERE currrate_SysActive = 1 AND currrate_curr_UniId = @curr_UniId AND currrate_Date <= ISNULL(@Date, @Now) ORDER BY currrate_Date DESC), 0)
END
GO

-- Kinds of supplier invoices (the reservation's finance grid).
IF OBJECT_ID('dbo.istSupplierType') IS NULL
CREATE TABLE dbo.istSupplierType (
    supptype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    supptype_SysActive bit NOT NULL DEFAULT (1),
    supptype_Name nvarchar(50)
)
GO

IF (SELECT COUNT(*) FROM istSupplierType) = 0
INSERT INTO istSupplierType (supptype_Name) VALUES ('Szállítói számla')
GO

-- A reservation's service lines, the contingents they take (transport seats, rooms, head counts), its
-- turns, its passengers and which turns each passenger travels in.
CREATE TABLE dbo.istReservationDetail (
    resdet_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    resdet_SysActive bit NOT NULL DEFAULT (1),
    resdet_res_TechId int,
    resdet_progserv_UniId int,
    resdet_accom_UniId int,
    resdet_transgroup_UniId int,
    resdet_client_TechId int,
    resdet_unittype_UniId int,
    resdet_realizeservice_TechId int,
    resdet_Name nvarchar(200),
    resdet_ForeignName nvarchar(200),
    resdet_PriceGross decimal(12,2),
    resdet_Margin decimal(12,2),
    resdet_PriceVAT decimal(12,2),
    resdet_Brokerage decimal(12,2),
    resdet_Discount decimal(12,2),
    resdet_Person int,
    resdet_Amount int,
    resdet_PriceSum decimal(12,2),
    resdet_DateFrom datetime,
    resdet_DateTo datetime,
    resdet_DiscountPercent decimal(12,2),
    resdet_DiscountPercentBit bit NOT NULL DEFAULT (0),
    resdet_BrokeragePercent decimal(12,2),
    resdet_BrokeragePercentBit bit NOT NULL DEFAULT (0),
    resdet_SupplyPrice decimal(12,2),
    resdet_servprice_UniId int,
    resdet_Invoiceable bit NOT NULL DEFAULT (1),
    resdet_Insured bit NOT NULL DEFAULT (0),
    resdet_Generated bit NOT NULL DEFAULT (0),
    resdet_supply_UniId int,
    resdet_Room int,
    resdet_accomroomtype_UniId int,
    resdet_resturn_UniId int,
    resdet_supplycurr_UniId int
)
GO

CREATE TABLE dbo.istReservationDetailCont (
    resdetcont_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    resdetcont_SysActive bit NOT NULL DEFAULT (1),
    resdetcont_resdet_UniId int,
    resdetcont_transcont_UniId int,
    resdetcont_transstage_UniId int,
    resdetcont_HeadCount int,
    resdetcont_accomcont_UniId int,
    resdetcont_Amount int,
    resdetcont_headcont_UniId int,
    resdetcont_Request int,
    resdetcont_Requested int,
    resdetcont_Deleted int NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istReservationTurn (
    resturn_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    resturn_SysActive bit NOT NULL DEFAULT (1),
    resturn_res_TechId int,
    resturn_Name nvarchar(100),
    resturn_DateFrom datetime,
    resturn_DateTo datetime,
    resturn_HeadCount int
)
GO

CREATE TABLE dbo.istReservationPassenger (
    respass_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    respass_SysActive bit NOT NULL DEFAULT (1),
    respass_pass_TechId int,
    respass_res_TechId int,
    respass_Name nvarchar(200),
    respass_DateOfBirth datetime,
    respass_Child bit NOT NULL DEFAULT (0),
    respass_Main bit NOT NULL DEFAULT (0),
    respass_mister_UniId int,
    respass_accom_UniId int,
    respass_insdet_UniId int
)
GO

CREATE TABLE dbo.istReservationPassengerTurn (
    respassturn_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    respassturn_SysActive bit NOT NULL DEFAULT (1),
    respassturn_res_TechId int,
    respassturn_respass_UniId int,
    respassturn_resturn_UniId int,
    respassturn_accom_UniId int,
    respassturn_roomtype_UniId int,
    respassturn_supply_UniId int,
    respassturn_transtype_UniId int
)
GO

-- The reservation: a new one gets its TechId (its key), its number (a running number of six digits)
-- and hands back its row; office and user come from the screen.
CREATE PROCEDURE dbo.istReservationSP_Select
(
    @res_UniId int = 0,
    @res_Number nvarchar(200) = NULL,
    @res_PositionNumber nvarchar(200) = NULL,
    @res_ClientName nvarchar(200) = NULL
)
AS
SELECT istReservation.* FROM istReservation
WHERE res_SysActive = 1 AND (ISNULL(@res_UniId, 0) = 0 OR res_UniId = @res_UniId)
    AND (@res_Number IS NULL OR res_Number LIKE @res_Number + '%')
    AND (@res_PositionNumber IS NULL OR res_PositionNumber LIKE @res_PositionNumber + '%')
    AND (@res_ClientName IS NULL OR res_ClientName LIKE '%' + @res_ClientName + '%')
ORDER BY res_BookingDate DESC
GO

CREATE PROCEDURE dbo.istReservationSP_Insert
(
    @res_SysActive bit = 1, @res_TechId int = 0, @res_client_TechId_TourOperator int = NULL, @res_client_TechId_Sales int = NULL,
    @res_user_TechId int = NULL, @res_office_TechId int = NULL, @res_curr_UniId int = NULL, @res_client_TechId int = NULL,
    @res_resstat_UniId int = NULL, @res_restype_UniId int = NULL, @res_program_UniId int = NULL, @res_catalog_UniId int = NULL,
    @res_transtype_UniId int = NULL, @res_Number nvarchar(200) = NULL, @res_NumberSales nvarchar(200) = NULL,
    @res_PositionNumber nvarchar(200) = NULL, @res_DateFrom datetime = NULL, @res_DateTo datetime = NULL,
    @res_BookingDate datetime = NULL, @res_ConditionalDate datetime = NULL, @res_DeadlineDate datetime = NULL,
    @res_Adult tinyint = NULL, @res_Child tinyint = NULL, @res_Infant tinyint = NULL, @res_Comment nvarchar(200) = NULL,
    @res_Price decimal(12,2) = NULL, @res_Margin decimal(12,2) = NULL, @res_Brokerage decimal(12,2) = NULL,
    @res_Discount decimal(12,2) = NULL, @res_ContractPrinted bit = NULL, @res_VoucherPrinted bit = NULL,
    @res_OrderFormPrinted bit = NULL, @res_TravCondPrinted bit = NULL, @res_TravelTicketPrinted bit = NULL,
    @res_ClientName nvarchar(200) = NULL, @res_ClientPostCode nvarchar(200) = NULL, @res_ClientCity nvarchar(200) = NULL,
    @res_ClientAddress nvarchar(200) = NULL, @res_ClientCountry_UniId int = NULL, @res_ClientPhone nvarchar(200) = NULL,
    @res_ClientMobile nvarchar(200) = NULL, @res_ClientFax nvarchar(200) = NULL, @res_ClientMail nvarchar(200) = NULL,
    @res_Program nvarchar(200) = NULL, @res_ConfirmationPrinted bit = NULL, @res_SubNumber nvarchar(200) = NULL,
    @res_admin_TechId int = NULL, @res_orgstatus_UniId int = NULL, @res_Several bit = NULL, @res_Accomodation nvarchar(200) = NULL,
    @res_ResellerAgent bit = NULL, @res_ResellerConsignee bit = NULL, @res_media_UniId int = NULL,
    @res_StornoInsurance bit = NULL, @res_OnlyTransport bit = NULL, @res_StornoDate datetime = NULL, @res_region_UniId int = NULL,
    @res_Penalty nvarchar(200) = NULL
)
AS
INSERT INTO istReservation (res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, res_media_UniId, res_StornoInsurance, res_OnlyTransport, res_StornoDate, res_region_UniId, res_Penalty)
VALUES (ISNULL(@res_SysActive, 1), ISNULL(@res_client_TechId_TourOperator, 0), ISNULL(@res_client_TechId_Sales, 0), @res_user_TechId, @res_office_TechId, ISNULL(@res_curr_UniId, 1), @res_client_TechId, ISNULL(@res_resstat_UniId, 1), @res_restype_UniId, @res_program_UniId, @res_catalog_UniId, @res_transtype_UniId,
    ISNULL(NULLIF(@res_Number, ''), RIGHT('000000' + CAST((SELECT COUNT(*) + 1 FROM istReservation) AS nvarchar(10)), 6)),
    @res_NumberSales, @res_PositionNumber, @res_DateFrom, @res_DateTo, ISNULL(@res_BookingDate, GETDATE()), @res_ConditionalDate, @res_DeadlineDate, ISNULL(@res_Adult, 0), ISNULL(@res_Child, 0), ISNULL(@res_Infant, 0), @res_Comment, ISNULL(@res_Price, 0), ISNULL(@res_Margin, 0), ISNULL(@res_Brokerage, 0), ISNULL(@res_Discount, 0), ISNULL(@res_ContractPrinted, 0), ISNULL(@res_VoucherPrinted, 0), ISNULL(@res_OrderFormPrinted, 0), ISNULL(@res_TravCondPrinted, 0), ISNULL(@res_TravelTicketPrinted, 0), @res_ClientName, @res_ClientPostCode, @res_ClientCity, @res_ClientAddress, @res_ClientCountry_UniId, @res_ClientPhone, @res_ClientMobile, @res_ClientFax, @res_ClientMail, @res_Program, ISNULL(@res_ConfirmationPrinted, 0), @res_SubNumber, @res_admin_TechId, @res_orgstatus_UniId, ISNULL(@res_Several, 0), @res_Accomodation, ISNULL(@res_ResellerAgent, 0), ISNULL(@res_ResellerConsignee, 0), @res_media_UniId, ISNULL(@res_StornoInsurance, 0), ISNULL(@res_OnlyTransport, 0), @res_StornoDate, @res_region_UniId, @res_Penalty);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
UPDATE istReservation SET res_TechId = @NewId WHERE res_UniId = @NewId
SELECT istReservation.* FROM istReservation WHERE res_UniId = @NewId
GO

CREATE PROCEDURE dbo.istReservationSP_Update
(
    @Original_res_UniId int, @res_client_TechId_TourOperator int = NULL, @res_client_TechId_Sales int = NULL,
    @res_curr_UniId int = NULL, @res_client_TechId int = NULL, @res_resstat_UniId int = NULL, @res_restype_UniId int = NULL,
    @res_program_UniId int = NULL, @res_catalog_UniId int = NULL, @res_transtype_UniId int = NULL,
    @res_NumberSales nvarchar(200) = NULL, @res_PositionNumber nvarchar(200) = NULL, @res_DateFrom datetime = NULL,
    @res_DateTo datetime = NULL, @res_BookingDate datetime = NULL, @res_ConditionalDate datetime = NULL,
    @res_DeadlineDate datetime = NULL, @res_Adult tinyint = NULL, @res_Child tinyint = NULL, @res_Infant tinyint = NULL,
    @res_Comment nvarchar(200) = NULL, @res_Price decimal(12,2) = NULL, @res_Margin decimal(12,2) = NULL,
    @res_Brokerage decimal(12,2) = NULL, @res_Discount decimal(12,2) = NULL, @res_VoucherPrinted bit = NULL,
    @res_ClientName nvarchar(200) = NULL, @res_ClientPostCode nvarchar(200) = NULL, @res_ClientCity nvarchar(200) = NULL,
    @res_ClientAddress nvarchar(200) = NULL, @res_ClientCountry_UniId int = NULL, @res_ClientPhone nvarchar(200) = NULL, @res_ClientMail nvarchar(200) = NULL,
    @res_Program nvarchar(200) = NULL, @res_Accomodation nvarchar(200) = NULL, @res_ResellerAgent bit = NULL,
    @res_media_UniId int = NULL, @res_StornoInsurance bit = NULL, @res_OnlyTransport bit = NULL,
    @res_StornoDate datetime = NULL, @res_region_UniId int = NULL, @res_Penalty nvarchar(200) = NULL
)
AS
UPDATE istReservation
SET res_client_TechId_TourOperator = ISNULL(@res_client_TechId_TourOperator, 0), res_client_TechId_Sales = ISNULL(@res_client_TechId_Sales, 0),
    res_curr_UniId = ISNULL(@res_curr_UniId, 1), res_client_TechId = @res_client_TechId, res_resstat_UniId = ISNULL(@res_resstat_UniId, 1),
    res_restype_UniId = @res_restype_UniId, res_program_UniId = @res_program_UniId, res_catalog_UniId = @res_catalog_UniId,
    res_transtype_UniId = @res_transtype_UniId, res_NumberSales = @res_NumberSales, res_PositionNumber = @res_PositionNumber,
    res_DateFrom = @res_DateFrom, res_DateTo = @res_DateTo, res_BookingDate = @res_BookingDate, res_ConditionalDate = @res_ConditionalDate,
    res_DeadlineDate = @res_DeadlineDate, res_Adult = ISNULL(@res_Adult, 0), res_Child = ISNULL(@res_Child, 0), res_Infant = ISNULL(@res_Infant, 0),
    res_Comment = @res_Comment, res_Price = ISNULL(@res_Price, 0), res_Margin = ISNULL(@res_Margin, 0), res_Brokerage = ISNULL(@res_Brokerage, 0),
    res_Discount = ISNULL(@res_Discount, 0), res_VoucherPrinted = ISNULL(@res_VoucherPrinted, 0), res_ClientName = @res_ClientName,
    res_ClientPostCode = @res_ClientPostCode, res_ClientCity = @res_ClientCity, res_ClientAddress = @res_ClientAddress, res_ClientCountry_UniId = @res_ClientCountry_UniId,
    res_ClientPhone = @res_ClientPhone, res_ClientMail = @res_ClientMail, res_Program = @res_Program, res_Accomodation = @res_Accomodation,
    res_ResellerAgent = ISNULL(@res_ResellerAgent, 0), res_media_UniId = @res_media_UniId, res_StornoInsurance = ISNULL(@res_StornoInsurance, 0),
    res_OnlyTransport = ISNULL(@res_OnlyTransport, 0), res_StornoDate = @res_StornoDate, res_region_UniId = @res_region_UniId, res_Penalty = @res_Penalty
WHERE res_UniId = @Original_res_UniId;
SELECT istReservation.* FROM istReservation WHERE res_UniId = @Original_res_UniId
GO

CREATE PROCEDURE dbo.istReservationSP_Delete
(
    @Original_res_UniId int
)
AS
UPDATE istReservation SET res_SysActive = 0 WHERE res_UniId = @Original_res_UniId
GO

-- The service lines of a reservation, with the names the reservation's grid shows.
CREATE PROCEDURE dbo.istReservationDetailSP_Select
(
    @resdet_res_TechId int
)
AS
SELECT resdet_UniId, resdet_SysActive, resdet_res_TechId, ISNULL(resdet_progserv_UniId, 0) AS resdet_progserv_UniId, ISNULL(resdet_accom_UniId, 0) AS resdet_accom_UniId,
    ISNULL(resdet_transgroup_UniId, 0) AS resdet_transgroup_UniId, ISNULL(resdet_client_TechId, 0) AS resdet_client_TechId, ISNULL(resdet_unittype_UniId, 0) AS resdet_unittype_UniId,
    ISNULL(resdet_realizeservice_TechId, 0) AS resdet_realizeservice_TechId, resdet_Name, ISNULL(resdet_ForeignName, '') AS resdet_ForeignName, resdet_PriceGross, resdet_Margin,
    resdet_PriceVAT, resdet_Brokerage, resdet_Discount, resdet_Person, resdet_Amount, resdet_PriceSum, resdet_DateFrom, resdet_DateTo, ISNULL(resdet_DiscountPercent, 0) AS resdet_DiscountPercent,
    resdet_DiscountPercentBit, ISNULL(resdet_BrokeragePercent, 0) AS resdet_BrokeragePercent, resdet_BrokeragePercentBit, ISNULL(resdet_SupplyPrice, 0) AS resdet_SupplyPrice,
    resdet_servprice_UniId, resdet_Invoiceable, resdet_Insured, resdet_Generated, ISNULL(resdet_supply_UniId, 0) AS resdet_supply_UniId, resdet_Room,
    ISNULL(resdet_accomroomtype_UniId, 0) AS resdet_accomroomtype_UniId, resdet_resturn_UniId, ISNULL(resdet_supplycurr_UniId, 1) AS resdet_supplycurr_UniId,
    ISNULL(istAccomodation.accom_Name, '') AS accom_Name, ISNULL(istAccomodation.accom_Code, '') AS accom_Code, istAccomodation.accom_PostCode, istAccomodation.accom_Address,
    istAccomodation.accom_Phone, ISNULL(istClient.client_Name, '') AS client_Name, istUnitType.unittype_Name, istUnitType.unittype_Unit, istUnitType.unittype_Person,
    istReservationTurn.resturn_Name, istTransportGroup.transgroup_Name, istAccomRoomType.accomroomtype_Bed, istAccomRoomType.accomroomtype_ExtraBed
FROM istReservationDetail
    LEFT OUTER JOIN istAccomodation ON istAccomodation.accom_UniId = istReservationDetail.resdet_accom_UniId
    LEFT OUTER JOIN istClient ON istClient.client_TechId = istReservationDetail.resdet_client_TechId AND istClient.client_SysActive = 1
    LEFT OUTER JOIN istUnitType ON istUnitType.unittype_UniId = istReservationDetail.resdet_unittype_UniId
    LEFT OUTER JOIN istReservationTurn ON istReservationTurn.resturn_UniId = istReservationDetail.resdet_resturn_UniId
    LEFT OUTER JOIN istTransportGroup ON istTransportGroup.transgroup_UniId = istReservationDetail.resdet_transgroup_UniId
    LEFT OUTER JOIN istAccomRoomType ON istAccomRoomType.accomroomtype_UniId = istReservationDetail.resdet_accomroomtype_UniId
WHERE resdet_SysActive = 1 AND resdet_res_TechId = @resdet_res_TechId
ORDER BY resdet_UniId
GO

CREATE PROCEDURE dbo.istReservationDetailSP_Insert
(
    @resdet_SysActive bit = 1, @resdet_res_TechId int, @resdet_progserv_UniId int = NULL, @resdet_accom_UniId int = NULL,
    @resdet_transgroup_UniId int = NULL, @resdet_client_TechId int = NULL, @resdet_unittype_UniId int = NULL,
    @resdet_realizeservice_TechId int = NULL, @resdet_Name nvarchar(200) = NULL, @resdet_ForeignName nvarchar(200) = NULL,
    @resdet_PriceGross decimal(12,2) = NULL, @resdet_Margin decimal(12,2) = NULL, @resdet_PriceVAT decimal(12,2) = NULL,
    @resdet_Brokerage decimal(12,2) = NULL, @resdet_Discount decimal(12,2) = NULL, @resdet_Person int = NULL, @resdet_Amount int = NULL,
    @resdet_PriceSum decimal(12,2) = NULL, @resdet_DateFrom datetime = NULL, @resdet_DateTo datetime = NULL,
    @resdet_DiscountPercent decimal(12,2) = NULL, @resdet_DiscountPercentBit bit = NULL, @resdet_BrokeragePercent decimal(12,2) = NULL,
    @resdet_BrokeragePercentBit bit = NULL, @resdet_SupplyPrice decimal(12,2) = NULL, @resdet_servprice_UniId int = NULL,
    @resdet_Invoiceable bit = NULL, @resdet_Insured bit = NULL, @resdet_Generated bit = NULL, @resdet_supply_UniId int = NULL,
    @resdet_Room int = NULL, @resdet_accomroomtype_UniId int = NULL, @resdet_resturn_UniId int = NULL, @resdet_supplycurr_UniId int = NULL
)
AS
INSERT INTO istReservationDetail (resdet_SysActive, resdet_res_TechId, resdet_progserv_UniId, resdet_accom_UniId, resdet_transgroup_UniId, resdet_client_TechId, resdet_unittype_UniId, resdet_realizeservice_TechId, resdet_Name, resdet_ForeignName, resdet_PriceGross, resdet_Margin, resdet_PriceVAT, resdet_Brokerage, resdet_Discount, resdet_Person, resdet_Amount, resdet_PriceSum, resdet_DateFrom, resdet_DateTo, resdet_DiscountPercent, resdet_DiscountPercentBit, resdet_BrokeragePercent, resdet_BrokeragePercentBit, resdet_SupplyPrice, resdet_servprice_UniId, resdet_Invoiceable, resdet_Insured, resdet_Generated, resdet_supply_UniId, resdet_Room, resdet_accomroomtype_UniId, resdet_resturn_UniId, resdet_supplycurr_UniId)
VALUES (ISNULL(@resdet_SysActive, 1), @resdet_res_TechId, @resdet_progserv_UniId, @resdet_accom_UniId, @resdet_transgroup_UniId, @resdet_client_TechId, @resdet_unittype_UniId, @resdet_realizeservice_TechId, @resdet_Name, @resdet_ForeignName, ISNULL(@resdet_PriceGross, 0), ISNULL(@resdet_Margin, 0), ISNULL(@resdet_PriceVAT, 0), ISNULL(@resdet_Brokerage, 0), ISNULL(@resdet_Discount, 0), ISNULL(@resdet_Person, 0), ISNULL(@resdet_Amount, 0), ISNULL(@resdet_PriceSum, 0), @resdet_DateFrom, @resdet_DateTo, ISNULL(@resdet_DiscountPercent, 0), ISNULL(@resdet_DiscountPercentBit, 0), ISNULL(@resdet_BrokeragePercent, 0), ISNULL(@resdet_BrokeragePercentBit, 0), ISNULL(@resdet_SupplyPrice, 0), @resdet_servprice_UniId, ISNULL(@resdet_Invoiceable, 1), ISNULL(@resdet_Insured, 0), ISNULL(@resdet_Generated, 0), @resdet_supply_UniId, @resdet_Room, @resdet_accomroomtype_UniId, @resdet_resturn_UniId, @resdet_supplycurr_UniId);
SELECT istReservationDetail.* FROM istReservationDetail WHERE resdet_UniId = SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istReservationDetailSP_Update
(
    @Original_resdet_UniId int, @resdet_SysActive bit = 1, @resdet_res_TechId int, @resdet_progserv_UniId int = NULL,
    @resdet_accom_UniId int = NULL, @resdet_transgroup_UniId int = NULL, @resdet_client_TechId int = NULL,
    @resdet_unittype_UniId int = NULL, @resdet_realizeservice_TechId int = NULL, @resdet_Name nvarchar(200) = NULL,
    @resdet_ForeignName nvarchar(200) = NULL, @resdet_PriceGross decimal(12,2) = NULL, @resdet_Margin decimal(12,2) = NULL,
    @resdet_PriceVAT decimal(12,2) = NULL, @resdet_Brokerage decimal(12,2) = NULL, @resdet_Discount decimal(12,2) = NULL,
    @resdet_Person int = NULL, @resdet_Amount int = NULL, @resdet_PriceSum decimal(12,2) = NULL, @resdet_DateFrom datetime = NULL,
    @resdet_DateTo datetime = NULL, @resdet_SupplyPrice decimal(12,2) = NULL, @resdet_Invoiceable bit = NULL,
    @resdet_Insured bit = NULL, @resdet_accomroomtype_UniId int = NULL, @resdet_resturn_UniId int = NULL,
    @resdet_supply_UniId int = NULL, @resdet_supplycurr_UniId int = NULL, @resdet_servprice_UniId int = NULL, @resdet_Room int = NULL,
    @resdet_Generated bit = NULL, @resdet_DiscountPercent decimal(12,2) = NULL, @resdet_DiscountPercentBit bit = NULL,
    @resdet_BrokeragePercent decimal(12,2) = NULL, @resdet_BrokeragePercentBit bit = NULL
)
AS
UPDATE istReservationDetail
SET resdet_SysActive = ISNULL(@resdet_SysActive, 1), resdet_res_TechId = @resdet_res_TechId, resdet_progserv_UniId = @resdet_progserv_UniId,
    resdet_accom_UniId = @resdet_accom_UniId, resdet_transgroup_UniId = @resdet_transgroup_UniId, resdet_client_TechId = @resdet_client_TechId,
    resdet_unittype_UniId = @resdet_unittype_UniId, resdet_realizeservice_TechId = @resdet_realizeservice_TechId, resdet_Name = @resdet_Name,
    resdet_ForeignName = @resdet_ForeignName, resdet_PriceGross = ISNULL(@resdet_PriceGross, 0), resdet_Margin = ISNULL(@resdet_Margin, 0),
    resdet_PriceVAT = ISNULL(@resdet_PriceVAT, 0), resdet_Brokerage = ISNULL(@resdet_Brokerage, 0), resdet_Discount = ISNULL(@resdet_Discount, 0),
    resdet_Person = ISNULL(@resdet_Person, 0), resdet_Amount = ISNULL(@resdet_Amount, 0), resdet_PriceSum = ISNULL(@resdet_PriceSum, 0),
    resdet_DateFrom = @resdet_DateFrom, resdet_DateTo = @resdet_DateTo, resdet_SupplyPrice = ISNULL(@resdet_SupplyPrice, 0),
    resdet_Invoiceable = ISNULL(@resdet_Invoiceable, 1), resdet_Insured = ISNULL(@resdet_Insured, 0),
    resdet_accomroomtype_UniId = @resdet_accomroomtype_UniId, resdet_resturn_UniId = @resdet_resturn_UniId,
    resdet_supply_UniId = @resdet_supply_UniId, resdet_supplycurr_UniId = @resdet_supplycurr_UniId, resdet_servprice_UniId = @resdet_servprice_UniId,
    resdet_Room = @resdet_Room, resdet_Generated = ISNULL(@resdet_Generated, 0), resdet_DiscountPercent = ISNULL(@resdet_DiscountPercent, 0),
    resdet_DiscountPercentBit = ISNULL(@resdet_DiscountPercentBit, 0), resdet_BrokeragePercent = ISNULL(@resdet_BrokeragePercent, 0),
    resdet_BrokeragePercentBit = ISNULL(@resdet_BrokeragePercentBit, 0)
WHERE resdet_UniId = @Original_resdet_UniId;
SELECT istReservationDetail.* FROM istReservationDetail WHERE resdet_UniId = @Original_resdet_UniId
GO

CREATE PROCEDURE dbo.istReservationDetailSP_Delete
(
    @Original_resdet_UniId int
)
AS
UPDATE istReservationDetail SET resdet_SysActive = 0 WHERE resdet_UniId = @Original_resdet_UniId
UPDATE istReservationDetailCont SET resdetcont_SysActive = 0 WHERE resdetcont_resdet_UniId = @Original_resdet_UniId
GO

-- The contingent lines: the seat of a transport departure, the room of an accommodation day or a head
-- count; @resdetcont_CheckCont is the caller's request that the contingent be checked (the booked
-- rooms are counted from these lines).
CREATE PROCEDURE dbo.istReservationDetailContSP_Select
(
    @resdet_res_TechId int
)
AS
SELECT istReservationDetailCont.*, istReservationDetail.resdet_res_TechId
FROM istReservationDetailCont INNER JOIN istReservationDetail ON istReservationDetail.resdet_UniId = istReservationDetailCont.resdetcont_resdet_UniId
WHERE resdetcont_SysActive = 1 AND resdet_SysActive = 1 AND resdet_res_TechId = @resdet_res_TechId
GO

CREATE PROCEDURE dbo.istReservationDetailContSP_Insert
(
    @resdetcont_SysActive bit = 1, @resdetcont_resdet_UniId int, @resdetcont_transcont_UniId int = NULL,
    @resdetcont_transstage_UniId int = NULL, @resdetcont_HeadCount int = NULL, @resdetcont_accomcont_UniId int = NULL,
    @resdetcont_Amount int = NULL, @resdetcont_headcont_UniId int = NULL, @resdetcont_Requested int = NULL,
    @resdetcont_Request int = NULL, @resdetcont_CheckCont bit = 1
)
AS
INSERT INTO istReservationDetailCont (resdetcont_SysActive, resdetcont_resdet_UniId, resdetcont_transcont_UniId, resdetcont_transstage_UniId, resdetcont_HeadCount, resdetcont_accomcont_UniId, resdetcont_Amount, resdetcont_headcont_UniId, resdetcont_Requested, resdetcont_Request)
VALUES (ISNULL(@resdetcont_SysActive, 1), @resdetcont_resdet_UniId, ISNULL(@resdetcont_transcont_UniId, 0), ISNULL(@resdetcont_transstage_UniId, 0), ISNULL(@resdetcont_HeadCount, 0), ISNULL(@resdetcont_accomcont_UniId, 0), ISNULL(@resdetcont_Amount, 0), ISNULL(@resdetcont_headcont_UniId, 0), ISNULL(@resdetcont_Requested, 0), ISNULL(@resdetcont_Request, 0));
SELECT istReservationDetailCont.* FROM istReservationDetailCont WHERE resdetcont_UniId = SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istReservationDetailContSP_Update
(
    @Original_resdetcont_UniId int, @resdetcont_UniId int = NULL, @resdetcont_SysActive bit = 1, @resdetcont_resdet_UniId int,
    @resdetcont_transcont_UniId int = NULL, @resdetcont_transstage_UniId int = NULL, @resdetcont_HeadCount int = NULL,
    @resdetcont_accomcont_UniId int = NULL, @resdetcont_Amount int = NULL, @resdetcont_headcont_UniId int = NULL,
    @resdetcont_Requested int = NULL, @resdetcont_Request int = NULL, @resdetcont_Deleted int = 0, @resdetcont_CheckCont bit = 1
)
AS
UPDATE istReservationDetailCont
SET resdetcont_SysActive = ISNULL(@resdetcont_SysActive, 1), resdetcont_resdet_UniId = @resdetcont_resdet_UniId,
    resdetcont_transcont_UniId = ISNULL(@resdetcont_transcont_UniId, 0), resdetcont_transstage_UniId = ISNULL(@resdetcont_transstage_UniId, 0),
    resdetcont_HeadCount = ISNULL(@resdetcont_HeadCount, 0), resdetcont_accomcont_UniId = ISNULL(@resdetcont_accomcont_UniId, 0),
    resdetcont_Amount = ISNULL(@resdetcont_Amount, 0), resdetcont_headcont_UniId = ISNULL(@resdetcont_headcont_UniId, 0),
    resdetcont_Requested = ISNULL(@resdetcont_Requested, 0), resdetcont_Request = ISNULL(@resdetcont_Request, 0),
    resdetcont_Deleted = ISNULL(@resdetcont_Deleted, 0)
WHERE resdetcont_UniId = @Original_resdetcont_UniId;
SELECT istReservationDetailCont.* FROM istReservationDetailCont WHERE resdetcont_UniId = @Original_resdetcont_UniId
GO

CREATE PROCEDURE dbo.istReservationDetailContSP_Delete
(
    @Original_resdetcont_UniId int,
    @resdetcont_CheckCont bit = 1
)
AS
UPDATE istReservationDetailCont SET resdetcont_SysActive = 0 WHERE resdetcont_UniId = @Original_resdetcont_UniId
GO

CREATE PROCEDURE dbo.istReservationTurnSP_Select
(
    @resturn_res_TechId int
)
AS
SELECT istReservationTurn.* FROM istReservationTurn WHERE resturn_SysActive = 1 AND resturn_res_TechId = @resturn_res_TechId ORDER BY resturn_DateFrom
GO

CREATE PROCEDURE dbo.istReservationTurnSP_Insert
(
    @resturn_SysActive bit = 1, @resturn_res_TechId int, @resturn_Name nvarchar(100) = NULL, @resturn_DateFrom datetime = NULL,
    @resturn_DateTo datetime = NULL, @resturn_HeadCount int = NULL
)
AS
INSERT INTO istReservationTurn (resturn_SysActive, resturn_res_TechId, resturn_Name, resturn_DateFrom, resturn_DateTo, resturn_HeadCount)
VALUES (ISNULL(@resturn_SysActive, 1), @resturn_res_TechId, @resturn_Name, @resturn_DateFrom, @resturn_DateTo, ISNULL(@resturn_HeadCount, 0));
SELECT istReservationTurn.* FROM istReservationTurn WHERE resturn_UniId = SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istReservationTurnSP_Update
(
    @Original_resturn_UniId int, @resturn_SysActive bit = 1, @resturn_res_TechId int, @resturn_Name nvarchar(100) = NULL,
    @resturn_DateFrom datetime = NULL, @resturn_DateTo datetime = NULL, @resturn_HeadCount int = NULL
)
AS
UPDATE istReservationTurn
SET resturn_SysActive = ISNULL(@resturn_SysActive, 1), resturn_res_TechId = @resturn_res_TechId, resturn_Name = @resturn_Name,
    resturn_DateFrom = @resturn_DateFrom, resturn_DateTo = @resturn_DateTo, resturn_HeadCount = ISNULL(@resturn_HeadCount, 0)
WHERE resturn_UniId = @Original_resturn_UniId;
SELECT istReservationTurn.* FROM istReservationTurn WHERE resturn_UniId = @Original_resturn_UniId
GO

CREATE PROCEDURE dbo.istReservationTurnSP_Delete
(
    @Original_resturn_UniId int
)
AS
UPDATE istReservationTurn SET resturn_SysActive = 0 WHERE resturn_UniId = @Original_resturn_UniId
GO

-- The passengers of a reservation; the insurance from a reservation lists those with no policy yet
-- (ins_UniId is NULL).
CREATE PROCEDURE dbo.istReservationPassengerSP_Select
(
    @respass_res_TechId int
)
AS
SELECT istReservationPassenger.*, istInsuranceDetail.insdet_ins_UniId AS ins_UniId
FROM istReservationPassenger
    LEFT OUTER JOIN istInsuranceDetail ON istInsuranceDetail.insdet_UniId = istReservationPassenger.respass_insdet_UniId
WHERE respass_SysActive = 1 AND respass_res_TechId = @respass_res_TechId
ORDER BY respass_UniId
GO

CREATE PROCEDURE dbo.istReservationPassengerSP_Insert
(
    @respass_SysActive bit = 1, @respass_pass_TechId int = NULL, @respass_res_TechId int, @respass_Name nvarchar(200) = NULL,
    @respass_DateOfBirth datetime = NULL, @respass_Child bit = NULL, @respass_Main bit = NULL, @respass_mister_UniId int = NULL,
    @respass_accom_UniId int = NULL, @respass_insdet_UniId int = NULL
)
AS
INSERT INTO istReservationPassenger (respass_SysActive, respass_pass_TechId, respass_res_TechId, respass_Name, respass_DateOfBirth, respass_Child, respass_Main, respass_mister_UniId, respass_accom_UniId, respass_insdet_UniId)
VALUES (ISNULL(@respass_SysActive, 1), ISNULL(@respass_pass_TechId, 0), @respass_res_TechId, @respass_Name, @respass_DateOfBirth, ISNULL(@respass_Child, 0), ISNULL(@respass_Main, 0), @respass_mister_UniId, @respass_accom_UniId, NULLIF(@respass_insdet_UniId, 0));
SELECT istReservationPassenger.* FROM istReservationPassenger WHERE respass_UniId = SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istReservationPassengerSP_Update
(
    @Original_respass_UniId int, @respass_SysActive bit = 1, @respass_pass_TechId int = NULL, @respass_res_TechId int,
    @respass_Name nvarchar(200) = NULL, @respass_DateOfBirth datetime = NULL, @respass_Child bit = NULL, @respass_Main bit = NULL,
    @respass_mister_UniId int = NULL, @respass_accom_UniId int = NULL, @respass_insdet_UniId int = NULL
)
AS
UPDATE istReservationPassenger
SET respass_SysActive = ISNULL(@respass_SysActive, 1), respass_pass_TechId = ISNULL(@respass_pass_TechId, 0), respass_res_TechId = @respass_res_TechId,
    respass_Name = @respass_Name, respass_DateOfBirth = @respass_DateOfBirth, respass_Child = ISNULL(@respass_Child, 0),
    respass_Main = ISNULL(@respass_Main, 0), respass_mister_UniId = @respass_mister_UniId, respass_accom_UniId = @respass_accom_UniId,
    respass_insdet_UniId = ISNULL(NULLIF(@respass_insdet_UniId, 0), respass_insdet_UniId)
WHERE respass_UniId = @Original_respass_UniId;
SELECT istReservationPassenger.* FROM istReservationPassenger WHERE respass_UniId = @Original_respass_UniId
GO

CREATE PROCEDURE dbo.istReservationPassengerSP_Delete
(
    @Original_respass_UniId int
)
AS
UPDATE istReservationPassenger SET respass_SysActive = 0 WHERE respass_UniId = @Original_respass_UniId
UPDATE istReservationPassengerTurn SET respassturn_SysActive = 0 WHERE respassturn_respass_UniId = @Original_respass_UniId
GO

CREATE PROCEDURE dbo.istReservationPassengerTurnSP_Select
(
    @respassturn_res_TechId int
)
AS
SELECT istReservationPassengerTurn.* FROM istReservationPassengerTurn WHERE respassturn_SysActive = 1 AND respassturn_res_TechId = @respassturn_res_TechId
GO

CREATE PROCEDURE dbo.istReservationPassengerTurnSP_Insert
(
    @respassturn_SysActive bit = 1, @respassturn_res_TechId int, @respassturn_respass_UniId int, @respassturn_resturn_UniId int,
    @respassturn_accom_UniId int = NULL, @respassturn_roomtype_UniId int = NULL, @respassturn_supply_UniId int = NULL,
    @respassturn_transtype_UniId int = NULL
)
AS
INSERT INTO istReservationPassengerTurn (respassturn_SysActive, respassturn_res_TechId, respassturn_respass_UniId, respassturn_resturn_UniId, respassturn_accom_UniId, respassturn_roomtype_UniId, respassturn_supply_UniId, respassturn_transtype_UniId)
VALUES (ISNULL(@respassturn_SysActive, 1), @respassturn_res_TechId, @respassturn_respass_UniId, @respassturn_resturn_UniId, @respassturn_accom_UniId, @respassturn_roomtype_UniId, @respassturn_supply_UniId, @respassturn_transtype_UniId);
SELECT istReservationPassengerTurn.* FROM istReservationPassengerTurn WHERE respassturn_UniId = SCOPE_IDENTITY()
GO

CREATE PROCEDURE dbo.istReservationPassengerTurnSP_Update
(
    @Original_respassturn_UniId int, @respassturn_res_TechId int, @respassturn_respass_UniId int, @respassturn_resturn_UniId int
)
AS
UPDATE istReservationPassengerTurn
SET respassturn_res_TechId = @respassturn_res_TechId, respassturn_respass_UniId = @respassturn_respass_UniId, respassturn_resturn_UniId = @respassturn_resturn_UniId
WHERE respassturn_UniId = @Original_respassturn_UniId;
SELECT istReservationPassengerTurn.* FROM istReservationPassengerTurn WHERE respassturn_UniId = @Original_respassturn_UniId
GO

CREATE PROCEDURE dbo.istReservationPassengerTurnSP_Delete
(
    @Original_respassturn_UniId int
)
AS
UPDATE istReservationPassengerTurn SET respassturn_SysActive = 0 WHERE respassturn_UniId = @Original_respassturn_UniId
GO

-- The kind of a reservation for its finance (ReservationClass.ReservationTypes): a reseller booking as
-- agent is an agency booking (4), whose brokerage comes off what is paid and invoiced; any other is 1.
CREATE FUNCTION dbo.GetReservationType (@res_TechId int)
RETURNS smallint
AS
BEGIN
    RETURN CASE WHEN (SELECT COUNT(*) FROM istReservation WHERE res_TechId = @res_TechId AND res_SysActive = 1 AND res_ResellerAgent = 1) > 0 THEN 4 ELSE 1 END
END
GO

-- Whether the invoice of a reservation may be forced to its computed type (the payment tool): only
-- while no invoice stands for it.
CREATE FUNCTION dbo.IsReservationOppressable (@res_TechId int)
RETURNS bit
AS
BEGIN
    RETURN CASE WHEN (SELECT COUNT(*) FROM istInvoice WHERE inv_res_TechId = @res_TechId AND ISNULL(inv_inv_UniId_Storno, 0) = 0) = 0 THEN 1 ELSE 0 END
END
GO

-- What may be invoiced of a reservation: its invoiceable lines less its discount, and less its
-- brokerage when it is an agency booking.
CREATE FUNCTION dbo.GetInvoiceableSum (@res_TechId int)
RETURNS decimal(12,2)
AS
BEGIN
    RETURN ISNULL((SELECT SUM(resdet_PriceSum) FROM istReservationDetail WHERE resdet_res_TechId = @res_TechId AND resdet_SysActive = 1 AND resdet_Invoiceable = 1), 0)
        - ISNULL((SELECT res_Discount + CASE WHEN res_ResellerAgent = 1 THEN res_Brokerage ELSE 0 END FROM istReservation WHERE res_TechId = @res_TechId AND res_SysActive = 1), 0)
END
GO

-- The transport stages as the reservation search looks for a departure: each stage of a line with its
-- departure, the stations' airports and the departure's time.
CREATE VIEW dbo.isvTransportStage
AS
SELECT istTransportCont.transcont_UniId, istTransportStage.transstage_UniId, istTransportLine.transline_UniId,
    istTransportCont.transcont_DateTimeFrom, istTransportCont.transcont_DateTimeTo, istTransportCont.transcont_Amount,
    dep.transstation_airport_UniId AS airport_UniId_Departure, arr.transstation_airport_UniId AS airport_UniId_Arrival
FROM istTransportStage
    INNER JOIN istTransportStation dep ON dep.transstation_UniId = istTransportStage.transstage_transstation_UniId_Departure
    INNER JOIN istTransportStation arr ON arr.transstation_UniId = istTransportStage.transstage_transstation_UniId_Arrival
    INNER JOIN istTransportLine ON istTransportLine.transline_UniId = dep.transstation_transline_UniId
    INNER JOIN istTransportCont ON istTransportCont.transcont_transline_UniId = istTransportLine.transline_UniId
WHERE istTransportStage.transstage_SysActive = 1 AND istTransportLine.transline_SysActive = 1 AND istTransportCont.transcont_SysActive = 1
GO

-- Whether a departure still has @HeadCount free seats on a stage: its seats less the heads booked on it.
CREATE FUNCTION dbo.CheckTransCont (@HeadCount int, @transstage_UniId int, @transcont_UniId int)
RETURNS bit
AS
BEGIN
    RETURN CASE WHEN ISNULL((SELECT transcont_Amount FROM istTransportCont WHERE transcont_UniId = @transcont_UniId), 0)
        - ISNULL((SELECT SUM(resdetcont_HeadCount) FROM istReservationDetailCont WHERE resdetcont_SysActive = 1 AND resdetcont_transcont_UniId = @transcont_UniId AND resdetcont_transstage_UniId = @transstage_UniId), 0)
        >= @HeadCount THEN 1 ELSE 0 END
END
GO

-- The programme's id at the central reservation web service (the fetch mode asks its services by it).
ALTER TABLE dbo.istProgram ADD prog_UniId_TO int
GO

-- What a price rule asks of the heads it is given for (the service picker's rule checks).
ALTER TABLE dbo.istServiceRule ADD servrule_AdultNumber int NOT NULL DEFAULT (0)
GO
ALTER TABLE dbo.istServiceRule ADD servrule_ChildNumber int NOT NULL DEFAULT (0)
GO
ALTER TABLE dbo.istServiceRule ADD servrule_ChildCounter int NOT NULL DEFAULT (0)
GO
ALTER TABLE dbo.istServiceRule ADD servrule_EachBedWithParent bit NOT NULL DEFAULT (0)
GO
ALTER TABLE dbo.istServiceRule ADD servrule_Other bit NOT NULL DEFAULT (0)
GO

-- What the reservation search reads besides: the airport an accommodation is flown to (its turn's
-- transport legs), a line's order in its transport group, and a programme type's code.
ALTER TABLE dbo.istAccomodation ADD accom_airport_UniId int
GO
ALTER TABLE dbo.istTransportLineGroup ADD translinegroup_Number int
GO
ALTER TABLE dbo.istProgramType ADD progtype_Code nvarchar(10)
GO

-- The services of programmes with a price for the dates asked (the reservation search and the service
-- picker), a price whose period shares a night with them (not the week before or after); 0 in a filter means any. The picker asks for one programme's services; none is chosen yet (Selected).
CREATE PROCEDURE dbo.GetService
(
    @DateFrom datetime, @DateTo datetime, @Organizer_TechId int = 0, @Country_UniId int = 0, @Region_UniId int = 0,
    @City_UniId int = 0, @Program_UniId int = 0, @Accom_UniId int = 0, @AccomCat_UniId int = 0, @AccomType_UniId int = 0,
    @TransType_UniId int = 0, @TransDirection_UniId int = 0, @HeadCount int = 0, @PriceInterval_UniId int = 0,
    @ServiceFilterType int = 0, @DateFilterType int = 0
)
AS
SELECT istProgramService.progserv_UniId, istProgramService.progserv_Name, ISNULL(istProgramService.progserv_client_TechId, 0) AS progserv_client_TechId, ISNULL(istProgramService.progserv_transgroup_UniId, 0) AS progserv_transgroup_UniId,
    ISNULL(istProgramService.progserv_Required, 0) AS progserv_Required, ISNULL(istProgramService.progserv_realizeservice_TechId, 0) AS progserv_realizeservice_TechId, ISNULL(istProgramService.progserv_Invoiceable, 0) AS progserv_Invoiceable, ISNULL(istProgramService.progserv_Insured, 0) AS progserv_Insured,
    ISNULL(istProgramService.progserv_supply_UniId, 0) AS progserv_supply_UniId, ISNULL(istProgramService.progserv_headcount_UniId, 0) AS progserv_headcount_UniId, ISNULL(istProgramService.progserv_Group, 0) AS progserv_Group, ISNULL(istProgramService.progserv_SubGroup, 0) AS progserv_SubGroup,
    ISNULL(istProgramService.progserv_NonGroup, 0) AS progserv_NonGroup, ISNULL(istProgramService.progserv_accom_UniId, 0) AS accom_UniId, ISNULL(istProgramService.progserv_accomroomtype_UniId, 0) AS accomroomtype_UniId,
    istServicePrice.servprice_UniId, istServicePrice.servprice_DateFrom, istServicePrice.servprice_DateTo, istServicePrice.servprice_PriceGross,
    ISNULL(istServicePrice.servprice_Margin, 0) AS servprice_Margin, ISNULL(istServicePrice.servprice_PriceVat, 0) AS servprice_PriceVAT, ISNULL(istServicePrice.servprice_SupplyPrice, 0) AS servprice_SupplyPrice,
    ISNULL(istServicePrice.servprice_supplycurr_UniId, 0) AS servprice_supplycurr_UniId, istServicePrice.servprice_pricecurr_UniId, ISNULL(istServicePrice.servprice_PricePercentBit, 0) AS servprice_PricePercentBit,
    ISNULL(istServicePrice.servprice_PricePercent, 0) AS servprice_PricePercent, ISNULL(istServicePrice.servprice_brokzonename_UniId, 0) AS servprice_brokzonename_UniId, ISNULL(istServicePrice.servprice_Brokerage, 0) AS servprice_brokerage,
    ISNULL(istServicePrice.servprice_BrokeragePercentBit, 0) AS servprice_brokeragepercentbit, ISNULL(istServicePrice.servprice_BrokeragePercent, 0) AS servprice_brokeragepercent,
    ISNULL(istServicePrice.servprice_Monday, 0) AS servprice_Monday, ISNULL(istServicePrice.servprice_Tuesday, 0) AS servprice_Tuesday, ISNULL(istServicePrice.servprice_Wednesday, 0) AS servprice_Wednesday, ISNULL(istServicePrice.servprice_Thursday, 0) AS servprice_Thursday,
    ISNULL(istServicePrice.servprice_Friday, 0) AS servprice_Friday, ISNULL(istServicePrice.servprice_Saturday, 0) AS servprice_Saturday, ISNULL(istServicePrice.servprice_Sunday, 0) AS servprice_Sunday, ISNULL(istServicePrice.servprice_ExtensionFrom, 0) AS servprice_ExtensionFrom,
    ISNULL(istServicePrice.servprice_ExtensionTo, 0) AS servprice_ExtensionTo, istServiceRule.servrule_UniId, istServiceRule.servrule_Name, istServiceRule.servrule_servruletype_UniId,
    istServiceRule.servrule_Day, istServiceRule.servrule_WeekDays, istServiceRule.servrule_ExtraBed, istServiceRule.servrule_MainBed,
    istServiceRule.servrule_AdultNumber, istServiceRule.servrule_ChildNumber, istServiceRule.servrule_ChildCounter,
    istServiceRule.servrule_EachBedWithParent, istServiceRule.servrule_Other,
    CASE WHEN ISNULL(istProgramService.progserv_accomroomtype_UniId, 0) > 0 THEN 'I' ELSE '' END AS accomcont_Free,
    CASE WHEN ISNULL(istProgramService.progserv_headcount_UniId, 0) > 0 THEN 'I' ELSE '' END AS headcount_Free,
    istUnitType.unittype_UniId, istUnitType.unittype_Name, ISNULL(istUnitType.unittype_Night, 0) AS unittype_Night, ISNULL(istUnitType.unittype_Unit, 0) AS unittype_Unit, ISNULL(istUnitType.unittype_Day, 0) AS unittype_Day,
    ISNULL(istUnitType.unittype_Trip, 0) AS unittype_Trip, ISNULL(istUnitType.unittype_Person, 0) AS unittype_Person, ISNULL(istUnitType.unittype_Turn, 0) AS unittype_Turn,
    ISNULL(istAccomodation.accom_Name, '') AS accom_Name, ISNULL(istAccomodation.accom_Code, '') AS accom_Code, ISNULL(istAccomodation.accom_airport_UniId, 0) AS accom_airport_UniId, ISNULL(istAccomRoomType.accomroomtype_Bed, 0) AS accomroomtype_Bed, ISNULL(istAccomRoomType.accomroomtype_ExtraBed, 0) AS accomroomtype_ExtraBed,
    ISNULL(istAccomRoomType.accomroomtype_DateHandler, 0) AS accomroomtype_DateHandler, ISNULL(istClient.client_Name, '') AS client_Name, ISNULL(istTransportGroup.transgroup_Name, '') AS transgroup_Name,
    ISNULL(istRoomType.roomtype_Name, '') AS roomtype_Name, ISNULL(istSupply.supply_NameHun, '') AS supply_Name,
    0 AS SumPrice, 0 AS Amount, @HeadCount AS HeadCount, CAST(0 AS bit) AS Selected
FROM istProgramService
    INNER JOIN istProgram ON istProgram.prog_UniId = istProgramService.progserv_prog_UniId AND istProgram.prog_SysActive = 1
    INNER JOIN istServicePrice ON istServicePrice.servprice_progserv_UniId = istProgramService.progserv_UniId AND istServicePrice.servprice_SysActive = 1
    LEFT OUTER JOIN istServiceRule ON istServiceRule.servrule_UniId = istServicePrice.servprice_servrule_UniId
    LEFT OUTER JOIN istUnitType ON istUnitType.unittype_UniId = istServicePrice.servprice_priceunittype_UniId
    LEFT OUTER JOIN istAccomodation ON istAccomodation.accom_UniId = istProgramService.progserv_accom_UniId
    LEFT OUTER JOIN istAccomRoomType ON istAccomRoomType.accomroomtype_UniId = istProgramService.progserv_accomroomtype_UniId
    LEFT OUTER JOIN istClient ON istClient.client_TechId = istProgramService.progserv_client_TechId AND istClient.client_SysActive = 1
    LEFT OUTER JOIN istTransportGroup ON istTransportGroup.transgroup_UniId = istProgramService.progserv_transgroup_UniId
    LEFT OUTER JOIN istRoomType ON istRoomType.roomtype_UniId = istAccomRoomType.accomroomtype_RoomType_UniId
    LEFT OUTER JOIN istSupply ON istSupply.supply_UniId = istProgramService.progserv_supply_UniId
WHERE istProgramService.progserv_SysActive = 1
    AND istServicePrice.servprice_DateFrom < @DateTo AND istServicePrice.servprice_DateTo > @DateFrom
    AND (ISNULL(@Program_UniId, 0) = 0 OR istProgram.prog_UniId = @Program_UniId)
    AND (ISNULL(@Organizer_TechId, 0) = 0 OR istProgram.prog_Organizer_UniId = @Organizer_TechId)
    AND (ISNULL(@Accom_UniId, 0) = 0 OR istProgramService.progserv_accom_UniId = @Accom_UniId)
    AND (ISNULL(@AccomCat_UniId, 0) = 0 OR istAccomodation.accom_accomcat_UniId = @AccomCat_UniId)
    AND (ISNULL(@AccomType_UniId, 0) = 0 OR istAccomodation.accom_accomtype_UniId = @AccomType_UniId)
    AND (ISNULL(@City_UniId, 0) = 0 OR istAccomodation.accom_city_UniId = @City_UniId)
    AND (ISNULL(@TransDirection_UniId, 0) = 0 OR ISNULL(istProgramService.progserv_transdirection_UniId, 0) IN (0, @TransDirection_UniId))
ORDER BY istProgramService.progserv_Required DESC, istProgramService.progserv_Name, istServicePrice.servprice_DateFrom
GO

-- The optional programmes of a programme (its services not required) with their price for the dates.
CREATE PROCEDURE dbo.GetFacultativeProgram
(
    @Program_UniId int, @DateFrom datetime, @DateTo datetime
)
AS
SELECT istProgramService.progserv_UniId, istProgramService.progserv_Name, 0 AS progserv_Amount,
    istServicePrice.servprice_priceunittype_UniId AS unittype_UniId, ISNULL(istServicePrice.servprice_PriceGross, 0) AS servprice_PriceGross,
    ISNULL(istServicePrice.servprice_PriceVat, 0) AS servprice_PriceVAT, ISNULL(istServicePrice.servprice_Margin, 0) AS servprice_Margin,
    ISNULL(istServicePrice.servprice_Brokerage, 0) AS servprice_Brokerage
FROM istProgramService
    INNER JOIN istServicePrice ON istServicePrice.servprice_progserv_UniId = istProgramService.progserv_UniId AND istServicePrice.servprice_SysActive = 1
WHERE istProgramService.progserv_SysActive = 1 AND istProgramService.progserv_Required = 0 AND istProgramService.progserv_prog_UniId = @Program_UniId
    AND istServicePrice.servprice_DateFrom <= @DateTo AND istServicePrice.servprice_DateTo >= @DateFrom
ORDER BY istProgramService.progserv_Name
GO

-- The invoice of a reservation (the payment tool, the batch invoicing): it is made out today to the
-- reservation's sales client at the address given, in the reservation's currency, for @inv_Price, and
-- its new key is handed back. Its number follows istInvoiceSP_Insert's. Its items are the reservation's
-- invoiceable lines with their invoice item's VAT rate (their amounts in the proportion of @inv_Price to
-- the lines' sum), and its VAT summary is made from them as the invoice screen makes it.
CREATE PROCEDURE dbo.istGenerateInvoiceFromReservation
(
    @inv_office_UniId int, @inv_user_UniId int, @inv_center_UniId int = NULL, @inv_paymode_UniId int, @inv_invtype_UniId int,
    @inv_Price decimal(12,2), @res_UniId int, @clientsales_Name nvarchar(200) = NULL, @clientsales_PostCode nvarchar(200) = NULL,
    @clientsales_City nvarchar(200) = NULL, @clientsales_address nvarchar(200) = NULL, @clientsales_country_UniId int = NULL,
    @FulFilmentDate datetime = NULL
)
AS
DECLARE @curr int
DECLARE @Prefix nvarchar(2)
SET @curr = (SELECT ISNULL(res_curr_UniId, 1) FROM istReservation WHERE res_UniId = @res_UniId)
SET @Prefix = CASE ISNULL(@inv_invtype_UniId, 1) WHEN 2 THEN 'E' WHEN 3 THEN 'D' WHEN 4 THEN 'T' ELSE 'V' END
    + CASE WHEN ISNULL(@curr, 1) = 1 THEN 'B' ELSE 'K' END
INSERT INTO istInvoice (inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_client_UniId_Agent, inv_res_TechId, inv_res_UniId, inv_inv_UniId_Storno, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_PositionNumber, inv_ReservationNumber, inv_Generated)
SELECT @inv_invtype_UniId, @inv_paymode_UniId, ISNULL(@curr, 1), @inv_office_UniId, @inv_center_UniId, @inv_user_UniId, res_client_TechId_Sales, 0, res_TechId, res_UniId, 0, @clientsales_country_UniId,
    @Prefix + RIGHT('000000' + CAST((SELECT COUNT(*) + 1 FROM istInvoice WHERE inv_Number LIKE @Prefix + '%') AS nvarchar(10)), 6),
    @clientsales_Name, @clientsales_PostCode, @clientsales_City, @clientsales_address, GETDATE(), ISNULL(@FulFilmentDate, GETDATE()), ISNULL(@FulFilmentDate, GETDATE()),
    res_DateFrom, res_DateTo, @inv_Price, CASE WHEN ISNULL(@curr, 1) = 1 THEN @inv_Price ELSE 0 END, res_PositionNumber, res_Number, 1
FROM istReservation WHERE res_UniId = @res_UniId;
DECLARE @inv int
DECLARE @Sum decimal(12,2)
SET @inv = SCOPE_IDENTITY()
SET @Sum = (SELECT SUM(resdet_PriceSum) FROM istReservationDetail, istReservation
    WHERE resdet_res_TechId = res_TechId AND res_UniId = @res_UniId AND resdet_SysActive = 1 AND resdet_Invoiceable = 1)
INSERT INTO istInvoiceDetail (invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice)
SELECT @inv, realserv_UniId, dbo.GetVATUniId((SELECT MAX(vat_UniId) FROM istVAT WHERE vat_TechId = realserv_vat_TechId), GETDATE()), resdet_Name, resdet_Amount,
    (resdet_PriceSum - ISNULL(resdet_PriceVAT, 0)) * @inv_Price / @Sum, resdet_PriceSum * @inv_Price / @Sum
FROM istReservation
INNER JOIN istReservationDetail ON resdet_res_TechId = res_TechId AND resdet_SysActive = 1 AND resdet_Invoiceable = 1
LEFT OUTER JOIN istRealizeService ON realserv_TechId = resdet_realizeservice_TechId AND realserv_SysActive = 1
WHERE res_UniId = @res_UniId AND @Sum <> 0
INSERT INTO istInvoiceVAT (invvat_inv_UniId, invvat_vat_UniId, invvat_NetPrice, invvat_VATPrice)
SELECT invdet_inv_UniId, invdet_vat_UniId, SUM(invdet_NetPrice), SUM(invdet_GrossPrice - invdet_NetPrice) FROM istInvoiceDetail
WHERE invdet_inv_UniId = @inv GROUP BY invdet_inv_UniId, invdet_vat_UniId
SELECT @inv
GO

-- The penalty (Kötbér) invoice of a cancelled reservation (the storno finance): a customer invoice marked as a
-- penalty, made out today to the reservation's customer in its currency for @inv_Price, its one item
-- without VAT; its new key is handed back. Its number follows istGenerateInvoiceFromReservation's.
CREATE PROCEDURE dbo.istGeneratePenaltyInvoiceFromReservationSP
(
    @res_TechId int, @office_UniId int, @user_UniId int, @center_UniId int, @inv_paymode_UniId int, @inv_Price decimal(12,2)
)
AS
DECLARE @curr int
DECLARE @Prefix nvarchar(2)
DECLARE @inv int
DECLARE @vat int
SET @curr = (SELECT ISNULL(MAX(res_curr_UniId), 1) FROM istReservation WHERE res_TechId = @res_TechId AND res_SysActive = 1)
SET @Prefix = 'V' + CASE WHEN @curr = 1 THEN 'B' ELSE 'K' END
SET @vat = (SELECT MIN(vat_UniId) FROM istVAT WHERE vat_SysActive = 1 AND vat_Multiply = 0)
INSERT INTO istInvoice (inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_client_UniId_Agent, inv_res_TechId, inv_res_UniId, inv_inv_UniId_Storno, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_PositionNumber, inv_ReservationNumber, inv_Generated, inv_Penalty)
SELECT 1, @inv_paymode_UniId, @curr, @office_UniId, @center_UniId, @user_UniId, res_client_TechId_Sales, 0, res_TechId, res_UniId, 0, ISNULL(res_ClientCountry_UniId, 1),
    @Prefix + RIGHT('000000' + CAST((SELECT COUNT(*) + 1 FROM istInvoice WHERE inv_Number LIKE @Prefix + '%') AS nvarchar(10)), 6),
    res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, GETDATE(), GETDATE(), GETDATE(),
    res_DateFrom, res_DateTo, @inv_Price, CASE WHEN @curr = 1 THEN @inv_Price ELSE 0 END, res_PositionNumber, res_Number, 1, 1
FROM istReservation WHERE res_TechId = @res_TechId AND res_SysActive = 1
SET @inv = SCOPE_IDENTITY()
INSERT INTO istInvoiceDetail (invdet_inv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice)
VALUES (@inv, @vat, N'Kötbér', 1, @inv_Price, @inv_Price)
INSERT INTO istInvoiceVAT (invvat_inv_UniId, invvat_vat_UniId, invvat_NetPrice, invvat_VATPrice) VALUES (@inv, @vat, @inv_Price, 0)
SELECT @inv
GO

-- The seats of a bus type, by row and column (the seating plan).
CREATE TABLE dbo.istBusMap (
    busmap_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    busmap_SysActive bit NOT NULL DEFAULT (1),
    busmap_bustype_UniId int,
    busmap_Row int,
    busmap_Col int,
    busmap_Name nvarchar(20)
)
GO

-- The departures of the transport lines by stage as the service picker offers them: the line, its group
-- and type, the stage's cities, the departure (Indulas), the seats and the heads booked on the stage.
CREATE VIEW dbo.isvTransportCont
AS
SELECT istTransportHeadCount.transheadcount_UniId, istTransportCont.transcont_UniId, istTransportStage.transstage_UniId,
    istTransportLine.transline_UniId, istTransportType.transtype_UniId, istTransportLine.transline_Number AS Jaratszam,
    istTransportLine.transline_Name, istTransportType.transtype_Name, istTransportLine.transline_Active,
    depcity.city_Name AS city_Name_StageDeparture, arrcity.city_Name AS city_Name_StageArrival,
    depcity.city_UniId AS city_UniId_StageDeparture, arrcity.city_UniId AS city_UniId_StageArrival,
    istTransportCont.transcont_DateTimeFrom AS Indulas, istTransportCont.transcont_DateTimeFrom, istTransportCont.transcont_DateTimeTo,
    istTransportCont.transcont_Amount, istTransportCont.transcont_B2B, istTransportCont.transcont_B2C,
    istTransportCont.transcont_Amount - ISNULL(istTransportHeadCount.transheadcount_Booked, 0) AS transcont_Free,
    ISNULL(istTransportHeadCount.transheadcount_Booked, 0) AS transheadcount_Booked, 0 AS transheadcount_Conditional,
    istTransportStage.transstage_Number, istTransportGroup.transgroup_UniId, istTransportGroup.transgroup_Name
FROM istTransportCont
    INNER JOIN istTransportLine ON istTransportLine.transline_UniId = istTransportCont.transcont_transline_UniId AND istTransportLine.transline_SysActive = 1
    INNER JOIN istTransportStation dep ON dep.transstation_transline_UniId = istTransportLine.transline_UniId AND dep.transstation_SysActive = 1
    INNER JOIN istTransportStage ON istTransportStage.transstage_transstation_UniId_Departure = dep.transstation_UniId AND istTransportStage.transstage_SysActive = 1
    INNER JOIN istTransportStation arr ON arr.transstation_UniId = istTransportStage.transstage_transstation_UniId_Arrival
    INNER JOIN istTransportLineGroup ON istTransportLineGroup.translinegroup_transline_UniId = istTransportLine.transline_UniId AND istTransportLineGroup.translinegroup_SysActive = 1
    INNER JOIN istTransportGroup ON istTransportGroup.transgroup_UniId = istTransportLineGroup.translinegroup_transgroup_UniId AND istTransportGroup.transgroup_SysActive = 1
    LEFT OUTER JOIN istTransportType ON istTransportType.transtype_UniId = istTransportLine.transline_transtype_UniId
    LEFT OUTER JOIN istCity depcity ON depcity.city_UniId = dep.transstation_city_UniId
    LEFT OUTER JOIN istCity arrcity ON arrcity.city_UniId = arr.transstation_city_UniId
    LEFT OUTER JOIN istTransportHeadCount ON istTransportHeadCount.transheadcount_transcont_UniId = istTransportCont.transcont_UniId
        AND istTransportHeadCount.transheadcount_transstage_UniId = istTransportStage.transstage_UniId AND istTransportHeadCount.transheadcount_SysActive = 1
WHERE istTransportCont.transcont_SysActive = 1
GO

-- The free rooms of a room type for a stay (the service picker): 'X' when a night of it has no room
-- contingent, else the fewest rooms free on any night.
CREATE FUNCTION dbo.GetAccomCont (@DateFrom datetime, @DateTo datetime, @accomroomtype_UniId int)
RETURNS nvarchar(20)
AS
BEGIN
    IF (SELECT COUNT(DISTINCT accomcont_Date) FROM istAccomodationCont WHERE accomcont_SysActive = 1 AND accomcont_AccomRoomType_UniId = @accomroomtype_UniId
        AND accomcont_Date >= @DateFrom AND accomcont_Date < @DateTo) < DATEDIFF(day, @DateFrom, @DateTo)
        RETURN 'X'
    RETURN CAST(ISNULL((SELECT MIN(accomcont_Amount - ISNULL(accomcont_Booked, 0)) FROM istAccomodationCont WHERE accomcont_SysActive = 1
        AND accomcont_AccomRoomType_UniId = @accomroomtype_UniId AND accomcont_Date >= @DateFrom AND accomcont_Date < @DateTo), 0) AS nvarchar(20))
END
GO

-- The booking wizard: a programme's required services with their prices for a stay, for its room type
-- and its transport lines there and back (0: none).
CREATE PROCEDURE dbo.GetCurrentService
(
    @prog_UniId int, @accomroomtype_UniId int, @transline_UniId_There int, @transline_UniId_Back int, @DateFrom datetime, @DateTo datetime
)
AS
SELECT istProgramService.progserv_UniId, istProgramService.progserv_Name, ISNULL(istServicePrice.servprice_PriceGross, 0) AS servprice_PriceGross,
    ISNULL(istServicePrice.servprice_Margin, 0) AS servprice_Margin, ISNULL(istServicePrice.servprice_Brokerage, 0) AS servprice_Brokerage,
    ISNULL(istServicePrice.servprice_PriceVat, 0) AS servprice_PriceVAT, istServicePrice.servprice_servrule_UniId, istServicePrice.servprice_PricePercentBit,
    istServicePrice.servprice_PricePercent, istServiceRule.servrule_servruletype_UniId, istUnitType.unittype_UniId, istUnitType.unittype_Unit,
    istUnitType.unittype_Person, istUnitType.unittype_Night, istUnitType.unittype_Day, istUnitType.unittype_Trip, istUnitType.unittype_Name,
    istServicePrice.servprice_DateFrom, istServicePrice.servprice_DateTo
FROM istProgramService
    INNER JOIN istServicePrice ON istServicePrice.servprice_progserv_UniId = istProgramService.progserv_UniId AND istServicePrice.servprice_SysActive = 1
    LEFT OUTER JOIN istServiceRule ON istServiceRule.servrule_UniId = istServicePrice.servprice_servrule_UniId
    LEFT OUTER JOIN istUnitType ON istUnitType.unittype_UniId = istServicePrice.servprice_priceunittype_UniId
WHERE istProgramService.progserv_SysActive = 1 AND istProgramService.progserv_Required = 1 AND istProgramService.progserv_prog_UniId = @prog_UniId
    AND istServicePrice.servprice_DateFrom <= @DateTo AND istServicePrice.servprice_DateTo >= @DateFrom
    AND ((@accomroomtype_UniId > 0 AND istProgramService.progserv_accomroomtype_UniId = @accomroomtype_UniId)
        OR istProgramService.progserv_transgroup_UniId IN (SELECT translinegroup_transgroup_UniId FROM istTransportLineGroup
            WHERE translinegroup_SysActive = 1 AND translinegroup_transline_UniId IN (@transline_UniId_There, @transline_UniId_Back)))
ORDER BY istServicePrice.servprice_DateFrom
GO

-- The booking wizard's departures there and back: the departures in the window of the lines in the
-- programme's transport groups (of the transport type asked, 0: any) with their free seats.
CREATE PROCEDURE dbo.GetTransportCont_There
(
    @prog_UniId int, @transtype_UniId int, @transdirection int, @DateFrom datetime, @DateTo datetime, @curr_UniId int, @Accomodation bit
)
AS
SELECT istTransportCont.transcont_UniId, istTransportCont.transcont_DateTimeFrom, istTransportCont.transcont_DateTimeTo, istTransportLine.transline_UniId,
    istTransportLine.transline_Number, istTransportLine.transline_Name, istTransportLine.transline_There, istTransportLine.transline_Back,
    istTransportCont.transcont_Amount - ISNULL((SELECT SUM(resdetcont_HeadCount) FROM istReservationDetailCont WHERE resdetcont_SysActive = 1 AND resdetcont_transcont_UniId = istTransportCont.transcont_UniId), 0) AS transcont_FreeSpace,
    CAST(0 AS bit) AS transcont_Selected
FROM istTransportCont
    INNER JOIN istTransportLine ON istTransportLine.transline_UniId = istTransportCont.transcont_transline_UniId AND istTransportLine.transline_SysActive = 1
WHERE istTransportCont.transcont_SysActive = 1 AND istTransportLine.transline_There = 1
    AND istTransportCont.transcont_DateTimeFrom >= @DateFrom AND istTransportCont.transcont_DateTimeFrom < DATEADD(day, 1, @DateTo)
    AND (ISNULL(@transtype_UniId, 0) = 0 OR istTransportLine.transline_transtype_UniId = @transtype_UniId)
    AND istTransportLine.transline_UniId IN (SELECT translinegroup_transline_UniId FROM istTransportLineGroup, istProgramService
        WHERE translinegroup_SysActive = 1 AND translinegroup_transgroup_UniId = progserv_transgroup_UniId AND progserv_SysActive = 1 AND progserv_prog_UniId = @prog_UniId)
ORDER BY istTransportCont.transcont_DateTimeFrom
GO

CREATE PROCEDURE dbo.GetTransportCont_Back
(
    @prog_UniId int, @transtype_UniId int, @transdirection int, @DateFrom datetime, @DateTo datetime, @curr_UniId int, @Accomodation bit
)
AS
SELECT istTransportCont.transcont_UniId, istTransportCont.transcont_DateTimeFrom, istTransportCont.transcont_DateTimeTo, istTransportLine.transline_UniId,
    istTransportLine.transline_Number, istTransportLine.transline_Name, istTransportLine.transline_There, istTransportLine.transline_Back,
    istTransportCont.transcont_Amount - ISNULL((SELECT SUM(resdetcont_HeadCount) FROM istReservationDetailCont WHERE resdetcont_SysActive = 1 AND resdetcont_transcont_UniId = istTransportCont.transcont_UniId), 0) AS transcont_FreeSpace,
    CAST(0 AS bit) AS transcont_Selected
FROM istTransportCont
    INNER JOIN istTransportLine ON istTransportLine.transline_UniId = istTransportCont.transcont_transline_UniId AND istTransportLine.transline_SysActive = 1
WHERE istTransportCont.transcont_SysActive = 1 AND istTransportLine.transline_Back = 1
    AND istTransportCont.transcont_DateTimeFrom >= @DateFrom AND istTransportCont.transcont_DateTimeFrom < DATEADD(day, 1, @DateTo)
    AND (ISNULL(@transtype_UniId, 0) = 0 OR istTransportLine.transline_transtype_UniId = @transtype_UniId)
    AND istTransportLine.transline_UniId IN (SELECT translinegroup_transline_UniId FROM istTransportLineGroup, istProgramService
        WHERE translinegroup_SysActive = 1 AND translinegroup_transgroup_UniId = progserv_transgroup_UniId AND progserv_SysActive = 1 AND progserv_prog_UniId = @prog_UniId)
ORDER BY istTransportCont.transcont_DateTimeFrom
GO

-- The booking wizard's accommodations: those of the programme's services with a price for the stay.
CREATE PROCEDURE dbo.GetAccomodation
(
    @prog_UniId int, @DateFrom datetime, @DateTo datetime, @curr_UniId int
)
AS
SELECT DISTINCT istAccomodation.accom_UniId, istAccomodation.accom_Name, istAccomodation.accom_Code, istAccomodation.accom_accomcat_UniId,
    istAccomodation.accom_accomtype_UniId, istAccomodation.accom_city_UniId
FROM istAccomodation
    INNER JOIN istProgramService ON istProgramService.progserv_accom_UniId = istAccomodation.accom_UniId AND istProgramService.progserv_SysActive = 1
    INNER JOIN istServicePrice ON istServicePrice.servprice_progserv_UniId = istProgramService.progserv_UniId AND istServicePrice.servprice_SysActive = 1
WHERE istAccomodation.accom_SysActive = 1 AND istProgramService.progserv_prog_UniId = @prog_UniId
    AND istServicePrice.servprice_DateFrom <= @DateTo AND istServicePrice.servprice_DateTo >= @DateFrom
ORDER BY istAccomodation.accom_Name
GO

-- The booking wizard's rooms: each room type of the programme's accommodations with its room contingent
-- for the stay (the fewest rooms free on a night, the first night's contingent as its key).
CREATE PROCEDURE dbo.GetAccomodationCont
(
    @prog_UniId int, @DateFrom datetime, @DateTo datetime, @transdirection int
)
AS
SELECT MIN(istAccomodationCont.accomcont_UniId) AS accomcont_UniId, istAccomRoomType.accomroomtype_Accom_UniId AS accomroomtype_accom_UniId,
    istRoomType.roomtype_Name, @DateFrom AS accomcont_DateFrom, @DateTo AS accomcont_DateTo,
    MIN(istAccomodationCont.accomcont_Amount - ISNULL(istAccomodationCont.accomcont_Booked, 0)) AS accomcont_Free,
    MIN(istAccomodationCont.accomcont_Amount) AS accomcont_Amount, istAccomRoomType.accomroomtype_UniId,
    istAccomRoomType.accomroomtype_Bed, istAccomRoomType.accomroomtype_ExtraBed, MIN(istAccomodationCont.accomcont_DateGuarantee) AS accomcont_DateGuarantee,
    CAST(0 AS bit) AS accomcont_Selected, 0 AS Adult, 0 AS Child
FROM istAccomodationCont
    INNER JOIN istAccomRoomType ON istAccomRoomType.accomroomtype_UniId = istAccomodationCont.accomcont_AccomRoomType_UniId AND istAccomRoomType.accomroomtype_SysActive = 1
    LEFT OUTER JOIN istRoomType ON istRoomType.roomtype_UniId = istAccomRoomType.accomroomtype_RoomType_UniId
WHERE istAccomodationCont.accomcont_SysActive = 1 AND istAccomodationCont.accomcont_Date >= @DateFrom AND istAccomodationCont.accomcont_Date < @DateTo
    AND istAccomRoomType.accomroomtype_UniId IN (SELECT progserv_accomroomtype_UniId FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = @prog_UniId)
GROUP BY istAccomRoomType.accomroomtype_Accom_UniId, istRoomType.roomtype_Name, istAccomRoomType.accomroomtype_UniId, istAccomRoomType.accomroomtype_Bed, istAccomRoomType.accomroomtype_ExtraBed
GO

-- Whether a voucher number may be paid with (the payment tool): it exists, is not redeemed (5) or
-- invalid (4), and has not expired.
CREATE PROCEDURE dbo.istTokenDetailSP_Validate
(
    @tokendet_Number nvarchar(50)
)
AS
SELECT COUNT(*) FROM istTokenDetail
WHERE tokendet_Number = @tokendet_Number AND ISNULL(tokendet_tokenstat_UniId, 0) NOT IN (4, 5)
    AND (tokendet_Validity IS NULL OR tokendet_Validity >= CAST(CONVERT(nvarchar(30), GETDATE(), 102) AS datetime))
GO
