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
ORDER BY passreqfield_Name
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
ORDER BY clientreqfield_Name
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
AS
SELECT istAirline.airline_UniId, istAirline.airline_SysActive, istAirline.airline_Name, istAirline.airline_BSPCode, istAirline.airline_QUALARACode, istAirline.airline_Important
FROM istAirline
WHERE istAirline.airline_SysActive = 1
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
AS
SELECT istCountry.country_UniId, istCountry.country_SysActive, istCountry.country_NameHun, istCountry.country_cont_UniId, istCountry.country_EU, istCountry.country_TelPrefix, istCountry.country_IsHungary, istCountry.country_Code, istCountry.country_curr_UniId
FROM istCountry
WHERE istCountry.country_SysActive = 1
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
AS
SELECT istRegion.region_UniId, istRegion.region_SysActive, istRegion.region_mitenia_UniId, istRegion.region_Name, istRegion.region_country_UniId, istRegion.region_Code
FROM istRegion
WHERE istRegion.region_SysActive = 1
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
AS
SELECT istCity.city_UniId, istCity.city_SysActive, istCity.city_Name, istCity.city_PostCode, istCity.city_region_UniId, istCity.city_county_UniId, istCity.city_Hungarian, istCity.city_IATA, istRegion.region_country_UniId AS country_UniId
FROM istCity LEFT OUTER JOIN istRegion ON istCity.city_region_UniId = istRegion.region_UniId
WHERE istCity.city_SysActive = 1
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
SELECT istHeadCount.headcount_UniId, istHeadCount.headcount_SysActive, istHeadCount.headcount_Name
FROM istHeadCount
WHERE istHeadCount.headcount_SysActive = 1
ORDER BY headcount_Name
GO

CREATE PROCEDURE dbo.istHeadCountSP_Insert
(
    @headcount_SysActive bit,
    @headcount_Name nvarchar(50)
)
AS
INSERT INTO istHeadCount (headcount_SysActive, headcount_Name)
VALUES (ISNULL(@headcount_SysActive, 1), @headcount_Name);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istHeadCount.headcount_UniId, istHeadCount.headcount_SysActive, istHeadCount.headcount_Name
FROM istHeadCount
WHERE (istHeadCount.headcount_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istHeadCountSP_Update
(
    @headcount_SysActive bit,
    @headcount_Name nvarchar(50),
    @Original_headcount_UniId int,
    @headcount_UniId int = NULL
)
AS
UPDATE istHeadCount
SET headcount_SysActive = ISNULL(@headcount_SysActive, 1),
    headcount_Name = @headcount_Name
WHERE (headcount_UniId = @Original_headcount_UniId);
SELECT istHeadCount.headcount_UniId, istHeadCount.headcount_SysActive, istHeadCount.headcount_Name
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
AS
SELECT istAccomodation.accom_UniId, istAccomodation.accom_SysActive, istAccomodation.accom_Name, istAccomodation.accom_accomcat_UniId, istAccomodation.accom_accomtype_UniId, istAccomodation.accom_city_UniId, istAccomodation.accom_client_TechId, istAccomodation.accom_Code, istAccomodation.accom_Comment, istAccomodation.accom_PostCode, istAccomodation.accom_Address, istAccomodation.accom_Phone, istAccomodation.accom_DayGuarantee, istAccomodation.accom_ts, istClient.client_Name
FROM istAccomodation LEFT OUTER JOIN istClient ON istAccomodation.accom_client_TechId = istClient.client_TechId AND istClient.client_SysActive = 1
WHERE istAccomodation.accom_SysActive = 1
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
    bustype_lower_UniId int,
    bustype_UpperDeck bit NOT NULL DEFAULT (0),
    bustype_Rows int,
    bustype_Cols int
)
GO

-- Transport lines (daldelorTransportLine); the partner comes by its TechId.

CREATE PROCEDURE dbo.istTransportLineSP_Select
AS
SELECT istTransportLine.transline_UniId, istTransportLine.transline_SysActive, istTransportLine.transline_transtype_UniId, istTransportLine.transline_client_TechId, istTransportLine.transline_Name, istTransportLine.transline_Number, istTransportLine.transline_Comment, istTransportLine.transline_UseStageCont, istTransportLine.transline_Caption, istClient.client_Name, istTransportLine.transline_Active
FROM istTransportLine LEFT OUTER JOIN istClient ON istTransportLine.transline_client_TechId = istClient.client_TechId AND istClient.client_SysActive = 1
WHERE istTransportLine.transline_SysActive = 1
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
SELECT istTransportStation.transstation_UniId, istTransportStation.transstation_SysActive, istTransportStation.transstation_transline_UniId, istTransportStation.transstation_city_UniId, istTransportStation.transstation_airport_UniId, istTransportStation.transstation_Name, istTransportStation.transstation_AppointmentTime, istTransportStation.transstation_DepartureTime, istTransportStation.transstation_ArriveTime, istTransportStation.transstation_Number
FROM istTransportStation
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
SELECT istTransportCont.transcont_UniId, istTransportCont.transcont_SysActive, istTransportCont.transcont_transline_UniId, istTransportCont.transcont_bustype_UniId, istTransportCont.transcont_DateTimeFrom, istTransportCont.transcont_DateTimeTo, istTransportCont.transcont_Amount, istTransportCont.transcont_ts, istTransportCont.transcont_B2B, istTransportCont.transcont_B2C, istTransportCont.transcont_Active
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
    @transstage_Number bit,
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
