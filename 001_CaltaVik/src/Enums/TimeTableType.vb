' Two timetable kinds, Assignment 0 and Attendance 1, each with two alias names.
Namespace Enums
Public Enum TimeTableType
    Assignment
    Attendance
    Beosztas = Assignment
    Duty = Assignment
    Jelenlet = Attendance
    Presence = Attendance
End Enum
End Namespace
