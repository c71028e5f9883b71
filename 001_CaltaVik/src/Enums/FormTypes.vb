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
    ' Names other screens use for the types above
    Insert = InsertForm
    prPaste = InsertForm
    SelectMode = InsertForm
    Lookup = InsertForm
    ftForeground = InsertForm
    Avail = InsertForm
    Passenger = InsertForm
    ClientSupplier = InsertForm
    AccomodationReservation = InsertForm
    MaintForm = InsertForm
    Other = InsertForm
    New_Form = InsertForm
    BrowseOnly = ShowForm
    View = ShowForm
    ShowFromPassenger = ShowForm
    Normal = DataFrom
    Browse = DataFrom
    ClassicForm = DataFrom
    AutoForm = DataFrom
    Edit = DataFrom
    Modify = DataFrom
    Maintaince = DataFrom
    Masolat = DataFrom
    SearchForm = DataFrom
    MasterDetail = DataFrom
    HasDataListBox = DataFrom
    daldelorFinanceTool = DataFrom
    Detail = SubForm
    Container = SubForm
    CHILD_ONLY = SubForm
    SecondaryForm = SubForm
    dlgEdit = SubForm
    ' Types of their own, which the screens test themselves
    Delete = 6
    Transaction = 7
    Non_Transaction = 8
    AS_CHILD_EDIT_PARENT = 9
    ' The list screens' ids in istListForm, which daldelorListForm opens by them
    InvoiceListForm = 1
    SupplierListForm = 2
    EventLogListForm = 3
End Enum
End Namespace
