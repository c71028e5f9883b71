-- 110_views_functions.sql: the views and scalar functions of the main program and the framework.

-- The date part of a datetime (midnight of that day).
CREATE FUNCTION dbo.GetDateOnly (@Date datetime)
RETURNS datetime
AS
BEGIN
    RETURN CAST(CONVERT(nvarchar(30), @Date, 102) AS datetime)
END
GO

-- Duty roster and attendance print (daldelorTimeTable -> ListaJelenletBeosztas.rpt): each week row with its
-- user and the user's office, the names of the seven day statuses, and the user, office and week number
-- the report groups by.
CREATE VIEW dbo.isvTimeTable
AS
SELECT istTimeTable.*, istUser.*, istOffice.*,
    ws1.workstatus_Name AS statusname1, ws2.workstatus_Name AS statusname2, ws3.workstatus_Name AS statusname3,
    ws4.workstatus_Name AS statusname4, ws5.workstatus_Name AS statusname5, ws6.workstatus_Name AS statusname6,
    ws7.workstatus_Name AS statusname7,
    istUser.user_TechId AS Ugyintezo, istOffice.office_TechId AS Iroda, istTimeTable.timetab_WeekOfYear AS HetSorszam
FROM istTimeTable
INNER JOIN istUser ON istUser.user_TechId = istTimeTable.timetab_user_TechId AND istUser.user_SysActive = 1
LEFT OUTER JOIN istOffice ON istOffice.office_TechId = istUser.user_office_TechId AND istOffice.office_SysActive = 1
LEFT OUTER JOIN istWorkStatus ws1 ON ws1.workstatus_UniId = istTimeTable.timetab_workstatus_UniId1
LEFT OUTER JOIN istWorkStatus ws2 ON ws2.workstatus_UniId = istTimeTable.timetab_workstatus_UniId2
LEFT OUTER JOIN istWorkStatus ws3 ON ws3.workstatus_UniId = istTimeTable.timetab_workstatus_UniId3
LEFT OUTER JOIN istWorkStatus ws4 ON ws4.workstatus_UniId = istTimeTable.timetab_workstatus_UniId4
LEFT OUTER JOIN istWorkStatus ws5 ON ws5.workstatus_UniId = istTimeTable.timetab_workstatus_UniId5
LEFT OUTER JOIN istWorkStatus ws6 ON ws6.workstatus_UniId = istTimeTable.timetab_workstatus_UniId6
LEFT OUTER JOIN istWorkStatus ws7 ON ws7.workstatus_UniId = istTimeTable.timetab_workstatus_UniId7
WHERE istTimeTable.timetab_SysActive = 1
GO

-- The event log list screen (istListForm 3): each istEventLog row with the names of its event type,
-- office and user.
CREATE VIEW dbo.isvEventLog
AS
SELECT istEventLog.eventlog_UniId, istEventLog.eventlog_Date, istEventLog.eventlog_eventtype_UniId,
    istEventLog.eventlog_office_TechId, istEventLog.eventlog_user_TechId, istEventLog.eventlog_Form,
    istEventLog.eventlog_Param1, istEventLog.eventlog_Param2, istEventLog.eventlog_Param3, istEventLog.eventlog_Param4,
    istEventType.eventtype_Name, istOffice.office_Name, istUser.user_Name
FROM istEventLog
LEFT OUTER JOIN istEventType ON istEventType.eventtype_UniId = istEventLog.eventlog_eventtype_UniId
LEFT OUTER JOIN istOffice ON istOffice.office_TechId = istEventLog.eventlog_office_TechId AND istOffice.office_SysActive = 1
LEFT OUTER JOIN istUser ON istUser.user_TechId = istEventLog.eventlog_user_TechId AND istUser.user_SysActive = 1
GO

-- The "Jogcímek" report (istReport 1, PrintViewDS.isvPretence): each pretence with its type.
CREATE VIEW dbo.isvPretence
AS
SELECT istPretence.pretence_Name AS Megnevezes, istPretenceType.pretype_Name AS Tipus,
    istPretence.pretence_UniId, istPretence.pretence_TechId, istPretence.pretence_SysActive,
    istPretence.pretence_pretencetype_UniId, istPretence.pretence_Name, istPretence.pretence_LedgerNumInterior,
    istPretence.pretence_LedgerNumEU, istPretence.pretence_LedgerNumNonEU, istPretence.pretence_LedgerNumVAT,
    istPretence.pretence_CenterView, istPretence.pretence_PlantCode, istPretence.pretence_Package,
    istPretenceType.pretype_UniId, istPretenceType.pretype_SysActive, istPretenceType.pretype_Name
FROM istPretence
LEFT OUTER JOIN istPretenceType ON istPretenceType.pretype_UniId = istPretence.pretence_pretencetype_UniId
GO
