Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class CashRegisterDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Each of these seven fields holds the typed table that InitClass creates and adds to Tables.
    ''' The read-only properties below return these fields, and InitVars re-points them after Clone,
    ''' so each field must refer to the same object as the Tables entry of the same name.
    ''' </summary>
    Private tableistCashRegister As istCashRegisterDataTable
    Private tableistCenter As istCenterDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistUser As istUserDataTable
    Private tableistCurrency As istCurrencyDataTable
    Private tableistPaymentMode As istPaymentModeDataTable
    Private tableistBankAccount As istBankAccountDataTable

    ''' <summary>
    ''' A fresh instance runs InitClass between BeginInit and EndInit, so the dataset settings and
    ''' all seven tables are in place before any caller gets the object. Work the base class holds
    ''' back during initialization is completed once, at EndInit.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes the designer serialize the table's contents rather than try to
    ''' assign a new table to this read-only property. The getter returns the field that InitClass
    ''' filled, or the table InitVars last found under this name.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCashRegister() As istCashRegisterDataTable
        Get
            Return Me.tableistCashRegister
        End Get
    End Property

    ''' <summary>
    ''' Like istCashRegister, but the table returned has no primary key or unique constraint, so it
    ''' offers no Find method and accepts duplicate center_TechId values.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCenter() As istCenterDataTable
        Get
            Return Me.tableistCenter
        End Get
    End Property

    ''' <summary>
    ''' Returns the office table. It has two columns, no key and no defaults, so any of its cells
    ''' may be DBNull.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    ''' <summary>
    ''' Returns the user table. Its user_office_TechId column holds an integer, but InitClass adds
    ''' no relation tying it to istOffice, so nothing in this dataset checks that the value exists
    ''' there.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    ''' <summary>
    ''' Returns the currency table. The cashreg_curr_UniId column of istCashRegister defaults to 1,
    ''' but no constraint requires a row with curr_UniId 1 to exist here.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property

    ''' <summary>
    ''' Returns the payment mode table. No shown method reads or writes it apart from the generic
    ''' table plumbing.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPaymentMode() As istPaymentModeDataTable
        Get
            Return Me.tableistPaymentMode
        End Get
    End Property

    ''' <summary>
    ''' Returns the bank account table. Its text column is named plain "Name", unlike the prefixed
    ''' names in the other tables, so lookups by name must use that exact spelling.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBankAccount() As istBankAccountDataTable
        Get
            Return Me.tableistBankAccount
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema (tables, columns, defaults and constraints) but no rows.
    ''' The copy's typed fields are then refreshed, so its properties return the copy's own tables
    ''' and not this instance's.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The narrowing cast depends on the base Clone producing an instance of this same runtime
        ' type. If it produced any other type, CType would throw InvalidCastException.
        Dim cln As CashRegisterDS = CType(MyBase.Clone,CashRegisterDS)
        ' Without this call the clone's fields would not be bound to the tables it holds, and
        ' typed access through the clone would misbehave.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Binds each field by looking its table up by name in Tables. When a name is absent the lookup
    ''' yields Nothing, the null check skips the column refresh, and the field stays Nothing, so the
    ''' matching property also returns Nothing on such a dataset.
    ''' </summary>
    Friend Sub InitVars()
        ' The table name string must match the TableName set in that table's constructor. Renaming
        ' one without the other leaves this field Nothing after a clone.
        Me.tableistCashRegister = CType(MyBase.Tables("istCashRegister"),istCashRegisterDataTable)
        If (Not (Me.tableistCashRegister) Is Nothing) Then
            ' Column fields are refreshed too, because the typed row properties reach their cells
            ' through those fields. A field left pointing at a column of another table would read
            ' the wrong data or throw.
            Me.tableistCashRegister.InitVars
        End If
        ' Same lookup-then-refresh step for istCenter. The order of these blocks does not matter,
        ' since each one works only on its own table.
        Me.tableistCenter = CType(MyBase.Tables("istCenter"),istCenterDataTable)
        If (Not (Me.tableistCenter) Is Nothing) Then
            Me.tableistCenter.InitVars
        End If
        ' Same step for istOffice. A table found under this name but not of type
        ' istOfficeDataTable makes the CType throw.
        Me.tableistOffice = CType(MyBase.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        ' Same step for istUser, which has three columns to re-bind.
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        ' Same step for istCurrency.
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        ' Same step for istPaymentMode.
        Me.tableistPaymentMode = CType(MyBase.Tables("istPaymentMode"),istPaymentModeDataTable)
        If (Not (Me.tableistPaymentMode) Is Nothing) Then
            Me.tableistPaymentMode.InitVars
        End If
        ' Same step for istBankAccount, whose InitVars looks up the column "Name" without a
        ' prefix.
        Me.tableistBankAccount = CType(MyBase.Tables("istBankAccount"),istBankAccountDataTable)
        If (Not (Me.tableistBankAccount) Is Nothing) Then
            Me.tableistBankAccount.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-level properties and then builds and registers the seven tables. It is
    ''' called only from the constructor, inside BeginInit/EndInit.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the dataset is written as XML. Changing
        ' it changes what ReadXml expects from data written earlier.
        Me.DataSetName = "CashRegisterDS"
        Me.Prefix = ""
        ' The namespace is written into XML and schema output. Data written under one namespace
        ' must be read back with the same one for the table elements to be recognised.
        Me.Namespace = "http://www.tempuri.org/CashRegisterDS.xsd"
        ' A fixed culture, rather than the current thread's culture, governs string comparison,
        ' sorting and case handling in every table here. Two machines with different regional
        ' settings therefore sort and compare these tables the same way.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, the unique key on cashreg_UniId is checked on every add and
        ' every key change. A duplicate throws ConstraintException at once instead of being caught
        ' later.
        Me.EnforceConstraints = true
        ' Tables are created and added in a fixed order, which sets their index in Tables.
        ' InitVars finds them by name, so reordering these pairs does not break cloning.
        Me.tableistCashRegister = New istCashRegisterDataTable
        MyBase.Tables.Add(Me.tableistCashRegister)
        Me.tableistCenter = New istCenterDataTable
        MyBase.Tables.Add(Me.tableistCenter)
        Me.tableistOffice = New istOfficeDataTable
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableistCurrency = New istCurrencyDataTable
        MyBase.Tables.Add(Me.tableistCurrency)
        Me.tableistPaymentMode = New istPaymentModeDataTable
        MyBase.Tables.Add(Me.tableistPaymentMode)
        Me.tableistBankAccount = New istBankAccountDataTable
        MyBase.Tables.Add(Me.tableistBankAccount)
    End Sub

    Partial Public Class istCashRegisterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields for the cash register table. InitClass creates them in the order listed
        ''' here, and that order is what the positional ItemArray in AddistCashRegisterRow depends
        ''' on.
        ''' </summary>
        Private columncashreg_UniId As Global.System.Data.DataColumn
        Private columncashreg_SysActive As Global.System.Data.DataColumn
        Private columncashreg_center_TechId As Global.System.Data.DataColumn
        Private columncashreg_office_TechId As Global.System.Data.DataColumn
        Private columncashreg_user_TechId As Global.System.Data.DataColumn
        Private columncashreg_curr_UniId As Global.System.Data.DataColumn
        Private columncashreg_cashregtype_UniId As Global.System.Data.DataColumn
        Private columncashreg_Name As Global.System.Data.DataColumn
        Private columncashreg_InOut As Global.System.Data.DataColumn
        Private columncashreg_Prefix As Global.System.Data.DataColumn
        Private columncashreg_BookKeeping As Global.System.Data.DataColumn
        Private columncashreg_T As Global.System.Data.DataColumn
        Private columncashreg_K As Global.System.Data.DataColumn
        Private columncashreg_Number_T As Global.System.Data.DataColumn
        Private columncashreg_Number_K As Global.System.Data.DataColumn
        Private columncashreg_bankacc_UniId As Global.System.Data.DataColumn
        Private columncashreg_RegisterBook As Global.System.Data.DataColumn
        Private columncashreg_ReadOnly As Global.System.Data.DataColumn
        Private columncashreg_NumberBegin As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass and must stay "istCashRegister", because the dataset's
        ''' InitVars finds this table by that exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCashRegister"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' The row class reads the key through this property. Its getter returns whatever field
        ''' InitClass or InitVars last stored.
        ''' </summary>
        Public ReadOnly Property cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_UniId
            End Get
        End Property

        ''' <summary>
        ''' Column of flags defaulting to True. A row made with NewistCashRegisterRow therefore
        ''' reads True here until changed.
        ''' </summary>
        Public ReadOnly Property cashreg_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_SysActive
            End Get
        End Property

        ''' <summary>
        ''' Integer column without a default. On a row from NewistCashRegisterRow it is DBNull until
        ''' set, and the typed getter then throws.
        ''' </summary>
        Public ReadOnly Property cashreg_center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_center_TechId
            End Get
        End Property

        Public ReadOnly Property cashreg_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_office_TechId
            End Get
        End Property

        Public ReadOnly Property cashreg_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_user_TechId
            End Get
        End Property

        ''' <summary>
        ''' Integer column whose default is 1. AddistCashRegisterRow overwrites it with its
        ''' argument.
        ''' </summary>
        Public ReadOnly Property cashreg_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_curr_UniId
            End Get
        End Property

        Public ReadOnly Property cashreg_cashregtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_cashregtype_UniId
            End Get
        End Property

        ''' <summary>
        ''' Text column without a default or length limit.
        ''' </summary>
        Public ReadOnly Property cashreg_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Name
            End Get
        End Property

        ''' <summary>
        ''' Boolean column defaulting to True.
        ''' </summary>
        Public ReadOnly Property cashreg_InOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_InOut
            End Get
        End Property

        ''' <summary>
        ''' Text column without a default.
        ''' </summary>
        Public ReadOnly Property cashreg_PrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Prefix
            End Get
        End Property

        ''' <summary>
        ''' Hidden from designer property browsers. The value is Rows.Count, which still includes
        ''' rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1. An index outside that range throws from Rows, and
        ''' the cast always succeeds because NewRowFromBuilder makes every row an
        ''' istCashRegisterRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCashRegisterRow
            Get
                Return CType(Me.Rows(index),istCashRegisterRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must have been created by this table's NewRow or NewistCashRegisterRow and not
        ''' added yet. A row from another table, or one already in this table, makes Rows.Add throw
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistCashRegisterRow(ByVal row As istCashRegisterRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Example on an empty table: AddistCashRegisterRow(True, 3, 4, 5, 1, 1, "Main", True, "P")
        ''' stores the row with cashreg_UniId -1, and the next call gets -2. The nine columns after
        ''' cashreg_Prefix are not in the array, so BookKeeping, T, K and ReadOnly keep their False
        ''' defaults, and Number_T, Number_K, bankacc_UniId, RegisterBook and NumberBegin stay
        ''' DBNull.
        ''' </summary>
        Public Overloads Function AddistCashRegisterRow(ByVal cashreg_SysActive As Boolean, ByVal cashreg_center_TechId As Integer, ByVal cashreg_office_TechId As Integer, ByVal cashreg_user_TechId As Integer, ByVal cashreg_curr_UniId As Integer, ByVal cashreg_cashregtype_UniId As Integer, ByVal cashreg_Name As String, ByVal cashreg_InOut As Boolean, ByVal cashreg_Prefix As String) As istCashRegisterRow
            Dim rowistCashRegisterRow As istCashRegisterRow = CType(Me.NewRow,istCashRegisterRow)
            ' Nothing in the first slot lets the auto-increment value assigned by NewRow stand for
            ' cashreg_UniId. The remaining slots follow the column order of InitClass, so adding
            ' or reordering columns there shifts every value here.
            Dim columnValuesArray() As Object = New Object() {Nothing, cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_Name, cashreg_InOut, cashreg_Prefix}
            rowistCashRegisterRow.ItemArray = columnValuesArray
            ' Rows.Add checks the unique key. A clash throws ConstraintException, the row is not
            ' added, and nothing is returned.
            Me.Rows.Add(rowistCashRegisterRow)
            Return rowistCashRegisterRow
        End Function

        ''' <summary>
        ''' Find searches the primary key set up by Constraint1 and returns Nothing when no row
        ''' matches. Example: after the two adds above, FindBycashreg_UniId(-2) returns the second
        ''' row and FindBycashreg_UniId(7) returns Nothing.
        ''' </summary>
        Public Function FindBycashreg_UniId(ByVal cashreg_UniId As Integer) As istCashRegisterRow
            ' The key is wrapped in a one-element array because the primary key has exactly one
            ' column. A key of a different length makes Find throw.
            Return CType(Me.Rows.Find(New Object() {cashreg_UniId}),istCashRegisterRow)
        End Function

        ''' <summary>
        ''' Rows come out as DataRow objects, so a For Each with an istCashRegisterRow loop variable
        ''' casts each one. Rows marked Deleted are included, and reading their current values
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The copy carries the columns, defaults, key constraint and auto-increment settings but
        ''' no rows. InitVars then binds the copy's column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCashRegisterDataTable = CType(MyBase.Clone,istCashRegisterDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a new empty table of the same kind, for example
        ''' during Clone or Copy. Returning the typed class keeps those results castable to
        ''' istCashRegisterDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCashRegisterDataTable
        End Function

        ''' <summary>
        ''' Looks each column up by name. A name that is absent leaves its field Nothing, and any
        ''' typed property using that field then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncashreg_UniId = MyBase.Columns("cashreg_UniId")
            Me.columncashreg_SysActive = MyBase.Columns("cashreg_SysActive")
            Me.columncashreg_center_TechId = MyBase.Columns("cashreg_center_TechId")
            Me.columncashreg_office_TechId = MyBase.Columns("cashreg_office_TechId")
            Me.columncashreg_user_TechId = MyBase.Columns("cashreg_user_TechId")
            Me.columncashreg_curr_UniId = MyBase.Columns("cashreg_curr_UniId")
            Me.columncashreg_cashregtype_UniId = MyBase.Columns("cashreg_cashregtype_UniId")
            Me.columncashreg_Name = MyBase.Columns("cashreg_Name")
            Me.columncashreg_InOut = MyBase.Columns("cashreg_InOut")
            Me.columncashreg_Prefix = MyBase.Columns("cashreg_Prefix")
            Me.columncashreg_BookKeeping = MyBase.Columns("cashreg_BookKeeping")
            Me.columncashreg_T = MyBase.Columns("cashreg_T")
            Me.columncashreg_K = MyBase.Columns("cashreg_K")
            Me.columncashreg_Number_T = MyBase.Columns("cashreg_Number_T")
            Me.columncashreg_Number_K = MyBase.Columns("cashreg_Number_K")
            Me.columncashreg_bankacc_UniId = MyBase.Columns("cashreg_bankacc_UniId")
            Me.columncashreg_RegisterBook = MyBase.Columns("cashreg_RegisterBook")
            Me.columncashreg_ReadOnly = MyBase.Columns("cashreg_ReadOnly")
            Me.columncashreg_NumberBegin = MyBase.Columns("cashreg_NumberBegin")
        End Sub

        ''' <summary>
        ''' Column order here sets ItemArray positions. Defaults are set right after each column is
        ''' added, and the key settings come last, once the key column exists in Columns.
        ''' </summary>
        Private Sub InitClass()
            ' The Nothing argument means no expression, so the column holds stored values.
            ' MappingType.Element writes each value as a child element, not an attribute, in XML
            ' output.
            Me.columncashreg_UniId = New Global.System.Data.DataColumn("cashreg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_UniId)
            Me.columncashreg_SysActive = New Global.System.Data.DataColumn("cashreg_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_SysActive)
            ' The default applies to rows created after this point by NewRow. Rows already loaded
            ' are not changed.
            Me.columncashreg_SysActive.DefaultValue = CType(true, Boolean)
            Me.columncashreg_center_TechId = New Global.System.Data.DataColumn("cashreg_center_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_center_TechId)
            Me.columncashreg_office_TechId = New Global.System.Data.DataColumn("cashreg_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_office_TechId)
            Me.columncashreg_user_TechId = New Global.System.Data.DataColumn("cashreg_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_user_TechId)
            Me.columncashreg_curr_UniId = New Global.System.Data.DataColumn("cashreg_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_curr_UniId)
            ' A new row gets 1 here unless a value is supplied. The same holds for
            ' cashreg_cashregtype_UniId below.
            Me.columncashreg_curr_UniId.DefaultValue = CType(1, Integer)
            Me.columncashreg_cashregtype_UniId = New Global.System.Data.DataColumn("cashreg_cashregtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_cashregtype_UniId)
            Me.columncashreg_cashregtype_UniId.DefaultValue = CType(1, Integer)
            Me.columncashreg_Name = New Global.System.Data.DataColumn("cashreg_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_Name)
            Me.columncashreg_InOut = New Global.System.Data.DataColumn("cashreg_InOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_InOut)
            ' Defaults to True, matching cashreg_SysActive. A row built without explicit values is
            ' active and has InOut True.
            Me.columncashreg_InOut.DefaultValue = CType(true, Boolean)
            Me.columncashreg_Prefix = New Global.System.Data.DataColumn("cashreg_Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_Prefix)
            Me.columncashreg_BookKeeping = New Global.System.Data.DataColumn("cashreg_BookKeeping", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_BookKeeping)
            ' The four flags BookKeeping, T, K and ReadOnly all default to False.
            ' AddistCashRegisterRow does not set them, so rows it adds always start with all four
            ' False.
            Me.columncashreg_BookKeeping.DefaultValue = CType(false, Boolean)
            Me.columncashreg_T = New Global.System.Data.DataColumn("cashreg_T", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_T)
            Me.columncashreg_T.DefaultValue = CType(false, Boolean)
            Me.columncashreg_K = New Global.System.Data.DataColumn("cashreg_K", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_K)
            Me.columncashreg_K.DefaultValue = CType(false, Boolean)
            ' Number_T, Number_K, bankacc_UniId, RegisterBook and NumberBegin get no default, so
            ' they stay DBNull until something assigns them.
            Me.columncashreg_Number_T = New Global.System.Data.DataColumn("cashreg_Number_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_Number_T)
            Me.columncashreg_Number_K = New Global.System.Data.DataColumn("cashreg_Number_K", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_Number_K)
            Me.columncashreg_bankacc_UniId = New Global.System.Data.DataColumn("cashreg_bankacc_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_bankacc_UniId)
            Me.columncashreg_RegisterBook = New Global.System.Data.DataColumn("cashreg_RegisterBook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_RegisterBook)
            Me.columncashreg_ReadOnly = New Global.System.Data.DataColumn("cashreg_ReadOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_ReadOnly)
            Me.columncashreg_ReadOnly.DefaultValue = CType(false, Boolean)
            Me.columncashreg_NumberBegin = New Global.System.Data.DataColumn("cashreg_NumberBegin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_NumberBegin)
            ' The True argument makes this constraint the table's PrimaryKey. That key is what
            ' Rows.Find in FindBycashreg_UniId relies on, and EnforceConstraints on the dataset
            ' makes duplicates fail immediately.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncashreg_UniId}, true))
            ' Auto-increment fills cashreg_UniId when a row is created by NewRow.
            Me.columncashreg_UniId.AutoIncrement = true
            ' Seed -1 and step -1 give locally created rows the keys -1, -2, -3 and so on. These
            ' stay apart from any non-negative keys loaded into the table.
            Me.columncashreg_UniId.AutoIncrementSeed = -1
            Me.columncashreg_UniId.AutoIncrementStep = -1
            ' A row whose key is DBNull cannot be added. Together with auto-increment, this means
            ' every row added through NewRow carries a key.
            Me.columncashreg_UniId.AllowDBNull = false
            ' Restates the uniqueness that Constraint1 already imposes on this column.
            Me.columncashreg_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' NewRow takes the next auto-increment value when the row is created, even if the row is
        ''' never added. Example: create a row with this method and discard it, and the next
        ''' AddistCashRegisterRow on a fresh table gets -2, not -1.
        ''' </summary>
        Public Function NewistCashRegisterRow() As istCashRegisterRow
            Return CType(Me.NewRow,istCashRegisterRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this, which is why every row of this table is an
        ''' istCashRegisterRow and the casts in Item and the Add overloads succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCashRegisterRow(builder)
        End Function

        ''' <summary>
        ''' The base class uses this type when it builds arrays of rows, for example for Select, so
        ''' those arrays hold typed rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCashRegisterRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once rather than marking it Deleted, so no deletion is
        ''' recorded for a later update. Call Delete on the row when that change must be kept.
        ''' </summary>
        Public Sub RemoveistCashRegisterRow(ByVal row As istCashRegisterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCashRegisterRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached in the constructor, so each typed property reaches the column fields of its own
        ''' table without casting Me.Table every time.
        ''' </summary>
        Private tableistCashRegister As istCashRegisterDataTable

        ''' <summary>
        ''' Friend, so only this assembly can create rows. In practice they come from
        ''' NewRowFromBuilder during the table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCashRegister = CType(Me.Table,istCashRegisterDataTable)
        End Sub

        ''' <summary>
        ''' This getter has no DBNull guard. The key column forbids DBNull for added rows and
        ''' receives an auto-increment value at NewRow.
        ''' </summary>
        Public Property cashreg_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCashRegister.cashreg_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                ' Writing a key that another row of the table already holds throws
                ' ConstraintException while the row is in the table, because constraints are
                ' enforced.
                Me(Me.tableistCashRegister.cashreg_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell cannot be cast to Boolean, so the InvalidCastException is rethrown as
        ''' StrongTypingException with the original as inner exception. Call Iscashreg_SysActiveNull
        ''' first when DBNull is possible.
        ''' </summary>
        Public Property cashreg_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Assigns straight to the cell. On a row in the table this marks the row Modified,
                ' or leaves it Added if it was new.
                Me(Me.tableistCashRegister.cashreg_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Has no default, so on a row from NewistCashRegisterRow this getter throws
        ''' StrongTypingException until a value is set. The long AddistCashRegisterRow overload
        ''' always sets it.
        ''' </summary>
        Public Property cashreg_center_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashRegister.cashreg_center_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull rule as cashreg_center_TechId: no default, so guard with
        ''' Iscashreg_office_TechIdNull on rows that were not filled through the Add overload.
        ''' </summary>
        Public Property cashreg_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashRegister.cashreg_office_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern. The integer has no relation to istUser in InitClass, so a value here need
        ''' not match any user_TechId.
        ''' </summary>
        Public Property cashreg_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashRegister.cashreg_user_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads 1 on a fresh row because of the column default. It throws only after
        ''' Setcashreg_curr_UniIdNull or when DBNull is loaded from elsewhere.
        ''' </summary>
        Public Property cashreg_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashRegister.cashreg_curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Also defaults to 1, so the getter succeeds on a fresh row.
        ''' </summary>
        Public Property cashreg_cashregtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_cashregtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashRegister.cashreg_cashregtype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty string is a value and returns normally. Only a DBNull cell throws, so
        ''' Iscashreg_NameNull tells the two apart.
        ''' </summary>
        Public Property cashreg_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCashRegister.cashreg_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to True. It throws only after an explicit Setcashreg_InOutNull or DBNull from
        ''' loaded data.
        ''' </summary>
        Public Property cashreg_InOut() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_InOutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashRegister.cashreg_InOutColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No default, so the cell is DBNull on a row from NewistCashRegisterRow until assigned.
        ''' </summary>
        Public Property cashreg_Prefix() As String
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCashRegister.cashreg_PrefixColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks the cell's current value for DBNull. This is the guard to call before the
        ''' matching typed getter.
        ''' </summary>
        Public Function Iscashreg_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value. The column permits DBNull, since only cashreg_UniId forbids it, so
        ''' this succeeds and later reads of cashreg_SysActive throw until a value is set again.
        ''' </summary>
        Public Sub Setcashreg_SysActiveNull()
            Me(Me.tableistCashRegister.cashreg_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_center_TechIdColumn)
        End Function

        Public Sub Setcashreg_center_TechIdNull()
            Me(Me.tableistCashRegister.cashreg_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_office_TechIdColumn)
        End Function

        Public Sub Setcashreg_office_TechIdNull()
            Me(Me.tableistCashRegister.cashreg_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_user_TechIdColumn)
        End Function

        Public Sub Setcashreg_user_TechIdNull()
            Me(Me.tableistCashRegister.cashreg_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_curr_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clears the currency reference. The default 1 is not restored afterwards, because
        ''' defaults apply only when a row is created.
        ''' </summary>
        Public Sub Setcashreg_curr_UniIdNull()
            Me(Me.tableistCashRegister.cashreg_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_cashregtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_cashregtype_UniIdColumn)
        End Function

        Public Sub Setcashreg_cashregtype_UniIdNull()
            Me(Me.tableistCashRegister.cashreg_cashregtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_NameColumn)
        End Function

        ''' <summary>
        ''' Empties the name as DBNull, which differs from an empty string in both
        ''' Iscashreg_NameNull and the getter.
        ''' </summary>
        Public Sub Setcashreg_NameNull()
            Me(Me.tableistCashRegister.cashreg_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_InOutNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_InOutColumn)
        End Function

        ''' <summary>
        ''' Setting InOut to DBNull makes the cashreg_InOut getter throw, whereas a fresh row reads
        ''' True.
        ''' </summary>
        Public Sub Setcashreg_InOutNull()
            Me(Me.tableistCashRegister.cashreg_InOutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_PrefixNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_PrefixColumn)
        End Function

        Public Sub Setcashreg_PrefixNull()
            Me(Me.tableistCashRegister.cashreg_PrefixColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two columns, with no key, unique constraint, defaults or auto-increment. Rows may repeat
        ''' or hold DBNull in either column.
        ''' </summary>
        Private columncenter_TechId As Global.System.Data.DataColumn
        Private columncenter_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must stay "istCenter" to match the name InitVars of the dataset looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCenter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TechId
            End Get
        End Property

        Public ReadOnly Property center_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property

        ''' <summary>
        ''' Counts rows still marked Deleted as well, until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the index. Out-of-range indexes throw from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCenterRow
            Get
                Return CType(Me.Rows(index),istCenterRow)
            End Get
        End Property

        ''' <summary>
        ''' Accepts only a detached row created by this table.
        ''' </summary>
        Public Overloads Sub AddistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Both values are supplied, so the ItemArray covers every column. Example:
        ''' AddistCenterRow(3, "North") followed by AddistCenterRow(3, "North") stores two identical
        ''' rows, since no constraint stops it.
        ''' </summary>
        Public Overloads Function AddistCenterRow(ByVal center_TechId As Integer, ByVal center_Name As String) As istCenterRow
            Dim rowistCenterRow As istCenterRow = CType(Me.NewRow,istCenterRow)
            Dim columnValuesArray() As Object = New Object() {center_TechId, center_Name}
            rowistCenterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCenterRow)
            Return rowistCenterRow
        End Function

        ''' <summary>
        ''' Yields DataRow objects, including rows marked Deleted.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The copy has the two columns and no rows. InitVars binds its fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCenterDataTable = CType(MyBase.Clone,istCenterDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps base Clone and Copy results typed as istCenterDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCenterDataTable
        End Function

        ''' <summary>
        ''' Missing column names leave the field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncenter_TechId = MyBase.Columns("center_TechId")
            Me.columncenter_Name = MyBase.Columns("center_Name")
        End Sub

        ''' <summary>
        ''' Column order center_TechId, center_Name is the order AddistCenterRow's array must
        ''' follow.
        ''' </summary>
        Private Sub InitClass()
            Me.columncenter_TechId = New Global.System.Data.DataColumn("center_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TechId)
            Me.columncenter_Name = New Global.System.Data.DataColumn("center_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row whose cells are both DBNull, because neither column has a
        ''' default.
        ''' </summary>
        Public Function NewistCenterRow() As istCenterRow
            Return CType(Me.NewRow,istCenterRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow, so every row here is an istCenterRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCenterRow(builder)
        End Function

        ''' <summary>
        ''' Used when the base class builds row arrays, such as the result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCenterRow)
        End Function

        ''' <summary>
        ''' Removes without recording a deletion. Use the row's Delete when the change must survive
        ''' for an update.
        ''' </summary>
        Public Sub RemoveistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owner table, used for column lookups by the properties below.
        ''' </summary>
        Private tableistCenter As istCenterDataTable

        ''' <summary>
        ''' Only reachable from NewRowFromBuilder inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCenter = CType(Me.Table,istCenterDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when the cell is DBNull. That includes every row made by
        ''' NewistCenterRow before a value is set.
        ''' </summary>
        Public Property center_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Empty string returns normally. DBNull throws, so guard with Iscenter_NameNull.
        ''' </summary>
        Public Property center_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The guard for center_TechId. It is True on any fresh row from NewistCenterRow.
        ''' </summary>
        Public Function Iscenter_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TechIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value, which the column allows.
        ''' </summary>
        Public Sub Setcenter_TechIdNull()
            Me(Me.tableistCenter.center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The guard for center_Name.
        ''' </summary>
        Public Function Iscenter_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NameColumn)
        End Function

        ''' <summary>
        ''' Clears the name to DBNull.
        ''' </summary>
        Public Sub Setcenter_NameNull()
            Me(Me.tableistCenter.center_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Same shape as the centre table: two columns, no key, no defaults, and duplicates
        ''' allowed.
        ''' </summary>
        Private columnoffice_TechId As Global.System.Data.DataColumn
        Private columnoffice_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must stay "istOffice" for the dataset's InitVars lookup.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istOffice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property

        Public ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index from 0 to Count - 1.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index),istOfficeRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from this table and be detached.
        ''' </summary>
        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Example: AddistOfficeRow(4, "HQ") stores office_TechId 4 and office_Name "HQ". Both
        ''' cells are set, since the array spans both columns.
        ''' </summary>
        Public Overloads Function AddistOfficeRow(ByVal office_TechId As Integer, ByVal office_Name As String) As istOfficeRow
            Dim rowistOfficeRow As istOfficeRow = CType(Me.NewRow,istOfficeRow)
            Dim columnValuesArray() As Object = New Object() {office_TechId, office_Name}
            rowistOfficeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistOfficeRow)
            Return rowistOfficeRow
        End Function

        ''' <summary>
        ''' Enumerates DataRow objects, Deleted rows included.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy with fields rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function

        ''' <summary>
        ''' Name lookup. An absent column leaves the field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
        End Sub

        ''' <summary>
        ''' Order office_TechId, office_Name fixes the ItemArray positions used by AddistOfficeRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
        End Sub

        ''' <summary>
        ''' Detached row with both cells DBNull.
        ''' </summary>
        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function

        ''' <summary>
        ''' Makes the base NewRow produce istOfficeRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOfficeRow(builder)
        End Function

        ''' <summary>
        ''' Row type for arrays built by the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOfficeRow)
        End Function

        ''' <summary>
        ''' Removes immediately, with no Deleted state kept.
        ''' </summary>
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istOfficeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owner table cached at construction.
        ''' </summary>
        Private tableistOffice As istOfficeDataTable

        ''' <summary>
        ''' Rows are created only through the table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException on DBNull. Guard with Isoffice_TechIdNull.
        ''' </summary>
        Public Property office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistOffice.office_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull rule for the name.
        ''' </summary>
        Public Property office_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistOffice.office_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True on fresh rows, because there is no default.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_TechIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value.
        ''' </summary>
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableistOffice.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for office_Name.
        ''' </summary>
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_NameColumn)
        End Function

        ''' <summary>
        ''' Clears office_Name to DBNull.
        ''' </summary>
        Public Sub Setoffice_NameNull()
            Me(Me.tableistOffice.office_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Three columns, with no key or constraint. user_office_TechId is a plain integer with no
        ''' relation attached here.
        ''' </summary>
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn
        Private columnuser_office_TechId As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must stay "istUser".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property

        Public ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property

        Public ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Out-of-range indexes throw from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property

        ''' <summary>
        ''' Accepts only a detached row of this table.
        ''' </summary>
        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Argument order must match the column order user_TechId, user_Name, user_office_TechId.
        ''' Example: AddistUserRow(5, "Teller", 4) stores 4 as the office reference without checking
        ''' istOffice.
        ''' </summary>
        Public Overloads Function AddistUserRow(ByVal user_TechId As Integer, ByVal user_Name As String, ByVal user_office_TechId As Integer) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow,istUserRow)
            Dim columnValuesArray() As Object = New Object() {user_TechId, user_Name, user_office_TechId}
            rowistUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistUserRow)
            Return rowistUserRow
        End Function

        ''' <summary>
        ''' Deleted rows are included in the enumeration.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy, rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps copies typed as istUserDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function

        ''' <summary>
        ''' Three lookups by name. Each absent name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
            Me.columnuser_office_TechId = MyBase.Columns("user_office_TechId")
        End Sub

        ''' <summary>
        ''' Column order here fixes the three ItemArray slots in AddistUserRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
            Me.columnuser_office_TechId = New Global.System.Data.DataColumn("user_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_office_TechId)
        End Sub

        ''' <summary>
        ''' Detached row with all three cells DBNull.
        ''' </summary>
        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table an istUserRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function

        ''' <summary>
        ''' Row type for base-class arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function

        ''' <summary>
        ''' Immediate removal, with no deletion recorded.
        ''' </summary>
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owner table cached for column access.
        ''' </summary>
        Private tableistUser As istUserDataTable

        ''' <summary>
        ''' Created only through the table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub

        ''' <summary>
        ''' DBNull makes this getter throw StrongTypingException.
        ''' </summary>
        Public Property user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistUser.user_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty string returns normally. DBNull throws.
        ''' </summary>
        Public Property user_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistUser.user_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull rule. The value is returned as stored, with no lookup in istOffice.
        ''' </summary>
        Public Property user_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistUser.user_office_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guard for user_TechId.
        ''' </summary>
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TechIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value.
        ''' </summary>
        Public Sub Setuser_TechIdNull()
            Me(Me.tableistUser.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for user_Name.
        ''' </summary>
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NameColumn)
        End Function

        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for user_office_TechId.
        ''' </summary>
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_office_TechIdColumn)
        End Function

        ''' <summary>
        ''' Clears the office reference to DBNull.
        ''' </summary>
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableistUser.user_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two columns, no key. curr_UniId is a plain integer here, not auto-incremented, so
        ''' callers supply it.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must stay "istCurrency".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCurrency"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        ''' <summary>
        ''' Counts Deleted rows until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index from 0 to Count - 1.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property

        ''' <summary>
        ''' Detached rows of this table only.
        ''' </summary>
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Example: AddistCurrencyRow(1, "HUF") adds a row with curr_UniId 1. A second call with 1
        ''' is accepted too, since nothing enforces uniqueness.
        ''' </summary>
        Public Overloads Function AddistCurrencyRow(ByVal curr_UniId As Integer, ByVal curr_Name As String) As istCurrencyRow
            Dim rowistCurrencyRow As istCurrencyRow = CType(Me.NewRow,istCurrencyRow)
            Dim columnValuesArray() As Object = New Object() {curr_UniId, curr_Name}
            rowistCurrencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        ''' <summary>
        ''' Deleted rows included.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy, rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function

        ''' <summary>
        ''' Absent names leave fields Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' Column order fixes ItemArray positions.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub

        ''' <summary>
        ''' Detached row with both cells DBNull.
        ''' </summary>
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function

        ''' <summary>
        ''' Makes NewRow return istCurrencyRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function

        ''' <summary>
        ''' Row type for base-class arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' Removes immediately, with no Deleted state.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owner table cached at construction.
        ''' </summary>
        Private tableistCurrency As istCurrencyDataTable

        ''' <summary>
        ''' Created only through the table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException on DBNull.
        ''' </summary>
        Public Property curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCurrency.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull rule for the name.
        ''' </summary>
        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCurrency.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCurrency.curr_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guard for curr_UniId.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value.
        ''' </summary>
        Public Sub Setcurr_UniIdNull()
            Me(Me.tableistCurrency.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for curr_Name.
        ''' </summary>
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function

        ''' <summary>
        ''' Clears curr_Name to DBNull.
        ''' </summary>
        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istPaymentModeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two columns, no key or defaults.
        ''' </summary>
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        Private columnpaymode_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must stay "istPaymentMode".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPaymentMode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property

        Public ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property

        ''' <summary>
        ''' Includes Deleted rows until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the index.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPaymentModeRow
            Get
                Return CType(Me.Rows(index),istPaymentModeRow)
            End Get
        End Property

        ''' <summary>
        ''' Detached rows of this table only.
        ''' </summary>
        Public Overloads Sub AddistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Both cells are set from the arguments. Duplicate paymode_UniId values are accepted.
        ''' </summary>
        Public Overloads Function AddistPaymentModeRow(ByVal paymode_UniId As Integer, ByVal paymode_NameHun As String) As istPaymentModeRow
            Dim rowistPaymentModeRow As istPaymentModeRow = CType(Me.NewRow,istPaymentModeRow)
            Dim columnValuesArray() As Object = New Object() {paymode_UniId, paymode_NameHun}
            rowistPaymentModeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPaymentModeRow)
            Return rowistPaymentModeRow
        End Function

        ''' <summary>
        ''' Deleted rows included.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy with rebound fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPaymentModeDataTable = CType(MyBase.Clone,istPaymentModeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPaymentModeDataTable
        End Function

        ''' <summary>
        ''' Absent names leave fields Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
        End Sub

        ''' <summary>
        ''' Order paymode_UniId, paymode_NameHun fixes the ItemArray slots.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
        End Sub

        ''' <summary>
        ''' Detached row with both cells DBNull.
        ''' </summary>
        Public Function NewistPaymentModeRow() As istPaymentModeRow
            Return CType(Me.NewRow,istPaymentModeRow)
        End Function

        ''' <summary>
        ''' Makes NewRow return istPaymentModeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPaymentModeRow(builder)
        End Function

        ''' <summary>
        ''' Row type for base-class arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPaymentModeRow)
        End Function

        ''' <summary>
        ''' Immediate removal.
        ''' </summary>
        Public Sub RemoveistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPaymentModeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owner table cached for column access.
        ''' </summary>
        Private tableistPaymentMode As istPaymentModeDataTable

        ''' <summary>
        ''' Created only through the table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPaymentMode = CType(Me.Table,istPaymentModeDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException on DBNull.
        ''' </summary>
        Public Property paymode_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPaymentMode.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPaymentMode.paymode_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull rule.
        ''' </summary>
        Public Property paymode_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistPaymentMode.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPaymentMode.paymode_NameHunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guard for paymode_UniId.
        ''' </summary>
        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_UniIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value.
        ''' </summary>
        Public Sub Setpaymode_UniIdNull()
            Me(Me.tableistPaymentMode.paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for paymode_NameHun.
        ''' </summary>
        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_NameHunColumn)
        End Function

        ''' <summary>
        ''' Clears the name to DBNull.
        ''' </summary>
        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableistPaymentMode.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istBankAccountDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two columns, no key. The second column is named "Name" with no table prefix.
        ''' </summary>
        Private columnbankacc_UniId As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must stay "istBankAccount".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istBankAccount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property bankacc_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_UniId
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        ''' <summary>
        ''' Counts Deleted rows until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index from 0 to Count - 1.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istBankAccountRow
            Get
                Return CType(Me.Rows(index),istBankAccountRow)
            End Get
        End Property

        ''' <summary>
        ''' Detached rows of this table only.
        ''' </summary>
        Public Overloads Sub AddistBankAccountRow(ByVal row As istBankAccountRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The parameter Name fills the column "Name". Duplicate bankacc_UniId values are accepted.
        ''' </summary>
        Public Overloads Function AddistBankAccountRow(ByVal bankacc_UniId As Integer, ByVal Name As String) As istBankAccountRow
            Dim rowistBankAccountRow As istBankAccountRow = CType(Me.NewRow,istBankAccountRow)
            Dim columnValuesArray() As Object = New Object() {bankacc_UniId, Name}
            rowistBankAccountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistBankAccountRow)
            Return rowistBankAccountRow
        End Function

        ''' <summary>
        ''' Deleted rows included.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy with rebound fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBankAccountDataTable = CType(MyBase.Clone,istBankAccountDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBankAccountDataTable
        End Function

        ''' <summary>
        ''' Looks up "Name" exactly. A column renamed with a prefix would leave columnName Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbankacc_UniId = MyBase.Columns("bankacc_UniId")
            Me.columnName = MyBase.Columns("Name")
        End Sub

        ''' <summary>
        ''' Order bankacc_UniId, Name fixes the ItemArray slots.
        ''' </summary>
        Private Sub InitClass()
            Me.columnbankacc_UniId = New Global.System.Data.DataColumn("bankacc_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_UniId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
        End Sub

        ''' <summary>
        ''' Detached row with both cells DBNull.
        ''' </summary>
        Public Function NewistBankAccountRow() As istBankAccountRow
            Return CType(Me.NewRow,istBankAccountRow)
        End Function

        ''' <summary>
        ''' Makes NewRow return istBankAccountRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBankAccountRow(builder)
        End Function

        ''' <summary>
        ''' Row type for base-class arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBankAccountRow)
        End Function

        ''' <summary>
        ''' Immediate removal, with no deletion recorded.
        ''' </summary>
        Public Sub RemoveistBankAccountRow(ByVal row As istBankAccountRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istBankAccountRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owner table cached at construction.
        ''' </summary>
        Private tableistBankAccount As istBankAccountDataTable

        ''' <summary>
        ''' Created only through the table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBankAccount = CType(Me.Table,istBankAccountDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException on DBNull.
        ''' </summary>
        Public Property bankacc_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBankAccount.bankacc_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the "Name" column. DBNull throws, while an empty string returns normally.
        ''' </summary>
        Public Property Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBankAccount.NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guard for bankacc_UniId.
        ''' </summary>
        Public Function Isbankacc_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBankAccount.bankacc_UniIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value.
        ''' </summary>
        Public Sub Setbankacc_UniIdNull()
            Me(Me.tableistBankAccount.bankacc_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the Name column.
        ''' </summary>
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableistBankAccount.NameColumn)
        End Function

        ''' <summary>
        ''' Clears Name to DBNull.
        ''' </summary>
        Public Sub SetNameNull()
            Me(Me.tableistBankAccount.NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
