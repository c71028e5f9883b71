-- 330_reservation.sql: the reservation module's own objects (007_Reservation): the tables its master-data
-- screens keep that no earlier script makes, and the procedures the screens' DataAdapters call, written as
-- the DataAdapter wizard writes them (Select returns the columns of the adapter's TableMapping, joined ones
-- included; Insert returns the new row; Update/Delete by the @Original_ key; Delete clears x_SysActive).

-- Media the customers heard of the agency through (daldelorMedia).

IF OBJECT_ID('dbo.istMedia') IS NULL
CREATE TABLE dbo.istMedia (
    media_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    media_SysActive bit NOT NULL DEFAULT (1),
    media_Name nvarchar(50)
)
GO

CREATE PROCEDURE dbo.istMediaSP_Select
AS
SELECT istMedia.media_UniId, istMedia.media_SysActive, istMedia.media_Name
FROM istMedia
WHERE istMedia.media_SysActive = 1
ORDER BY media_Name
GO

CREATE PROCEDURE dbo.istMediaSP_Insert
(
    @media_SysActive bit,
    @media_Name nvarchar(50)
)
AS
INSERT INTO istMedia (media_SysActive, media_Name)
VALUES (ISNULL(@media_SysActive, 1), @media_Name);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istMedia.media_UniId, istMedia.media_SysActive, istMedia.media_Name
FROM istMedia
WHERE (istMedia.media_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istMediaSP_Update
(
    @media_SysActive bit,
    @media_Name nvarchar(50),
    @Original_media_UniId int,
    @media_UniId int = NULL
)
AS
UPDATE istMedia
SET media_SysActive = ISNULL(@media_SysActive, 1),
    media_Name = @media_Name
WHERE (media_UniId = @Original_media_UniId);
SELECT istMedia.media_UniId, istMedia.media_SysActive, istMedia.media_Name
FROM istMedia
WHERE (istMedia.media_UniId = @Original_media_UniId)
GO

CREATE PROCEDURE dbo.istMediaSP_Delete
(
    @Original_media_UniId int
)
AS
UPDATE istMedia SET media_SysActive = 0 WHERE (media_UniId = @Original_media_UniId)
GO

-- Discount types (daldelorDiscountType).

IF OBJECT_ID('dbo.istDiscountType') IS NULL
CREATE TABLE dbo.istDiscountType (
    disctype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    disctype_SysActive bit NOT NULL DEFAULT (1),
    disctype_Name nvarchar(50)
)
GO

CREATE PROCEDURE dbo.istDiscountTypeSP_Select
AS
SELECT istDiscountType.disctype_UniId, istDiscountType.disctype_SysActive, istDiscountType.disctype_Name
FROM istDiscountType
WHERE istDiscountType.disctype_SysActive = 1
ORDER BY disctype_Name
GO

CREATE PROCEDURE dbo.istDiscountTypeSP_Insert
(
    @disctype_SysActive bit,
    @disctype_Name nvarchar(50)
)
AS
INSERT INTO istDiscountType (disctype_SysActive, disctype_Name)
VALUES (ISNULL(@disctype_SysActive, 1), @disctype_Name);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istDiscountType.disctype_UniId, istDiscountType.disctype_SysActive, istDiscountType.disctype_Name
FROM istDiscountType
WHERE (istDiscountType.disctype_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istDiscountTypeSP_Update
(
    @disctype_SysActive bit,
    @disctype_Name nvarchar(50),
    @Original_disctype_UniId int,
    @disctype_UniId int = NULL
)
AS
UPDATE istDiscountType
SET disctype_SysActive = ISNULL(@disctype_SysActive, 1),
    disctype_Name = @disctype_Name
WHERE (disctype_UniId = @Original_disctype_UniId);
SELECT istDiscountType.disctype_UniId, istDiscountType.disctype_SysActive, istDiscountType.disctype_Name
FROM istDiscountType
WHERE (istDiscountType.disctype_UniId = @Original_disctype_UniId)
GO

CREATE PROCEDURE dbo.istDiscountTypeSP_Delete
(
    @Original_disctype_UniId int
)
AS
UPDATE istDiscountType SET disctype_SysActive = 0 WHERE (disctype_UniId = @Original_disctype_UniId)
GO

-- Passenger profile types (daldelorProfileType).

IF OBJECT_ID('dbo.istProfileType') IS NULL
CREATE TABLE dbo.istProfileType (
    profiletype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    profiletype_SysActive bit NOT NULL DEFAULT (1),
    profiletype_Name nvarchar(100),
    profiletype_Discount bit NOT NULL DEFAULT (0)
)
GO

CREATE PROCEDURE dbo.istProfileTypeSP_Select
AS
SELECT istProfileType.profiletype_UniId, istProfileType.profiletype_SysActive, istProfileType.profiletype_Name, istProfileType.profiletype_Discount
FROM istProfileType
WHERE istProfileType.profiletype_SysActive = 1
ORDER BY profiletype_Name
GO

CREATE PROCEDURE dbo.istProfileTypeSP_Insert
(
    @profiletype_SysActive bit,
    @profiletype_Name nvarchar(100),
    @profiletype_Discount bit
)
AS
INSERT INTO istProfileType (profiletype_SysActive, profiletype_Name, profiletype_Discount)
VALUES (ISNULL(@profiletype_SysActive, 1), @profiletype_Name, @profiletype_Discount);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istProfileType.profiletype_UniId, istProfileType.profiletype_SysActive, istProfileType.profiletype_Name, istProfileType.profiletype_Discount
FROM istProfileType
WHERE (istProfileType.profiletype_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istProfileTypeSP_Update
(
    @profiletype_SysActive bit,
    @profiletype_Name nvarchar(100),
    @profiletype_Discount bit,
    @Original_profiletype_UniId int,
    @profiletype_UniId int = NULL
)
AS
UPDATE istProfileType
SET profiletype_SysActive = ISNULL(@profiletype_SysActive, 1),
    profiletype_Name = @profiletype_Name,
    profiletype_Discount = @profiletype_Discount
WHERE (profiletype_UniId = @Original_profiletype_UniId);
SELECT istProfileType.profiletype_UniId, istProfileType.profiletype_SysActive, istProfileType.profiletype_Name, istProfileType.profiletype_Discount
FROM istProfileType
WHERE (istProfileType.profiletype_UniId = @Original_profiletype_UniId)
GO

CREATE PROCEDURE dbo.istProfileTypeSP_Delete
(
    @Original_profiletype_UniId int
)
AS
UPDATE istProfileType SET profiletype_SysActive = 0 WHERE (profiletype_UniId = @Original_profiletype_UniId)
GO

-- Passenger fields a reservation requires (daldelorPassengerRequiredField).

IF OBJECT_ID('dbo.istPassengerRequiredField') IS NULL
CREATE TABLE dbo.istPassengerRequiredField (
    passreqfield_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    passreqfield_SysActive bit NOT NULL DEFAULT (1),
    passreqfield_Name varchar(50),
    passreqfield_Value bit NOT NULL DEFAULT (0)
)
GO

CREATE PROCEDURE dbo.istPassengerRequiredFieldSP_Select
AS
SELECT istPassengerRequiredField.passreqfield_UniId, istPassengerRequiredField.passreqfield_SysActive, istPassengerRequiredField.passreqfield_Name, istPassengerRequiredField.passreqfield_Value
FROM istPassengerRequiredField
WHERE istPassengerRequiredField.passreqfield_SysActive = 1
ORDER BY passreqfield_UniId
GO

CREATE PROCEDURE dbo.istPassengerRequiredFieldSP_Insert
(
    @passreqfield_SysActive bit,
    @passreqfield_Name varchar(50),
    @passreqfield_Value bit
)
AS
INSERT INTO istPassengerRequiredField (passreqfield_SysActive, passreqfield_Name, passreqfield_Value)
VALUES (ISNULL(@passreqfield_SysActive, 1), @passreqfield_Name, @passreqfield_Value);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istPassengerRequiredField.passreqfield_UniId, istPassengerRequiredField.passreqfield_SysActive, istPassengerRequiredField.passreqfield_Name, istPassengerRequiredField.passreqfield_Value
FROM istPassengerRequiredField
WHERE (istPassengerRequiredField.passreqfield_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istPassengerRequiredFieldSP_Update
(
    @passreqfield_SysActive bit,
    @passreqfield_Name varchar(50),
    @passreqfield_Value bit,
    @Original_passreqfield_UniId int,
    @passreqfield_UniId int = NULL
)
AS
UPDATE istPassengerRequiredField
SET passreqfield_SysActive = ISNULL(@passreqfield_SysActive, 1),
    passreqfield_Name = @passreqfield_Name,
    passreqfield_Value = @passreqfield_Value
WHERE (passreqfield_UniId = @Original_passreqfield_UniId);
SELECT istPassengerRequiredField.passreqfield_UniId, istPassengerRequiredField.passreqfield_SysActive, istPassengerRequiredField.passreqfield_Name, istPassengerRequiredField.passreqfield_Value
FROM istPassengerRequiredField
WHERE (istPassengerRequiredField.passreqfield_UniId = @Original_passreqfield_UniId)
GO

CREATE PROCEDURE dbo.istPassengerRequiredFieldSP_Delete
(
    @Original_passreqfield_UniId int
)
AS
UPDATE istPassengerRequiredField SET passreqfield_SysActive = 0 WHERE (passreqfield_UniId = @Original_passreqfield_UniId)
GO

-- Client fields a reservation requires (daldelorClientRequiredField).

IF OBJECT_ID('dbo.istClientRequiredField') IS NULL
CREATE TABLE dbo.istClientRequiredField (
    clientreqfield_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    clientreqfield_SysActive bit NOT NULL DEFAULT (1),
    clientreqfield_Name nvarchar(50),
    clientreqfield_Value bit NOT NULL DEFAULT (0)
)
GO

CREATE PROCEDURE dbo.istClientRequiredFieldSP_Select
AS
SELECT istClientRequiredField.clientreqfield_UniId, istClientRequiredField.clientreqfield_SysActive, istClientRequiredField.clientreqfield_Name, istClientRequiredField.clientreqfield_Value
FROM istClientRequiredField
WHERE istClientRequiredField.clientreqfield_SysActive = 1
ORDER BY clientreqfield_UniId
GO

CREATE PROCEDURE dbo.istClientRequiredFieldSP_Insert
(
    @clientreqfield_SysActive bit,
    @clientreqfield_Name nvarchar(50),
    @clientreqfield_Value bit
)
AS
INSERT INTO istClientRequiredField (clientreqfield_SysActive, clientreqfield_Name, clientreqfield_Value)
VALUES (ISNULL(@clientreqfield_SysActive, 1), @clientreqfield_Name, @clientreqfield_Value);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istClientRequiredField.clientreqfield_UniId, istClientRequiredField.clientreqfield_SysActive, istClientRequiredField.clientreqfield_Name, istClientRequiredField.clientreqfield_Value
FROM istClientRequiredField
WHERE (istClientRequiredField.clientreqfield_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istClientRequiredFieldSP_Update
(
    @clientreqfield_SysActive bit,
    @clientreqfield_Name nvarchar(50),
    @clientreqfield_Value bit,
    @Original_clientreqfield_UniId int,
    @clientreqfield_UniId int = NULL
)
AS
UPDATE istClientRequiredField
SET clientreqfield_SysActive = ISNULL(@clientreqfield_SysActive, 1),
    clientreqfield_Name = @clientreqfield_Name,
    clientreqfield_Value = @clientreqfield_Value
WHERE (clientreqfield_UniId = @Original_clientreqfield_UniId);
SELECT istClientRequiredField.clientreqfield_UniId, istClientRequiredField.clientreqfield_SysActive, istClientRequiredField.clientreqfield_Name, istClientRequiredField.clientreqfield_Value
FROM istClientRequiredField
WHERE (istClientRequiredField.clientreqfield_UniId = @Original_clientreqfield_UniId)
GO

CREATE PROCEDURE dbo.istClientRequiredFieldSP_Delete
(
    @Original_clientreqfield_UniId int,
    @Original_clientreqfield_Name nvarchar(50) = NULL,
    @Original_clientreqfield_SysActive bit = NULL,
    @Original_clientreqfield_Value bit = NULL
)
AS
UPDATE istClientRequiredField SET clientreqfield_SysActive = 0 WHERE (clientreqfield_UniId = @Original_clientreqfield_UniId)
GO

-- Parts of the reservation position number, in order (daldelorPositionNumberOption).

IF OBJECT_ID('dbo.istPositionNumberOption') IS NULL
CREATE TABLE dbo.istPositionNumberOption (
    posnumop_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    posnumop_SysActive bit NOT NULL DEFAULT (1),
    posnumop_Name nvarchar(50),
    posnumop_Value bit NOT NULL DEFAULT (0),
    posnumop_Number int
)
GO

CREATE PROCEDURE dbo.istPositionNumberOptionSP_Select
AS
SELECT istPositionNumberOption.posnumop_UniId, istPositionNumberOption.posnumop_SysActive, istPositionNumberOption.posnumop_Name, istPositionNumberOption.posnumop_Value
FROM istPositionNumberOption
WHERE istPositionNumberOption.posnumop_SysActive = 1
ORDER BY posnumop_Number
GO

CREATE PROCEDURE dbo.istPositionNumberOptionSP_Insert
(
    @posnumop_SysActive bigint,
    @posnumop_Name nvarchar(50),
    @posnumop_Value bit
)
AS
INSERT INTO istPositionNumberOption (posnumop_SysActive, posnumop_Name, posnumop_Value)
VALUES (ISNULL(@posnumop_SysActive, 1), @posnumop_Name, @posnumop_Value);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istPositionNumberOption.posnumop_UniId, istPositionNumberOption.posnumop_SysActive, istPositionNumberOption.posnumop_Name, istPositionNumberOption.posnumop_Value
FROM istPositionNumberOption
WHERE (istPositionNumberOption.posnumop_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istPositionNumberOptionSP_Update
(
    @posnumop_SysActive bigint,
    @posnumop_Name nvarchar(50),
    @posnumop_Value bit,
    @Original_posnumop_UniId int,
    @posnumop_UniId int = NULL
)
AS
UPDATE istPositionNumberOption
SET posnumop_SysActive = ISNULL(@posnumop_SysActive, 1),
    posnumop_Name = @posnumop_Name,
    posnumop_Value = @posnumop_Value
WHERE (posnumop_UniId = @Original_posnumop_UniId);
SELECT istPositionNumberOption.posnumop_UniId, istPositionNumberOption.posnumop_SysActive, istPositionNumberOption.posnumop_Name, istPositionNumberOption.posnumop_Value
FROM istPositionNumberOption
WHERE (istPositionNumberOption.posnumop_UniId = @Original_posnumop_UniId)
GO

CREATE PROCEDURE dbo.istPositionNumberOptionSP_Delete
(
    @Original_posnumop_UniId int
)
AS
UPDATE istPositionNumberOption SET posnumop_SysActive = 0 WHERE (posnumop_UniId = @Original_posnumop_UniId)
GO

-- Cancellation fee tiers by days before departure (daldelorReservationStornoOption).

IF OBJECT_ID('dbo.istReservationStornoOption') IS NULL
CREATE TABLE dbo.istReservationStornoOption (
    resstopt_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    resstopt_SysActive bit NOT NULL DEFAULT (1),
    resstopt_From int,
    resstopt_To int,
    resstopt_Percent decimal(12,2)
)
GO

CREATE PROCEDURE dbo.istReservationStornoOptionSP_Select
AS
SELECT istReservationStornoOption.resstopt_UniId, istReservationStornoOption.resstopt_SysActive, istReservationStornoOption.resstopt_From, istReservationStornoOption.resstopt_To, istReservationStornoOption.resstopt_Percent
FROM istReservationStornoOption
WHERE istReservationStornoOption.resstopt_SysActive = 1
ORDER BY resstopt_From
GO

CREATE PROCEDURE dbo.istReservationStornoOptionSP_Insert
(
    @resstopt_SysActive bit,
    @resstopt_From int,
    @resstopt_To int,
    @resstopt_Percent decimal(12,2)
)
AS
INSERT INTO istReservationStornoOption (resstopt_SysActive, resstopt_From, resstopt_To, resstopt_Percent)
VALUES (ISNULL(@resstopt_SysActive, 1), @resstopt_From, @resstopt_To, @resstopt_Percent);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istReservationStornoOption.resstopt_UniId, istReservationStornoOption.resstopt_SysActive, istReservationStornoOption.resstopt_From, istReservationStornoOption.resstopt_To, istReservationStornoOption.resstopt_Percent
FROM istReservationStornoOption
WHERE (istReservationStornoOption.resstopt_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istReservationStornoOptionSP_Update
(
    @resstopt_SysActive bit,
    @resstopt_From int,
    @resstopt_To int,
    @resstopt_Percent decimal(12,2),
    @Original_resstopt_UniId int,
    @resstopt_UniId int = NULL
)
AS
UPDATE istReservationStornoOption
SET resstopt_SysActive = ISNULL(@resstopt_SysActive, 1),
    resstopt_From = @resstopt_From,
    resstopt_To = @resstopt_To,
    resstopt_Percent = @resstopt_Percent
WHERE (resstopt_UniId = @Original_resstopt_UniId);
SELECT istReservationStornoOption.resstopt_UniId, istReservationStornoOption.resstopt_SysActive, istReservationStornoOption.resstopt_From, istReservationStornoOption.resstopt_To, istReservationStornoOption.resstopt_Percent
FROM istReservationStornoOption
WHERE (istReservationStornoOption.resstopt_UniId = @Original_resstopt_UniId)
GO

CREATE PROCEDURE dbo.istReservationStornoOptionSP_Delete
(
    @Original_resstopt_UniId int
)
AS
UPDATE istReservationStornoOption SET resstopt_SysActive = 0 WHERE (resstopt_UniId = @Original_resstopt_UniId)
GO

-- Travel and cancellation conditions of the catalogs (daldelorTravelCondition).

IF OBJECT_ID('dbo.istTravelCondition') IS NULL
CREATE TABLE dbo.istTravelCondition (
    travcond_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    travcond_SysActive bit NOT NULL DEFAULT (1),
    travcond_Name nvarchar(50),
    travcond_TravelCondition ntext,
    travcond_CancelCondition ntext
)
GO

CREATE PROCEDURE dbo.istTravelConditionSP_Select
AS
SELECT istTravelCondition.travcond_UniId, istTravelCondition.travcond_SysActive, istTravelCondition.travcond_Name, istTravelCondition.travcond_TravelCondition, istTravelCondition.travcond_CancelCondition
FROM istTravelCondition
WHERE istTravelCondition.travcond_SysActive = 1
ORDER BY travcond_Name
GO

CREATE PROCEDURE dbo.istTravelConditionSP_Insert
(
    @travcond_SysActive bit,
    @travcond_Name nvarchar(50),
    @travcond_TravelCondition nvarchar(1073741823),
    @travcond_CancelCondition nvarchar(1073741823)
)
AS
INSERT INTO istTravelCondition (travcond_SysActive, travcond_Name, travcond_TravelCondition, travcond_CancelCondition)
VALUES (ISNULL(@travcond_SysActive, 1), @travcond_Name, @travcond_TravelCondition, @travcond_CancelCondition);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTravelCondition.travcond_UniId, istTravelCondition.travcond_SysActive, istTravelCondition.travcond_Name, istTravelCondition.travcond_TravelCondition, istTravelCondition.travcond_CancelCondition
FROM istTravelCondition
WHERE (istTravelCondition.travcond_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTravelConditionSP_Update
(
    @travcond_SysActive bit,
    @travcond_Name nvarchar(50),
    @travcond_TravelCondition nvarchar(1073741823),
    @travcond_CancelCondition nvarchar(1073741823),
    @Original_travcond_UniId int,
    @travcond_UniId int = NULL
)
AS
UPDATE istTravelCondition
SET travcond_SysActive = ISNULL(@travcond_SysActive, 1),
    travcond_Name = @travcond_Name,
    travcond_TravelCondition = @travcond_TravelCondition,
    travcond_CancelCondition = @travcond_CancelCondition
WHERE (travcond_UniId = @Original_travcond_UniId);
SELECT istTravelCondition.travcond_UniId, istTravelCondition.travcond_SysActive, istTravelCondition.travcond_Name, istTravelCondition.travcond_TravelCondition, istTravelCondition.travcond_CancelCondition
FROM istTravelCondition
WHERE (istTravelCondition.travcond_UniId = @Original_travcond_UniId)
GO

CREATE PROCEDURE dbo.istTravelConditionSP_Delete
(
    @Original_travcond_UniId int
)
AS
UPDATE istTravelCondition SET travcond_SysActive = 0 WHERE (travcond_UniId = @Original_travcond_UniId)
GO

-- Airlines (daldelorAirline).

IF OBJECT_ID('dbo.istAirline') IS NULL
CREATE TABLE dbo.istAirline (
    airline_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    airline_SysActive bit NOT NULL DEFAULT (1),
    airline_Name nvarchar(50),
    airline_BSPCode nvarchar(3),
    airline_QUALARACode nvarchar(2),
    airline_Important bit NOT NULL DEFAULT (0)
)
GO

CREATE PROCEDURE dbo.istAirlineSP_Select
(
    @airline_QUALARACode nvarchar(10) = NULL,
    @airline_BSPCode nvarchar(10) = NULL,
    @airline_Name nvarchar(100) = NULL
)
AS
SELECT istAirline.airline_UniId, istAirline.airline_SysActive, istAirline.airline_Name, istAirline.airline_BSPCode, istAirline.airline_QUALARACode, istAirline.airline_Important
FROM istAirline
WHERE istAirline.airline_SysActive = 1 AND (@airline_QUALARACode IS NULL OR istAirline.airline_QUALARACode LIKE @airline_QUALARACode + '%') AND (@airline_BSPCode IS NULL OR istAirline.airline_BSPCode LIKE @airline_BSPCode + '%') AND (@airline_Name IS NULL OR istAirline.airline_Name LIKE @airline_Name + '%')
ORDER BY airline_Name
GO

CREATE PROCEDURE dbo.istAirlineSP_Update
(
    @airline_SysActive bit,
    @airline_Name nvarchar(50),
    @airline_BSPCode nvarchar(3),
    @airline_QUALARACode nvarchar(2),
    @airline_Important bit,
    @Original_airline_UniId int,
    @airline_UniId int = NULL
)
AS
UPDATE istAirline
SET airline_SysActive = ISNULL(@airline_SysActive, 1),
    airline_Name = @airline_Name,
    airline_BSPCode = @airline_BSPCode,
    airline_QUALARACode = @airline_QUALARACode,
    airline_Important = @airline_Important
WHERE (airline_UniId = @Original_airline_UniId);
SELECT istAirline.airline_UniId, istAirline.airline_SysActive, istAirline.airline_Name, istAirline.airline_BSPCode, istAirline.airline_QUALARACode, istAirline.airline_Important
FROM istAirline
WHERE (istAirline.airline_UniId = @Original_airline_UniId)
GO

-- Catalog types (the catalog screen's type list).

IF OBJECT_ID('dbo.istCatalogType') IS NULL
CREATE TABLE dbo.istCatalogType (
    cattype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    cattype_SysActive bit NOT NULL DEFAULT (1),
    cattype_Name nvarchar(50)
)
GO

-- Catalogs (daldelorCatalog).

IF OBJECT_ID('dbo.istCatalog') IS NULL
CREATE TABLE dbo.istCatalog (
    catalog_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    catalog_SysActive bit NOT NULL DEFAULT (1),
    catalog_Name nvarchar(100),
    catalog_Image image,
    catalog_Code nvarchar(10),
    catalog_DateFrom datetime,
    catalog_DateTo datetime,
    catalog_travcond_UniId int,
    catalog_Active bit NOT NULL DEFAULT (0),
    catalog_B2B bit NOT NULL DEFAULT (0),
    catalog_B2C bit NOT NULL DEFAULT (0),
    catalog_cattype_UniId int,
    catalog_Realizable bit NOT NULL DEFAULT (0)
)
GO

CREATE PROCEDURE dbo.istCatalogSP_Select
AS
SELECT istCatalog.catalog_UniId, istCatalog.catalog_SysActive, istCatalog.catalog_Name, istCatalog.catalog_Image, istCatalog.catalog_Code, istCatalog.catalog_DateFrom, istCatalog.catalog_DateTo, istCatalog.catalog_travcond_UniId, istCatalog.catalog_Active, istCatalog.catalog_B2B, istCatalog.catalog_B2C, istCatalog.catalog_cattype_UniId, istCatalog.catalog_Realizable
FROM istCatalog
WHERE istCatalog.catalog_SysActive = 1
ORDER BY catalog_Name
GO

CREATE PROCEDURE dbo.istCatalogSP_Insert
(
    @catalog_SysActive bit,
    @catalog_Name nvarchar(100),
    @catalog_Image varbinary(max),
    @catalog_Code nvarchar(10),
    @catalog_DateFrom datetime,
    @catalog_DateTo datetime,
    @catalog_travcond_UniId int,
    @catalog_Active bit,
    @catalog_B2B bit,
    @catalog_B2C bit,
    @catalog_cattype_UniId int,
    @catalog_Realizable bit
)
AS
INSERT INTO istCatalog (catalog_SysActive, catalog_Name, catalog_Image, catalog_Code, catalog_DateFrom, catalog_DateTo, catalog_travcond_UniId, catalog_Active, catalog_B2B, catalog_B2C, catalog_cattype_UniId, catalog_Realizable)
VALUES (ISNULL(@catalog_SysActive, 1), @catalog_Name, @catalog_Image, @catalog_Code, @catalog_DateFrom, @catalog_DateTo, @catalog_travcond_UniId, @catalog_Active, @catalog_B2B, @catalog_B2C, @catalog_cattype_UniId, @catalog_Realizable);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istCatalog.catalog_UniId, istCatalog.catalog_SysActive, istCatalog.catalog_Name, istCatalog.catalog_Image, istCatalog.catalog_Code, istCatalog.catalog_DateFrom, istCatalog.catalog_DateTo, istCatalog.catalog_travcond_UniId, istCatalog.catalog_Active, istCatalog.catalog_B2B, istCatalog.catalog_B2C, istCatalog.catalog_cattype_UniId, istCatalog.catalog_Realizable
FROM istCatalog
WHERE (istCatalog.catalog_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istCatalogSP_Update
(
    @catalog_SysActive bit,
    @catalog_Name nvarchar(100),
    @catalog_Image varbinary(max),
    @catalog_Code nvarchar(10),
    @catalog_DateFrom datetime,
    @catalog_DateTo datetime,
    @catalog_travcond_UniId int,
    @Original_catalog_UniId int,
    @catalog_UniId int = NULL,
    @catalog_Active bit,
    @catalog_B2B bit,
    @catalog_B2C bit,
    @catalog_cattype_UniId int,
    @catalog_Realizable bit
)
AS
UPDATE istCatalog
SET catalog_SysActive = ISNULL(@catalog_SysActive, 1),
    catalog_Name = @catalog_Name,
    catalog_Image = @catalog_Image,
    catalog_Code = @catalog_Code,
    catalog_DateFrom = @catalog_DateFrom,
    catalog_DateTo = @catalog_DateTo,
    catalog_travcond_UniId = @catalog_travcond_UniId,
    catalog_Active = @catalog_Active,
    catalog_B2B = @catalog_B2B,
    catalog_B2C = @catalog_B2C,
    catalog_cattype_UniId = @catalog_cattype_UniId,
    catalog_Realizable = @catalog_Realizable
WHERE (catalog_UniId = @Original_catalog_UniId);
SELECT istCatalog.catalog_UniId, istCatalog.catalog_SysActive, istCatalog.catalog_Name, istCatalog.catalog_Image, istCatalog.catalog_Code, istCatalog.catalog_DateFrom, istCatalog.catalog_DateTo, istCatalog.catalog_travcond_UniId, istCatalog.catalog_Active, istCatalog.catalog_B2B, istCatalog.catalog_B2C, istCatalog.catalog_cattype_UniId, istCatalog.catalog_Realizable
FROM istCatalog
WHERE (istCatalog.catalog_UniId = @Original_catalog_UniId)
GO

CREATE PROCEDURE dbo.istCatalogSP_Delete
(
    @Original_catalog_UniId int
)
AS
UPDATE istCatalog SET catalog_SysActive = 0 WHERE (catalog_UniId = @Original_catalog_UniId)
GO

-- Airports (daldelorAirport). The screen narrows the list by code or name: @where is a condition that
-- ends in AND.

IF OBJECT_ID('dbo.istAirport') IS NULL
CREATE TABLE dbo.istAirport (
    airport_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    airport_SysActive bit NOT NULL DEFAULT (1),
    airport_city_UniId int,
    airport_Name nvarchar(200),
    airport_Code nvarchar(10),
    airport_Important bit NOT NULL DEFAULT (0)
)
GO

CREATE PROCEDURE dbo.istAirportSP_Select
(
    @where nvarchar(1000) = ''
)
AS
DECLARE @sql nvarchar(2000)
SET @sql = 'SELECT istAirport.airport_UniId, istAirport.airport_SysActive, istAirport.airport_city_UniId, istAirport.airport_Name, istAirport.airport_Code, istAirport.airport_Important FROM istAirport WHERE ' + ISNULL(@where, '') + ' istAirport.airport_SysActive = 1 ORDER BY airport_Name'
EXEC (@sql)
GO

CREATE PROCEDURE dbo.istAirportSP_Update
(
    @airport_SysActive bit,
    @airport_city_UniId int,
    @airport_Name nvarchar(200),
    @airport_Code nvarchar(10),
    @airport_Important bit,
    @Original_airport_UniId int,
    @airport_UniId int = NULL
)
AS
UPDATE istAirport
SET airport_SysActive = ISNULL(@airport_SysActive, 1),
    airport_city_UniId = @airport_city_UniId,
    airport_Name = @airport_Name,
    airport_Code = @airport_Code,
    airport_Important = @airport_Important
WHERE (airport_UniId = @Original_airport_UniId);
SELECT istAirport.airport_UniId, istAirport.airport_SysActive, istAirport.airport_city_UniId, istAirport.airport_Name, istAirport.airport_Code, istAirport.airport_Important
FROM istAirport
WHERE (istAirport.airport_UniId = @Original_airport_UniId)
GO

-- Continents and the country columns the country, region and accommodation screens read
-- (daldelorCountry, daldelorRegion).

IF OBJECT_ID('dbo.istContinent') IS NULL
CREATE TABLE dbo.istContinent (
    cont_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    cont_SysActive bit NOT NULL DEFAULT (1),
    cont_Name nvarchar(100)
)
GO

ALTER TABLE dbo.istCountry ADD country_cont_UniId int
GO
ALTER TABLE dbo.istCountry ADD country_EU bit NOT NULL DEFAULT (0)
GO
ALTER TABLE dbo.istCountry ADD country_TelPrefix nvarchar(10)
GO
ALTER TABLE dbo.istCountry ADD country_IsHungary bit NOT NULL DEFAULT (0)
GO
ALTER TABLE dbo.istCountry ADD country_Code nvarchar(10)
GO
ALTER TABLE dbo.istCountry ADD country_curr_UniId int
GO

CREATE PROCEDURE dbo.istCountrySP_Select
(
    @country_NameHun nvarchar(100) = NULL
)
AS
SELECT istCountry.country_UniId, istCountry.country_SysActive, istCountry.country_NameHun, istCountry.country_cont_UniId, istCountry.country_EU, istCountry.country_TelPrefix, istCountry.country_IsHungary, istCountry.country_Code, istCountry.country_curr_UniId
FROM istCountry
WHERE istCountry.country_SysActive = 1 AND (@country_NameHun IS NULL OR istCountry.country_NameHun LIKE @country_NameHun + '%')
ORDER BY country_NameHun
GO

-- Regions of the countries (daldelorRegion).

IF OBJECT_ID('dbo.istRegion') IS NULL
CREATE TABLE dbo.istRegion (
    region_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    region_SysActive bit NOT NULL DEFAULT (1),
    region_mitenia_UniId int,
    region_Name nvarchar(100),
    region_country_UniId int,
    region_Code nvarchar(10)
)
GO

CREATE PROCEDURE dbo.istRegionSP_Select
(
    @region_Name nvarchar(100) = NULL
)
AS
SELECT istRegion.region_UniId, istRegion.region_SysActive, istRegion.region_mitenia_UniId, istRegion.region_Name, istRegion.region_country_UniId, istRegion.region_Code
FROM istRegion
WHERE istRegion.region_SysActive = 1 AND (@region_Name IS NULL OR istRegion.region_Name LIKE @region_Name + '%')
ORDER BY region_Name
GO

-- Hungarian counties and the settlements (daldelorCity); a city's country comes through its region.

IF OBJECT_ID('dbo.istCountyHUN') IS NULL
CREATE TABLE dbo.istCountyHUN (
    countyhun_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    countyhun_SysActive bit NOT NULL DEFAULT (1),
    countyhun_Name nvarchar(100)
)
GO

CREATE PROCEDURE dbo.istCitySP_Select
(
    @city_Postcode nvarchar(10) = NULL,
    @city_Name nvarchar(100) = NULL
)
AS
SELECT istCity.city_UniId, istCity.city_SysActive, istCity.city_Name, istCity.city_PostCode, istCity.city_region_UniId, istCity.city_county_UniId, istCity.city_Hungarian, istCity.city_IATA, istRegion.region_country_UniId AS country_UniId
FROM istCity LEFT OUTER JOIN istRegion ON istCity.city_region_UniId = istRegion.region_UniId
WHERE istCity.city_SysActive = 1 AND (@city_Postcode IS NULL OR istCity.city_Postcode LIKE @city_Postcode + '%') AND (@city_Name IS NULL OR istCity.city_Name LIKE @city_Name + '%')
ORDER BY city_Name
GO

-- Head-count contingents (daldelorHeadCount).

IF OBJECT_ID('dbo.istHeadCount') IS NULL
CREATE TABLE dbo.istHeadCount (
    headcount_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    headcount_SysActive bit NOT NULL DEFAULT (1),
    headcount_Name nvarchar(50),
    headcount_program_UniId int
)
GO

CREATE PROCEDURE dbo.istHeadCountSP_Select
AS
SELECT istHeadCount.headcount_UniId, istHeadCount.headcount_SysActive, istHeadCount.headcount_Name, istHeadCount.headcount_program_UniId
FROM istHeadCount
WHERE istHeadCount.headcount_SysActive = 1
ORDER BY headcount_Name
GO

CREATE PROCEDURE dbo.istHeadCountSP_Insert
(
    @headcount_SysActive bit,
    @headcount_Name nvarchar(50),
    @headcount_program_UniId int = NULL
)
AS
INSERT INTO istHeadCount (headcount_SysActive, headcount_Name, headcount_program_UniId)
VALUES (ISNULL(@headcount_SysActive, 1), @headcount_Name, @headcount_program_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istHeadCount.headcount_UniId, istHeadCount.headcount_SysActive, istHeadCount.headcount_Name, istHeadCount.headcount_program_UniId
FROM istHeadCount
WHERE (istHeadCount.headcount_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istHeadCountSP_Update
(
    @headcount_SysActive bit,
    @headcount_Name nvarchar(50),
    @headcount_program_UniId int = NULL,
    @Original_headcount_UniId int,
    @headcount_UniId int = NULL
)
AS
UPDATE istHeadCount
SET headcount_SysActive = ISNULL(@headcount_SysActive, 1),
    headcount_Name = @headcount_Name,
    headcount_program_UniId = @headcount_program_UniId
WHERE (headcount_UniId = @Original_headcount_UniId);
SELECT istHeadCount.headcount_UniId, istHeadCount.headcount_SysActive, istHeadCount.headcount_Name, istHeadCount.headcount_program_UniId
FROM istHeadCount
WHERE (istHeadCount.headcount_UniId = @Original_headcount_UniId)
GO

CREATE PROCEDURE dbo.istHeadCountSP_Delete
(
    @Original_headcount_UniId int
)
AS
UPDATE istHeadCount SET headcount_SysActive = 0 WHERE (headcount_UniId = @Original_headcount_UniId)
GO

-- Transport types and lines, as far as the transport groups read them (daldelorTransportGroup).

IF OBJECT_ID('dbo.istTransportType') IS NULL
CREATE TABLE dbo.istTransportType (
    transtype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    transtype_SysActive bit NOT NULL DEFAULT (1),
    transtype_Name nvarchar(50),
    transtype_Severally bit NOT NULL DEFAULT (0)
)
GO

IF OBJECT_ID('dbo.istTransportLine') IS NULL
CREATE TABLE dbo.istTransportLine (
    transline_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    transline_SysActive bit NOT NULL DEFAULT (1),
    transline_transtype_UniId int,
    transline_client_TechId int,
    transline_Name nvarchar(50),
    transline_Number nvarchar(20),
    transline_Code nvarchar(20),
    transline_Comment nvarchar(500),
    transline_UseStageCont bit NOT NULL DEFAULT (0),
    transline_Caption nvarchar(100),
    transline_There bit NOT NULL DEFAULT (0),
    transline_Back bit NOT NULL DEFAULT (0),
    transline_Active bit NOT NULL DEFAULT (1)
)
GO

-- Transport groups and the lines in them (daldelorTransportGroup).

IF OBJECT_ID('dbo.istTransportGroup') IS NULL
CREATE TABLE dbo.istTransportGroup (
    transgroup_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    transgroup_SysActive bit NOT NULL DEFAULT (1),
    transgroup_Name varchar(200)
)
GO

CREATE PROCEDURE dbo.istTransportGroupSP_Select
AS
SELECT istTransportGroup.transgroup_UniId, istTransportGroup.transgroup_SysActive, istTransportGroup.transgroup_Name
FROM istTransportGroup
WHERE istTransportGroup.transgroup_SysActive = 1
ORDER BY transgroup_Name
GO

CREATE PROCEDURE dbo.istTransportGroupSP_Insert
(
    @transgroup_SysActive bit,
    @transgroup_Name varchar(200)
)
AS
INSERT INTO istTransportGroup (transgroup_SysActive, transgroup_Name)
VALUES (ISNULL(@transgroup_SysActive, 1), @transgroup_Name);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportGroup.transgroup_UniId, istTransportGroup.transgroup_SysActive, istTransportGroup.transgroup_Name
FROM istTransportGroup
WHERE (istTransportGroup.transgroup_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportGroupSP_Update
(
    @transgroup_SysActive bit,
    @transgroup_Name varchar(200),
    @Original_transgroup_UniId int,
    @transgroup_UniId int = NULL
)
AS
UPDATE istTransportGroup
SET transgroup_SysActive = ISNULL(@transgroup_SysActive, 1),
    transgroup_Name = @transgroup_Name
WHERE (transgroup_UniId = @Original_transgroup_UniId);
SELECT istTransportGroup.transgroup_UniId, istTransportGroup.transgroup_SysActive, istTransportGroup.transgroup_Name
FROM istTransportGroup
WHERE (istTransportGroup.transgroup_UniId = @Original_transgroup_UniId)
GO

CREATE PROCEDURE dbo.istTransportGroupSP_Delete
(
    @Original_transgroup_UniId int
)
AS
UPDATE istTransportGroup SET transgroup_SysActive = 0 WHERE (transgroup_UniId = @Original_transgroup_UniId)
GO

IF OBJECT_ID('dbo.istTransportLineGroup') IS NULL
CREATE TABLE dbo.istTransportLineGroup (
    translinegroup_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    translinegroup_SysActive bit NOT NULL DEFAULT (1),
    translinegroup_transline_UniId int,
    translinegroup_transgroup_UniId int
)
GO

CREATE PROCEDURE dbo.istTransportLineGroupSP_Select
(
    @translinegroup_transgroup_UniId int
)
AS
SELECT istTransportLineGroup.translinegroup_UniId, istTransportLineGroup.translinegroup_SysActive, istTransportLineGroup.translinegroup_transline_UniId, istTransportLineGroup.translinegroup_transgroup_UniId,
    istTransportLine.transline_Number, istTransportType.transtype_Name, istTransportLine.transline_Active
FROM istTransportLineGroup
    INNER JOIN istTransportLine ON istTransportLineGroup.translinegroup_transline_UniId = istTransportLine.transline_UniId
    LEFT OUTER JOIN istTransportType ON istTransportLine.transline_transtype_UniId = istTransportType.transtype_UniId
WHERE istTransportLineGroup.translinegroup_SysActive = 1 AND istTransportLineGroup.translinegroup_transgroup_UniId = @translinegroup_transgroup_UniId
ORDER BY transline_Number
GO

CREATE PROCEDURE dbo.istTransportLineGroupSP_Insert
(
    @translinegroup_SysActive bit,
    @translinegroup_transline_UniId int,
    @translinegroup_transgroup_UniId int
)
AS
INSERT INTO istTransportLineGroup (translinegroup_SysActive, translinegroup_transline_UniId, translinegroup_transgroup_UniId)
VALUES (ISNULL(@translinegroup_SysActive, 1), @translinegroup_transline_UniId, @translinegroup_transgroup_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportLineGroup.translinegroup_UniId, istTransportLineGroup.translinegroup_SysActive, istTransportLineGroup.translinegroup_transline_UniId, istTransportLineGroup.translinegroup_transgroup_UniId
FROM istTransportLineGroup
WHERE (istTransportLineGroup.translinegroup_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportLineGroupSP_Update
(
    @translinegroup_SysActive bit,
    @translinegroup_transline_UniId int,
    @translinegroup_transgroup_UniId int,
    @Original_translinegroup_UniId int,
    @translinegroup_UniId int = NULL
)
AS
UPDATE istTransportLineGroup
SET translinegroup_SysActive = ISNULL(@translinegroup_SysActive, 1),
    translinegroup_transline_UniId = @translinegroup_transline_UniId,
    translinegroup_transgroup_UniId = @translinegroup_transgroup_UniId
WHERE (translinegroup_UniId = @Original_translinegroup_UniId);
SELECT istTransportLineGroup.translinegroup_UniId, istTransportLineGroup.translinegroup_SysActive, istTransportLineGroup.translinegroup_transline_UniId, istTransportLineGroup.translinegroup_transgroup_UniId
FROM istTransportLineGroup
WHERE (istTransportLineGroup.translinegroup_UniId = @Original_translinegroup_UniId)
GO

CREATE PROCEDURE dbo.istTransportLineGroupSP_Delete
(
    @Original_translinegroup_UniId int
)
AS
UPDATE istTransportLineGroup SET translinegroup_SysActive = 0 WHERE (translinegroup_UniId = @Original_translinegroup_UniId)
GO

-- Accommodation types (the accommodation screen's type list).

IF OBJECT_ID('dbo.istAccomType') IS NULL
CREATE TABLE dbo.istAccomType (
    acctype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    acctype_SysActive bit NOT NULL DEFAULT (1),
    acctype_Name nvarchar(50)
)
GO

-- Accommodation categories.

IF OBJECT_ID('dbo.istAccomCategory') IS NULL
CREATE TABLE dbo.istAccomCategory (
    acccat_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    acccat_SysActive bit NOT NULL DEFAULT (1),
    acccat_Name nvarchar(50)
)
GO

-- Room types.

IF OBJECT_ID('dbo.istRoomType') IS NULL
CREATE TABLE dbo.istRoomType (
    roomtype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    roomtype_SysActive bit NOT NULL DEFAULT (1),
    roomtype_Name nvarchar(50),
    roomtype_Code nvarchar(10),
    roomtype_Bed int
)
GO

-- Accommodation attribute types.

IF OBJECT_ID('dbo.istAccomAttributeType') IS NULL
CREATE TABLE dbo.istAccomAttributeType (
    accomattype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    accomattype_SysActive bit NOT NULL DEFAULT (1),
    accomattype_Name nvarchar(50)
)
GO

-- Accommodations (daldelorAccomodation); the partner comes by its TechId.

IF OBJECT_ID('dbo.istAccomodation') IS NULL
CREATE TABLE dbo.istAccomodation (
    accom_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    accom_SysActive bit NOT NULL DEFAULT (1),
    accom_Name nvarchar(100),
    accom_accomcat_UniId int,
    accom_accomtype_UniId int,
    accom_city_UniId int,
    accom_client_TechId int,
    accom_Code nvarchar(10),
    accom_Comment nvarchar(1000),
    accom_PostCode nvarchar(10),
    accom_Address nvarchar(150),
    accom_Phone nvarchar(50),
    accom_DayGuarantee int,
    accom_ts timestamp
)
GO

CREATE PROCEDURE dbo.istAccomodationSP_Select
(
    @accom_Code nvarchar(20) = NULL,
    @accom_Name nvarchar(100) = NULL
)
AS
SELECT istAccomodation.accom_UniId, istAccomodation.accom_SysActive, istAccomodation.accom_Name, istAccomodation.accom_accomcat_UniId, istAccomodation.accom_accomtype_UniId, istAccomodation.accom_city_UniId, istAccomodation.accom_client_TechId, istAccomodation.accom_Code, istAccomodation.accom_Comment, istAccomodation.accom_PostCode, istAccomodation.accom_Address, istAccomodation.accom_Phone, istAccomodation.accom_DayGuarantee, istAccomodation.accom_ts, istClient.client_Name
FROM istAccomodation LEFT OUTER JOIN istClient ON istAccomodation.accom_client_TechId = istClient.client_TechId AND istClient.client_SysActive = 1
WHERE istAccomodation.accom_SysActive = 1 AND (@accom_Code IS NULL OR istAccomodation.accom_Code LIKE @accom_Code + '%') AND (@accom_Name IS NULL OR istAccomodation.accom_Name LIKE @accom_Name + '%')
ORDER BY accom_Name
GO

CREATE PROCEDURE dbo.istAccomodationSP_Insert
(
    @accom_SysActive bit,
    @accom_Name nvarchar(100),
    @accom_accomcat_UniId int,
    @accom_accomtype_UniId int,
    @accom_city_UniId int,
    @accom_client_TechId int,
    @accom_Code nvarchar(10),
    @accom_Comment nvarchar(1000),
    @accom_Address nvarchar(150),
    @accom_Phone nvarchar(50),
    @accom_PostCode nvarchar(10),
    @accom_DayGuarantee int
)
AS
INSERT INTO istAccomodation (accom_SysActive, accom_Name, accom_accomcat_UniId, accom_accomtype_UniId, accom_city_UniId, accom_client_TechId, accom_Code, accom_Comment, accom_Address, accom_Phone, accom_PostCode, accom_DayGuarantee)
VALUES (ISNULL(@accom_SysActive, 1), @accom_Name, @accom_accomcat_UniId, @accom_accomtype_UniId, @accom_city_UniId, @accom_client_TechId, @accom_Code, @accom_Comment, @accom_Address, @accom_Phone, @accom_PostCode, @accom_DayGuarantee);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istAccomodation.accom_UniId, istAccomodation.accom_SysActive, istAccomodation.accom_Name, istAccomodation.accom_accomcat_UniId, istAccomodation.accom_accomtype_UniId, istAccomodation.accom_city_UniId, istAccomodation.accom_client_TechId, istAccomodation.accom_Code, istAccomodation.accom_Comment, istAccomodation.accom_PostCode, istAccomodation.accom_Address, istAccomodation.accom_Phone, istAccomodation.accom_DayGuarantee, istAccomodation.accom_ts
FROM istAccomodation
WHERE (istAccomodation.accom_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istAccomodationSP_Update
(
    @accom_SysActive bit,
    @accom_Name nvarchar(100),
    @accom_accomcat_UniId int,
    @accom_accomtype_UniId int,
    @accom_city_UniId int,
    @accom_client_TechId int,
    @accom_Code nvarchar(10),
    @accom_Comment nvarchar(1000),
    @Original_accom_UniId int,
    @accom_UniId int = NULL,
    @accom_Address nvarchar(150),
    @accom_Phone nvarchar(50),
    @accom_PostCode nvarchar(10),
    @accom_DayGuarantee int
)
AS
UPDATE istAccomodation
SET accom_SysActive = ISNULL(@accom_SysActive, 1),
    accom_Name = @accom_Name,
    accom_accomcat_UniId = @accom_accomcat_UniId,
    accom_accomtype_UniId = @accom_accomtype_UniId,
    accom_city_UniId = @accom_city_UniId,
    accom_client_TechId = @accom_client_TechId,
    accom_Code = @accom_Code,
    accom_Comment = @accom_Comment,
    accom_Address = @accom_Address,
    accom_Phone = @accom_Phone,
    accom_PostCode = @accom_PostCode,
    accom_DayGuarantee = @accom_DayGuarantee
WHERE (accom_UniId = @Original_accom_UniId);
SELECT istAccomodation.accom_UniId, istAccomodation.accom_SysActive, istAccomodation.accom_Name, istAccomodation.accom_accomcat_UniId, istAccomodation.accom_accomtype_UniId, istAccomodation.accom_city_UniId, istAccomodation.accom_client_TechId, istAccomodation.accom_Code, istAccomodation.accom_Comment, istAccomodation.accom_PostCode, istAccomodation.accom_Address, istAccomodation.accom_Phone, istAccomodation.accom_DayGuarantee, istAccomodation.accom_ts
FROM istAccomodation
WHERE (istAccomodation.accom_UniId = @Original_accom_UniId)
GO

CREATE PROCEDURE dbo.istAccomodationSP_Delete
(
    @Original_accom_UniId int
)
AS
UPDATE istAccomodation SET accom_SysActive = 0 WHERE (accom_UniId = @Original_accom_UniId)
GO

-- Room types of an accommodation.

IF OBJECT_ID('dbo.istAccomRoomType') IS NULL
CREATE TABLE dbo.istAccomRoomType (
    accomroomtype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    accomroomtype_Accom_UniId int,
    accomroomtype_RoomType_UniId int,
    accomroomtype_Attribute nvarchar(50),
    accomroomtype_Bed int,
    accomroomtype_ExtraBed int,
    accomroomtype_SysActive bit NOT NULL DEFAULT (1),
    accomroomtype_DateHandler bit NOT NULL DEFAULT (0),
    accomroomtype_ForeignAttribute nvarchar(50)
)
GO

CREATE PROCEDURE dbo.istAccomRoomTypeSP_Select
(
    @accomroomtype_accom_UniId int
)
AS
SELECT istAccomRoomType.accomroomtype_UniId, istAccomRoomType.accomroomtype_Accom_UniId, istAccomRoomType.accomroomtype_RoomType_UniId, istAccomRoomType.accomroomtype_Attribute, istRoomType.roomtype_Name, istAccomRoomType.accomroomtype_Bed, istAccomRoomType.accomroomtype_ExtraBed, istAccomRoomType.accomroomtype_SysActive, istAccomRoomType.accomroomtype_DateHandler
FROM istAccomRoomType LEFT OUTER JOIN istRoomType ON istAccomRoomType.accomroomtype_RoomType_UniId = istRoomType.roomtype_UniId
WHERE istAccomRoomType.accomroomtype_SysActive = 1 AND istAccomRoomType.accomroomtype_accom_UniId = @accomroomtype_accom_UniId
ORDER BY roomtype_Name
GO

CREATE PROCEDURE dbo.istAccomRoomTypeSP_Insert
(
    @accomroomtype_Accom_UniId int,
    @accomroomtype_RoomType_UniId int,
    @accomroomtype_Attribute nvarchar(50),
    @accomroomtype_Bed int,
    @accomroomtype_ExtraBed int,
    @accomroomtype_SysActive bit,
    @accomroomtype_DateHandler bit,
    @accomroomtype_ForeignAttribute nvarchar(50)
)
AS
INSERT INTO istAccomRoomType (accomroomtype_Accom_UniId, accomroomtype_RoomType_UniId, accomroomtype_Attribute, accomroomtype_Bed, accomroomtype_ExtraBed, accomroomtype_SysActive, accomroomtype_DateHandler, accomroomtype_ForeignAttribute)
VALUES (@accomroomtype_Accom_UniId, @accomroomtype_RoomType_UniId, @accomroomtype_Attribute, @accomroomtype_Bed, @accomroomtype_ExtraBed, ISNULL(@accomroomtype_SysActive, 1), @accomroomtype_DateHandler, @accomroomtype_ForeignAttribute);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istAccomRoomType.accomroomtype_UniId, istAccomRoomType.accomroomtype_Accom_UniId, istAccomRoomType.accomroomtype_RoomType_UniId, istAccomRoomType.accomroomtype_Attribute, istAccomRoomType.accomroomtype_Bed, istAccomRoomType.accomroomtype_ExtraBed, istAccomRoomType.accomroomtype_SysActive, istAccomRoomType.accomroomtype_DateHandler, istAccomRoomType.accomroomtype_ForeignAttribute
FROM istAccomRoomType
WHERE (istAccomRoomType.accomroomtype_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istAccomRoomTypeSP_Update
(
    @accomroomtype_Accom_UniId int,
    @accomroomtype_RoomType_UniId int,
    @Original_accomroomtype_UniId int,
    @accomroomtype_UniId int = NULL,
    @accomroomtype_Attribute nvarchar(50),
    @accomroomtype_Bed int,
    @accomroomtype_ExtraBed int,
    @accomroomtype_SysActive bit,
    @accomroomtype_DateHandler bit,
    @accomroomtype_ForeignAttribute nvarchar(50)
)
AS
UPDATE istAccomRoomType
SET accomroomtype_Accom_UniId = @accomroomtype_Accom_UniId,
    accomroomtype_RoomType_UniId = @accomroomtype_RoomType_UniId,
    accomroomtype_Attribute = @accomroomtype_Attribute,
    accomroomtype_Bed = @accomroomtype_Bed,
    accomroomtype_ExtraBed = @accomroomtype_ExtraBed,
    accomroomtype_SysActive = ISNULL(@accomroomtype_SysActive, 1),
    accomroomtype_DateHandler = @accomroomtype_DateHandler,
    accomroomtype_ForeignAttribute = @accomroomtype_ForeignAttribute
WHERE (accomroomtype_UniId = @Original_accomroomtype_UniId);
SELECT istAccomRoomType.accomroomtype_UniId, istAccomRoomType.accomroomtype_Accom_UniId, istAccomRoomType.accomroomtype_RoomType_UniId, istAccomRoomType.accomroomtype_Attribute, istAccomRoomType.accomroomtype_Bed, istAccomRoomType.accomroomtype_ExtraBed, istAccomRoomType.accomroomtype_SysActive, istAccomRoomType.accomroomtype_DateHandler, istAccomRoomType.accomroomtype_ForeignAttribute
FROM istAccomRoomType
WHERE (istAccomRoomType.accomroomtype_UniId = @Original_accomroomtype_UniId)
GO

CREATE PROCEDURE dbo.istAccomRoomTypeSP_Delete
(
    @Original_accomroomtype_UniId int
)
AS
UPDATE istAccomRoomType SET accomroomtype_SysActive = 0 WHERE (accomroomtype_UniId = @Original_accomroomtype_UniId)
GO

-- Attributes of an accommodation.

IF OBJECT_ID('dbo.istAccomAttribute') IS NULL
CREATE TABLE dbo.istAccomAttribute (
    accomattr_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    accomattr_SysActive bit NOT NULL DEFAULT (1),
    accomattr_accom_UniId int,
    accomattr_accomattype_UniId int,
    accomattr_ts timestamp
)
GO

CREATE PROCEDURE dbo.istAccomAttributeSP_Select
(
    @accomattr_accom_UniId int
)
AS
SELECT istAccomAttribute.accomattr_UniId, istAccomAttribute.accomattr_SysActive, istAccomAttribute.accomattr_accom_UniId, istAccomAttribute.accomattr_accomattype_UniId, istAccomAttribute.accomattr_ts, istAccomAttributeType.accomattype_Name
FROM istAccomAttribute LEFT OUTER JOIN istAccomAttributeType ON istAccomAttribute.accomattr_accomattype_UniId = istAccomAttributeType.accomattype_UniId
WHERE istAccomAttribute.accomattr_SysActive = 1 AND istAccomAttribute.accomattr_accom_UniId = @accomattr_accom_UniId
ORDER BY accomattype_Name
GO

CREATE PROCEDURE dbo.istAccomAttributeSP_Insert
(
    @accomattr_SysActive bit,
    @accomattr_accom_UniId int,
    @accomattr_accomattype_UniId int
)
AS
INSERT INTO istAccomAttribute (accomattr_SysActive, accomattr_accom_UniId, accomattr_accomattype_UniId)
VALUES (ISNULL(@accomattr_SysActive, 1), @accomattr_accom_UniId, @accomattr_accomattype_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istAccomAttribute.accomattr_UniId, istAccomAttribute.accomattr_SysActive, istAccomAttribute.accomattr_accom_UniId, istAccomAttribute.accomattr_accomattype_UniId, istAccomAttribute.accomattr_ts
FROM istAccomAttribute
WHERE (istAccomAttribute.accomattr_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istAccomAttributeSP_Update
(
    @accomattr_SysActive bit,
    @accomattr_accom_UniId int,
    @accomattr_accomattype_UniId int,
    @Original_accomattr_UniId int,
    @accomattr_UniId int = NULL
)
AS
UPDATE istAccomAttribute
SET accomattr_SysActive = ISNULL(@accomattr_SysActive, 1),
    accomattr_accom_UniId = @accomattr_accom_UniId,
    accomattr_accomattype_UniId = @accomattr_accomattype_UniId
WHERE (accomattr_UniId = @Original_accomattr_UniId);
SELECT istAccomAttribute.accomattr_UniId, istAccomAttribute.accomattr_SysActive, istAccomAttribute.accomattr_accom_UniId, istAccomAttribute.accomattr_accomattype_UniId, istAccomAttribute.accomattr_ts
FROM istAccomAttribute
WHERE (istAccomAttribute.accomattr_UniId = @Original_accomattr_UniId)
GO

CREATE PROCEDURE dbo.istAccomAttributeSP_Delete
(
    @Original_accomattr_UniId int
)
AS
UPDATE istAccomAttribute SET accomattr_SysActive = 0 WHERE (accomattr_UniId = @Original_accomattr_UniId)
GO

-- Bus types (the seating plans of the departures).

IF OBJECT_ID('dbo.istBusType') IS NULL
CREATE TABLE dbo.istBusType (
    bustype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    bustype_SysActive bit NOT NULL DEFAULT (1),
    bustype_Name nvarchar(50),
    bustype_MaxSpace int,
    bustype_lower_UniId int DEFAULT (0),
    bustype_UpperDeck bit NOT NULL DEFAULT (0),
    bustype_Rows int,
    bustype_Cols int
)
GO

-- Transport lines (daldelorTransportLine); the partner comes by its TechId.

CREATE PROCEDURE dbo.istTransportLineSP_Select
(
    @transline_Name nvarchar(100) = NULL,
    @transline_Number nvarchar(50) = NULL
)
AS
SELECT istTransportLine.transline_UniId, istTransportLine.transline_SysActive, istTransportLine.transline_transtype_UniId, istTransportLine.transline_client_TechId, istTransportLine.transline_Name, istTransportLine.transline_Number, istTransportLine.transline_Comment, istTransportLine.transline_UseStageCont, istTransportLine.transline_Caption, istClient.client_Name, istTransportLine.transline_Active, istTransportType.transtype_Name
FROM istTransportLine LEFT OUTER JOIN istClient ON istTransportLine.transline_client_TechId = istClient.client_TechId AND istClient.client_SysActive = 1
    LEFT OUTER JOIN istTransportType ON istTransportLine.transline_transtype_UniId = istTransportType.transtype_UniId
WHERE istTransportLine.transline_SysActive = 1 AND (@transline_Name IS NULL OR istTransportLine.transline_Name LIKE @transline_Name + '%') AND (@transline_Number IS NULL OR istTransportLine.transline_Number LIKE @transline_Number + '%')
ORDER BY transline_Number
GO

CREATE PROCEDURE dbo.istTransportLineSP_Insert
(
    @transline_SysActive bit,
    @transline_transtype_UniId int,
    @transline_client_TechId int,
    @transline_Name nvarchar(50),
    @transline_Number nvarchar(20),
    @transline_Comment nvarchar(500),
    @transline_UseStageCont bit,
    @transline_Active bit
)
AS
INSERT INTO istTransportLine (transline_SysActive, transline_transtype_UniId, transline_client_TechId, transline_Name, transline_Number, transline_Comment, transline_UseStageCont, transline_Active)
VALUES (ISNULL(@transline_SysActive, 1), @transline_transtype_UniId, @transline_client_TechId, @transline_Name, @transline_Number, @transline_Comment, @transline_UseStageCont, @transline_Active);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportLine.transline_UniId, istTransportLine.transline_SysActive, istTransportLine.transline_transtype_UniId, istTransportLine.transline_client_TechId, istTransportLine.transline_Name, istTransportLine.transline_Number, istTransportLine.transline_Comment, istTransportLine.transline_UseStageCont, istTransportLine.transline_Caption, istTransportLine.transline_Active
FROM istTransportLine
WHERE (istTransportLine.transline_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportLineSP_Update
(
    @transline_SysActive bit,
    @transline_transtype_UniId int,
    @transline_client_TechId int,
    @transline_Name nvarchar(50),
    @transline_Number nvarchar(20),
    @transline_Comment nvarchar(500),
    @Original_transline_UniId int,
    @transline_UniId int = NULL,
    @transline_UseStageCont int,
    @transline_Active bit
)
AS
UPDATE istTransportLine
SET transline_SysActive = ISNULL(@transline_SysActive, 1),
    transline_transtype_UniId = @transline_transtype_UniId,
    transline_client_TechId = @transline_client_TechId,
    transline_Name = @transline_Name,
    transline_Number = @transline_Number,
    transline_Comment = @transline_Comment,
    transline_UseStageCont = @transline_UseStageCont,
    transline_Active = @transline_Active
WHERE (transline_UniId = @Original_transline_UniId);
SELECT istTransportLine.transline_UniId, istTransportLine.transline_SysActive, istTransportLine.transline_transtype_UniId, istTransportLine.transline_client_TechId, istTransportLine.transline_Name, istTransportLine.transline_Number, istTransportLine.transline_Comment, istTransportLine.transline_UseStageCont, istTransportLine.transline_Caption, istTransportLine.transline_Active
FROM istTransportLine
WHERE (istTransportLine.transline_UniId = @Original_transline_UniId)
GO

CREATE PROCEDURE dbo.istTransportLineSP_Delete
(
    @Original_transline_UniId int
)
AS
UPDATE istTransportLine SET transline_SysActive = 0 WHERE (transline_UniId = @Original_transline_UniId)
GO

-- Stations of a transport line.

IF OBJECT_ID('dbo.istTransportStation') IS NULL
CREATE TABLE dbo.istTransportStation (
    transstation_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    transstation_SysActive bit NOT NULL DEFAULT (1),
    transstation_transline_UniId int,
    transstation_city_UniId int,
    transstation_airport_UniId int,
    transstation_Name nvarchar(200),
    transstation_AppointmentTime nvarchar(200),
    transstation_DepartureTime nvarchar(200),
    transstation_ArriveTime nvarchar(200),
    transstation_Number int
)
GO

CREATE PROCEDURE dbo.istTransportStationSP_Select
(
    @transstation_transline_UniId int
)
AS
SELECT istTransportStation.transstation_UniId, istTransportStation.transstation_SysActive, istTransportStation.transstation_transline_UniId, istTransportStation.transstation_city_UniId, istTransportStation.transstation_airport_UniId, istTransportStation.transstation_Name, istTransportStation.transstation_AppointmentTime, istTransportStation.transstation_DepartureTime, istTransportStation.transstation_ArriveTime, istTransportStation.transstation_Number,
    istCity.city_Name, ISNULL(istAirport.airport_Name, '') AS airport_Name, istTransportStation.transstation_UniId AS Original_transstation_UniId
FROM istTransportStation LEFT OUTER JOIN istCity ON istTransportStation.transstation_city_UniId = istCity.city_UniId
    LEFT OUTER JOIN istAirport ON istTransportStation.transstation_airport_UniId = istAirport.airport_UniId
WHERE istTransportStation.transstation_SysActive = 1 AND istTransportStation.transstation_transline_UniId = @transstation_transline_UniId
ORDER BY transstation_Number
GO

CREATE PROCEDURE dbo.istTransportStationSP_Insert
(
    @transstation_SysActive bit,
    @transstation_transline_UniId int,
    @transstation_city_UniId int,
    @transstation_airport_UniId int,
    @transstation_Name nvarchar(200),
    @transstation_Number int
)
AS
INSERT INTO istTransportStation (transstation_SysActive, transstation_transline_UniId, transstation_city_UniId, transstation_airport_UniId, transstation_Name, transstation_Number)
VALUES (ISNULL(@transstation_SysActive, 1), @transstation_transline_UniId, @transstation_city_UniId, @transstation_airport_UniId, @transstation_Name, @transstation_Number);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportStation.transstation_UniId, istTransportStation.transstation_SysActive, istTransportStation.transstation_transline_UniId, istTransportStation.transstation_city_UniId, istTransportStation.transstation_airport_UniId, istTransportStation.transstation_Name, istTransportStation.transstation_AppointmentTime, istTransportStation.transstation_DepartureTime, istTransportStation.transstation_ArriveTime, istTransportStation.transstation_Number
FROM istTransportStation
WHERE (istTransportStation.transstation_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportStationSP_Update
(
    @transstation_SysActive bit,
    @transstation_transline_UniId int,
    @transstation_city_UniId int,
    @transstation_airport_UniId int,
    @transstation_Name nvarchar(200),
    @Original_transstation_UniId int,
    @transstation_UniId int = NULL,
    @transstation_Number int
)
AS
UPDATE istTransportStation
SET transstation_SysActive = ISNULL(@transstation_SysActive, 1),
    transstation_transline_UniId = @transstation_transline_UniId,
    transstation_city_UniId = @transstation_city_UniId,
    transstation_airport_UniId = @transstation_airport_UniId,
    transstation_Name = @transstation_Name,
    transstation_Number = @transstation_Number
WHERE (transstation_UniId = @Original_transstation_UniId);
SELECT istTransportStation.transstation_UniId, istTransportStation.transstation_SysActive, istTransportStation.transstation_transline_UniId, istTransportStation.transstation_city_UniId, istTransportStation.transstation_airport_UniId, istTransportStation.transstation_Name, istTransportStation.transstation_AppointmentTime, istTransportStation.transstation_DepartureTime, istTransportStation.transstation_ArriveTime, istTransportStation.transstation_Number
FROM istTransportStation
WHERE (istTransportStation.transstation_UniId = @Original_transstation_UniId)
GO

CREATE PROCEDURE dbo.istTransportStationSP_Delete
(
    @Original_transstation_UniId int
)
AS
UPDATE istTransportStation SET transstation_SysActive = 0 WHERE (transstation_UniId = @Original_transstation_UniId)
GO

-- Departures (containers) of a transport line; the year setting of the main window limits them by date: type 1 from a date, type 2 between two dates, 0 all.

IF OBJECT_ID('dbo.istTransportCont') IS NULL
CREATE TABLE dbo.istTransportCont (
    transcont_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    transcont_SysActive bit NOT NULL DEFAULT (1),
    transcont_transline_UniId int,
    transcont_bustype_UniId int,
    transcont_DateTimeFrom datetime,
    transcont_DateTimeTo datetime,
    transcont_Amount int,
    transcont_ts timestamp,
    transcont_B2B int,
    transcont_B2C int,
    transcont_Active bit NOT NULL DEFAULT (0),
    transcont_ttt_UniId int
)
GO

CREATE PROCEDURE dbo.istTransportContSP_Select
(
    @transcont_transline_UniId int,
    @DateFilterType int = 0,
    @DateFrom datetime = NULL,
    @DateTo datetime = NULL
)
AS
SELECT istTransportCont.transcont_UniId, istTransportCont.transcont_SysActive, istTransportCont.transcont_transline_UniId, istTransportCont.transcont_bustype_UniId, istTransportCont.transcont_DateTimeFrom, istTransportCont.transcont_DateTimeTo, istTransportCont.transcont_Amount, istTransportCont.transcont_ts, istTransportCont.transcont_B2B, istTransportCont.transcont_B2C, istTransportCont.transcont_Active, istTransportCont.transcont_ttt_UniId
FROM istTransportCont
WHERE istTransportCont.transcont_SysActive = 1 AND istTransportCont.transcont_transline_UniId = @transcont_transline_UniId AND (@DateFilterType = 0 OR (@DateFilterType = 1 AND istTransportCont.transcont_DateTimeFrom >= @DateFrom) OR (@DateFilterType = 2 AND istTransportCont.transcont_DateTimeFrom >= @DateFrom AND istTransportCont.transcont_DateTimeFrom <= @DateTo))
ORDER BY transcont_DateTimeFrom
GO

CREATE PROCEDURE dbo.istTransportContSP_Insert
(
    @transcont_SysActive bit,
    @transcont_transline_UniId int,
    @transcont_bustype_UniId int,
    @transcont_DateTimeFrom datetime,
    @transcont_DateTimeTo datetime,
    @transcont_Amount int,
    @transcont_B2B int,
    @transcont_B2C int,
    @transcont_Active bit,
    @transcont_ttt_UniId int
)
AS
INSERT INTO istTransportCont (transcont_SysActive, transcont_transline_UniId, transcont_bustype_UniId, transcont_DateTimeFrom, transcont_DateTimeTo, transcont_Amount, transcont_B2B, transcont_B2C, transcont_Active, transcont_ttt_UniId)
VALUES (ISNULL(@transcont_SysActive, 1), @transcont_transline_UniId, @transcont_bustype_UniId, @transcont_DateTimeFrom, @transcont_DateTimeTo, @transcont_Amount, @transcont_B2B, @transcont_B2C, @transcont_Active, @transcont_ttt_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportCont.transcont_UniId, istTransportCont.transcont_SysActive, istTransportCont.transcont_transline_UniId, istTransportCont.transcont_bustype_UniId, istTransportCont.transcont_DateTimeFrom, istTransportCont.transcont_DateTimeTo, istTransportCont.transcont_Amount, istTransportCont.transcont_ts, istTransportCont.transcont_B2B, istTransportCont.transcont_B2C, istTransportCont.transcont_Active, istTransportCont.transcont_ttt_UniId
FROM istTransportCont
WHERE (istTransportCont.transcont_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportContSP_Update
(
    @transcont_UniId int = NULL,
    @transcont_SysActive bit,
    @transcont_transline_UniId int,
    @transcont_bustype_UniId int,
    @transcont_DateTimeFrom datetime,
    @transcont_DateTimeTo datetime,
    @transcont_Amount int,
    @transcont_B2B int,
    @transcont_B2C int,
    @Original_transcont_UniId int,
    @transcont_Active bit,
    @transcont_ttt_UniId int
)
AS
UPDATE istTransportCont
SET transcont_SysActive = ISNULL(@transcont_SysActive, 1),
    transcont_transline_UniId = @transcont_transline_UniId,
    transcont_bustype_UniId = @transcont_bustype_UniId,
    transcont_DateTimeFrom = @transcont_DateTimeFrom,
    transcont_DateTimeTo = @transcont_DateTimeTo,
    transcont_Amount = @transcont_Amount,
    transcont_B2B = @transcont_B2B,
    transcont_B2C = @transcont_B2C,
    transcont_Active = @transcont_Active,
    transcont_ttt_UniId = @transcont_ttt_UniId
WHERE (transcont_UniId = @Original_transcont_UniId);
SELECT istTransportCont.transcont_UniId, istTransportCont.transcont_SysActive, istTransportCont.transcont_transline_UniId, istTransportCont.transcont_bustype_UniId, istTransportCont.transcont_DateTimeFrom, istTransportCont.transcont_DateTimeTo, istTransportCont.transcont_Amount, istTransportCont.transcont_ts, istTransportCont.transcont_B2B, istTransportCont.transcont_B2C, istTransportCont.transcont_Active, istTransportCont.transcont_ttt_UniId
FROM istTransportCont
WHERE (istTransportCont.transcont_UniId = @Original_transcont_UniId)
GO

CREATE PROCEDURE dbo.istTransportContSP_Delete
(
    @Original_transcont_UniId int
)
AS
UPDATE istTransportCont SET transcont_SysActive = 0 WHERE (transcont_UniId = @Original_transcont_UniId)
GO

-- Stages between the stations of a line.

IF OBJECT_ID('dbo.istTransportStage') IS NULL
CREATE TABLE dbo.istTransportStage (
    transstage_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    transstage_SysActive bit NOT NULL DEFAULT (1),
    transstage_transstation_UniId_Departure int,
    transstage_transstation_UniId_Arrival int,
    transstage_Number int
)
GO

CREATE PROCEDURE dbo.istTransportStageSP_Select
(
    @transstation_transline_UniId int
)
AS
SELECT istTransportStage.transstage_UniId, istTransportStage.transstage_SysActive, istTransportStage.transstage_transstation_UniId_Departure, istTransportStage.transstage_transstation_UniId_Arrival, istTransportStage.transstage_Number
FROM istTransportStage INNER JOIN istTransportStation ON istTransportStage.transstage_transstation_UniId_Departure = istTransportStation.transstation_UniId
WHERE istTransportStage.transstage_SysActive = 1 AND istTransportStation.transstation_transline_UniId = @transstation_transline_UniId
ORDER BY transstage_Number
GO

CREATE PROCEDURE dbo.istTransportStageSP_Insert
(
    @transstage_SysActive bit,
    @transstage_transstation_UniId_Departure int,
    @transstage_transstation_UniId_Arrival int,
    @transstage_Number int
)
AS
INSERT INTO istTransportStage (transstage_SysActive, transstage_transstation_UniId_Departure, transstage_transstation_UniId_Arrival, transstage_Number)
VALUES (ISNULL(@transstage_SysActive, 1), @transstage_transstation_UniId_Departure, @transstage_transstation_UniId_Arrival, @transstage_Number);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportStage.transstage_UniId, istTransportStage.transstage_SysActive, istTransportStage.transstage_transstation_UniId_Departure, istTransportStage.transstage_transstation_UniId_Arrival, istTransportStage.transstage_Number
FROM istTransportStage
WHERE (istTransportStage.transstage_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportStageSP_Update
(
    @transstage_SysActive bit,
    @transstage_transstation_UniId_Departure int,
    @transstage_transstation_UniId_Arrival int,
    @transstage_Number int,
    @Original_transstage_UniId int,
    @transstage_UniId int = NULL
)
AS
UPDATE istTransportStage
SET transstage_SysActive = ISNULL(@transstage_SysActive, 1),
    transstage_transstation_UniId_Departure = @transstage_transstation_UniId_Departure,
    transstage_transstation_UniId_Arrival = @transstage_transstation_UniId_Arrival,
    transstage_Number = @transstage_Number
WHERE (transstage_UniId = @Original_transstage_UniId);
SELECT istTransportStage.transstage_UniId, istTransportStage.transstage_SysActive, istTransportStage.transstage_transstation_UniId_Departure, istTransportStage.transstage_transstation_UniId_Arrival, istTransportStage.transstage_Number
FROM istTransportStage
WHERE (istTransportStage.transstage_UniId = @Original_transstage_UniId)
GO

CREATE PROCEDURE dbo.istTransportStageSP_Delete
(
    @Original_transstage_UniId int
)
AS
UPDATE istTransportStage SET transstage_SysActive = 0 WHERE (transstage_UniId = @Original_transstage_UniId)
GO

-- Stages a longer stage covers.

IF OBJECT_ID('dbo.istTransportStageGroup') IS NULL
CREATE TABLE dbo.istTransportStageGroup (
    transstagegroup_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    transstagegroup_SysActive bit NOT NULL DEFAULT (1),
    transstagegroup_transstage_UniId_Main int,
    transstagegroup_transstage_UniId_Sub int
)
GO

CREATE PROCEDURE dbo.istTransportStageGroupSP_Select
(
    @transstation_transline_UniId int
)
AS
SELECT istTransportStageGroup.transstagegroup_UniId, istTransportStageGroup.transstagegroup_SysActive, istTransportStageGroup.transstagegroup_transstage_UniId_Main, istTransportStageGroup.transstagegroup_transstage_UniId_Sub
FROM istTransportStageGroup INNER JOIN istTransportStage ON istTransportStageGroup.transstagegroup_transstage_UniId_Main = istTransportStage.transstage_UniId INNER JOIN istTransportStation ON istTransportStage.transstage_transstation_UniId_Departure = istTransportStation.transstation_UniId
WHERE istTransportStageGroup.transstagegroup_SysActive = 1 AND istTransportStation.transstation_transline_UniId = @transstation_transline_UniId
ORDER BY transstagegroup_UniId
GO

CREATE PROCEDURE dbo.istTransportStageGroupSP_Insert
(
    @transstagegroup_SysActive bit,
    @transstagegroup_transstage_UniId_Main int,
    @transstagegroup_transstage_UniId_Sub int
)
AS
INSERT INTO istTransportStageGroup (transstagegroup_SysActive, transstagegroup_transstage_UniId_Main, transstagegroup_transstage_UniId_Sub)
VALUES (ISNULL(@transstagegroup_SysActive, 1), @transstagegroup_transstage_UniId_Main, @transstagegroup_transstage_UniId_Sub);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportStageGroup.transstagegroup_UniId, istTransportStageGroup.transstagegroup_SysActive, istTransportStageGroup.transstagegroup_transstage_UniId_Main, istTransportStageGroup.transstagegroup_transstage_UniId_Sub
FROM istTransportStageGroup
WHERE (istTransportStageGroup.transstagegroup_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportStageGroupSP_Update
(
    @transstagegroup_SysActive bit,
    @transstagegroup_transstage_UniId_Main int,
    @transstagegroup_transstage_UniId_Sub int,
    @Original_transstagegroup_UniId int,
    @transstagegroup_UniId int = NULL
)
AS
UPDATE istTransportStageGroup
SET transstagegroup_SysActive = ISNULL(@transstagegroup_SysActive, 1),
    transstagegroup_transstage_UniId_Main = @transstagegroup_transstage_UniId_Main,
    transstagegroup_transstage_UniId_Sub = @transstagegroup_transstage_UniId_Sub
WHERE (transstagegroup_UniId = @Original_transstagegroup_UniId);
SELECT istTransportStageGroup.transstagegroup_UniId, istTransportStageGroup.transstagegroup_SysActive, istTransportStageGroup.transstagegroup_transstage_UniId_Main, istTransportStageGroup.transstagegroup_transstage_UniId_Sub
FROM istTransportStageGroup
WHERE (istTransportStageGroup.transstagegroup_UniId = @Original_transstagegroup_UniId)
GO

CREATE PROCEDURE dbo.istTransportStageGroupSP_Delete
(
    @Original_transstagegroup_UniId int
)
AS
UPDATE istTransportStageGroup SET transstagegroup_SysActive = 0 WHERE (transstagegroup_UniId = @Original_transstagegroup_UniId)
GO

-- Head counts per stage and departure.

IF OBJECT_ID('dbo.istTransportHeadCount') IS NULL
CREATE TABLE dbo.istTransportHeadCount (
    transheadcount_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    transheadcount_SysActive bit NOT NULL DEFAULT (1),
    transheadcount_transstage_UniId int,
    transheadcount_transcont_UniId int,
    transheadcount_Booked int,
    transheadcount_Exist bit NOT NULL DEFAULT (0)
)
GO

CREATE PROCEDURE dbo.istTransportHeadCountSP_Select
(
    @transcont_transline_UniId int
)
AS
SELECT istTransportHeadCount.transheadcount_UniId, istTransportHeadCount.transheadcount_SysActive, istTransportHeadCount.transheadcount_transstage_UniId, istTransportHeadCount.transheadcount_transcont_UniId, istTransportHeadCount.transheadcount_Booked, istTransportHeadCount.transheadcount_Exist, istTransportCont.transcont_transline_UniId
FROM istTransportHeadCount INNER JOIN istTransportCont ON istTransportHeadCount.transheadcount_transcont_UniId = istTransportCont.transcont_UniId
WHERE istTransportHeadCount.transheadcount_SysActive = 1 AND istTransportCont.transcont_transline_UniId = @transcont_transline_UniId
ORDER BY transheadcount_UniId
GO

CREATE PROCEDURE dbo.istTransportHeadCountSP_Insert
(
    @transheadcount_SysActive bit,
    @transheadcount_transstage_UniId int,
    @transheadcount_transcont_UniId int,
    @transheadcount_Booked int
)
AS
INSERT INTO istTransportHeadCount (transheadcount_SysActive, transheadcount_transstage_UniId, transheadcount_transcont_UniId, transheadcount_Booked)
VALUES (ISNULL(@transheadcount_SysActive, 1), @transheadcount_transstage_UniId, @transheadcount_transcont_UniId, @transheadcount_Booked);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportHeadCount.transheadcount_UniId, istTransportHeadCount.transheadcount_SysActive, istTransportHeadCount.transheadcount_transstage_UniId, istTransportHeadCount.transheadcount_transcont_UniId, istTransportHeadCount.transheadcount_Booked, istTransportHeadCount.transheadcount_Exist
FROM istTransportHeadCount
WHERE (istTransportHeadCount.transheadcount_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportHeadCountSP_Update
(
    @transheadcount_SysActive bit,
    @transheadcount_transstage_UniId int,
    @transheadcount_transcont_UniId int,
    @transheadcount_Booked int,
    @Original_transheadcount_UniId int,
    @transheadcount_UniId int = NULL
)
AS
UPDATE istTransportHeadCount
SET transheadcount_SysActive = ISNULL(@transheadcount_SysActive, 1),
    transheadcount_transstage_UniId = @transheadcount_transstage_UniId,
    transheadcount_transcont_UniId = @transheadcount_transcont_UniId,
    transheadcount_Booked = @transheadcount_Booked
WHERE (transheadcount_UniId = @Original_transheadcount_UniId);
SELECT istTransportHeadCount.transheadcount_UniId, istTransportHeadCount.transheadcount_SysActive, istTransportHeadCount.transheadcount_transstage_UniId, istTransportHeadCount.transheadcount_transcont_UniId, istTransportHeadCount.transheadcount_Booked, istTransportHeadCount.transheadcount_Exist
FROM istTransportHeadCount
WHERE (istTransportHeadCount.transheadcount_UniId = @Original_transheadcount_UniId)
GO

CREATE PROCEDURE dbo.istTransportHeadCountSP_Delete
(
    @Original_transheadcount_UniId int
)
AS
UPDATE istTransportHeadCount SET transheadcount_SysActive = 0 WHERE (transheadcount_UniId = @Original_transheadcount_UniId)
GO

-- Seats taken on the departures.

IF OBJECT_ID('dbo.istSeat') IS NULL
CREATE TABLE dbo.istSeat (
    seat_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    seat_SysActive bit NOT NULL DEFAULT (1),
    seat_resdetcont_UniId nvarchar(200),
    seat_respass_UniId int,
    seat_transstation_UniId nvarchar(200),
    seat_ts timestamp,
    seat_busmap_UniId int,
    seat_headcont_UniId int,
    seat_transheadcount_UniId nvarchar(200),
    seat_transcont_UniId int,
    seat_transstage_UniId int
)
GO

CREATE PROCEDURE dbo.istSeatSP_Select
AS
SELECT istSeat.seat_UniId, istSeat.seat_SysActive, istSeat.seat_resdetcont_UniId, istSeat.seat_respass_UniId, istSeat.seat_transstation_UniId, istSeat.seat_ts, istSeat.seat_busmap_UniId, istSeat.seat_headcont_UniId, istSeat.seat_transheadcount_UniId
FROM istSeat
WHERE istSeat.seat_SysActive = 1
ORDER BY seat_UniId
GO

CREATE PROCEDURE dbo.istSeatSP_Insert
(
    @seat_SysActive bit,
    @seat_respass_UniId int,
    @seat_busmap_UniId int,
    @seat_headcont_UniId int,
    @seat_transcont_UniId int,
    @seat_transstage_UniId int
)
AS
INSERT INTO istSeat (seat_SysActive, seat_respass_UniId, seat_busmap_UniId, seat_headcont_UniId, seat_transcont_UniId, seat_transstage_UniId)
VALUES (ISNULL(@seat_SysActive, 1), @seat_respass_UniId, @seat_busmap_UniId, @seat_headcont_UniId, @seat_transcont_UniId, @seat_transstage_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istSeat.seat_UniId, istSeat.seat_SysActive, istSeat.seat_resdetcont_UniId, istSeat.seat_respass_UniId, istSeat.seat_transstation_UniId, istSeat.seat_ts, istSeat.seat_busmap_UniId, istSeat.seat_headcont_UniId, istSeat.seat_transheadcount_UniId, istSeat.seat_transcont_UniId, istSeat.seat_transstage_UniId
FROM istSeat
WHERE (istSeat.seat_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istSeatSP_Update
(
    @seat_SysActive bit,
    @seat_respass_UniId int,
    @seat_busmap_UniId int,
    @Original_seat_UniId int,
    @seat_UniId int = NULL,
    @seat_headcont_UniId int,
    @seat_transcont_UniId int,
    @seat_transstage_UniId int
)
AS
UPDATE istSeat
SET seat_SysActive = ISNULL(@seat_SysActive, 1),
    seat_respass_UniId = @seat_respass_UniId,
    seat_busmap_UniId = @seat_busmap_UniId,
    seat_headcont_UniId = @seat_headcont_UniId,
    seat_transcont_UniId = @seat_transcont_UniId,
    seat_transstage_UniId = @seat_transstage_UniId
WHERE (seat_UniId = @Original_seat_UniId);
SELECT istSeat.seat_UniId, istSeat.seat_SysActive, istSeat.seat_resdetcont_UniId, istSeat.seat_respass_UniId, istSeat.seat_transstation_UniId, istSeat.seat_ts, istSeat.seat_busmap_UniId, istSeat.seat_headcont_UniId, istSeat.seat_transheadcount_UniId, istSeat.seat_transcont_UniId, istSeat.seat_transstage_UniId
FROM istSeat
WHERE (istSeat.seat_UniId = @Original_seat_UniId)
GO

CREATE PROCEDURE dbo.istSeatSP_Delete
(
    @Original_seat_UniId int
)
AS
UPDATE istSeat SET seat_SysActive = 0 WHERE (seat_UniId = @Original_seat_UniId)
GO

-- Timetables of a line.

IF OBJECT_ID('dbo.istTransportTimeTable') IS NULL
CREATE TABLE dbo.istTransportTimeTable (
    ttt_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ttt_Name nvarchar(50),
    ttt_transline_UniId int,
    ttt_transcont_UniId nvarchar(200),
    ttt_SysActive bit NOT NULL DEFAULT (1),
    ttt_ts datetime
)
GO

CREATE PROCEDURE dbo.istTransportTimeTableSP_Select
(
    @ttt_transline_UniId int
)
AS
SELECT istTransportTimeTable.ttt_UniId, istTransportTimeTable.ttt_Name, istTransportTimeTable.ttt_transline_UniId, istTransportTimeTable.ttt_transcont_UniId, istTransportTimeTable.ttt_SysActive, istTransportTimeTable.ttt_ts
FROM istTransportTimeTable
WHERE istTransportTimeTable.ttt_SysActive = 1 AND istTransportTimeTable.ttt_transline_UniId = @ttt_transline_UniId
ORDER BY ttt_Name
GO

CREATE PROCEDURE dbo.istTransportTimeTableSP_Insert
(
    @ttt_Name nvarchar(50),
    @ttt_transline_UniId int,
    @ttt_SysActive bit,
    @ttt_ts datetime
)
AS
INSERT INTO istTransportTimeTable (ttt_Name, ttt_transline_UniId, ttt_SysActive, ttt_ts)
VALUES (@ttt_Name, @ttt_transline_UniId, ISNULL(@ttt_SysActive, 1), @ttt_ts);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportTimeTable.ttt_UniId, istTransportTimeTable.ttt_Name, istTransportTimeTable.ttt_transline_UniId, istTransportTimeTable.ttt_transcont_UniId, istTransportTimeTable.ttt_SysActive, istTransportTimeTable.ttt_ts
FROM istTransportTimeTable
WHERE (istTransportTimeTable.ttt_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportTimeTableSP_Update
(
    @ttt_Name nvarchar(50),
    @ttt_transline_UniId int,
    @ttt_SysActive bit,
    @ttt_ts datetime,
    @Original_ttt_UniId int,
    @ttt_UniId int = NULL
)
AS
UPDATE istTransportTimeTable
SET ttt_Name = @ttt_Name,
    ttt_transline_UniId = @ttt_transline_UniId,
    ttt_SysActive = ISNULL(@ttt_SysActive, 1),
    ttt_ts = @ttt_ts
WHERE (ttt_UniId = @Original_ttt_UniId);
SELECT istTransportTimeTable.ttt_UniId, istTransportTimeTable.ttt_Name, istTransportTimeTable.ttt_transline_UniId, istTransportTimeTable.ttt_transcont_UniId, istTransportTimeTable.ttt_SysActive, istTransportTimeTable.ttt_ts
FROM istTransportTimeTable
WHERE (istTransportTimeTable.ttt_UniId = @Original_ttt_UniId)
GO

CREATE PROCEDURE dbo.istTransportTimeTableSP_Delete
(
    @Original_ttt_UniId int
)
AS
UPDATE istTransportTimeTable SET ttt_SysActive = 0 WHERE (ttt_UniId = @Original_ttt_UniId)
GO

-- Station times of the timetables.

IF OBJECT_ID('dbo.istTransportTimeTableDetail') IS NULL
CREATE TABLE dbo.istTransportTimeTableDetail (
    tttdet_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tttdet_transstation_UniId int,
    tttdet_AppointmentTime datetime,
    tttdet_ArrivalTime datetime,
    tttdet_DepartureTime datetime,
    tttdet_ttt_UniId int,
    tttdet_SysActive bit NOT NULL DEFAULT (1),
    tttdet_ts datetime
)
GO

CREATE PROCEDURE dbo.istTransportTimeTableDetalSP_Select
(
    @tttdet_transline_UniId int
)
AS
SELECT istTransportTimeTableDetail.tttdet_UniId, istTransportTimeTableDetail.tttdet_transstation_UniId, istTransportTimeTableDetail.tttdet_AppointmentTime, istTransportTimeTableDetail.tttdet_ArrivalTime, istTransportTimeTableDetail.tttdet_DepartureTime, istTransportTimeTableDetail.tttdet_ttt_UniId, istTransportTimeTableDetail.tttdet_SysActive, istTransportTimeTableDetail.tttdet_ts
FROM istTransportTimeTableDetail INNER JOIN istTransportTimeTable ON istTransportTimeTableDetail.tttdet_ttt_UniId = istTransportTimeTable.ttt_UniId
WHERE istTransportTimeTableDetail.tttdet_SysActive = 1 AND istTransportTimeTable.ttt_transline_UniId = @tttdet_transline_UniId
ORDER BY tttdet_UniId
GO

CREATE PROCEDURE dbo.istTransportTimeTableDetalSP_Insert
(
    @tttdet_transstation_UniId int,
    @tttdet_AppointmentTime datetime,
    @tttdet_ArrivalTime datetime,
    @tttdet_DepartureTime datetime,
    @tttdet_ttt_UniId int,
    @tttdet_SysActive bit,
    @tttdet_ts datetime
)
AS
INSERT INTO istTransportTimeTableDetail (tttdet_transstation_UniId, tttdet_AppointmentTime, tttdet_ArrivalTime, tttdet_DepartureTime, tttdet_ttt_UniId, tttdet_SysActive, tttdet_ts)
VALUES (@tttdet_transstation_UniId, @tttdet_AppointmentTime, @tttdet_ArrivalTime, @tttdet_DepartureTime, @tttdet_ttt_UniId, ISNULL(@tttdet_SysActive, 1), @tttdet_ts);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTransportTimeTableDetail.tttdet_UniId, istTransportTimeTableDetail.tttdet_transstation_UniId, istTransportTimeTableDetail.tttdet_AppointmentTime, istTransportTimeTableDetail.tttdet_ArrivalTime, istTransportTimeTableDetail.tttdet_DepartureTime, istTransportTimeTableDetail.tttdet_ttt_UniId, istTransportTimeTableDetail.tttdet_SysActive, istTransportTimeTableDetail.tttdet_ts
FROM istTransportTimeTableDetail
WHERE (istTransportTimeTableDetail.tttdet_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTransportTimeTableDetalSP_Update
(
    @tttdet_transstation_UniId int,
    @tttdet_AppointmentTime datetime,
    @tttdet_ArrivalTime datetime,
    @tttdet_DepartureTime datetime,
    @tttdet_ttt_UniId int,
    @tttdet_SysActive bit,
    @tttdet_ts datetime,
    @Original_tttdet_UniId int,
    @tttdet_UniId int = NULL
)
AS
UPDATE istTransportTimeTableDetail
SET tttdet_transstation_UniId = @tttdet_transstation_UniId,
    tttdet_AppointmentTime = @tttdet_AppointmentTime,
    tttdet_ArrivalTime = @tttdet_ArrivalTime,
    tttdet_DepartureTime = @tttdet_DepartureTime,
    tttdet_ttt_UniId = @tttdet_ttt_UniId,
    tttdet_SysActive = ISNULL(@tttdet_SysActive, 1),
    tttdet_ts = @tttdet_ts
WHERE (tttdet_UniId = @Original_tttdet_UniId);
SELECT istTransportTimeTableDetail.tttdet_UniId, istTransportTimeTableDetail.tttdet_transstation_UniId, istTransportTimeTableDetail.tttdet_AppointmentTime, istTransportTimeTableDetail.tttdet_ArrivalTime, istTransportTimeTableDetail.tttdet_DepartureTime, istTransportTimeTableDetail.tttdet_ttt_UniId, istTransportTimeTableDetail.tttdet_SysActive, istTransportTimeTableDetail.tttdet_ts
FROM istTransportTimeTableDetail
WHERE (istTransportTimeTableDetail.tttdet_UniId = @Original_tttdet_UniId)
GO

CREATE PROCEDURE dbo.istTransportTimeTableDetalSP_Delete
(
    @Original_tttdet_UniId int
)
AS
UPDATE istTransportTimeTableDetail SET tttdet_SysActive = 0 WHERE (tttdet_UniId = @Original_tttdet_UniId)
GO

-- Pictures of an accommodation.

IF OBJECT_ID('dbo.istAccomodationPicture') IS NULL
CREATE TABLE dbo.istAccomodationPicture (
    accompic_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    accompic_SysActive bit NOT NULL DEFAULT (1),
    accompic_Url nvarchar(1000),
    accompic_accom_UniId int
)
GO

CREATE PROCEDURE dbo.istAccomodationPictureSP_Select
(
    @accompic_accom_UniId int
)
AS
SELECT istAccomodationPicture.accompic_UniId, istAccomodationPicture.accompic_Url
FROM istAccomodationPicture
WHERE istAccomodationPicture.accompic_SysActive = 1 AND istAccomodationPicture.accompic_accom_UniId = @accompic_accom_UniId
ORDER BY accompic_Url
GO

CREATE PROCEDURE dbo.istAccomodationPictureSP_Insert
(
    @accompic_Url nvarchar(1000),
    @accompic_accom_UniId int
)
AS
INSERT INTO istAccomodationPicture (accompic_Url, accompic_accom_UniId)
VALUES (@accompic_Url, @accompic_accom_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istAccomodationPicture.accompic_UniId, istAccomodationPicture.accompic_Url, istAccomodationPicture.accompic_accom_UniId
FROM istAccomodationPicture
WHERE (istAccomodationPicture.accompic_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istAccomodationPictureSP_Update
(
    @accompic_Url nvarchar(1000),
    @Original_accompic_UniId int,
    @accompic_UniId int = NULL,
    @accompic_accom_UniId int
)
AS
UPDATE istAccomodationPicture
SET accompic_Url = @accompic_Url,
    accompic_accom_UniId = @accompic_accom_UniId
WHERE (accompic_UniId = @Original_accompic_UniId);
SELECT istAccomodationPicture.accompic_UniId, istAccomodationPicture.accompic_Url, istAccomodationPicture.accompic_accom_UniId
FROM istAccomodationPicture
WHERE (istAccomodationPicture.accompic_UniId = @Original_accompic_UniId)
GO

CREATE PROCEDURE dbo.istAccomodationPictureSP_Delete
(
    @Original_accompic_UniId int
)
AS
UPDATE istAccomodationPicture SET accompic_SysActive = 0 WHERE (accompic_UniId = @Original_accompic_UniId)
GO

-- Programmes (daldelorProgram, Program.vb): the languages and programme types of its lists, the
-- programmes with their countries and pictures.

IF OBJECT_ID('dbo.istLanguage') IS NULL
CREATE TABLE dbo.istLanguage (
    lang_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    lang_SysActive bit NOT NULL DEFAULT (1),
    lang_Name nvarchar(50),
    lang_Active bit NOT NULL DEFAULT (1)
)
GO

IF OBJECT_ID('dbo.istProgramType') IS NULL
CREATE TABLE dbo.istProgramType (
    progtype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    progtype_SysActive bit NOT NULL DEFAULT (1),
    progtype_Name nvarchar(50)
)
GO


IF OBJECT_ID('dbo.istProgram') IS NULL
CREATE TABLE dbo.istProgram (
    prog_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    prog_SysActive bit NOT NULL DEFAULT (1),
    prog_Name nvarchar(50),
    prog_progtype_UniId int,
    prog_catalog_UniId int,
    prog_B2B bit,
    prog_B2C bit,
    prog_Code nvarchar(10),
    prog_WebHomePage nvarchar(100),
    prog_Comment nvarchar(max),
    prog_Organizer_UniId int,
    prog_Service nvarchar(1000),
    prog_TurnHandler bit,
    prog_Active bit,
    prog_AllowMoreTurn bit,
    prog_Roundtour bit,
    prog_reg_UniId int
)
GO

CREATE PROCEDURE dbo.istProgramSP_Select
AS
SELECT istProgram.prog_UniId, istProgram.prog_SysActive, istProgram.prog_Name, istProgram.prog_progtype_UniId, istProgram.prog_catalog_UniId, istProgram.prog_B2B, istProgram.prog_B2C, istProgram.prog_Code, istProgram.prog_WebHomePage, istProgram.prog_Comment, istProgram.prog_Organizer_UniId, istProgram.prog_Service, istProgram.prog_TurnHandler, istProgram.prog_Active, istProgram.prog_AllowMoreTurn, istProgram.prog_Roundtour, istProgram.prog_reg_UniId
FROM istProgram
WHERE istProgram.prog_SysActive = 1
ORDER BY prog_Name
GO

CREATE PROCEDURE dbo.istProgramSP_Insert
(
    @prog_SysActive bit = NULL,
    @prog_Name nvarchar(50) = NULL,
    @prog_progtype_UniId int = NULL,
    @prog_catalog_UniId int = NULL,
    @prog_B2B bit = NULL,
    @prog_B2C bit = NULL,
    @prog_Code nvarchar(10) = NULL,
    @prog_WebHomePage nvarchar(100) = NULL,
    @prog_Comment nvarchar(max) = NULL,
    @prog_organizer_UniId int = NULL,
    @prog_Service nvarchar(1000) = NULL,
    @prog_TurnHandler bit = NULL,
    @prog_Active bit = NULL,
    @prog_AllowMoreTurn bit = NULL,
    @prog_RoundTour bit = NULL
)
AS
INSERT INTO istProgram (prog_SysActive, prog_Name, prog_progtype_UniId, prog_catalog_UniId, prog_B2B, prog_B2C, prog_Code, prog_WebHomePage, prog_Comment, prog_Organizer_UniId, prog_Service, prog_TurnHandler, prog_Active, prog_AllowMoreTurn, prog_Roundtour)
VALUES (ISNULL(@prog_SysActive, 1), @prog_Name, @prog_progtype_UniId, @prog_catalog_UniId, @prog_B2B, @prog_B2C, @prog_Code, @prog_WebHomePage, @prog_Comment, @prog_organizer_UniId, @prog_Service, @prog_TurnHandler, @prog_Active, @prog_AllowMoreTurn, @prog_RoundTour);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istProgram.prog_UniId, istProgram.prog_SysActive, istProgram.prog_Name, istProgram.prog_progtype_UniId, istProgram.prog_catalog_UniId, istProgram.prog_B2B, istProgram.prog_B2C, istProgram.prog_Code, istProgram.prog_WebHomePage, istProgram.prog_Comment, istProgram.prog_Organizer_UniId, istProgram.prog_Service, istProgram.prog_TurnHandler, istProgram.prog_Active, istProgram.prog_AllowMoreTurn, istProgram.prog_Roundtour, istProgram.prog_reg_UniId
FROM istProgram
WHERE (istProgram.prog_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istProgramSP_Update
(
    @prog_SysActive bit = NULL,
    @prog_Name nvarchar(50) = NULL,
    @prog_progtype_UniId int = NULL,
    @prog_catalog_UniId int = NULL,
    @prog_B2B bit = NULL,
    @prog_B2C bit = NULL,
    @prog_Code nvarchar(10) = NULL,
    @prog_WebHomePage nvarchar(100) = NULL,
    @prog_Comment nvarchar(max) = NULL,
    @Original_prog_UniId int = NULL,
    @prog_UniId int = NULL,
    @prog_organizer_UniId int = NULL,
    @prog_Service nvarchar(1000) = NULL,
    @prog_TurnHandler bit = NULL,
    @prog_Active bit = NULL,
    @prog_AllowMoreTurn bit = NULL,
    @prog_Roundtour bit = NULL
)
AS
UPDATE istProgram
SET prog_SysActive = ISNULL(@prog_SysActive, 1),
    prog_Name = @prog_Name,
    prog_progtype_UniId = @prog_progtype_UniId,
    prog_catalog_UniId = @prog_catalog_UniId,
    prog_B2B = @prog_B2B,
    prog_B2C = @prog_B2C,
    prog_Code = @prog_Code,
    prog_WebHomePage = @prog_WebHomePage,
    prog_Comment = @prog_Comment,
    prog_Organizer_UniId = @prog_organizer_UniId,
    prog_Service = @prog_Service,
    prog_TurnHandler = @prog_TurnHandler,
    prog_Active = @prog_Active,
    prog_AllowMoreTurn = @prog_AllowMoreTurn,
    prog_Roundtour = @prog_Roundtour
WHERE (prog_UniId = @Original_prog_UniId);
SELECT istProgram.prog_UniId, istProgram.prog_SysActive, istProgram.prog_Name, istProgram.prog_progtype_UniId, istProgram.prog_catalog_UniId, istProgram.prog_B2B, istProgram.prog_B2C, istProgram.prog_Code, istProgram.prog_WebHomePage, istProgram.prog_Comment, istProgram.prog_Organizer_UniId, istProgram.prog_Service, istProgram.prog_TurnHandler, istProgram.prog_Active, istProgram.prog_AllowMoreTurn, istProgram.prog_Roundtour, istProgram.prog_reg_UniId
FROM istProgram
WHERE (istProgram.prog_UniId = @Original_prog_UniId)
GO

CREATE PROCEDURE dbo.istProgramSP_Delete
(
    @Original_prog_UniId int
)
AS
UPDATE istProgram SET prog_SysActive = 0 WHERE (prog_UniId = @Original_prog_UniId)
GO

IF OBJECT_ID('dbo.istProgramCountry') IS NULL
CREATE TABLE dbo.istProgramCountry (
    progcountry_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    progcountry_SysActive int NOT NULL DEFAULT (1),
    progcountry_prog_UniId int,
    progcountry_country_UniId int
)
GO

CREATE PROCEDURE dbo.istProgramCountrySP_Select
(
    @progcountry_prog_UniId int = NULL
)
AS
SELECT istProgramCountry.progcountry_UniId, istProgramCountry.progcountry_SysActive, istProgramCountry.progcountry_prog_UniId, istProgramCountry.progcountry_country_UniId, istCountry.country_NameHun
FROM istProgramCountry LEFT OUTER JOIN istCountry ON istProgramCountry.progcountry_country_UniId = istCountry.country_UniId
WHERE istProgramCountry.progcountry_SysActive = 1 AND (@progcountry_prog_UniId IS NULL OR istProgramCountry.progcountry_prog_UniId = @progcountry_prog_UniId)
GO

CREATE PROCEDURE dbo.istProgramCountrySP_Insert
(
    @progcountry_SysActive int = NULL,
    @progcountry_prog_UniId int = NULL,
    @progcountry_country_UniId int = NULL
)
AS
INSERT INTO istProgramCountry (progcountry_SysActive, progcountry_prog_UniId, progcountry_country_UniId)
VALUES (ISNULL(@progcountry_SysActive, 1), @progcountry_prog_UniId, @progcountry_country_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istProgramCountry.progcountry_UniId, istProgramCountry.progcountry_SysActive, istProgramCountry.progcountry_prog_UniId, istProgramCountry.progcountry_country_UniId, istCountry.country_NameHun
FROM istProgramCountry LEFT OUTER JOIN istCountry ON istProgramCountry.progcountry_country_UniId = istCountry.country_UniId
WHERE (istProgramCountry.progcountry_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istProgramCountrySP_Update
(
    @progcountry_SysActive int = NULL,
    @progcountry_prog_UniId int = NULL,
    @progcountry_country_UniId int = NULL,
    @Original_progcountry_UniId int = NULL,
    @progcountry_UniId int = NULL
)
AS
UPDATE istProgramCountry
SET progcountry_SysActive = ISNULL(@progcountry_SysActive, 1),
    progcountry_prog_UniId = @progcountry_prog_UniId,
    progcountry_country_UniId = @progcountry_country_UniId
WHERE (progcountry_UniId = @Original_progcountry_UniId);
SELECT istProgramCountry.progcountry_UniId, istProgramCountry.progcountry_SysActive, istProgramCountry.progcountry_prog_UniId, istProgramCountry.progcountry_country_UniId, istCountry.country_NameHun
FROM istProgramCountry LEFT OUTER JOIN istCountry ON istProgramCountry.progcountry_country_UniId = istCountry.country_UniId
WHERE (istProgramCountry.progcountry_UniId = @Original_progcountry_UniId)
GO

CREATE PROCEDURE dbo.istProgramCountrySP_Delete
(
    @Original_progcountry_UniId int
)
AS
UPDATE istProgramCountry SET progcountry_SysActive = 0 WHERE (progcountry_UniId = @Original_progcountry_UniId)
GO

IF OBJECT_ID('dbo.istProgramPicture') IS NULL
CREATE TABLE dbo.istProgramPicture (
    progpic_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    progpic_prog_UniId int,
    progpic_Url nvarchar(1000)
)
GO

CREATE PROCEDURE dbo.istProgramPictureSP_Select
(
    @progpic_prog_UniId int = NULL
)
AS
SELECT istProgramPicture.progpic_UniId, istProgramPicture.progpic_prog_UniId, istProgramPicture.progpic_Url
FROM istProgramPicture
WHERE (@progpic_prog_UniId IS NULL OR istProgramPicture.progpic_prog_UniId = @progpic_prog_UniId)
GO

CREATE PROCEDURE dbo.istProgramPictureSP_Insert
(
    @progpic_prog_UniId int = NULL,
    @progpic_Url nvarchar(1000) = NULL
)
AS
INSERT INTO istProgramPicture (progpic_prog_UniId, progpic_Url)
VALUES (@progpic_prog_UniId, @progpic_Url);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istProgramPicture.progpic_UniId, istProgramPicture.progpic_prog_UniId, istProgramPicture.progpic_Url
FROM istProgramPicture
WHERE (istProgramPicture.progpic_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istProgramPictureSP_Update
(
    @progpic_prog_UniId int = NULL,
    @progpic_Url nvarchar(1000) = NULL,
    @Original_progpic_UniId int = NULL,
    @progpic_UniId int = NULL
)
AS
UPDATE istProgramPicture
SET progpic_prog_UniId = @progpic_prog_UniId,
    progpic_Url = @progpic_Url
WHERE (progpic_UniId = @Original_progpic_UniId);
SELECT istProgramPicture.progpic_UniId, istProgramPicture.progpic_prog_UniId, istProgramPicture.progpic_Url
FROM istProgramPicture
WHERE (istProgramPicture.progpic_UniId = @Original_progpic_UniId)
GO

CREATE PROCEDURE dbo.istProgramPictureSP_Delete
(
    @Original_progpic_UniId int
)
AS
DELETE FROM istProgramPicture WHERE (progpic_UniId = @Original_progpic_UniId)
GO

IF OBJECT_ID('dbo.istProgramService') IS NULL
CREATE TABLE dbo.istProgramService (
    progserv_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    progserv_SysActive bit NOT NULL DEFAULT (1),
    progserv_prog_UniId int,
    progserv_accomroomtype_UniId int,
    progserv_servtype_UniId int,
    progserv_realizeservice_TechId int,
    progserv_client_TechId int,
    progserv_accom_UniId int,
    progserv_Required bit,
    progserv_Name nvarchar(200),
    progserv_ForeignName nvarchar(200),
    progserv_Comment nvarchar(500),
    progserv_B2B bit,
    progserv_B2C bit,
    progserv_Insured bit,
    progserv_Invoiceable bit,
    progserv_MoreTurn bit,
    progserv_transgroup_UniId int,
    progserv_transdirection_UniId int,
    progserv_supply_UniId int,
    progserv_Group nvarchar(10),
    progserv_SubGroup nvarchar(10),
    progserv_NonGroup nvarchar(10),
    progserv_headcount_UniId int,
    progserv_MID int,
    progserv_ts datetime
)
GO

CREATE PROCEDURE dbo.istProgramServiceSP_Select
(
    @progserv_prog_UniId int = NULL
)
AS
SELECT istProgramService.progserv_UniId, istProgramService.progserv_SysActive, istProgramService.progserv_prog_UniId, istProgramService.progserv_accomroomtype_UniId, istProgramService.progserv_servtype_UniId, istProgramService.progserv_realizeservice_TechId, istProgramService.progserv_client_TechId, istProgramService.progserv_accom_UniId, istProgramService.progserv_transgroup_UniId, istProgramService.progserv_transdirection_UniId, istProgramService.progserv_supply_UniId, istProgramService.progserv_Required, istProgramService.progserv_Name, istProgramService.progserv_ForeignName, istProgramService.progserv_Comment, istProgramService.progserv_B2B, istProgramService.progserv_B2C, istProgramService.progserv_Insured, istProgramService.progserv_Invoiceable, istProgramService.progserv_MoreTurn, istProgramService.progserv_ts, istProgramService.progserv_Group, istProgramService.progserv_SubGroup, istProgramService.progserv_NonGroup, istProgramService.progserv_headcount_UniId, accom_Name, accom_Code, client_Name, city_Name, istCity.city_UniId, istProgramService.progserv_MID
FROM istProgramService LEFT OUTER JOIN istAccomodation ON istProgramService.progserv_accom_UniId = istAccomodation.accom_UniId LEFT OUTER JOIN istCity ON istAccomodation.accom_city_UniId = istCity.city_UniId LEFT OUTER JOIN istClient ON istProgramService.progserv_client_TechId = istClient.client_TechId AND istClient.client_SysActive = 1
WHERE istProgramService.progserv_SysActive = 1 AND (@progserv_prog_UniId IS NULL OR istProgramService.progserv_prog_UniId = @progserv_prog_UniId)
ORDER BY progserv_Name
GO

CREATE PROCEDURE dbo.istProgramServiceSP_Insert
(
    @progserv_SysActive bit = NULL,
    @progserv_prog_UniId int = NULL,
    @progserv_accomroomtype_UniId int = NULL,
    @progserv_servtype_UniId int = NULL,
    @progserv_realizeservice_TechId int = NULL,
    @progserv_client_TechId int = NULL,
    @progserv_accom_UniId int = NULL,
    @progserv_Required bit = NULL,
    @progserv_Name nvarchar(200) = NULL,
    @progserv_ForeignName nvarchar(200) = NULL,
    @progserv_Comment nvarchar(500) = NULL,
    @progserv_B2B bit = NULL,
    @progserv_B2C bit = NULL,
    @progserv_Insured bit = NULL,
    @progserv_Invoiceable bit = NULL,
    @progserv_MoreTurn bit = NULL,
    @progserv_transgroup_UniId int = NULL,
    @progserv_transdirection_UniId int = NULL,
    @progserv_supply_UniId int = NULL,
    @progserv_Group nvarchar(10) = NULL,
    @progserv_SubGroup nvarchar(10) = NULL,
    @progserv_NonGroup nvarchar(10) = NULL,
    @progserv_headcount_UniId int = NULL
)
AS
INSERT INTO istProgramService (progserv_SysActive, progserv_prog_UniId, progserv_accomroomtype_UniId, progserv_servtype_UniId, progserv_realizeservice_TechId, progserv_client_TechId, progserv_accom_UniId, progserv_Required, progserv_Name, progserv_ForeignName, progserv_Comment, progserv_B2B, progserv_B2C, progserv_Insured, progserv_Invoiceable, progserv_MoreTurn, progserv_transgroup_UniId, progserv_transdirection_UniId, progserv_supply_UniId, progserv_Group, progserv_SubGroup, progserv_NonGroup, progserv_headcount_UniId)
VALUES (ISNULL(@progserv_SysActive, 1), @progserv_prog_UniId, @progserv_accomroomtype_UniId, @progserv_servtype_UniId, @progserv_realizeservice_TechId, @progserv_client_TechId, @progserv_accom_UniId, @progserv_Required, @progserv_Name, @progserv_ForeignName, @progserv_Comment, @progserv_B2B, @progserv_B2C, @progserv_Insured, @progserv_Invoiceable, @progserv_MoreTurn, @progserv_transgroup_UniId, @progserv_transdirection_UniId, @progserv_supply_UniId, @progserv_Group, @progserv_SubGroup, @progserv_NonGroup, @progserv_headcount_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
UPDATE istProgramService SET progserv_MID = @NewId, progserv_ts = GETDATE() WHERE progserv_UniId = @NewId
SELECT istProgramService.progserv_UniId, istProgramService.progserv_SysActive, istProgramService.progserv_prog_UniId, istProgramService.progserv_accomroomtype_UniId, istProgramService.progserv_servtype_UniId, istProgramService.progserv_realizeservice_TechId, istProgramService.progserv_client_TechId, istProgramService.progserv_accom_UniId, istProgramService.progserv_transgroup_UniId, istProgramService.progserv_transdirection_UniId, istProgramService.progserv_supply_UniId, istProgramService.progserv_Required, istProgramService.progserv_Name, istProgramService.progserv_ForeignName, istProgramService.progserv_Comment, istProgramService.progserv_B2B, istProgramService.progserv_B2C, istProgramService.progserv_Insured, istProgramService.progserv_Invoiceable, istProgramService.progserv_MoreTurn, istProgramService.progserv_ts, istProgramService.progserv_Group, istProgramService.progserv_SubGroup, istProgramService.progserv_NonGroup, istProgramService.progserv_headcount_UniId, accom_Name, accom_Code, client_Name, city_Name, istCity.city_UniId, istProgramService.progserv_MID
FROM istProgramService LEFT OUTER JOIN istAccomodation ON istProgramService.progserv_accom_UniId = istAccomodation.accom_UniId LEFT OUTER JOIN istCity ON istAccomodation.accom_city_UniId = istCity.city_UniId LEFT OUTER JOIN istClient ON istProgramService.progserv_client_TechId = istClient.client_TechId AND istClient.client_SysActive = 1
WHERE (istProgramService.progserv_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istProgramServiceSP_Update
(
    @progserv_SysActive bit = NULL,
    @progserv_prog_UniId int = NULL,
    @progserv_accomroomtype_UniId int = NULL,
    @progserv_servtype_UniId int = NULL,
    @progserv_realizeservice_TechId int = NULL,
    @progserv_client_TechId int = NULL,
    @progserv_accom_UniId int = NULL,
    @progserv_Required bit = NULL,
    @progserv_Name nvarchar(200) = NULL,
    @progserv_ForeignName nvarchar(200) = NULL,
    @progserv_Comment nvarchar(500) = NULL,
    @progserv_B2B bit = NULL,
    @progserv_B2C bit = NULL,
    @progserv_Insured bit = NULL,
    @progserv_Invoiceable bit = NULL,
    @progserv_MoreTurn bit = NULL,
    @progserv_transgroup_UniId int = NULL,
    @progserv_transdirection_UniId int = NULL,
    @Original_progserv_UniId int = NULL,
    @progserv_UniId int = NULL,
    @progserv_supply_UniId int = NULL,
    @progserv_Group nvarchar(10) = NULL,
    @progserv_SubGroup nvarchar(10) = NULL,
    @progserv_NonGroup nvarchar(10) = NULL,
    @progserv_headcount_UniId int = NULL,
    @progserv_MID int = NULL,
    @updateAll bit = NULL
)
AS
UPDATE istProgramService
SET progserv_SysActive = ISNULL(@progserv_SysActive, 1),
    progserv_prog_UniId = @progserv_prog_UniId,
    progserv_accomroomtype_UniId = @progserv_accomroomtype_UniId,
    progserv_servtype_UniId = @progserv_servtype_UniId,
    progserv_realizeservice_TechId = @progserv_realizeservice_TechId,
    progserv_client_TechId = @progserv_client_TechId,
    progserv_accom_UniId = @progserv_accom_UniId,
    progserv_Required = @progserv_Required,
    progserv_Name = @progserv_Name,
    progserv_ForeignName = @progserv_ForeignName,
    progserv_Comment = @progserv_Comment,
    progserv_B2B = @progserv_B2B,
    progserv_B2C = @progserv_B2C,
    progserv_Insured = @progserv_Insured,
    progserv_Invoiceable = @progserv_Invoiceable,
    progserv_MoreTurn = @progserv_MoreTurn,
    progserv_transgroup_UniId = @progserv_transgroup_UniId,
    progserv_transdirection_UniId = @progserv_transdirection_UniId,
    progserv_supply_UniId = @progserv_supply_UniId,
    progserv_Group = @progserv_Group,
    progserv_SubGroup = @progserv_SubGroup,
    progserv_NonGroup = @progserv_NonGroup,
    progserv_headcount_UniId = @progserv_headcount_UniId,
    progserv_MID = ISNULL(@progserv_MID, @Original_progserv_UniId),
    progserv_ts = GETDATE()
WHERE (progserv_UniId = @Original_progserv_UniId);
-- @updateAll: the same service of the other programmes in the group (progserv_MID) takes the change too
IF @updateAll = 1 AND @progserv_MID IS NOT NULL
BEGIN
UPDATE istProgramService
SET progserv_accomroomtype_UniId = @progserv_accomroomtype_UniId,
    progserv_servtype_UniId = @progserv_servtype_UniId,
    progserv_realizeservice_TechId = @progserv_realizeservice_TechId,
    progserv_client_TechId = @progserv_client_TechId,
    progserv_accom_UniId = @progserv_accom_UniId,
    progserv_Required = @progserv_Required,
    progserv_Name = @progserv_Name,
    progserv_ForeignName = @progserv_ForeignName,
    progserv_Comment = @progserv_Comment,
    progserv_B2B = @progserv_B2B,
    progserv_B2C = @progserv_B2C,
    progserv_Insured = @progserv_Insured,
    progserv_Invoiceable = @progserv_Invoiceable,
    progserv_MoreTurn = @progserv_MoreTurn,
    progserv_transgroup_UniId = @progserv_transgroup_UniId,
    progserv_transdirection_UniId = @progserv_transdirection_UniId,
    progserv_supply_UniId = @progserv_supply_UniId,
    progserv_Group = @progserv_Group,
    progserv_SubGroup = @progserv_SubGroup,
    progserv_NonGroup = @progserv_NonGroup,
    progserv_headcount_UniId = @progserv_headcount_UniId,
    progserv_ts = GETDATE()
WHERE progserv_MID = @progserv_MID AND progserv_SysActive = 1 AND progserv_UniId <> @Original_progserv_UniId
END
SELECT istProgramService.progserv_UniId, istProgramService.progserv_SysActive, istProgramService.progserv_prog_UniId, istProgramService.progserv_accomroomtype_UniId, istProgramService.progserv_servtype_UniId, istProgramService.progserv_realizeservice_TechId, istProgramService.progserv_client_TechId, istProgramService.progserv_accom_UniId, istProgramService.progserv_transgroup_UniId, istProgramService.progserv_transdirection_UniId, istProgramService.progserv_supply_UniId, istProgramService.progserv_Required, istProgramService.progserv_Name, istProgramService.progserv_ForeignName, istProgramService.progserv_Comment, istProgramService.progserv_B2B, istProgramService.progserv_B2C, istProgramService.progserv_Insured, istProgramService.progserv_Invoiceable, istProgramService.progserv_MoreTurn, istProgramService.progserv_ts, istProgramService.progserv_Group, istProgramService.progserv_SubGroup, istProgramService.progserv_NonGroup, istProgramService.progserv_headcount_UniId, accom_Name, accom_Code, client_Name, city_Name, istCity.city_UniId, istProgramService.progserv_MID
FROM istProgramService LEFT OUTER JOIN istAccomodation ON istProgramService.progserv_accom_UniId = istAccomodation.accom_UniId LEFT OUTER JOIN istCity ON istAccomodation.accom_city_UniId = istCity.city_UniId LEFT OUTER JOIN istClient ON istProgramService.progserv_client_TechId = istClient.client_TechId AND istClient.client_SysActive = 1
WHERE (istProgramService.progserv_UniId = @Original_progserv_UniId)
GO

CREATE PROCEDURE dbo.istProgramServiceSP_Delete
(
    @Original_progserv_UniId int,
    @deleteAll bit = NULL
)
AS
DECLARE @MID int
SELECT @MID = progserv_MID FROM istProgramService WHERE progserv_UniId = @Original_progserv_UniId
UPDATE istProgramService SET progserv_SysActive = 0 WHERE (progserv_UniId = @Original_progserv_UniId)
-- @deleteAll: the whole group goes (the multiplier's copies of the service in the other programmes)
IF @deleteAll = 1 AND @MID IS NOT NULL
BEGIN
UPDATE istProgramService SET progserv_SysActive = 0 WHERE progserv_MID = @MID
END
GO

IF OBJECT_ID('dbo.istServicePrice') IS NULL
CREATE TABLE dbo.istServicePrice (
    servprice_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    servprice_TechId int,
    servprice_SysActive bit NOT NULL DEFAULT (1),
    servprice_brokzonename_UniId int,
    servprice_progserv_UniId int,
    servprice_supplycurr_UniId int,
    servprice_supplyunittype_UniId int,
    servprice_pricecurr_UniId int,
    servprice_priceunittype_UniId int,
    servprice_servrule_UniId int,
    servprice_SupplyPrice money,
    servprice_SupplyPriceCurrencyRate money,
    servprice_PriceGross money,
    servprice_PriceNet money,
    servprice_PriceVat money,
    servprice_Margin money,
    servprice_MarginPercent money,
    servprice_Brokerage money,
    servprice_BrokeragePercent money,
    servprice_DateFrom datetime,
    servprice_DateTo datetime,
    servprice_Gross bit,
    servprice_Net bit,
    servprice_MarginPrecentBit bit,
    servprice_BrokeragePercentBit bit,
    servprice_B2B bit,
    servprice_B2C bit,
    servprice_PricePercent int,
    servprice_PricePercentBit bit,
    servprice_Supply bit,
    servprice_ExtensionFrom int,
    servprice_ExtensionTo int,
    servprice_Monday bit,
    servprice_Tuesday bit,
    servprice_Wednesday bit,
    servprice_Thursday bit,
    servprice_Friday bit,
    servprice_Saturday bit,
    servprice_Sunday bit,
    servprice_Name nvarchar(100),
    servprice_AgeFrom int,
    servprice_AgeTo int,
    servprice_MID int
)
GO

CREATE PROCEDURE dbo.istServicePriceSP_Select
(
    @servprice_progserv_UniId int = NULL,
    @DateFilterType int = NULL,
    @DateFrom datetime = NULL,
    @DateTo datetime = NULL
)
AS
SELECT istServicePrice.servprice_UniId, istServicePrice.servprice_TechId, istServicePrice.servprice_SysActive, istServicePrice.servprice_brokzonename_UniId, istServicePrice.servprice_progserv_UniId, istServicePrice.servprice_supplycurr_UniId, istServicePrice.servprice_supplyunittype_UniId, istServicePrice.servprice_pricecurr_UniId, istServicePrice.servprice_priceunittype_UniId, istServicePrice.servprice_servrule_UniId, istServicePrice.servprice_SupplyPrice, istServicePrice.servprice_SupplyPriceCurrencyRate, istServicePrice.servprice_PriceGross, istServicePrice.servprice_PriceNet, istServicePrice.servprice_PriceVat, istServicePrice.servprice_Margin, istServicePrice.servprice_MarginPercent, istServicePrice.servprice_Brokerage, istServicePrice.servprice_BrokeragePercent, istServicePrice.servprice_DateFrom, istServicePrice.servprice_DateTo, istServicePrice.servprice_Gross, istServicePrice.servprice_Net, istServicePrice.servprice_MarginPrecentBit, istServicePrice.servprice_BrokeragePercentBit, istServicePrice.servprice_B2B, istServicePrice.servprice_B2C, istServicePrice.servprice_PricePercent, istServicePrice.servprice_PricePercentBit, istServicePrice.servprice_Supply, istServicePrice.servprice_ExtensionFrom, istServicePrice.servprice_ExtensionTo, istServicePrice.servprice_Monday, istServicePrice.servprice_Tuesday, istServicePrice.servprice_Wednesday, istServicePrice.servprice_Thursday, istServicePrice.servprice_Friday, istServicePrice.servprice_Saturday, istServicePrice.servprice_Sunday, servrule_Name, istServicePrice.servprice_Name, istServicePrice.servprice_AgeFrom, istServicePrice.servprice_AgeTo, istServicePrice.servprice_MID
FROM istServicePrice LEFT OUTER JOIN istServiceRule ON istServicePrice.servprice_servrule_UniId = istServiceRule.servrule_UniId
WHERE istServicePrice.servprice_SysActive = 1 AND (@servprice_progserv_UniId IS NULL OR istServicePrice.servprice_progserv_UniId = @servprice_progserv_UniId) AND (ISNULL(@DateFilterType, 0) = 0 OR (@DateFilterType = 1 AND istServicePrice.servprice_DateTo >= @DateFrom) OR (@DateFilterType = 2 AND istServicePrice.servprice_DateTo >= @DateFrom AND istServicePrice.servprice_DateFrom <= @DateTo))
ORDER BY servprice_DateFrom
GO

CREATE PROCEDURE dbo.istServicePriceSP_Insert
(
    @servprice_TechId int = NULL,
    @servprice_SysActive bit = NULL,
    @servprice_brokzonename_UniId int = NULL,
    @servprice_progserv_UniId int = NULL,
    @servprice_supplycurr_UniId int = NULL,
    @servprice_supplyunittype_UniId int = NULL,
    @servprice_pricecurr_UniId int = NULL,
    @servprice_priceunittype_UniId int = NULL,
    @servprice_servrule_UniId int = NULL,
    @servprice_SupplyPrice money = NULL,
    @servprice_SupplyPriceCurrencyRate money = NULL,
    @servprice_PriceGross money = NULL,
    @servprice_PriceNet money = NULL,
    @servprice_PriceVat money = NULL,
    @servprice_Margin money = NULL,
    @servprice_MarginPercent money = NULL,
    @servprice_Brokerage money = NULL,
    @servprice_BrokeragePercent money = NULL,
    @servprice_DateFrom datetime = NULL,
    @servprice_DateTo datetime = NULL,
    @servprice_Gross bit = NULL,
    @servprice_Net bit = NULL,
    @servprice_MarginPrecentBit bit = NULL,
    @servprice_BrokeragePercentBit bit = NULL,
    @servprice_B2B bit = NULL,
    @servprice_B2C bit = NULL,
    @servprice_PricePercent int = NULL,
    @servprice_PricePercentBit bit = NULL,
    @servprice_Supply bit = NULL,
    @servprice_ExtensionFrom int = NULL,
    @servprice_ExtensionTo int = NULL,
    @servprice_Monday bit = NULL,
    @servprice_Tuesday bit = NULL,
    @servprice_Wednesday bit = NULL,
    @servprice_Thursday bit = NULL,
    @servprice_Friday bit = NULL,
    @servprice_Saturday bit = NULL,
    @servprice_Sunday bit = NULL,
    @servprice_Name nvarchar(100) = NULL,
    @servprice_AgeFrom int = NULL,
    @servprice_AgeTo int = NULL,
    @gecizes int = NULL
)
AS
INSERT INTO istServicePrice (servprice_TechId, servprice_SysActive, servprice_brokzonename_UniId, servprice_progserv_UniId, servprice_supplycurr_UniId, servprice_supplyunittype_UniId, servprice_pricecurr_UniId, servprice_priceunittype_UniId, servprice_servrule_UniId, servprice_SupplyPrice, servprice_SupplyPriceCurrencyRate, servprice_PriceGross, servprice_PriceNet, servprice_PriceVat, servprice_Margin, servprice_MarginPercent, servprice_Brokerage, servprice_BrokeragePercent, servprice_DateFrom, servprice_DateTo, servprice_Gross, servprice_Net, servprice_MarginPrecentBit, servprice_BrokeragePercentBit, servprice_B2B, servprice_B2C, servprice_PricePercent, servprice_PricePercentBit, servprice_Supply, servprice_ExtensionFrom, servprice_ExtensionTo, servprice_Monday, servprice_Tuesday, servprice_Wednesday, servprice_Thursday, servprice_Friday, servprice_Saturday, servprice_Sunday, servprice_Name, servprice_AgeFrom, servprice_AgeTo)
VALUES (@servprice_TechId, ISNULL(@servprice_SysActive, 1), @servprice_brokzonename_UniId, ISNULL(@gecizes, @servprice_progserv_UniId), @servprice_supplycurr_UniId, @servprice_supplyunittype_UniId, @servprice_pricecurr_UniId, @servprice_priceunittype_UniId, @servprice_servrule_UniId, @servprice_SupplyPrice, @servprice_SupplyPriceCurrencyRate, @servprice_PriceGross, @servprice_PriceNet, @servprice_PriceVat, @servprice_Margin, @servprice_MarginPercent, @servprice_Brokerage, @servprice_BrokeragePercent, @servprice_DateFrom, @servprice_DateTo, @servprice_Gross, @servprice_Net, @servprice_MarginPrecentBit, @servprice_BrokeragePercentBit, @servprice_B2B, @servprice_B2C, @servprice_PricePercent, @servprice_PricePercentBit, @servprice_Supply, @servprice_ExtensionFrom, @servprice_ExtensionTo, @servprice_Monday, @servprice_Tuesday, @servprice_Wednesday, @servprice_Thursday, @servprice_Friday, @servprice_Saturday, @servprice_Sunday, @servprice_Name, @servprice_AgeFrom, @servprice_AgeTo);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istServicePrice.servprice_UniId, istServicePrice.servprice_TechId, istServicePrice.servprice_SysActive, istServicePrice.servprice_brokzonename_UniId, istServicePrice.servprice_progserv_UniId, istServicePrice.servprice_supplycurr_UniId, istServicePrice.servprice_supplyunittype_UniId, istServicePrice.servprice_pricecurr_UniId, istServicePrice.servprice_priceunittype_UniId, istServicePrice.servprice_servrule_UniId, istServicePrice.servprice_SupplyPrice, istServicePrice.servprice_SupplyPriceCurrencyRate, istServicePrice.servprice_PriceGross, istServicePrice.servprice_PriceNet, istServicePrice.servprice_PriceVat, istServicePrice.servprice_Margin, istServicePrice.servprice_MarginPercent, istServicePrice.servprice_Brokerage, istServicePrice.servprice_BrokeragePercent, istServicePrice.servprice_DateFrom, istServicePrice.servprice_DateTo, istServicePrice.servprice_Gross, istServicePrice.servprice_Net, istServicePrice.servprice_MarginPrecentBit, istServicePrice.servprice_BrokeragePercentBit, istServicePrice.servprice_B2B, istServicePrice.servprice_B2C, istServicePrice.servprice_PricePercent, istServicePrice.servprice_PricePercentBit, istServicePrice.servprice_Supply, istServicePrice.servprice_ExtensionFrom, istServicePrice.servprice_ExtensionTo, istServicePrice.servprice_Monday, istServicePrice.servprice_Tuesday, istServicePrice.servprice_Wednesday, istServicePrice.servprice_Thursday, istServicePrice.servprice_Friday, istServicePrice.servprice_Saturday, istServicePrice.servprice_Sunday, servrule_Name, istServicePrice.servprice_Name, istServicePrice.servprice_AgeFrom, istServicePrice.servprice_AgeTo, istServicePrice.servprice_MID
FROM istServicePrice LEFT OUTER JOIN istServiceRule ON istServicePrice.servprice_servrule_UniId = istServiceRule.servrule_UniId
WHERE (istServicePrice.servprice_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istServicePriceSP_Update
(
    @servprice_TechId int = NULL,
    @servprice_SysActive bit = NULL,
    @servprice_brokzonename_UniId int = NULL,
    @servprice_progserv_UniId int = NULL,
    @servprice_supplycurr_UniId int = NULL,
    @servprice_supplyunittype_UniId int = NULL,
    @servprice_pricecurr_UniId int = NULL,
    @servprice_priceunittype_UniId int = NULL,
    @servprice_servrule_UniId int = NULL,
    @servprice_SupplyPrice money = NULL,
    @servprice_SupplyPriceCurrencyRate money = NULL,
    @servprice_PriceGross money = NULL,
    @servprice_PriceNet money = NULL,
    @servprice_PriceVat money = NULL,
    @servprice_Margin money = NULL,
    @servprice_MarginPercent money = NULL,
    @servprice_Brokerage money = NULL,
    @servprice_BrokeragePercent money = NULL,
    @servprice_DateFrom datetime = NULL,
    @servprice_DateTo datetime = NULL,
    @servprice_Gross bit = NULL,
    @servprice_Net bit = NULL,
    @servprice_MarginPrecentBit bit = NULL,
    @servprice_BrokeragePercentBit bit = NULL,
    @servprice_B2B bit = NULL,
    @servprice_B2C bit = NULL,
    @servprice_PricePercent int = NULL,
    @Original_servprice_UniId int = NULL,
    @servprice_UniId int = NULL,
    @servprice_PricePercentBit bit = NULL,
    @servprice_Supply bit = NULL,
    @servprice_ExtensionFrom int = NULL,
    @servprice_ExtensionTo int = NULL,
    @servprice_Monday bit = NULL,
    @servprice_Tuesday bit = NULL,
    @servprice_Wednesday bit = NULL,
    @servprice_Thursday bit = NULL,
    @servprice_Friday bit = NULL,
    @servprice_Saturday bit = NULL,
    @servprice_Sunday bit = NULL,
    @servprice_Name nvarchar(100) = NULL,
    @servprice_AgeFrom int = NULL,
    @servprice_AgeTo int = NULL,
    @servprice_MID int = NULL
)
AS
UPDATE istServicePrice
SET servprice_TechId = @servprice_TechId,
    servprice_SysActive = ISNULL(@servprice_SysActive, 1),
    servprice_brokzonename_UniId = @servprice_brokzonename_UniId,
    servprice_progserv_UniId = @servprice_progserv_UniId,
    servprice_supplycurr_UniId = @servprice_supplycurr_UniId,
    servprice_supplyunittype_UniId = @servprice_supplyunittype_UniId,
    servprice_pricecurr_UniId = @servprice_pricecurr_UniId,
    servprice_priceunittype_UniId = @servprice_priceunittype_UniId,
    servprice_servrule_UniId = @servprice_servrule_UniId,
    servprice_SupplyPrice = @servprice_SupplyPrice,
    servprice_SupplyPriceCurrencyRate = @servprice_SupplyPriceCurrencyRate,
    servprice_PriceGross = @servprice_PriceGross,
    servprice_PriceNet = @servprice_PriceNet,
    servprice_PriceVat = @servprice_PriceVat,
    servprice_Margin = @servprice_Margin,
    servprice_MarginPercent = @servprice_MarginPercent,
    servprice_Brokerage = @servprice_Brokerage,
    servprice_BrokeragePercent = @servprice_BrokeragePercent,
    servprice_DateFrom = @servprice_DateFrom,
    servprice_DateTo = @servprice_DateTo,
    servprice_Gross = @servprice_Gross,
    servprice_Net = @servprice_Net,
    servprice_MarginPrecentBit = @servprice_MarginPrecentBit,
    servprice_BrokeragePercentBit = @servprice_BrokeragePercentBit,
    servprice_B2B = @servprice_B2B,
    servprice_B2C = @servprice_B2C,
    servprice_PricePercent = @servprice_PricePercent,
    servprice_PricePercentBit = @servprice_PricePercentBit,
    servprice_Supply = @servprice_Supply,
    servprice_ExtensionFrom = @servprice_ExtensionFrom,
    servprice_ExtensionTo = @servprice_ExtensionTo,
    servprice_Monday = @servprice_Monday,
    servprice_Tuesday = @servprice_Tuesday,
    servprice_Wednesday = @servprice_Wednesday,
    servprice_Thursday = @servprice_Thursday,
    servprice_Friday = @servprice_Friday,
    servprice_Saturday = @servprice_Saturday,
    servprice_Sunday = @servprice_Sunday,
    servprice_Name = @servprice_Name,
    servprice_AgeFrom = @servprice_AgeFrom,
    servprice_AgeTo = @servprice_AgeTo,
    servprice_MID = @servprice_MID
WHERE (servprice_UniId = @Original_servprice_UniId);
SELECT istServicePrice.servprice_UniId, istServicePrice.servprice_TechId, istServicePrice.servprice_SysActive, istServicePrice.servprice_brokzonename_UniId, istServicePrice.servprice_progserv_UniId, istServicePrice.servprice_supplycurr_UniId, istServicePrice.servprice_supplyunittype_UniId, istServicePrice.servprice_pricecurr_UniId, istServicePrice.servprice_priceunittype_UniId, istServicePrice.servprice_servrule_UniId, istServicePrice.servprice_SupplyPrice, istServicePrice.servprice_SupplyPriceCurrencyRate, istServicePrice.servprice_PriceGross, istServicePrice.servprice_PriceNet, istServicePrice.servprice_PriceVat, istServicePrice.servprice_Margin, istServicePrice.servprice_MarginPercent, istServicePrice.servprice_Brokerage, istServicePrice.servprice_BrokeragePercent, istServicePrice.servprice_DateFrom, istServicePrice.servprice_DateTo, istServicePrice.servprice_Gross, istServicePrice.servprice_Net, istServicePrice.servprice_MarginPrecentBit, istServicePrice.servprice_BrokeragePercentBit, istServicePrice.servprice_B2B, istServicePrice.servprice_B2C, istServicePrice.servprice_PricePercent, istServicePrice.servprice_PricePercentBit, istServicePrice.servprice_Supply, istServicePrice.servprice_ExtensionFrom, istServicePrice.servprice_ExtensionTo, istServicePrice.servprice_Monday, istServicePrice.servprice_Tuesday, istServicePrice.servprice_Wednesday, istServicePrice.servprice_Thursday, istServicePrice.servprice_Friday, istServicePrice.servprice_Saturday, istServicePrice.servprice_Sunday, servrule_Name, istServicePrice.servprice_Name, istServicePrice.servprice_AgeFrom, istServicePrice.servprice_AgeTo, istServicePrice.servprice_MID
FROM istServicePrice LEFT OUTER JOIN istServiceRule ON istServicePrice.servprice_servrule_UniId = istServiceRule.servrule_UniId
WHERE (istServicePrice.servprice_UniId = @Original_servprice_UniId)
GO

CREATE PROCEDURE dbo.istServicePriceSP_Delete
(
    @Original_servprice_UniId int
)
AS
UPDATE istServicePrice SET servprice_SysActive = 0 WHERE (servprice_UniId = @Original_servprice_UniId)
GO


-- Services and prices of a programme (daldelorProgramService): the service types a programme type
-- offers, boards, price rules, units and transport directions.

IF OBJECT_ID('dbo.istServiceType') IS NULL
CREATE TABLE dbo.istServiceType (
    servtype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    servtype_SysActive bit NOT NULL DEFAULT (1),
    servtype_Name nvarchar(50),
    servtype_Supplier bit NOT NULL DEFAULT (0),
    servtype_Accomodation bit NOT NULL DEFAULT (0),
    servtype_RoomType bit NOT NULL DEFAULT (0),
    servtype_Supply bit NOT NULL DEFAULT (0),
    servtype_Transport bit NOT NULL DEFAULT (0),
    servtype_HeadCount bit NOT NULL DEFAULT (0),
    servtype_StornoInsurance bit NOT NULL DEFAULT (0),
    servtype_Invoiceable bit NOT NULL DEFAULT (0),
    servtype_Order int NOT NULL DEFAULT (0),
    servtype_ForeignName nvarchar(50)
)
GO

IF OBJECT_ID('dbo.istProgramServiceType') IS NULL
CREATE TABLE dbo.istProgramServiceType (
    progservtype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    progservtype_SysActive bit NOT NULL DEFAULT (1),
    progservtype_progtype_UniId int,
    progservtype_servtype_UniId int
)
GO

IF OBJECT_ID('dbo.istSupply') IS NULL
CREATE TABLE dbo.istSupply (
    supply_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    supply_SysActive bit NOT NULL DEFAULT (1),
    supply_NameHun nvarchar(50)
)
GO

IF OBJECT_ID('dbo.istServiceRule') IS NULL
CREATE TABLE dbo.istServiceRule (
    servrule_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    servrule_SysActive bit NOT NULL DEFAULT (1),
    servrule_Name nvarchar(100),
    servrule_Day bit NOT NULL DEFAULT (0),
    servrule_WeekDays bit NOT NULL DEFAULT (0),
    servrule_servruletype_UniId int,
    servrule_Age bit NOT NULL DEFAULT (0),
    servrule_ExtraBed bit NOT NULL DEFAULT (0),
    servrule_MainBed bit NOT NULL DEFAULT (0)
)
GO

IF OBJECT_ID('dbo.istUnitType') IS NULL
CREATE TABLE dbo.istUnitType (
    unittype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    unittype_SysActive bit NOT NULL DEFAULT (1),
    unittype_Name nvarchar(50),
    unittype_Person bit NOT NULL DEFAULT (0),
    unittype_Unit bit NOT NULL DEFAULT (0)
)
GO

IF OBJECT_ID('dbo.istTransportDirection') IS NULL
CREATE TABLE dbo.istTransportDirection (
    transdirection_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    transdirection_SysActive bit NOT NULL DEFAULT (1),
    transdirection_Name nvarchar(50)
)
GO


-- The multiplier (daldelorProgramServiceMultiplier) copies a service with its prices to another
-- programme: @set is the SET list the copy takes (e.g. "progserv_ts=GETDATE(), progserv_prog_UniId=42");
-- the copy stays in the original's group (progserv_MID).
CREATE PROCEDURE dbo.istProgramServiceSP_Duplicate
(
    @progserv_Original_UniId int,
    @set nvarchar(4000)
)
AS
INSERT INTO istProgramService (progserv_SysActive, progserv_prog_UniId, progserv_accomroomtype_UniId, progserv_servtype_UniId, progserv_realizeservice_TechId, progserv_client_TechId, progserv_accom_UniId, progserv_Required, progserv_Name, progserv_ForeignName, progserv_Comment, progserv_B2B, progserv_B2C, progserv_Insured, progserv_Invoiceable, progserv_MoreTurn, progserv_transgroup_UniId, progserv_transdirection_UniId, progserv_supply_UniId, progserv_Group, progserv_SubGroup, progserv_NonGroup, progserv_headcount_UniId, progserv_MID)
SELECT progserv_SysActive, progserv_prog_UniId, progserv_accomroomtype_UniId, progserv_servtype_UniId, progserv_realizeservice_TechId, progserv_client_TechId, progserv_accom_UniId, progserv_Required, progserv_Name, progserv_ForeignName, progserv_Comment, progserv_B2B, progserv_B2C, progserv_Insured, progserv_Invoiceable, progserv_MoreTurn, progserv_transgroup_UniId, progserv_transdirection_UniId, progserv_supply_UniId, progserv_Group, progserv_SubGroup, progserv_NonGroup, progserv_headcount_UniId, ISNULL(progserv_MID, progserv_UniId)
FROM istProgramService
WHERE progserv_UniId = @progserv_Original_UniId;
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
DECLARE @sql nvarchar(4000)
SET @sql = 'UPDATE istProgramService SET ' + @set + ' WHERE progserv_UniId = ' + CAST(@NewId AS nvarchar(10))
EXEC (@sql)
INSERT INTO istServicePrice (servprice_TechId, servprice_SysActive, servprice_brokzonename_UniId, servprice_progserv_UniId, servprice_supplycurr_UniId, servprice_supplyunittype_UniId, servprice_pricecurr_UniId, servprice_priceunittype_UniId, servprice_servrule_UniId, servprice_SupplyPrice, servprice_SupplyPriceCurrencyRate, servprice_PriceGross, servprice_PriceNet, servprice_PriceVat, servprice_Margin, servprice_MarginPercent, servprice_Brokerage, servprice_BrokeragePercent, servprice_DateFrom, servprice_DateTo, servprice_Gross, servprice_Net, servprice_MarginPrecentBit, servprice_BrokeragePercentBit, servprice_B2B, servprice_B2C, servprice_PricePercent, servprice_PricePercentBit, servprice_Supply, servprice_ExtensionFrom, servprice_ExtensionTo, servprice_Monday, servprice_Tuesday, servprice_Wednesday, servprice_Thursday, servprice_Friday, servprice_Saturday, servprice_Sunday, servprice_Name, servprice_AgeFrom, servprice_AgeTo, servprice_MID)
SELECT servprice_TechId, servprice_SysActive, servprice_brokzonename_UniId, @NewId, servprice_supplycurr_UniId, servprice_supplyunittype_UniId, servprice_pricecurr_UniId, servprice_priceunittype_UniId, servprice_servrule_UniId, servprice_SupplyPrice, servprice_SupplyPriceCurrencyRate, servprice_PriceGross, servprice_PriceNet, servprice_PriceVat, servprice_Margin, servprice_MarginPercent, servprice_Brokerage, servprice_BrokeragePercent, servprice_DateFrom, servprice_DateTo, servprice_Gross, servprice_Net, servprice_MarginPrecentBit, servprice_BrokeragePercentBit, servprice_B2B, servprice_B2C, servprice_PricePercent, servprice_PricePercentBit, servprice_Supply, servprice_ExtensionFrom, servprice_ExtensionTo, servprice_Monday, servprice_Tuesday, servprice_Wednesday, servprice_Thursday, servprice_Friday, servprice_Saturday, servprice_Sunday, servprice_Name, servprice_AgeFrom, servprice_AgeTo, servprice_MID
FROM istServicePrice
WHERE servprice_progserv_UniId = @progserv_Original_UniId AND servprice_SysActive = 1
GO


IF OBJECT_ID('dbo.istAccomodationCont') IS NULL
CREATE TABLE dbo.istAccomodationCont (
    accomcont_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    accomcont_SysActive bit NOT NULL DEFAULT (1),
    accomcont_AccomRoomType_UniId int,
    accomcont_Amount int,
    accomcont_Booked int,
    accomcont_Guarantee bit,
    accomcont_Date datetime,
    accomcont_DateGuarantee datetime,
    accomcont_Active bit,
    accomcont_Request int,
    accomcont_Requested int,
    accomcont_Deleted int,
    accomcont_GaveBack int,
    accomcont_IsRequest bit,
    accomcont_IsCont bit,
    accomcont_B2B int,
    accomcont_B2C int,
    accomcont_ts timestamp
)
GO

CREATE PROCEDURE dbo.istAccomodationContSP_Select
(
    @accomroomtype_accom_UniId int = NULL,
    @DateFilterType int = NULL,
    @DateFrom datetime = NULL,
    @DateTo datetime = NULL
)
AS
SELECT istAccomodationCont.accomcont_UniId, istAccomodationCont.accomcont_SysActive, istAccomodationCont.accomcont_AccomRoomType_UniId, istAccomodationCont.accomcont_Amount, istAccomodationCont.accomcont_Booked, istAccomodationCont.accomcont_Guarantee, istAccomodationCont.accomcont_Active, istAccomodationCont.accomcont_Date, istAccomodationCont.accomcont_DateGuarantee, istAccomodationCont.accomcont_Request, istAccomodationCont.accomcont_Requested, istAccomodationCont.accomcont_Deleted, istAccomodationCont.accomcont_GaveBack, istAccomodationCont.accomcont_IsCont, istAccomodationCont.accomcont_IsRequest, istAccomodationCont.accomcont_ts, istAccomodationCont.accomcont_B2B, istAccomodationCont.accomcont_B2C, istAccomodationCont.accomcont_Amount - ISNULL(istAccomodationCont.accomcont_Booked, 0) AS accomcont_Free
FROM istAccomodationCont INNER JOIN istAccomRoomType ON istAccomodationCont.accomcont_AccomRoomType_UniId = istAccomRoomType.accomroomtype_UniId
WHERE istAccomodationCont.accomcont_SysActive = 1 AND istAccomRoomType.accomroomtype_Accom_UniId = @accomroomtype_accom_UniId AND (ISNULL(@DateFilterType, 0) = 0 OR (@DateFilterType = 1 AND istAccomodationCont.accomcont_Date >= @DateFrom) OR (@DateFilterType = 2 AND istAccomodationCont.accomcont_Date >= @DateFrom AND istAccomodationCont.accomcont_Date <= @DateTo))
ORDER BY accomcont_Date
GO

CREATE PROCEDURE dbo.istAccomodationContSP_Insert
(
    @accomcont_SysActive bit = NULL,
    @accomcont_AccomRoomType_UniId int = NULL,
    @accomcont_Amount int = NULL,
    @accomcont_Booked int = NULL,
    @accomcont_Guarantee bit = NULL,
    @accomcont_Date datetime = NULL,
    @accomcont_DateGuarantee datetime = NULL,
    @accomcont_Active bit = NULL,
    @accomcont_Request int = NULL,
    @accomcont_Requested int = NULL,
    @accomcont_Deleted int = NULL,
    @accomcont_GaveBack int = NULL,
    @accomcont_IsRequest bit = NULL,
    @accomcont_IsCont bit = NULL,
    @accomcont_B2B int = NULL,
    @accomcont_B2C int = NULL
)
AS
INSERT INTO istAccomodationCont (accomcont_SysActive, accomcont_AccomRoomType_UniId, accomcont_Amount, accomcont_Booked, accomcont_Guarantee, accomcont_Date, accomcont_DateGuarantee, accomcont_Active, accomcont_Request, accomcont_Requested, accomcont_Deleted, accomcont_GaveBack, accomcont_IsRequest, accomcont_IsCont, accomcont_B2B, accomcont_B2C)
VALUES (ISNULL(@accomcont_SysActive, 1), @accomcont_AccomRoomType_UniId, @accomcont_Amount, @accomcont_Booked, @accomcont_Guarantee, @accomcont_Date, @accomcont_DateGuarantee, @accomcont_Active, @accomcont_Request, @accomcont_Requested, @accomcont_Deleted, @accomcont_GaveBack, @accomcont_IsRequest, @accomcont_IsCont, @accomcont_B2B, @accomcont_B2C);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istAccomodationCont.accomcont_UniId, istAccomodationCont.accomcont_SysActive, istAccomodationCont.accomcont_AccomRoomType_UniId, istAccomodationCont.accomcont_Amount, istAccomodationCont.accomcont_Booked, istAccomodationCont.accomcont_Guarantee, istAccomodationCont.accomcont_Active, istAccomodationCont.accomcont_Date, istAccomodationCont.accomcont_DateGuarantee, istAccomodationCont.accomcont_Request, istAccomodationCont.accomcont_Requested, istAccomodationCont.accomcont_Deleted, istAccomodationCont.accomcont_GaveBack, istAccomodationCont.accomcont_IsCont, istAccomodationCont.accomcont_IsRequest, istAccomodationCont.accomcont_ts, istAccomodationCont.accomcont_B2B, istAccomodationCont.accomcont_B2C, istAccomodationCont.accomcont_Amount - ISNULL(istAccomodationCont.accomcont_Booked, 0) AS accomcont_Free
FROM istAccomodationCont INNER JOIN istAccomRoomType ON istAccomodationCont.accomcont_AccomRoomType_UniId = istAccomRoomType.accomroomtype_UniId
WHERE (istAccomodationCont.accomcont_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istAccomodationContSP_Update
(
    @accomcont_SysActive bit = NULL,
    @accomcont_AccomRoomType_UniId int = NULL,
    @accomcont_Amount int = NULL,
    @accomcont_Booked int = NULL,
    @accomcont_Guarantee bit = NULL,
    @accomcont_Date datetime = NULL,
    @accomcont_DateGuarantee datetime = NULL,
    @Original_accomcont_UniId int = NULL,
    @accomcont_UniId int = NULL,
    @accomcont_Active bit = NULL,
    @accomcont_Request int = NULL,
    @accomcont_Requested int = NULL,
    @accomcont_Deleted int = NULL,
    @accomcont_GaveBack int = NULL,
    @accomcont_IsRequest bit = NULL,
    @accomcont_IsCont bit = NULL,
    @accomcont_B2B int = NULL,
    @accomcont_B2C int = NULL
)
AS
UPDATE istAccomodationCont
SET accomcont_SysActive = ISNULL(@accomcont_SysActive, 1),
    accomcont_AccomRoomType_UniId = @accomcont_AccomRoomType_UniId,
    accomcont_Amount = @accomcont_Amount,
    accomcont_Booked = @accomcont_Booked,
    accomcont_Guarantee = @accomcont_Guarantee,
    accomcont_Date = @accomcont_Date,
    accomcont_DateGuarantee = @accomcont_DateGuarantee,
    accomcont_Active = @accomcont_Active,
    accomcont_Request = @accomcont_Request,
    accomcont_Requested = @accomcont_Requested,
    accomcont_Deleted = @accomcont_Deleted,
    accomcont_GaveBack = @accomcont_GaveBack,
    accomcont_IsRequest = @accomcont_IsRequest,
    accomcont_IsCont = @accomcont_IsCont,
    accomcont_B2B = @accomcont_B2B,
    accomcont_B2C = @accomcont_B2C
WHERE (accomcont_UniId = @Original_accomcont_UniId);
SELECT istAccomodationCont.accomcont_UniId, istAccomodationCont.accomcont_SysActive, istAccomodationCont.accomcont_AccomRoomType_UniId, istAccomodationCont.accomcont_Amount, istAccomodationCont.accomcont_Booked, istAccomodationCont.accomcont_Guarantee, istAccomodationCont.accomcont_Active, istAccomodationCont.accomcont_Date, istAccomodationCont.accomcont_DateGuarantee, istAccomodationCont.accomcont_Request, istAccomodationCont.accomcont_Requested, istAccomodationCont.accomcont_Deleted, istAccomodationCont.accomcont_GaveBack, istAccomodationCont.accomcont_IsCont, istAccomodationCont.accomcont_IsRequest, istAccomodationCont.accomcont_ts, istAccomodationCont.accomcont_B2B, istAccomodationCont.accomcont_B2C, istAccomodationCont.accomcont_Amount - ISNULL(istAccomodationCont.accomcont_Booked, 0) AS accomcont_Free
FROM istAccomodationCont INNER JOIN istAccomRoomType ON istAccomodationCont.accomcont_AccomRoomType_UniId = istAccomRoomType.accomroomtype_UniId
WHERE (istAccomodationCont.accomcont_UniId = @Original_accomcont_UniId)
GO

CREATE PROCEDURE dbo.istAccomodationContSP_Delete
(
    @Original_accomcont_UniId int
)
AS
UPDATE istAccomodationCont SET accomcont_SysActive = 0 WHERE (accomcont_UniId = @Original_accomcont_UniId)
GO


-- Head-count contingents (daldelorHeadCount): the periods of a programme's head-count contingent, each
-- with the places it holds and those booked (the service picker and the seating read them).

IF OBJECT_ID('dbo.istHeadCountCont') IS NULL
CREATE TABLE dbo.istHeadCountCont (
    headcont_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    headcont_SysActive bit NOT NULL DEFAULT (1),
    headcont_headcount_UniId int,
    headcont_DateFrom datetime,
    headcont_DateTo datetime,
    headcont_Headcount int,
    headcont_Booked int NOT NULL DEFAULT (0),
    headcont_bustype_UniId int
)
GO

CREATE PROCEDURE dbo.istHeadCountContSP_Select
(
    @headcont_headcount_UniId int = NULL
)
AS
SELECT istHeadCountCont.headcont_UniId, istHeadCountCont.headcont_SysActive, istHeadCountCont.headcont_headcount_UniId, istHeadCountCont.headcont_DateFrom, istHeadCountCont.headcont_DateTo, istHeadCountCont.headcont_Headcount, istHeadCountCont.headcont_Booked, istHeadCountCont.headcont_bustype_UniId
FROM istHeadCountCont
WHERE istHeadCountCont.headcont_SysActive = 1 AND (@headcont_headcount_UniId IS NULL OR istHeadCountCont.headcont_headcount_UniId = @headcont_headcount_UniId)
ORDER BY headcont_DateFrom
GO

CREATE PROCEDURE dbo.istHeadCountContSP_Insert
(
    @headcont_SysActive bit = NULL,
    @headcont_headcount_UniId int = NULL,
    @headcont_DateFrom datetime = NULL,
    @headcont_DateTo datetime = NULL,
    @headcont_Headcount int = NULL,
    @headcont_Booked int = NULL,
    @headcont_bustype_UniId int = NULL
)
AS
INSERT INTO istHeadCountCont (headcont_SysActive, headcont_headcount_UniId, headcont_DateFrom, headcont_DateTo, headcont_Headcount, headcont_Booked, headcont_bustype_UniId)
VALUES (ISNULL(@headcont_SysActive, 1), @headcont_headcount_UniId, @headcont_DateFrom, @headcont_DateTo, @headcont_Headcount, ISNULL(@headcont_Booked, 0), @headcont_bustype_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istHeadCountCont.headcont_UniId, istHeadCountCont.headcont_SysActive, istHeadCountCont.headcont_headcount_UniId, istHeadCountCont.headcont_DateFrom, istHeadCountCont.headcont_DateTo, istHeadCountCont.headcont_Headcount, istHeadCountCont.headcont_Booked, istHeadCountCont.headcont_bustype_UniId
FROM istHeadCountCont
WHERE (istHeadCountCont.headcont_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istHeadCountContSP_Update
(
    @headcont_SysActive bit = NULL,
    @headcont_headcount_UniId int = NULL,
    @headcont_DateFrom datetime = NULL,
    @headcont_DateTo datetime = NULL,
    @headcont_Headcount int = NULL,
    @headcont_Booked int = NULL,
    @headcont_bustype_UniId int = NULL,
    @Original_headcont_UniId int,
    @headcont_UniId int = NULL
)
AS
UPDATE istHeadCountCont
SET headcont_SysActive = ISNULL(@headcont_SysActive, 1),
    headcont_headcount_UniId = @headcont_headcount_UniId,
    headcont_DateFrom = @headcont_DateFrom,
    headcont_DateTo = @headcont_DateTo,
    headcont_Headcount = @headcont_Headcount,
    headcont_Booked = ISNULL(@headcont_Booked, 0),
    headcont_bustype_UniId = @headcont_bustype_UniId
WHERE (headcont_UniId = @Original_headcont_UniId);
SELECT istHeadCountCont.headcont_UniId, istHeadCountCont.headcont_SysActive, istHeadCountCont.headcont_headcount_UniId, istHeadCountCont.headcont_DateFrom, istHeadCountCont.headcont_DateTo, istHeadCountCont.headcont_Headcount, istHeadCountCont.headcont_Booked, istHeadCountCont.headcont_bustype_UniId
FROM istHeadCountCont
WHERE (istHeadCountCont.headcont_UniId = @Original_headcont_UniId)
GO

CREATE PROCEDURE dbo.istHeadCountContSP_Delete
(
    @Original_headcont_UniId int
)
AS
UPDATE istHeadCountCont SET headcont_SysActive = 0 WHERE (headcont_UniId = @Original_headcont_UniId)
GO

-- Reference data the reservation screens list and the code names by id: programme languages and types,
-- the service types each programme type offers (6: the custom service with its own check,
-- daldelorProgramService.2.vb:241), boards, price rules (1: the base price the reservation counts by
-- person), units and transport directions.
INSERT INTO istLanguage (lang_Name) VALUES ('magyar')
INSERT INTO istLanguage (lang_Name) VALUES ('német')
INSERT INTO istLanguage (lang_Name) VALUES ('angol')
INSERT INTO istProgramType (progtype_Name) VALUES ('Üdülés')
INSERT INTO istProgramType (progtype_Name) VALUES ('Körutazás')
INSERT INTO istServiceType (servtype_Name, servtype_Supplier, servtype_Accomodation, servtype_RoomType, servtype_Supply, servtype_Invoiceable, servtype_StornoInsurance) VALUES ('Szállás', 1, 1, 1, 1, 1, 1)
INSERT INTO istServiceType (servtype_Name, servtype_Transport, servtype_Invoiceable, servtype_StornoInsurance) VALUES ('Utazás', 1, 1, 1)
INSERT INTO istServiceType (servtype_Name, servtype_Supplier, servtype_Invoiceable) VALUES ('Program', 1, 1)
INSERT INTO istServiceType (servtype_Name, servtype_Invoiceable) VALUES ('Biztosítás', 1)
INSERT INTO istServiceType (servtype_Name, servtype_HeadCount, servtype_Invoiceable) VALUES ('Létszám kontingens', 1, 1)
INSERT INTO istServiceType (servtype_Name, servtype_Invoiceable) VALUES ('Egyedi', 1)
INSERT INTO istProgramServiceType (progservtype_progtype_UniId, progservtype_servtype_UniId) SELECT progtype_UniId, servtype_UniId FROM istProgramType, istServiceType
INSERT INTO istSupply (supply_NameHun) VALUES ('Ellátás nélkül')
INSERT INTO istSupply (supply_NameHun) VALUES ('Reggeli')
INSERT INTO istSupply (supply_NameHun) VALUES ('Félpanzió')
INSERT INTO istSupply (supply_NameHun) VALUES ('Teljes ellátás')
INSERT INTO istServiceRule (servrule_Name, servrule_servruletype_UniId, servrule_MainBed) VALUES ('Alapár', 1, 1)
INSERT INTO istServiceRule (servrule_Name, servrule_servruletype_UniId, servrule_Age, servrule_ExtraBed) VALUES ('Gyermek pótágyon', 2, 1, 1)
INSERT INTO istServiceRule (servrule_Name, servrule_servruletype_UniId, servrule_Day, servrule_WeekDays) VALUES ('Hosszabbítás', 5, 1, 1)
INSERT INTO istUnitType (unittype_Name, unittype_Person) VALUES ('fő', 1)
INSERT INTO istUnitType (unittype_Name, unittype_Unit) VALUES ('szoba', 1)
INSERT INTO istUnitType (unittype_Name) VALUES ('éj')
INSERT INTO istTransportDirection (transdirection_Name) VALUES ('Oda')
INSERT INTO istTransportDirection (transdirection_Name) VALUES ('Vissza')
INSERT INTO istTransportDirection (transdirection_Name) VALUES ('Oda-vissza')
GO

-- Reference data the master-data screens list and pick from (issue: nothing could be chosen): catalog,
-- transport, bus, accommodation, room and attribute types, the geography with airports and airlines, the
-- required passenger and partner fields in the order the passenger and partner screens check them by
-- position (daldelorPassenger.3.vb:139, daldelorClient.5.vb:210) and the position-number parts the
-- reservation search builds the number from (daldelorReservationSearch.4.vb:366).
INSERT INTO istCatalogType (cattype_Name) VALUES ('Nyári')
INSERT INTO istCatalogType (cattype_Name) VALUES ('Téli')
INSERT INTO istCatalogType (cattype_Name) VALUES ('Egész éves')
INSERT INTO istTransportType (transtype_Name, transtype_Severally) VALUES ('Repülőgép', 0)
INSERT INTO istTransportType (transtype_Name, transtype_Severally) VALUES ('Autóbusz', 0)
INSERT INTO istTransportType (transtype_Name, transtype_Severally) VALUES ('Vonat', 0)
INSERT INTO istBusType (bustype_Name, bustype_MaxSpace, bustype_UpperDeck, bustype_Rows, bustype_Cols) VALUES ('49 személyes autóbusz', 49, 0, 13, 4)
INSERT INTO istAccomType (acctype_Name) VALUES ('Szálloda')
INSERT INTO istAccomType (acctype_Name) VALUES ('Apartman')
INSERT INTO istAccomType (acctype_Name) VALUES ('Panzió')
INSERT INTO istAccomCategory (acccat_Name) VALUES ('2*')
INSERT INTO istAccomCategory (acccat_Name) VALUES ('3*')
INSERT INTO istAccomCategory (acccat_Name) VALUES ('4*')
INSERT INTO istAccomCategory (acccat_Name) VALUES ('5*')
INSERT INTO istRoomType (roomtype_Name, roomtype_Code, roomtype_Bed) VALUES ('Egyágyas szoba', 'SGL', 1)
INSERT INTO istRoomType (roomtype_Name, roomtype_Code, roomtype_Bed) VALUES ('Kétágyas szoba', 'DBL', 2)
INSERT INTO istRoomType (roomtype_Name, roomtype_Code, roomtype_Bed) VALUES ('Háromágyas szoba', 'TRP', 3)
INSERT INTO istAccomAttributeType (accomattype_Name) VALUES ('Medence')
INSERT INTO istAccomAttributeType (accomattype_Name) VALUES ('Légkondicionálás')
INSERT INTO istAccomAttributeType (accomattype_Name) VALUES ('Tengerparti')
INSERT INTO istContinent (cont_Name) VALUES ('Európa')
INSERT INTO istContinent (cont_Name) VALUES ('Ázsia')
INSERT INTO istContinent (cont_Name) VALUES ('Afrika')
INSERT INTO istContinent (cont_Name) VALUES ('Amerika')
INSERT INTO istContinent (cont_Name) VALUES ('Ausztrália')
INSERT INTO istCountry (country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId) VALUES ('Magyarország', 1, 1, '36', 1, 'HU', 1)
INSERT INTO istCountry (country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId) VALUES ('Ausztria', 1, 1, '43', 0, 'AT', 2)
INSERT INTO istCountry (country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId) VALUES ('Horvátország', 1, 1, '385', 0, 'HR', 2)
INSERT INTO istCountry (country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId) VALUES ('Olaszország', 1, 1, '39', 0, 'IT', 2)
INSERT INTO istCountry (country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId) VALUES ('Görögország', 1, 1, '30', 0, 'GR', 2)
INSERT INTO istCountry (country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId) VALUES ('Törökország', 2, 0, '90', 0, 'TR', 3)
INSERT INTO istCountry (country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId) VALUES ('Egyiptom', 3, 0, '20', 0, 'EG', 3)
INSERT INTO istRegion (region_Name, region_country_UniId, region_Code) VALUES ('Közép-Magyarország', 1, 'KM')
INSERT INTO istRegion (region_Name, region_country_UniId, region_Code) VALUES ('Balaton', 1, 'BAL')
INSERT INTO istRegion (region_Name, region_country_UniId, region_Code) VALUES ('Bécs és környéke', 2, 'W')
INSERT INTO istRegion (region_Name, region_country_UniId, region_Code) VALUES ('Dalmácia', 3, 'DAL')
INSERT INTO istRegion (region_Name, region_country_UniId, region_Code) VALUES ('Toszkána', 4, 'TOS')
INSERT INTO istRegion (region_Name, region_country_UniId, region_Code) VALUES ('Kréta', 5, 'KRE')
INSERT INTO istCountyHUN (countyhun_Name) VALUES ('Budapest')
INSERT INTO istCountyHUN (countyhun_Name) VALUES ('Somogy')
INSERT INTO istCountyHUN (countyhun_Name) VALUES ('Hajdú-Bihar')
INSERT INTO istCity (city_Name, city_Hungarian, city_IATA, city_PostCode, city_county_UniId, city_region_UniId) VALUES ('Budapest', 1, 'BUD', '1051', 1, 1)
INSERT INTO istCity (city_Name, city_Hungarian, city_IATA, city_PostCode, city_county_UniId, city_region_UniId) VALUES ('Siófok', 1, NULL, '8600', 2, 2)
INSERT INTO istCity (city_Name, city_Hungarian, city_IATA, city_PostCode, city_county_UniId, city_region_UniId) VALUES ('Debrecen', 1, 'DEB', '4024', 3, NULL)
INSERT INTO istCity (city_Name, city_Hungarian, city_IATA, city_PostCode, city_county_UniId, city_region_UniId) VALUES ('Bécs', 0, 'VIE', NULL, NULL, 3)
INSERT INTO istCity (city_Name, city_Hungarian, city_IATA, city_PostCode, city_county_UniId, city_region_UniId) VALUES ('Split', 0, 'SPU', NULL, NULL, 4)
INSERT INTO istCity (city_Name, city_Hungarian, city_IATA, city_PostCode, city_county_UniId, city_region_UniId) VALUES ('Firenze', 0, 'FLR', NULL, NULL, 5)
INSERT INTO istCity (city_Name, city_Hungarian, city_IATA, city_PostCode, city_county_UniId, city_region_UniId) VALUES ('Heraklion', 0, 'HER', NULL, NULL, 6)
INSERT INTO istAirport (airport_city_UniId, airport_Name, airport_Code, airport_Important) VALUES (1, 'Budapest Liszt Ferenc', 'BUD', 1)
INSERT INTO istAirport (airport_city_UniId, airport_Name, airport_Code, airport_Important) VALUES (4, 'Wien-Schwechat', 'VIE', 1)
INSERT INTO istAirport (airport_city_UniId, airport_Name, airport_Code, airport_Important) VALUES (5, 'Split', 'SPU', 0)
INSERT INTO istAirport (airport_city_UniId, airport_Name, airport_Code, airport_Important) VALUES (7, 'Heraklion', 'HER', 0)
INSERT INTO istAirline (airline_Name, airline_BSPCode, airline_QUALARACode, airline_Important) VALUES ('Wizz Air', 'W6', 'W6', 1)
INSERT INTO istAirline (airline_Name, airline_BSPCode, airline_QUALARACode, airline_Important) VALUES ('Ryanair', 'FR', 'FR', 1)
INSERT INTO istAirline (airline_Name, airline_BSPCode, airline_QUALARACode, airline_Important) VALUES ('Lufthansa', '220', 'LH', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Név', 1)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Születési dátum', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Nem', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Anyja neve', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Igazolvány száma', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Igazolvány kelte és lejárata', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Média', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Lakcím', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Állandó lakcím', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Számlázási cím', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Postacím', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Otthoni telefon', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Munkahelyi telefon', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Mobiltelefon', 0)
INSERT INTO istPassengerRequiredField (passreqfield_Name, passreqfield_Value) VALUES ('Fax', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Név', 1)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Kapcsolattartó neve', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Kapcsolattartó telefonszáma', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Székhely', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Postacím', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Számlázási cím', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Telefon', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Fax', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Mobiltelefon', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('E-mail', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Honlap', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Bankszámlaszám', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Adószám', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Megjegyzés', 0)
INSERT INTO istClientRequiredField (clientreqfield_Name, clientreqfield_Value) VALUES ('Légitársaság kódja', 0)
INSERT INTO istPositionNumberOption (posnumop_Name, posnumop_Value, posnumop_Number) VALUES ('Szervező', 1, 1)
INSERT INTO istPositionNumberOption (posnumop_Name, posnumop_Value, posnumop_Number) VALUES ('Katalógus', 1, 2)
INSERT INTO istPositionNumberOption (posnumop_Name, posnumop_Value, posnumop_Number) VALUES ('Program', 1, 3)
INSERT INTO istPositionNumberOption (posnumop_Name, posnumop_Value, posnumop_Number) VALUES ('Utazás kezdete', 1, 4)
INSERT INTO istPositionNumberOption (posnumop_Name, posnumop_Value, posnumop_Number) VALUES ('Utazás vége', 0, 5)
GO

-- One-off bus tickets (daldelorUniqueTicket): one per reservation, made the first time the list shows the
-- reservation (the screen adds none); @need_filter = 1 (opened from the menu) lists the trips not yet over.
IF OBJECT_ID('dbo.istUniqueTicket') IS NULL
CREATE TABLE dbo.istUniqueTicket (
    uniticket_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    uniticket_SysActive bit NOT NULL DEFAULT (1),
    uniticket_res_TechId int,
    uniticket_Destination nvarchar(50),
    uniticket_leave_transstation_UniId int NOT NULL DEFAULT (0),
    uniticket_LeaveMeetingTime datetime,
    uniticket_LeaveTime datetime,
    uniticket_return_transstation_UniId int NOT NULL DEFAULT (0),
    uniticket_ReturnMeetingTime datetime,
    uniticket_ReturnTime datetime,
    uniticket_ReturnDate datetime
)
GO

CREATE PROCEDURE dbo.istUniqueTicketSP_Select
(
    @need_filter bit = 1
)
AS
INSERT INTO istUniqueTicket (uniticket_res_TechId, uniticket_Destination, uniticket_ReturnDate)
SELECT res_TechId, LEFT(res_Program, 50), res_DateTo
FROM istReservation
WHERE res_SysActive = 1 AND res_resstat_UniId <> 6
    AND res_TechId NOT IN (SELECT uniticket_res_TechId FROM istUniqueTicket);
SELECT istUniqueTicket.uniticket_UniId, istUniqueTicket.uniticket_res_TechId, istReservation.res_PositionNumber AS uniticket_PositionNumber,
    istUniqueTicket.uniticket_Destination, CONVERT(nvarchar(10), istReservation.res_DateFrom, 102) AS uniticket_Departure,
    CONVERT(nvarchar(10), istReservation.res_DateTo, 102) AS uniticket_Arrival,
    LeaveCity.city_Name + ISNULL(', ' + NULLIF(Leave.transstation_Name, ''), '') AS uniticket_LeavePoint, istUniqueTicket.uniticket_leave_transstation_UniId,
    istUniqueTicket.uniticket_LeaveMeetingTime, istUniqueTicket.uniticket_LeaveTime,
    ReturnCity.city_Name + ISNULL(', ' + NULLIF(Back.transstation_Name, ''), '') AS uniticket_ReturnPoint, istUniqueTicket.uniticket_return_transstation_UniId,
    istUniqueTicket.uniticket_ReturnMeetingTime, istUniqueTicket.uniticket_ReturnTime, istUniqueTicket.uniticket_ReturnDate,
    istReservation.res_Adult AS uniticket_Adult, istReservation.res_Child AS uniticket_Child, istReservation.res_Infant AS uniticket_Infant
FROM istUniqueTicket INNER JOIN istReservation ON istUniqueTicket.uniticket_res_TechId = istReservation.res_TechId AND istReservation.res_SysActive = 1
    LEFT OUTER JOIN istTransportStation Leave ON istUniqueTicket.uniticket_leave_transstation_UniId = Leave.transstation_UniId
    LEFT OUTER JOIN istCity LeaveCity ON Leave.transstation_city_UniId = LeaveCity.city_UniId
    LEFT OUTER JOIN istTransportStation Back ON istUniqueTicket.uniticket_return_transstation_UniId = Back.transstation_UniId
    LEFT OUTER JOIN istCity ReturnCity ON Back.transstation_city_UniId = ReturnCity.city_UniId
WHERE istUniqueTicket.uniticket_SysActive = 1 AND (ISNULL(@need_filter, 1) = 0 OR istReservation.res_DateTo >= CAST(CONVERT(nvarchar(10), GETDATE(), 102) AS datetime))
ORDER BY istUniqueTicket.uniticket_res_TechId
GO

CREATE PROCEDURE dbo.istUniqueTicketSP_Update
(
    @uniticket_res_TechId int = NULL,
    @uniticket_leave_transstation_UniId int = NULL,
    @uniticket_LeaveMeetingTime datetime = NULL,
    @uniticket_LeaveTime datetime = NULL,
    @uniticket_return_transstation_UniId int = NULL,
    @uniticket_ReturnMeetingTime datetime = NULL,
    @uniticket_ReturnTime datetime = NULL,
    @uniticket_Destination nvarchar(50) = NULL,
    @Original_uniticket_UniId int,
    @uniticket_UniId int = NULL,
    @uniticket_ReturnDate datetime = NULL
)
AS
UPDATE istUniqueTicket
SET uniticket_res_TechId = @uniticket_res_TechId,
    uniticket_leave_transstation_UniId = ISNULL(@uniticket_leave_transstation_UniId, 0),
    uniticket_LeaveMeetingTime = @uniticket_LeaveMeetingTime,
    uniticket_LeaveTime = @uniticket_LeaveTime,
    uniticket_return_transstation_UniId = ISNULL(@uniticket_return_transstation_UniId, 0),
    uniticket_ReturnMeetingTime = @uniticket_ReturnMeetingTime,
    uniticket_ReturnTime = @uniticket_ReturnTime,
    uniticket_Destination = @uniticket_Destination,
    uniticket_ReturnDate = @uniticket_ReturnDate
WHERE (uniticket_UniId = @Original_uniticket_UniId)
GO

CREATE PROCEDURE dbo.istUniqueTicketSP_Delete
(
    @Original_uniticket_UniId int
)
AS
UPDATE istUniqueTicket SET uniticket_SysActive = 0 WHERE (uniticket_UniId = @Original_uniticket_UniId)
GO

-- Low-cost flight bookings (daldelorFapadTicket): the booking with its booker and invoice data, fares,
-- passengers and segments.
IF OBJECT_ID('dbo.istFapadTicket') IS NULL
CREATE TABLE dbo.istFapadTicket (
    fp_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fp_SysActive bit NOT NULL DEFAULT (1),
    fp_paymode_UniId int,
    fp_TrId nvarchar(30),
    fp_Auth nvarchar(20),
    fp_Approve nvarchar(20),
    fp_airline_UniId int,
    fp_BookDate datetime,
    fp_curr_UniId int,
    fp_GTotal money,
    fp_TAX money,
    fp_ServiceFee money,
    fp_ForeignGTotal money,
    fp_curr_UniId_Foreign int,
    fp_Route nvarchar(200),
    fp_Comment nvarchar(1000),
    fp_Segments int,
    fp_ImportDate datetime,
    fp_NotInvoice bit,
    fp_RecordLocator nvarchar(20),
    fp_Reference nvarchar(20),
    fp_LCC nvarchar(20),
    fp_Way bit,
    fp_LTkDay datetime,
    fp_office_TechId int,
    fp_ElectronicTicket bit,
    fp_BookerName nvarchar(50),
    fp_BookerZip nvarchar(10),
    fp_BookerCity nvarchar(30),
    fp_BookerAddress nvarchar(50),
    fp_BookerPhone nvarchar(20),
    fp_BookerCell nvarchar(20),
    fp_BookerFax nvarchar(20),
    fp_BookerEmail nvarchar(30),
    fp_InvoiceName nvarchar(50),
    fp_InvoiceZip nvarchar(10),
    fp_InvoiceCity nvarchar(30),
    fp_InvoiceAddress nvarchar(50),
    fp_InvoicePhone nvarchar(20),
    fp_InvoiceCell nvarchar(20),
    fp_InvoiceFax nvarchar(20),
    fp_InvoiceBill bit
)
GO

-- The booking list (isvFapadTicket): a booking with its customer invoice (inv_UniId 0: not invoiced yet,
-- which the list shows unless 'Számlázottakat is' is ticked) and its supplier invoice (not a storno one).
ALTER TABLE dbo.istInvoiceDetail ADD invdet_fp_UniId int NOT NULL DEFAULT (0)
GO

CREATE VIEW dbo.isvFapadTicket
AS
SELECT istFapadTicket.fp_UniId, istFapadTicket.fp_SysActive, istFapadTicket.fp_paymode_UniId, istFapadTicket.fp_TrId, istFapadTicket.fp_Auth, istFapadTicket.fp_Approve, istFapadTicket.fp_airline_UniId, istFapadTicket.fp_BookDate, istFapadTicket.fp_curr_UniId, istFapadTicket.fp_GTotal, istFapadTicket.fp_TAX, istFapadTicket.fp_ServiceFee, istFapadTicket.fp_ForeignGTotal, istFapadTicket.fp_curr_UniId_Foreign, istFapadTicket.fp_Route, istFapadTicket.fp_Comment, istFapadTicket.fp_Segments, istFapadTicket.fp_ImportDate, istFapadTicket.fp_NotInvoice, istFapadTicket.fp_RecordLocator, istFapadTicket.fp_Reference, istFapadTicket.fp_LCC, istFapadTicket.fp_Way, istFapadTicket.fp_LTkDay, istFapadTicket.fp_office_TechId, istFapadTicket.fp_ElectronicTicket, istFapadTicket.fp_BookerName, istFapadTicket.fp_BookerZip, istFapadTicket.fp_BookerCity, istFapadTicket.fp_BookerAddress, istFapadTicket.fp_BookerPhone, istFapadTicket.fp_BookerCell, istFapadTicket.fp_BookerFax, istFapadTicket.fp_BookerEmail, istFapadTicket.fp_InvoiceName, istFapadTicket.fp_InvoiceZip, istFapadTicket.fp_InvoiceCity, istFapadTicket.fp_InvoiceAddress, istFapadTicket.fp_InvoicePhone, istFapadTicket.fp_InvoiceCell, istFapadTicket.fp_InvoiceFax, istFapadTicket.fp_InvoiceBill,
    CAST(0 AS bit) AS selected, ISNULL(istInvoice.inv_UniId, 0) AS inv_UniId, istInvoice.inv_Number, istInvoice.inv_MakeOutDate,
    ISNULL(istSupplier.supp_UniId, 0) AS supp_UniId, istSupplier.supp_Number, istSupplier.supp_MakeOutDate
FROM istFapadTicket
    LEFT OUTER JOIN istInvoice ON istInvoice.inv_UniId = (SELECT MAX(invdet_inv_UniId) FROM istInvoiceDetail WHERE invdet_fp_UniId = istFapadTicket.fp_UniId)
    LEFT OUTER JOIN istSupplier ON istSupplier.supp_UniId = (SELECT MAX(supp_UniId) FROM istSupplier WHERE supp_fp_UniId = istFapadTicket.fp_UniId AND supp_supp_UniId_Storno = 0)
WHERE istFapadTicket.fp_SysActive = 1
GO

CREATE PROCEDURE dbo.istFapadTicketSP_Select
(
    @InvoicedToo bit = NULL,
    @fp_Reference nvarchar(50) = NULL,
    @fp_RecordLocator nvarchar(50) = NULL,
    @fp_LCC nvarchar(50) = NULL
)
AS
SELECT * FROM isvFapadTicket
WHERE (ISNULL(@InvoicedToo, 0) = 1 OR inv_UniId = 0)
    AND (@fp_Reference IS NULL OR fp_Reference LIKE @fp_Reference + '%') AND (@fp_RecordLocator IS NULL OR fp_RecordLocator LIKE @fp_RecordLocator + '%') AND (@fp_LCC IS NULL OR fp_LCC LIKE @fp_LCC + '%')
ORDER BY fp_BookDate DESC
GO

CREATE PROCEDURE dbo.istFapadTicketSP_Insert
(
    @fp_SysActive bit = NULL,
    @fp_paymode_UniId int = NULL,
    @fp_TrId nvarchar(30) = NULL,
    @fp_Auth nvarchar(20) = NULL,
    @fp_Approve nvarchar(20) = NULL,
    @fp_airline_UniId int = NULL,
    @fp_BookDate datetime = NULL,
    @fp_curr_UniId int = NULL,
    @fp_GTotal money = NULL,
    @fp_TAX money = NULL,
    @fp_ServiceFee money = NULL,
    @fp_ForeignGTotal money = NULL,
    @fp_curr_UniId_Foreign int = NULL,
    @fp_Route nvarchar(200) = NULL,
    @fp_Comment nvarchar(1000) = NULL,
    @fp_Segments int = NULL,
    @fp_ImportDate datetime = NULL,
    @fp_NotInvoice bit = NULL,
    @fp_RecordLocator nvarchar(20) = NULL,
    @fp_Reference nvarchar(20) = NULL,
    @fp_LCC nvarchar(20) = NULL,
    @fp_Way bit = NULL,
    @fp_LTkDay datetime = NULL,
    @fp_office_TechId int = NULL,
    @fp_ElectronicTicket bit = NULL,
    @fp_BookerName nvarchar(50) = NULL,
    @fp_BookerZip nvarchar(10) = NULL,
    @fp_BookerCity nvarchar(30) = NULL,
    @fp_BookerAddress nvarchar(50) = NULL,
    @fp_BookerPhone nvarchar(20) = NULL,
    @fp_BookerCell nvarchar(20) = NULL,
    @fp_BookerFax nvarchar(20) = NULL,
    @fp_BookerEmail nvarchar(30) = NULL,
    @fp_InvoiceName nvarchar(50) = NULL,
    @fp_InvoiceZip nvarchar(10) = NULL,
    @fp_InvoiceCity nvarchar(30) = NULL,
    @fp_InvoiceAddress nvarchar(50) = NULL,
    @fp_InvoicePhone nvarchar(20) = NULL,
    @fp_InvoiceCell nvarchar(20) = NULL,
    @fp_InvoiceFax nvarchar(20) = NULL,
    @fp_InvoiceBill bit = NULL
)
AS
INSERT INTO istFapadTicket (fp_SysActive, fp_paymode_UniId, fp_TrId, fp_Auth, fp_Approve, fp_airline_UniId, fp_BookDate, fp_curr_UniId, fp_GTotal, fp_TAX, fp_ServiceFee, fp_ForeignGTotal, fp_curr_UniId_Foreign, fp_Route, fp_Comment, fp_Segments, fp_ImportDate, fp_NotInvoice, fp_RecordLocator, fp_Reference, fp_LCC, fp_Way, fp_LTkDay, fp_office_TechId, fp_ElectronicTicket, fp_BookerName, fp_BookerZip, fp_BookerCity, fp_BookerAddress, fp_BookerPhone, fp_BookerCell, fp_BookerFax, fp_BookerEmail, fp_InvoiceName, fp_InvoiceZip, fp_InvoiceCity, fp_InvoiceAddress, fp_InvoicePhone, fp_InvoiceCell, fp_InvoiceFax, fp_InvoiceBill)
VALUES (ISNULL(@fp_SysActive, 1), @fp_paymode_UniId, @fp_TrId, @fp_Auth, @fp_Approve, @fp_airline_UniId, @fp_BookDate, @fp_curr_UniId, @fp_GTotal, @fp_TAX, @fp_ServiceFee, @fp_ForeignGTotal, @fp_curr_UniId_Foreign, @fp_Route, @fp_Comment, @fp_Segments, @fp_ImportDate, @fp_NotInvoice, @fp_RecordLocator, @fp_Reference, @fp_LCC, @fp_Way, @fp_LTkDay, @fp_office_TechId, @fp_ElectronicTicket, @fp_BookerName, @fp_BookerZip, @fp_BookerCity, @fp_BookerAddress, @fp_BookerPhone, @fp_BookerCell, @fp_BookerFax, @fp_BookerEmail, @fp_InvoiceName, @fp_InvoiceZip, @fp_InvoiceCity, @fp_InvoiceAddress, @fp_InvoicePhone, @fp_InvoiceCell, @fp_InvoiceFax, @fp_InvoiceBill);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT * FROM isvFapadTicket WHERE (fp_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istFapadTicketSP_Update
(
    @fp_SysActive bit = NULL,
    @fp_paymode_UniId int = NULL,
    @fp_TrId nvarchar(30) = NULL,
    @fp_Auth nvarchar(20) = NULL,
    @fp_Approve nvarchar(20) = NULL,
    @fp_airline_UniId int = NULL,
    @fp_BookDate datetime = NULL,
    @fp_curr_UniId int = NULL,
    @fp_GTotal money = NULL,
    @fp_TAX money = NULL,
    @fp_ServiceFee money = NULL,
    @fp_ForeignGTotal money = NULL,
    @fp_curr_UniId_Foreign int = NULL,
    @fp_Route nvarchar(200) = NULL,
    @fp_Comment nvarchar(1000) = NULL,
    @fp_Segments int = NULL,
    @fp_ImportDate datetime = NULL,
    @fp_NotInvoice bit = NULL,
    @fp_RecordLocator nvarchar(20) = NULL,
    @fp_Reference nvarchar(20) = NULL,
    @fp_LCC nvarchar(20) = NULL,
    @fp_Way bit = NULL,
    @fp_LTkDay datetime = NULL,
    @fp_office_TechId int = NULL,
    @fp_ElectronicTicket bit = NULL,
    @fp_BookerName nvarchar(50) = NULL,
    @fp_BookerZip nvarchar(10) = NULL,
    @fp_BookerCity nvarchar(30) = NULL,
    @fp_BookerAddress nvarchar(50) = NULL,
    @fp_BookerPhone nvarchar(20) = NULL,
    @fp_BookerCell nvarchar(20) = NULL,
    @fp_BookerFax nvarchar(20) = NULL,
    @fp_BookerEmail nvarchar(30) = NULL,
    @fp_InvoiceName nvarchar(50) = NULL,
    @fp_InvoiceZip nvarchar(10) = NULL,
    @fp_InvoiceCity nvarchar(30) = NULL,
    @fp_InvoiceAddress nvarchar(50) = NULL,
    @fp_InvoicePhone nvarchar(20) = NULL,
    @fp_InvoiceCell nvarchar(20) = NULL,
    @fp_InvoiceFax nvarchar(20) = NULL,
    @fp_InvoiceBill bit = NULL,
    @Original_fp_UniId int = NULL,
    @fp_UniId int = NULL
)
AS
UPDATE istFapadTicket
SET fp_SysActive = ISNULL(@fp_SysActive, 1),
    fp_paymode_UniId = @fp_paymode_UniId,
    fp_TrId = @fp_TrId,
    fp_Auth = @fp_Auth,
    fp_Approve = @fp_Approve,
    fp_airline_UniId = @fp_airline_UniId,
    fp_BookDate = @fp_BookDate,
    fp_curr_UniId = @fp_curr_UniId,
    fp_GTotal = @fp_GTotal,
    fp_TAX = @fp_TAX,
    fp_ServiceFee = @fp_ServiceFee,
    fp_ForeignGTotal = @fp_ForeignGTotal,
    fp_curr_UniId_Foreign = @fp_curr_UniId_Foreign,
    fp_Route = @fp_Route,
    fp_Comment = @fp_Comment,
    fp_Segments = @fp_Segments,
    fp_ImportDate = @fp_ImportDate,
    fp_NotInvoice = @fp_NotInvoice,
    fp_RecordLocator = @fp_RecordLocator,
    fp_Reference = @fp_Reference,
    fp_LCC = @fp_LCC,
    fp_Way = @fp_Way,
    fp_LTkDay = @fp_LTkDay,
    fp_office_TechId = @fp_office_TechId,
    fp_ElectronicTicket = @fp_ElectronicTicket,
    fp_BookerName = @fp_BookerName,
    fp_BookerZip = @fp_BookerZip,
    fp_BookerCity = @fp_BookerCity,
    fp_BookerAddress = @fp_BookerAddress,
    fp_BookerPhone = @fp_BookerPhone,
    fp_BookerCell = @fp_BookerCell,
    fp_BookerFax = @fp_BookerFax,
    fp_BookerEmail = @fp_BookerEmail,
    fp_InvoiceName = @fp_InvoiceName,
    fp_InvoiceZip = @fp_InvoiceZip,
    fp_InvoiceCity = @fp_InvoiceCity,
    fp_InvoiceAddress = @fp_InvoiceAddress,
    fp_InvoicePhone = @fp_InvoicePhone,
    fp_InvoiceCell = @fp_InvoiceCell,
    fp_InvoiceFax = @fp_InvoiceFax,
    fp_InvoiceBill = @fp_InvoiceBill
WHERE (fp_UniId = @Original_fp_UniId);
SELECT * FROM isvFapadTicket WHERE (fp_UniId = @Original_fp_UniId)
GO

CREATE PROCEDURE dbo.istFapadTicketSP_Delete
(
    @Original_fp_UniId int
)
AS
UPDATE istFapadTicket SET fp_SysActive = 0 WHERE (fp_UniId = @Original_fp_UniId)
GO

IF OBJECT_ID('dbo.istFapadTicketFare') IS NULL
CREATE TABLE dbo.istFapadTicketFare (
    fpfare_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fpfare_fp_UniId int,
    fpfare_Type nvarchar(1),
    fpfare_Num tinyint,
    fpfare_BaseFare money,
    fpfare_DFare money,
    fpfare_Tax money,
    fpfare_Total money,
    fpfare_ServiceFee money
)
GO

CREATE PROCEDURE dbo.istFapadTicketFareSP_Select
(
    @fpfare_fp_UniId int = NULL
)
AS
SELECT istFapadTicketFare.fpfare_UniId, istFapadTicketFare.fpfare_fp_UniId, istFapadTicketFare.fpfare_Type, istFapadTicketFare.fpfare_Num, istFapadTicketFare.fpfare_BaseFare, istFapadTicketFare.fpfare_DFare, istFapadTicketFare.fpfare_Tax, istFapadTicketFare.fpfare_Total, istFapadTicketFare.fpfare_ServiceFee
FROM istFapadTicketFare
WHERE (@fpfare_fp_UniId IS NULL OR istFapadTicketFare.fpfare_fp_UniId = @fpfare_fp_UniId)
ORDER BY fpfare_Num
GO

CREATE PROCEDURE dbo.istFapadTicketFareSP_Insert
(
    @fpfare_fp_UniId int = NULL,
    @fpfare_Type nvarchar(1) = NULL,
    @fpfare_Num tinyint = NULL,
    @fpfare_BaseFare money = NULL,
    @fpfare_DFare money = NULL,
    @fpfare_Tax money = NULL,
    @fpfare_Total money = NULL,
    @fpfare_ServiceFee money = NULL
)
AS
INSERT INTO istFapadTicketFare (fpfare_fp_UniId, fpfare_Type, fpfare_Num, fpfare_BaseFare, fpfare_DFare, fpfare_Tax, fpfare_Total, fpfare_ServiceFee)
VALUES (@fpfare_fp_UniId, @fpfare_Type, @fpfare_Num, @fpfare_BaseFare, @fpfare_DFare, @fpfare_Tax, @fpfare_Total, @fpfare_ServiceFee);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istFapadTicketFare.fpfare_UniId, istFapadTicketFare.fpfare_fp_UniId, istFapadTicketFare.fpfare_Type, istFapadTicketFare.fpfare_Num, istFapadTicketFare.fpfare_BaseFare, istFapadTicketFare.fpfare_DFare, istFapadTicketFare.fpfare_Tax, istFapadTicketFare.fpfare_Total, istFapadTicketFare.fpfare_ServiceFee
FROM istFapadTicketFare
WHERE (istFapadTicketFare.fpfare_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istFapadTicketFareSP_Update
(
    @fpfare_fp_UniId int = NULL,
    @fpfare_Type nvarchar(1) = NULL,
    @fpfare_Num tinyint = NULL,
    @fpfare_BaseFare money = NULL,
    @fpfare_DFare money = NULL,
    @fpfare_Tax money = NULL,
    @fpfare_Total money = NULL,
    @fpfare_ServiceFee money = NULL,
    @Original_fpfare_UniId int = NULL,
    @fpfare_UniId int = NULL
)
AS
UPDATE istFapadTicketFare
SET fpfare_fp_UniId = @fpfare_fp_UniId,
    fpfare_Type = @fpfare_Type,
    fpfare_Num = @fpfare_Num,
    fpfare_BaseFare = @fpfare_BaseFare,
    fpfare_DFare = @fpfare_DFare,
    fpfare_Tax = @fpfare_Tax,
    fpfare_Total = @fpfare_Total,
    fpfare_ServiceFee = @fpfare_ServiceFee
WHERE (fpfare_UniId = @Original_fpfare_UniId);
SELECT istFapadTicketFare.fpfare_UniId, istFapadTicketFare.fpfare_fp_UniId, istFapadTicketFare.fpfare_Type, istFapadTicketFare.fpfare_Num, istFapadTicketFare.fpfare_BaseFare, istFapadTicketFare.fpfare_DFare, istFapadTicketFare.fpfare_Tax, istFapadTicketFare.fpfare_Total, istFapadTicketFare.fpfare_ServiceFee
FROM istFapadTicketFare
WHERE (istFapadTicketFare.fpfare_UniId = @Original_fpfare_UniId)
GO

CREATE PROCEDURE dbo.istFapadTicketFareSP_Delete
(
    @Original_fpfare_UniId int
)
AS
DELETE FROM istFapadTicketFare WHERE (fpfare_UniId = @Original_fpfare_UniId)
GO

IF OBJECT_ID('dbo.istFapadTicketPassenger') IS NULL
CREATE TABLE dbo.istFapadTicketPassenger (
    fppass_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fppass_fp_UniId int,
    fppass_Type nvarchar(1),
    fppass_mister_UniId int,
    fppass_Name nvarchar(50),
    fppass_BirthDate datetime,
    fppass_PasspNum nvarchar(12),
    fppass_PasspType nvarchar(10),
    fppass_PasspValid datetime,
    fppass_PasspCountry nvarchar(20),
    fppass_PasspNation nvarchar(20)
)
GO

CREATE PROCEDURE dbo.istFapadTicketPassengerSP_Select
(
    @fppass_fp_UniId int = NULL
)
AS
SELECT istFapadTicketPassenger.fppass_UniId, istFapadTicketPassenger.fppass_fp_UniId, istFapadTicketPassenger.fppass_Type, istFapadTicketPassenger.fppass_mister_UniId, istFapadTicketPassenger.fppass_Name, istFapadTicketPassenger.fppass_BirthDate, istFapadTicketPassenger.fppass_PasspNum, istFapadTicketPassenger.fppass_PasspType, istFapadTicketPassenger.fppass_PasspValid, istFapadTicketPassenger.fppass_PasspCountry, istFapadTicketPassenger.fppass_PasspNation
FROM istFapadTicketPassenger
WHERE (@fppass_fp_UniId IS NULL OR istFapadTicketPassenger.fppass_fp_UniId = @fppass_fp_UniId)
ORDER BY fppass_UniId
GO

CREATE PROCEDURE dbo.istFapadTicketPassengerSP_Insert
(
    @fppass_fp_UniId int = NULL,
    @fppass_Type nvarchar(1) = NULL,
    @fppass_mister_UniId int = NULL,
    @fppass_Name nvarchar(50) = NULL,
    @fppass_BirthDate datetime = NULL,
    @fppass_PasspNum nvarchar(12) = NULL,
    @fppass_PasspType nvarchar(10) = NULL,
    @fppass_PasspValid datetime = NULL,
    @fppass_PasspCountry nvarchar(20) = NULL,
    @fppass_PasspNation nvarchar(20) = NULL
)
AS
INSERT INTO istFapadTicketPassenger (fppass_fp_UniId, fppass_Type, fppass_mister_UniId, fppass_Name, fppass_BirthDate, fppass_PasspNum, fppass_PasspType, fppass_PasspValid, fppass_PasspCountry, fppass_PasspNation)
VALUES (@fppass_fp_UniId, @fppass_Type, @fppass_mister_UniId, @fppass_Name, @fppass_BirthDate, @fppass_PasspNum, @fppass_PasspType, @fppass_PasspValid, @fppass_PasspCountry, @fppass_PasspNation);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istFapadTicketPassenger.fppass_UniId, istFapadTicketPassenger.fppass_fp_UniId, istFapadTicketPassenger.fppass_Type, istFapadTicketPassenger.fppass_mister_UniId, istFapadTicketPassenger.fppass_Name, istFapadTicketPassenger.fppass_BirthDate, istFapadTicketPassenger.fppass_PasspNum, istFapadTicketPassenger.fppass_PasspType, istFapadTicketPassenger.fppass_PasspValid, istFapadTicketPassenger.fppass_PasspCountry, istFapadTicketPassenger.fppass_PasspNation
FROM istFapadTicketPassenger
WHERE (istFapadTicketPassenger.fppass_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istFapadTicketPassengerSP_Update
(
    @fppass_fp_UniId int = NULL,
    @fppass_Type nvarchar(1) = NULL,
    @fppass_mister_UniId int = NULL,
    @fppass_Name nvarchar(50) = NULL,
    @fppass_BirthDate datetime = NULL,
    @fppass_PasspNum nvarchar(12) = NULL,
    @fppass_PasspType nvarchar(10) = NULL,
    @fppass_PasspValid datetime = NULL,
    @fppass_PasspCountry nvarchar(20) = NULL,
    @fppass_PasspNation nvarchar(20) = NULL,
    @Original_fppass_UniId int = NULL,
    @fppass_UniId int = NULL
)
AS
UPDATE istFapadTicketPassenger
SET fppass_fp_UniId = @fppass_fp_UniId,
    fppass_Type = @fppass_Type,
    fppass_mister_UniId = @fppass_mister_UniId,
    fppass_Name = @fppass_Name,
    fppass_BirthDate = @fppass_BirthDate,
    fppass_PasspNum = @fppass_PasspNum,
    fppass_PasspType = @fppass_PasspType,
    fppass_PasspValid = @fppass_PasspValid,
    fppass_PasspCountry = @fppass_PasspCountry,
    fppass_PasspNation = @fppass_PasspNation
WHERE (fppass_UniId = @Original_fppass_UniId);
SELECT istFapadTicketPassenger.fppass_UniId, istFapadTicketPassenger.fppass_fp_UniId, istFapadTicketPassenger.fppass_Type, istFapadTicketPassenger.fppass_mister_UniId, istFapadTicketPassenger.fppass_Name, istFapadTicketPassenger.fppass_BirthDate, istFapadTicketPassenger.fppass_PasspNum, istFapadTicketPassenger.fppass_PasspType, istFapadTicketPassenger.fppass_PasspValid, istFapadTicketPassenger.fppass_PasspCountry, istFapadTicketPassenger.fppass_PasspNation
FROM istFapadTicketPassenger
WHERE (istFapadTicketPassenger.fppass_UniId = @Original_fppass_UniId)
GO

CREATE PROCEDURE dbo.istFapadTicketPassengerSP_Delete
(
    @Original_fppass_UniId int
)
AS
DELETE FROM istFapadTicketPassenger WHERE (fppass_UniId = @Original_fppass_UniId)
GO

IF OBJECT_ID('dbo.istFapadTicketSegment') IS NULL
CREATE TABLE dbo.istFapadTicketSegment (
    fpseg_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fpseg_fp_UniId int,
    fpseg_departureairport_UniId int,
    fpseg_arrivalairport_UniId int,
    fpseg_Class nvarchar(1),
    fpseg_airline_UniId int,
    fpseg_Date datetime,
    fpseg_DepartureDate datetime,
    fpseg_ArrivalDate datetime,
    fpseg_Stops smallint,
    fpseg_DepartureTerminal nvarchar(10),
    fpseg_ArrivalTerminal nvarchar(10),
    fpseg_Plane nvarchar(20)
)
GO

CREATE PROCEDURE dbo.istFapadTicketSegmentSP_Select
(
    @fpseg_fp_UniId int = NULL
)
AS
SELECT istFapadTicketSegment.fpseg_UniId, istFapadTicketSegment.fpseg_fp_UniId, istFapadTicketSegment.fpseg_departureairport_UniId, istFapadTicketSegment.fpseg_arrivalairport_UniId, istFapadTicketSegment.fpseg_Class, istFapadTicketSegment.fpseg_airline_UniId, istFapadTicketSegment.fpseg_Date, istFapadTicketSegment.fpseg_DepartureDate, istFapadTicketSegment.fpseg_ArrivalDate, istFapadTicketSegment.fpseg_Stops, istFapadTicketSegment.fpseg_DepartureTerminal, istFapadTicketSegment.fpseg_ArrivalTerminal, istFapadTicketSegment.fpseg_Plane, dep.airport_Code AS departureairport_Code, arr.airport_Code AS arrivalairport_Code
FROM istFapadTicketSegment LEFT OUTER JOIN istAirport dep ON dep.airport_UniId = istFapadTicketSegment.fpseg_departureairport_UniId LEFT OUTER JOIN istAirport arr ON arr.airport_UniId = istFapadTicketSegment.fpseg_arrivalairport_UniId
WHERE (@fpseg_fp_UniId IS NULL OR istFapadTicketSegment.fpseg_fp_UniId = @fpseg_fp_UniId)
ORDER BY fpseg_DepartureDate
GO

CREATE PROCEDURE dbo.istFapadTicketSegmentSP_Insert
(
    @fpseg_fp_UniId int = NULL,
    @fpseg_departureairport_UniId int = NULL,
    @fpseg_arrivalairport_UniId int = NULL,
    @fpseg_Class nvarchar(1) = NULL,
    @fpseg_airline_UniId int = NULL,
    @fpseg_Date datetime = NULL,
    @fpseg_DepartureDate datetime = NULL,
    @fpseg_ArrivalDate datetime = NULL,
    @fpseg_Stops smallint = NULL,
    @fpseg_DepartureTerminal nvarchar(10) = NULL,
    @fpseg_ArrivalTerminal nvarchar(10) = NULL,
    @fpseg_Plane nvarchar(20) = NULL
)
AS
INSERT INTO istFapadTicketSegment (fpseg_fp_UniId, fpseg_departureairport_UniId, fpseg_arrivalairport_UniId, fpseg_Class, fpseg_airline_UniId, fpseg_Date, fpseg_DepartureDate, fpseg_ArrivalDate, fpseg_Stops, fpseg_DepartureTerminal, fpseg_ArrivalTerminal, fpseg_Plane)
VALUES (@fpseg_fp_UniId, @fpseg_departureairport_UniId, @fpseg_arrivalairport_UniId, @fpseg_Class, @fpseg_airline_UniId, @fpseg_Date, @fpseg_DepartureDate, @fpseg_ArrivalDate, @fpseg_Stops, @fpseg_DepartureTerminal, @fpseg_ArrivalTerminal, @fpseg_Plane);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istFapadTicketSegment.fpseg_UniId, istFapadTicketSegment.fpseg_fp_UniId, istFapadTicketSegment.fpseg_departureairport_UniId, istFapadTicketSegment.fpseg_arrivalairport_UniId, istFapadTicketSegment.fpseg_Class, istFapadTicketSegment.fpseg_airline_UniId, istFapadTicketSegment.fpseg_Date, istFapadTicketSegment.fpseg_DepartureDate, istFapadTicketSegment.fpseg_ArrivalDate, istFapadTicketSegment.fpseg_Stops, istFapadTicketSegment.fpseg_DepartureTerminal, istFapadTicketSegment.fpseg_ArrivalTerminal, istFapadTicketSegment.fpseg_Plane
FROM istFapadTicketSegment
WHERE (istFapadTicketSegment.fpseg_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istFapadTicketSegmentSP_Update
(
    @fpseg_fp_UniId int = NULL,
    @fpseg_departureairport_UniId int = NULL,
    @fpseg_arrivalairport_UniId int = NULL,
    @fpseg_Class nvarchar(1) = NULL,
    @fpseg_airline_UniId int = NULL,
    @fpseg_Date datetime = NULL,
    @fpseg_DepartureDate datetime = NULL,
    @fpseg_ArrivalDate datetime = NULL,
    @fpseg_Stops smallint = NULL,
    @fpseg_DepartureTerminal nvarchar(10) = NULL,
    @fpseg_ArrivalTerminal nvarchar(10) = NULL,
    @Original_fpseg_UniId int = NULL,
    @fpseg_UniId int = NULL,
    @fpseg_Plane nvarchar(20) = NULL
)
AS
UPDATE istFapadTicketSegment
SET fpseg_fp_UniId = @fpseg_fp_UniId,
    fpseg_departureairport_UniId = @fpseg_departureairport_UniId,
    fpseg_arrivalairport_UniId = @fpseg_arrivalairport_UniId,
    fpseg_Class = @fpseg_Class,
    fpseg_airline_UniId = @fpseg_airline_UniId,
    fpseg_Date = @fpseg_Date,
    fpseg_DepartureDate = @fpseg_DepartureDate,
    fpseg_ArrivalDate = @fpseg_ArrivalDate,
    fpseg_Stops = @fpseg_Stops,
    fpseg_DepartureTerminal = @fpseg_DepartureTerminal,
    fpseg_ArrivalTerminal = @fpseg_ArrivalTerminal,
    fpseg_Plane = @fpseg_Plane
WHERE (fpseg_UniId = @Original_fpseg_UniId);
SELECT istFapadTicketSegment.fpseg_UniId, istFapadTicketSegment.fpseg_fp_UniId, istFapadTicketSegment.fpseg_departureairport_UniId, istFapadTicketSegment.fpseg_arrivalairport_UniId, istFapadTicketSegment.fpseg_Class, istFapadTicketSegment.fpseg_airline_UniId, istFapadTicketSegment.fpseg_Date, istFapadTicketSegment.fpseg_DepartureDate, istFapadTicketSegment.fpseg_ArrivalDate, istFapadTicketSegment.fpseg_Stops, istFapadTicketSegment.fpseg_DepartureTerminal, istFapadTicketSegment.fpseg_ArrivalTerminal, istFapadTicketSegment.fpseg_Plane
FROM istFapadTicketSegment
WHERE (istFapadTicketSegment.fpseg_UniId = @Original_fpseg_UniId)
GO

CREATE PROCEDURE dbo.istFapadTicketSegmentSP_Delete
(
    @Original_fpseg_UniId int
)
AS
DELETE FROM istFapadTicketSegment WHERE (fpseg_UniId = @Original_fpseg_UniId)
GO


-- One-off documents (daldelorUniqueReport): order, order form, voucher, confirmation and request
-- (unirep_unireptype_UniId, the UniqueReportType), each with its addressee, passenger, counts and
-- services, numbered by type and year.
IF OBJECT_ID('dbo.istUniqueReport') IS NULL
CREATE TABLE dbo.istUniqueReport (
    unirep_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    unirep_SysActive bit NOT NULL DEFAULT (1),
    unirep_unireptype_UniId int,
    unirep_resstat_UniId int,
    unirep_user_TechId int,
    unirep_office_TechId int,
    unirep_res_TechId int,
    unirep_country_UniId int,
    unirep_PassCountry_UniId int,
    unirep_language_UniId int,
    unirep_pass_UniId int,
    unirep_client_UniId int,
    unirep_Number nvarchar(20),
    unirep_ProgramName nvarchar(100),
    unirep_TripFrom datetime,
    unirep_TripTo datetime,
    unirep_PositionNumber nvarchar(50),
    unirep_Name nvarchar(100),
    unirep_PostCode nvarchar(10),
    unirep_City nvarchar(50),
    unirep_Address nvarchar(100),
    unirep_Email nvarchar(100),
    unirep_Headcount tinyint,
    unirep_Comment nvarchar(max),
    unirep_Date datetime,
    unirep_Printed bit NOT NULL DEFAULT (0),
    unirep_PassName nvarchar(100),
    unirep_PassPostCode nvarchar(10),
    unirep_PassCity nvarchar(50),
    unirep_PassAddress nvarchar(100),
    unirep_PassEmail nvarchar(100),
    unirep_Fax nvarchar(50),
    unirep_PassFax nvarchar(50),
    unirep_Telephone nvarchar(50),
    unirep_PassTelephone nvarchar(50),
    unirep_ChildCount tinyint,
    unirep_Infantcount tinyint,
    unirep_Services nvarchar(max),
    unirep_ReservationNumber nvarchar(50),
    unirep_ClientAgent_TechId int
)
GO

CREATE PROCEDURE dbo.istUniqueReportSP_Select
(
    @unirep_unireptype_UniId int = NULL,
    @unirep_Name nvarchar(100) = NULL
)
AS
SELECT istUniqueReport.unirep_UniId, istUniqueReport.unirep_SysActive, istUniqueReport.unirep_unireptype_UniId, istUniqueReport.unirep_resstat_UniId, istUniqueReport.unirep_user_TechId, istUniqueReport.unirep_office_TechId, istUniqueReport.unirep_res_TechId, istUniqueReport.unirep_country_UniId, istUniqueReport.unirep_PassCountry_UniId, istUniqueReport.unirep_language_UniId, istUniqueReport.unirep_pass_UniId, istUniqueReport.unirep_client_UniId, istUniqueReport.unirep_Number, istUniqueReport.unirep_ProgramName, istUniqueReport.unirep_TripFrom, istUniqueReport.unirep_TripTo, istUniqueReport.unirep_PositionNumber, istUniqueReport.unirep_Name, istUniqueReport.unirep_PostCode, istUniqueReport.unirep_City, istUniqueReport.unirep_Address, istUniqueReport.unirep_Email, istUniqueReport.unirep_Headcount, istUniqueReport.unirep_Comment, istUniqueReport.unirep_Date, istUniqueReport.unirep_Printed, istUniqueReport.unirep_PassName, istUniqueReport.unirep_PassPostCode, istUniqueReport.unirep_PassCity, istUniqueReport.unirep_PassAddress, istUniqueReport.unirep_PassEmail, istUniqueReport.unirep_Fax, istUniqueReport.unirep_PassFax, istUniqueReport.unirep_Telephone, istUniqueReport.unirep_PassTelephone, istUniqueReport.unirep_ChildCount, istUniqueReport.unirep_Infantcount, istUniqueReport.unirep_Services, istUniqueReport.unirep_ReservationNumber, istUniqueReport.unirep_ClientAgent_TechId,
    istReservation.res_Number, (SELECT MAX(center_DutyNumber) FROM istCenter WHERE center_SysActive = 1) AS Ugyeletitel
FROM istUniqueReport LEFT OUTER JOIN istReservation ON istUniqueReport.unirep_res_TechId = istReservation.res_TechId
WHERE istUniqueReport.unirep_SysActive = 1 AND (@unirep_unireptype_UniId IS NULL OR istUniqueReport.unirep_unireptype_UniId = @unirep_unireptype_UniId)
    AND (@unirep_Name IS NULL OR istUniqueReport.unirep_Name LIKE @unirep_Name + '%')
ORDER BY istUniqueReport.unirep_UniId DESC
GO

CREATE PROCEDURE dbo.istUniqueReportSP_Insert
(
    @unirep_SysActive bit = NULL,
    @unirep_unireptype_UniId int = NULL,
    @unirep_resstat_UniId int = NULL,
    @unirep_user_TechId int = NULL,
    @unirep_office_TechId int = NULL,
    @unirep_res_TechId int = NULL,
    @unirep_country_UniId int = NULL,
    @unirep_PassCountry_UniId int = NULL,
    @unirep_language_UniId int = NULL,
    @unirep_pass_UniId int = NULL,
    @unirep_client_UniId int = NULL,
    @unirep_Number nvarchar(20) = NULL,
    @unirep_ProgramName nvarchar(100) = NULL,
    @unirep_TripFrom datetime = NULL,
    @unirep_TripTo datetime = NULL,
    @unirep_PositionNumber nvarchar(50) = NULL,
    @unirep_Name nvarchar(100) = NULL,
    @unirep_PostCode nvarchar(10) = NULL,
    @unirep_City nvarchar(50) = NULL,
    @unirep_Address nvarchar(100) = NULL,
    @unirep_Email nvarchar(100) = NULL,
    @unirep_Headcount tinyint = NULL,
    @unirep_Comment nvarchar(max) = NULL,
    @unirep_Date datetime = NULL,
    @unirep_Printed bit = NULL,
    @unirep_PassName nvarchar(100) = NULL,
    @unirep_PassPostCode nvarchar(10) = NULL,
    @unirep_PassCity nvarchar(50) = NULL,
    @unirep_PassAddress nvarchar(100) = NULL,
    @unirep_PassEmail nvarchar(100) = NULL,
    @unirep_Fax nvarchar(50) = NULL,
    @unirep_PassFax nvarchar(50) = NULL,
    @unirep_Telephone nvarchar(50) = NULL,
    @unirep_PassTelephone nvarchar(50) = NULL,
    @unirep_ChildCount tinyint = NULL,
    @unirep_Infantcount tinyint = NULL,
    @unirep_Services nvarchar(max) = NULL,
    @unirep_ReservationNumber nvarchar(50) = NULL,
    @unirep_ClientAgent_TechId int = NULL
)
AS
-- The number: the type's letter, the year and a running count within them (e.g. M-2027/0001).
DECLARE @Prefix nvarchar(10)
SET @Prefix = SUBSTRING('MLVKA', ISNULL(@unirep_unireptype_UniId, 0) + 1, 1) + '-' + CAST(YEAR(GETDATE()) AS nvarchar(4)) + '/'
INSERT INTO istUniqueReport (unirep_SysActive, unirep_unireptype_UniId, unirep_resstat_UniId, unirep_user_TechId, unirep_office_TechId, unirep_res_TechId, unirep_country_UniId, unirep_PassCountry_UniId, unirep_language_UniId, unirep_pass_UniId, unirep_client_UniId, unirep_Number, unirep_ProgramName, unirep_TripFrom, unirep_TripTo, unirep_PositionNumber, unirep_Name, unirep_PostCode, unirep_City, unirep_Address, unirep_Email, unirep_Headcount, unirep_Comment, unirep_Date, unirep_Printed, unirep_PassName, unirep_PassPostCode, unirep_PassCity, unirep_PassAddress, unirep_PassEmail, unirep_Fax, unirep_PassFax, unirep_Telephone, unirep_PassTelephone, unirep_ChildCount, unirep_Infantcount, unirep_Services, unirep_ReservationNumber, unirep_ClientAgent_TechId)
VALUES (ISNULL(@unirep_SysActive, 1), @unirep_unireptype_UniId, @unirep_resstat_UniId, @unirep_user_TechId, @unirep_office_TechId, @unirep_res_TechId, @unirep_country_UniId, @unirep_PassCountry_UniId, @unirep_language_UniId, @unirep_pass_UniId, @unirep_client_UniId, @Prefix + RIGHT('0000' + CAST((SELECT COUNT(*) + 1 FROM istUniqueReport WHERE unirep_Number LIKE @Prefix + '%') AS nvarchar(10)), 4), @unirep_ProgramName, @unirep_TripFrom, @unirep_TripTo, @unirep_PositionNumber, @unirep_Name, @unirep_PostCode, @unirep_City, @unirep_Address, @unirep_Email, @unirep_Headcount, @unirep_Comment, ISNULL(@unirep_Date, GETDATE()), ISNULL(@unirep_Printed, 0), @unirep_PassName, @unirep_PassPostCode, @unirep_PassCity, @unirep_PassAddress, @unirep_PassEmail, @unirep_Fax, @unirep_PassFax, @unirep_Telephone, @unirep_PassTelephone, @unirep_ChildCount, @unirep_Infantcount, @unirep_Services, @unirep_ReservationNumber, @unirep_ClientAgent_TechId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istUniqueReport.unirep_UniId, istUniqueReport.unirep_SysActive, istUniqueReport.unirep_unireptype_UniId, istUniqueReport.unirep_resstat_UniId, istUniqueReport.unirep_user_TechId, istUniqueReport.unirep_office_TechId, istUniqueReport.unirep_res_TechId, istUniqueReport.unirep_country_UniId, istUniqueReport.unirep_PassCountry_UniId, istUniqueReport.unirep_language_UniId, istUniqueReport.unirep_pass_UniId, istUniqueReport.unirep_client_UniId, istUniqueReport.unirep_Number, istUniqueReport.unirep_ProgramName, istUniqueReport.unirep_TripFrom, istUniqueReport.unirep_TripTo, istUniqueReport.unirep_PositionNumber, istUniqueReport.unirep_Name, istUniqueReport.unirep_PostCode, istUniqueReport.unirep_City, istUniqueReport.unirep_Address, istUniqueReport.unirep_Email, istUniqueReport.unirep_Headcount, istUniqueReport.unirep_Comment, istUniqueReport.unirep_Date, istUniqueReport.unirep_Printed, istUniqueReport.unirep_PassName, istUniqueReport.unirep_PassPostCode, istUniqueReport.unirep_PassCity, istUniqueReport.unirep_PassAddress, istUniqueReport.unirep_PassEmail, istUniqueReport.unirep_Fax, istUniqueReport.unirep_PassFax, istUniqueReport.unirep_Telephone, istUniqueReport.unirep_PassTelephone, istUniqueReport.unirep_ChildCount, istUniqueReport.unirep_Infantcount, istUniqueReport.unirep_Services, istUniqueReport.unirep_ReservationNumber, istUniqueReport.unirep_ClientAgent_TechId,
    istReservation.res_Number, (SELECT MAX(center_DutyNumber) FROM istCenter WHERE center_SysActive = 1) AS Ugyeletitel
FROM istUniqueReport LEFT OUTER JOIN istReservation ON istUniqueReport.unirep_res_TechId = istReservation.res_TechId
WHERE (istUniqueReport.unirep_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istUniqueReportSP_Update
(
    @unirep_SysActive bit = NULL,
    @unirep_unireptype_UniId int = NULL,
    @unirep_resstat_UniId int = NULL,
    @unirep_user_TechId int = NULL,
    @unirep_office_TechId int = NULL,
    @unirep_res_TechId int = NULL,
    @unirep_country_UniId int = NULL,
    @unirep_PassCountry_UniId int = NULL,
    @unirep_language_UniId int = NULL,
    @unirep_pass_UniId int = NULL,
    @unirep_client_UniId int = NULL,
    @unirep_Number nvarchar(20) = NULL,
    @unirep_ProgramName nvarchar(100) = NULL,
    @unirep_TripFrom datetime = NULL,
    @unirep_TripTo datetime = NULL,
    @unirep_PositionNumber nvarchar(50) = NULL,
    @unirep_Name nvarchar(100) = NULL,
    @unirep_PostCode nvarchar(10) = NULL,
    @unirep_City nvarchar(50) = NULL,
    @unirep_Address nvarchar(100) = NULL,
    @unirep_Email nvarchar(100) = NULL,
    @unirep_Headcount tinyint = NULL,
    @unirep_Comment nvarchar(max) = NULL,
    @unirep_Date datetime = NULL,
    @unirep_Printed bit = NULL,
    @unirep_PassName nvarchar(100) = NULL,
    @unirep_PassPostCode nvarchar(10) = NULL,
    @unirep_PassCity nvarchar(50) = NULL,
    @unirep_PassAddress nvarchar(100) = NULL,
    @unirep_PassEmail nvarchar(100) = NULL,
    @unirep_Fax nvarchar(50) = NULL,
    @unirep_PassFax nvarchar(50) = NULL,
    @unirep_Telephone nvarchar(50) = NULL,
    @unirep_PassTelephone nvarchar(50) = NULL,
    @unirep_ChildCount tinyint = NULL,
    @unirep_Infantcount tinyint = NULL,
    @unirep_Services nvarchar(max) = NULL,
    @unirep_ReservationNumber nvarchar(50) = NULL,
    @unirep_ClientAgent_TechId int = NULL,
    @Original_unirep_UniId int,
    @unirep_UniId int = NULL
)
AS
UPDATE istUniqueReport
SET unirep_SysActive = ISNULL(@unirep_SysActive, 1),
    unirep_unireptype_UniId = @unirep_unireptype_UniId,
    unirep_resstat_UniId = @unirep_resstat_UniId,
    unirep_user_TechId = @unirep_user_TechId,
    unirep_office_TechId = @unirep_office_TechId,
    unirep_res_TechId = @unirep_res_TechId,
    unirep_country_UniId = @unirep_country_UniId,
    unirep_PassCountry_UniId = @unirep_PassCountry_UniId,
    unirep_language_UniId = @unirep_language_UniId,
    unirep_pass_UniId = @unirep_pass_UniId,
    unirep_client_UniId = @unirep_client_UniId,
    unirep_ProgramName = @unirep_ProgramName,
    unirep_TripFrom = @unirep_TripFrom,
    unirep_TripTo = @unirep_TripTo,
    unirep_PositionNumber = @unirep_PositionNumber,
    unirep_Name = @unirep_Name,
    unirep_PostCode = @unirep_PostCode,
    unirep_City = @unirep_City,
    unirep_Address = @unirep_Address,
    unirep_Email = @unirep_Email,
    unirep_Headcount = @unirep_Headcount,
    unirep_Comment = @unirep_Comment,
    unirep_Date = @unirep_Date,
    unirep_Printed = ISNULL(@unirep_Printed, 0),
    unirep_PassName = @unirep_PassName,
    unirep_PassPostCode = @unirep_PassPostCode,
    unirep_PassCity = @unirep_PassCity,
    unirep_PassAddress = @unirep_PassAddress,
    unirep_PassEmail = @unirep_PassEmail,
    unirep_Fax = @unirep_Fax,
    unirep_PassFax = @unirep_PassFax,
    unirep_Telephone = @unirep_Telephone,
    unirep_PassTelephone = @unirep_PassTelephone,
    unirep_ChildCount = @unirep_ChildCount,
    unirep_Infantcount = @unirep_Infantcount,
    unirep_Services = @unirep_Services,
    unirep_ReservationNumber = @unirep_ReservationNumber,
    unirep_ClientAgent_TechId = @unirep_ClientAgent_TechId
WHERE (unirep_UniId = @Original_unirep_UniId);
SELECT istUniqueReport.unirep_UniId, istUniqueReport.unirep_SysActive, istUniqueReport.unirep_unireptype_UniId, istUniqueReport.unirep_resstat_UniId, istUniqueReport.unirep_user_TechId, istUniqueReport.unirep_office_TechId, istUniqueReport.unirep_res_TechId, istUniqueReport.unirep_country_UniId, istUniqueReport.unirep_PassCountry_UniId, istUniqueReport.unirep_language_UniId, istUniqueReport.unirep_pass_UniId, istUniqueReport.unirep_client_UniId, istUniqueReport.unirep_Number, istUniqueReport.unirep_ProgramName, istUniqueReport.unirep_TripFrom, istUniqueReport.unirep_TripTo, istUniqueReport.unirep_PositionNumber, istUniqueReport.unirep_Name, istUniqueReport.unirep_PostCode, istUniqueReport.unirep_City, istUniqueReport.unirep_Address, istUniqueReport.unirep_Email, istUniqueReport.unirep_Headcount, istUniqueReport.unirep_Comment, istUniqueReport.unirep_Date, istUniqueReport.unirep_Printed, istUniqueReport.unirep_PassName, istUniqueReport.unirep_PassPostCode, istUniqueReport.unirep_PassCity, istUniqueReport.unirep_PassAddress, istUniqueReport.unirep_PassEmail, istUniqueReport.unirep_Fax, istUniqueReport.unirep_PassFax, istUniqueReport.unirep_Telephone, istUniqueReport.unirep_PassTelephone, istUniqueReport.unirep_ChildCount, istUniqueReport.unirep_Infantcount, istUniqueReport.unirep_Services, istUniqueReport.unirep_ReservationNumber, istUniqueReport.unirep_ClientAgent_TechId,
    istReservation.res_Number, (SELECT MAX(center_DutyNumber) FROM istCenter WHERE center_SysActive = 1) AS Ugyeletitel
FROM istUniqueReport LEFT OUTER JOIN istReservation ON istUniqueReport.unirep_res_TechId = istReservation.res_TechId
WHERE (istUniqueReport.unirep_UniId = @Original_unirep_UniId)
GO

CREATE PROCEDURE dbo.istUniqueReportSP_Delete
(
    @Original_unirep_UniId int
)
AS
UPDATE istUniqueReport SET unirep_SysActive = 0 WHERE (unirep_UniId = @Original_unirep_UniId)
GO
