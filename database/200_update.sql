-- Program updates: the updater (002_UpdateClient) and the main program's start look here for a newer
-- active version; update_ProgramURL names the RAR archive under the configured iServer_UpdateURL.
CREATE TABLE [dbo].[istUpdate] (
    [update_UniId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [update_ProgramVersion] nvarchar(50) NOT NULL DEFAULT (''),
    [update_ProgramURL] nvarchar(255) NOT NULL DEFAULT (''),
    [update_ReleaseDate] datetime NOT NULL,
    [update_SysActive] bit NOT NULL DEFAULT (1)
)
GO

-- 1 when @Version1 is newer than @Version2, -1 when it is older, 0 when both are the same.
-- The dot-separated parts are compared as numbers; a missing part counts as 0.
CREATE FUNCTION [dbo].[VersionCompare] (@Version1 nvarchar(50), @Version2 nvarchar(50))
RETURNS int
AS
BEGIN
    DECLARE @Rest1 nvarchar(51), @Rest2 nvarchar(51), @Part1 int, @Part2 int
    SET @Rest1 = ISNULL(@Version1, '') + '.'
    SET @Rest2 = ISNULL(@Version2, '') + '.'
    WHILE @Rest1 <> '' OR @Rest2 <> ''
    BEGIN
        SET @Part1 = 0
        SET @Part2 = 0
        IF @Rest1 <> ''
        BEGIN
            SET @Part1 = CAST('0' + LEFT(@Rest1, CHARINDEX('.', @Rest1) - 1) AS int)
            SET @Rest1 = SUBSTRING(@Rest1, CHARINDEX('.', @Rest1) + 1, 51)
        END
        IF @Rest2 <> ''
        BEGIN
            SET @Part2 = CAST('0' + LEFT(@Rest2, CHARINDEX('.', @Rest2) - 1) AS int)
            SET @Rest2 = SUBSTRING(@Rest2, CHARINDEX('.', @Rest2) + 1, 51)
        END
        IF @Part1 > @Part2 RETURN 1
        IF @Part1 < @Part2 RETURN -1
    END
    RETURN 0
END
GO
