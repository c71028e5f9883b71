-- 300_reporting.sql: the Reporting module's objects (003_Reporting).

-- daldelorUserReport (favourite reports): UserReportDA's procedures, in the DataAdapter-wizard style.
-- Select returns the rows of one user (@user_TechId); Insert returns the new row; Update/Delete work
-- by @Original_userrep_UniId.
CREATE PROCEDURE dbo.istUserReportSP_Select
(
    @user_TechId int
)
AS
SELECT istUserReport.userrep_UniId, istUserReport.userrep_user_TechId, istUserReport.userrep_rep_UniId
FROM istUserReport
WHERE (istUserReport.userrep_user_TechId = @user_TechId)
GO
CREATE PROCEDURE dbo.istUserReportSP_Insert
(
    @userrep_user_TechId int,
    @userrep_rep_UniId int
)
AS
INSERT INTO istUserReport (userrep_user_TechId, userrep_rep_UniId)
VALUES (@userrep_user_TechId, @userrep_rep_UniId);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istUserReport.userrep_UniId, istUserReport.userrep_user_TechId, istUserReport.userrep_rep_UniId
FROM istUserReport
WHERE (istUserReport.userrep_UniId = @NewId)
GO
CREATE PROCEDURE dbo.istUserReportSP_Update
(
    @userrep_user_TechId int,
    @userrep_rep_UniId int,
    @Original_userrep_UniId int,
    @userrep_UniId int = NULL
)
AS
UPDATE istUserReport
SET userrep_user_TechId = @userrep_user_TechId,
    userrep_rep_UniId = @userrep_rep_UniId
WHERE (userrep_UniId = @Original_userrep_UniId);
SELECT istUserReport.userrep_UniId, istUserReport.userrep_user_TechId, istUserReport.userrep_rep_UniId
FROM istUserReport
WHERE (istUserReport.userrep_UniId = ISNULL(@userrep_UniId, @Original_userrep_UniId))
GO
CREATE PROCEDURE dbo.istUserReportSP_Delete
(
    @Original_userrep_UniId int
)
AS
DELETE FROM istUserReport WHERE (userrep_UniId = @Original_userrep_UniId)
GO

-- The messages the report wizard (daldelorReport) shows by number. 175 and 276 are the wizard's own
-- messages that the list screen also shows (it loads the daldelorReport messages for them).
UPDATE istMessage SET mess_Form = 'daldelorReport' WHERE mess_UniId IN (175, 276)
GO
SET IDENTITY_INSERT dbo.istMessage ON
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (120, 'daldelorReport', 'Válasszon kimutatást a listából!', 'Choose a report from the list!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (353, 'daldelorReport', 'A megadott feltételeknek megfelelő adat nincs!', 'There is no data for the given filters!', '')
SET IDENTITY_INSERT dbo.istMessage OFF
GO
