' Navigator buttons numbered in declaration order from TopBTN 0 to CancelSearchBTN 17. The later
' names add no values, e.g. Export, SendToExcel and nvPrintToFile all equal PrintToFileBTN 10.
' GenerateCancellation is set to 19, so 18 has no member.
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
    CancelSearchBTN
    ' Names other screens use for the buttons above
    First = TopBTN
    Pervious = UpBTN
    MoveNext = DownBTN
    AddNew = AddNewBTN
    NewRecord = AddNewBTN
    NewBtn = AddNewBTN
    BtnAppend = AddNewBTN
    Save = SaveBTN
    Print = PrintToPrinterBTN
    PrintBTN = PrintToPrinterBTN
    Nyomtat = PrintToPrinterBTN
    PrintDirect = PrintToPrinterBTN
    nvPrintNoView = PrintToPrinterBTN
    SendTo_Print = PrintToPrinterBTN
    PrintPreview = PrintViewBTN
    nvPrint = PrintViewBTN
    Papírképt = PrintViewBTN
    Browse = PrintViewBTN
    Birth = PrintViewBTN
    Print2 = PrintViewBTN
    Form = PrintViewBTN
    Export = PrintToFileBTN
    ExportBTN = PrintToFileBTN
    SendToExcel = PrintToFileBTN
    nvPrintToFile = PrintToFileBTN
    ' The insurance policy's print preview
    BirthdayBTN = PrintViewBTN
    ' Buttons of their own
    GenerateCancellation = 19
End Enum
End Namespace
