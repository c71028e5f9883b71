Namespace Enums
Public Enum NavigatorButtons
    TopBTN
    UpBTN
    DownBTN
    BottomBTN
    AddNewBTN
    ModifyBTN
    DeleteBTN
    SearchBTN
    PrintToPrinterBTN
    PrintViewBTN
    PrintToFileBTN
    CloseBTN
    SaveBTN
    CancelSaveBTN
    InsertBTN
    EscapeBTN
    'Seek
    SeekBTN
    ''' <summary>
    ''' This takes 17, and inserting earlier members shifts every later value.
    ''' </summary>
    CancelSearchBTN
End Enum
End Namespace
