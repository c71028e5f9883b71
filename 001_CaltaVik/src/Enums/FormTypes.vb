Namespace Enums
''' <summary>
''' Implicit values run from SimpleForm 0 to SubForm 5.
''' </summary>
Public Enum FormTypes
    SimpleForm
    DataFrom
    ShowForm
    InsertForm
    PrintForm
    SubForm
End Enum
End Namespace
