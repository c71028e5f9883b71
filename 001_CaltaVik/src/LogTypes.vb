''' <summary>
''' istEventLog event types written by name with Globals.WriteToLog.
''' </summary>
Public Enum LogTypes
    Logout = 43
End Enum
