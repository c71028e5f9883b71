Namespace Enums
''' <summary>
''' Toolbar states a screen sets on MainForm.NavigatorState, as the FormStates that give them.
''' </summary>
Public Enum NavigatorStates
    NoParentData = FormStates.NoData
    InputSegOpen = FormStates.EditChildTable
End Enum
End Namespace
