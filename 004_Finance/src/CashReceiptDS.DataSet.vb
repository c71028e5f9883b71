Option Strict Off
Option Explicit On

Partial Public Class CashReceiptDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Each field caches one typed table, so the public properties below can return it without
    ''' looking it up by name. InitClass fills these fields when the set is constructed. InitVars
    ''' refills them from the Tables collection after a clone. If code swaps a table object in
    ''' Tables without calling InitVars, the matching field still points at the old object.
    ''' </summary>
    Private tableistCashReceipt As istCashReceiptDataTable
    Private tableistCenter As istCenterDataTable
    Private tableistUser As istUserDataTable
    Private tableIssueNr As IssueNrDataTable
    Private tableistCashRegister As istCashRegisterDataTable
    Private tableistCurrency As istCurrencyDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistPretence As istPretenceDataTable
    Private tableistTokenType As istTokenTypeDataTable

    ''' <summary>
    ''' Builds the empty schema: the set-level settings such as name, XML namespace and locale, and
    ''' then the nine typed tables. No rows are loaded here; callers fill the tables after
    ''' construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup in the usual ISupportInitialize way. The
        ' set counts as initialising while InitClass adds tables and finishes its setup at
        ' EndInit, so InitClass must stay between the two calls.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility tells the designer to serialize the contents of the table rather than
    ''' assign a new table to this read-only property. The same attribute sits on every table
    ''' property below for the same reason.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCashReceipt() As istCashReceiptDataTable
        Get
            ' Returns the cached field. On a clone, it returns the clone's own table only after
            ' InitVars has run.
            Return Me.tableistCashReceipt
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCenter() As istCenterDataTable
        Get
            Return Me.tableistCenter
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    ''' <summary>
    ''' This table name has no ist prefix. It must still equal the TableName set in the IssueNr
    ''' table constructor, because InitVars finds the table by that exact string.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IssueNr() As IssueNrDataTable
        Get
            Return Me.tableIssueNr
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCashRegister() As istCashRegisterDataTable
        Get
            Return Me.tableistCashRegister
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPretence() As istPretenceDataTable
        Get
            Return Me.tableistPretence
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTokenType() As istTokenTypeDataTable
        Get
            Return Me.tableistTokenType
        End Get
    End Property

    ''' <summary>
    ''' Produces a structural copy of the whole set, without rows. The base Clone creates an
    ''' instance of this same derived class, which is why the CType to CashReceiptDS holds.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CashReceiptDS = CType(MyBase.Clone,CashReceiptDS)
        ' InitVars re-reads each typed table field, and through it each table's column fields,
        ' from the copy's own Tables collection by name. The typed properties of the returned copy
        ' then refer to the copy's tables and columns.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-binds every table field by name. A name missing from Tables yields Nothing; the guard
    ''' then skips that table's InitVars and its property returns Nothing. A table with the right
    ''' name but a plain DataTable type makes the CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistCashReceipt = CType(MyBase.Tables("istCashReceipt"),istCashReceiptDataTable)
        ' Each typed table has its own InitVars that re-binds its column fields the same way, so
        ' one call here refreshes both levels: tables, then the columns inside each.
        If (Not (Me.tableistCashReceipt) Is Nothing) Then
            Me.tableistCashReceipt.InitVars
        End If
        Me.tableistCenter = CType(MyBase.Tables("istCenter"),istCenterDataTable)
        If (Not (Me.tableistCenter) Is Nothing) Then
            Me.tableistCenter.InitVars
        End If
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        ' The lookup string must match the TableName assigned in the IssueNr table constructor.
        ' Renaming either side without the other leaves this field Nothing, with no error at this
        ' point.
        Me.tableIssueNr = CType(MyBase.Tables("IssueNr"),IssueNrDataTable)
        If (Not (Me.tableIssueNr) Is Nothing) Then
            Me.tableIssueNr.InitVars
        End If
        Me.tableistCashRegister = CType(MyBase.Tables("istCashRegister"),istCashRegisterDataTable)
        If (Not (Me.tableistCashRegister) Is Nothing) Then
            Me.tableistCashRegister.InitVars
        End If
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        Me.tableistOffice = CType(MyBase.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        Me.tableistPretence = CType(MyBase.Tables("istPretence"),istPretenceDataTable)
        If (Not (Me.tableistPretence) Is Nothing) Then
            Me.tableistPretence.InitVars
        End If
        ' This is the last of the nine lookups. Each lookup is independent, so a failed one for an
        ' earlier table does not stop the later ones from binding.
        Me.tableistTokenType = CType(MyBase.Tables("istTokenType"),istTokenTypeDataTable)
        If (Not (Me.tableistTokenType) Is Nothing) Then
            Me.tableistTokenType.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Runs once, from the constructor, between BeginInit and EndInit. It sets the set-level
    ''' properties first and then creates and registers each typed table.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML. XML or schema
        ' files read back into the set are matched against it.
        Me.DataSetName = "CashReceiptDS"
        ' With an empty Prefix, elements are written without a namespace prefix.
        Me.Prefix = ""
        ' This namespace is written on serialized XML output. XML read into the set is expected to
        ' use the same namespace.
        Me.Namespace = "http://www.tempuri.org/CashReceiptDS.xsd"
        ' A fixed culture, not the thread's current one, governs string comparison, sorting and
        ' case rules inside the tables. Select and sort results therefore come out the same on
        ' every machine. Tables added to the set take this locale unless they set their own.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With EnforceConstraints on, any unique or foreign-key constraint on the tables is
        ' checked as rows change, and a violation throws ConstraintException immediately. Turning
        ' it back on over data that already violates a constraint also throws.
        Me.EnforceConstraints = true
        ' Each table is created and then added to the set. The add order fixes the table's index
        ' in Tables: istCashReceipt is at 0, istCenter at 1 and so on, up to istTokenType at 8.
        ' Code that reaches a table by index depends on this order.
        Me.tableistCashReceipt = New istCashReceiptDataTable
        MyBase.Tables.Add(Me.tableistCashReceipt)
        Me.tableistCenter = New istCenterDataTable
        MyBase.Tables.Add(Me.tableistCenter)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableIssueNr = New IssueNrDataTable
        MyBase.Tables.Add(Me.tableIssueNr)
        Me.tableistCashRegister = New istCashRegisterDataTable
        MyBase.Tables.Add(Me.tableistCashRegister)
        Me.tableistCurrency = New istCurrencyDataTable
        MyBase.Tables.Add(Me.tableistCurrency)
        Me.tableistOffice = New istOfficeDataTable
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistPretence = New istPretenceDataTable
        MyBase.Tables.Add(Me.tableistPretence)
        Me.tableistTokenType = New istTokenTypeDataTable
        MyBase.Tables.Add(Me.tableistTokenType)
    End Sub

    ''' <summary>
    ''' This is the handler signature for the four typed row events of istCashReceiptDataTable. The
    ''' argument carries the affected row, already typed as istCashReceiptRow, together with the
    ''' DataRowAction.
    ''' </summary>
    Public Delegate Sub istCashReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As istCashReceiptRowChangeEvent)

    Partial Public Class istCashReceiptDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' These fields cache the receipt table's columns. The ColumnXxx properties hand them out,
        ''' so callers and the row class can address a column directly instead of looking it up by
        ''' name each time.
        ''' </summary>
        Private columncashrec_UniId As Global.System.Data.DataColumn
        Private columncashrec_SysActive As Global.System.Data.DataColumn
        Private columncashrec_cashreg_UniId As Global.System.Data.DataColumn
        Private columncashrec_office_TechId As Global.System.Data.DataColumn
        Private columncashrec_user_TechId As Global.System.Data.DataColumn
        Private columncashrec_res_TechId As Global.System.Data.DataColumn
        Private columncashrec_inv_UniId As Global.System.Data.DataColumn
        Private columncashrec_supp_UniId As Global.System.Data.DataColumn
        Private columncashrec_insinv_UniId As Global.System.Data.DataColumn
        Private columncashrec_tokentype_TechId As Global.System.Data.DataColumn
        Private columncashrec_Number As Global.System.Data.DataColumn
        Private columncashrec_Date As Global.System.Data.DataColumn
        Private columncashrec_Name As Global.System.Data.DataColumn
        Private columncashrec_curr_UniId As Global.System.Data.DataColumn
        Private columncashrec_PriceSum As Global.System.Data.DataColumn
        Private columncashrec_PricePayed As Global.System.Data.DataColumn
        Private columncashrec_PriceSumHUF As Global.System.Data.DataColumn
        ''' <summary>
        ''' Item, Price and PriceHUF each come as three numbered columns, 1 to 3. This is a fixed
        ''' width in the schema, not a child table, so a receipt holds at most three entries per
        ''' group.
        ''' </summary>
        Private columncashrec_Item1 As Global.System.Data.DataColumn
        Private columncashrec_Item2 As Global.System.Data.DataColumn
        Private columncashrec_Item3 As Global.System.Data.DataColumn
        Private columncashrec_Price1 As Global.System.Data.DataColumn
        Private columncashrec_Price2 As Global.System.Data.DataColumn
        Private columncashrec_Price3 As Global.System.Data.DataColumn
        Private columncashrec_PriceHUF1 As Global.System.Data.DataColumn
        Private columncashrec_PriceHUF2 As Global.System.Data.DataColumn
        Private columncashrec_PriceHUF3 As Global.System.Data.DataColumn
        Private columncashrec_pretence_UniId As Global.System.Data.DataColumn
        Private columncashrec_Printed As Global.System.Data.DataColumn
        Private columncashrec_Storno As Global.System.Data.DataColumn
        Private columncashrec_TransNumber As Global.System.Data.DataColumn
        Private columncashrec_BankAccountNumber As Global.System.Data.DataColumn
        Private columncashrec_TokenNumber As Global.System.Data.DataColumn
        Private columncashrec_TokenMemberNumber As Global.System.Data.DataColumn
        Private columncashrec_Delivered As Global.System.Data.DataColumn
        Private columncashrec_DeliveredDate As Global.System.Data.DataColumn
        Private columncashrec_PositionNumber As Global.System.Data.DataColumn
        Private columncashrec_TokenCardNumber As Global.System.Data.DataColumn
        Private columncashrec_TokenLicenseNumber As Global.System.Data.DataColumn
        Private columncashrec_BankReceiptNumber As Global.System.Data.DataColumn
        Private columncashrec_BankReceiptDate As Global.System.Data.DataColumn
        Private columncashrec_Comment As Global.System.Data.DataColumn
        Private columncashrec_PriceBase As Global.System.Data.DataColumn
        ''' <summary>
        ''' Only these two columns lack the cashrec_ prefix shared by every other column in this
        ''' table.
        ''' </summary>
        Private columnres_Number As Global.System.Data.DataColumn
        Private columnBankName As Global.System.Data.DataColumn
        ''' <summary>
        ''' These are the typed counterparts of the base RowChanging, RowChanged, RowDeleting and
        ''' RowDeleted events. Subscribers receive istCashReceiptRowChangeEvent instead of
        ''' DataRowChangeEventArgs, so no cast is needed.
        ''' </summary>
        Public Event istCashReceiptRowChanging As istCashReceiptRowChangeEventHandler
        Public Event istCashReceiptRowChanged As istCashReceiptRowChangeEventHandler
        Public Event istCashReceiptRowDeleting As istCashReceiptRowChangeEventHandler
        Public Event istCashReceiptRowDeleted As istCashReceiptRowChangeEventHandler

        ''' <summary>
        ''' TableName is assigned before InitClass because the set's InitVars finds this table by
        ''' that exact name. BeginInit and EndInit bracket the column setup.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCashReceipt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached column. Pass it to row accessors or IsNull instead of a column name
        ''' to avoid a string lookup.
        ''' </summary>
        Public ReadOnly Property cashrec_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_SysActive
            End Get
        End Property

        Public ReadOnly Property cashrec_cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_cashreg_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_office_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_user_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_res_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_inv_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_supp_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_insinv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_insinv_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_tokentype_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_tokentype_TechId
            End Get
        End Property

        Public ReadOnly Property cashrec_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Number
            End Get
        End Property

        Public ReadOnly Property cashrec_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Date
            End Get
        End Property

        Public ReadOnly Property cashrec_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Name
            End Get
        End Property

        Public ReadOnly Property cashrec_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_curr_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceSum
            End Get
        End Property

        Public ReadOnly Property cashrec_PricePayedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PricePayed
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceSumHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceSumHUF
            End Get
        End Property

        Public ReadOnly Property cashrec_Item1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item1
            End Get
        End Property

        Public ReadOnly Property cashrec_Item2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item2
            End Get
        End Property

        Public ReadOnly Property cashrec_Item3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Item3
            End Get
        End Property

        Public ReadOnly Property cashrec_Price1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price1
            End Get
        End Property

        Public ReadOnly Property cashrec_Price2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price2
            End Get
        End Property

        Public ReadOnly Property cashrec_Price3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Price3
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceHUF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF1
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceHUF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF2
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceHUF3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceHUF3
            End Get
        End Property

        Public ReadOnly Property cashrec_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_pretence_UniId
            End Get
        End Property

        Public ReadOnly Property cashrec_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Printed
            End Get
        End Property

        Public ReadOnly Property cashrec_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Storno
            End Get
        End Property

        Public ReadOnly Property cashrec_TransNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TransNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_BankAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankAccountNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_TokenNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_TokenMemberNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenMemberNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Delivered
            End Get
        End Property

        Public ReadOnly Property cashrec_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_DeliveredDate
            End Get
        End Property

        Public ReadOnly Property cashrec_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PositionNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_TokenCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenCardNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_TokenLicenseNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_TokenLicenseNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_BankReceiptNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankReceiptNumber
            End Get
        End Property

        Public ReadOnly Property cashrec_BankReceiptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_BankReceiptDate
            End Get
        End Property

        Public ReadOnly Property cashrec_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Comment
            End Get
        End Property

        Public ReadOnly Property cashrec_PriceBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_PriceBase
            End Get
        End Property

        Public ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property

        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides Count from property grids. The value is Rows.Count, which still
        ''' includes rows marked Deleted until AcceptChanges removes them. For example, three rows
        ''' with one deleted still count as 3.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The default indexer, table(i), returns row i cast to istCashReceiptRow. An index outside
        ''' 0 to Count-1 throws from the Rows collection; with three rows, index 3 fails.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCashReceiptRow
            Get
                Return CType(Me.Rows(index),istCashReceiptRow)
            End Get
        End Property

        ''' <summary>
        ''' Appends a row that was created by this table's NewRow. The base collection throws if the
        ''' row already belongs to a table, including this one.
        ''' </summary>
        Public Overloads Sub AddistCashReceiptRow(ByVal row As istCashReceiptRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the same Rows collection, so For Each over the table yields the typed rows as
        ''' Object. Adding or removing rows during the loop makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Returns a copy of the table's structure without its rows. Because of CreateInstance, the
        ''' base copy is an istCashReceiptDataTable, and InitVars then points the copy's column
        ''' fields at the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCashReceiptDataTable = CType(MyBase.Clone,istCashReceiptDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone and Copy call CreateInstance to make the new table. Returning this class
        ''' is what keeps the copies typed, so the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCashReceiptDataTable
        End Function

    End Class

    Partial Public Class istCashReceiptRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' IsNull tests the stored value for DBNull. The typed getters in this file throw
        ''' StrongTypingException on DBNull, so check this before reading.
        ''' </summary>
        Public Function Iscashrec_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_UniIdColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is the DBNull.Value object, so this stores a database null in the column.
        ''' It throws if the column has AllowDBNull set to False.
        ''' </summary>
        Public Sub Setcashrec_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCashReceiptRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Keeps the row and the action reported by the base event so handlers can read them
        ''' through Row and Action.
        ''' </summary>
        Public Sub New(ByVal row As istCashReceiptRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCashReceiptRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action tells which kind of change the event reports, such as Add, Change, Delete, Commit
        ''' or Rollback, so one handler can serve several kinds of change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the handler signature for the four typed row events of istCenterDataTable. The
    ''' argument carries the row typed as istCenterRow together with the action.
    ''' </summary>
    Public Delegate Sub istCenterRowChangeEventHandler(ByVal sender As Object, ByVal e As istCenterRowChangeEvent)

    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' These fields cache the center table's columns. They are filled by name in InitVars, so
        ''' each field name's string in that method must match the column's actual name.
        ''' </summary>
        Private columncenter_UniId As Global.System.Data.DataColumn
        Private columncenter_TechId As Global.System.Data.DataColumn
        Private columncenter_SysActive As Global.System.Data.DataColumn
        Private columncenter_MiteNia_UniId As Global.System.Data.DataColumn
        Private columncenter_Name As Global.System.Data.DataColumn
        Private columncenter_ShortName As Global.System.Data.DataColumn
        Private columncenter_PostCode As Global.System.Data.DataColumn
        Private columncenter_City As Global.System.Data.DataColumn
        Private columncenter_Address As Global.System.Data.DataColumn
        Private columncenter_Country As Global.System.Data.DataColumn
        Private columncenter_BillPostCode As Global.System.Data.DataColumn
        Private columncenter_BillCity As Global.System.Data.DataColumn
        Private columncenter_BillAddress As Global.System.Data.DataColumn
        Private columncenter_Telephone As Global.System.Data.DataColumn
        Private columncenter_Fax As Global.System.Data.DataColumn
        Private columncenter_Email As Global.System.Data.DataColumn
        Private columncenter_Web As Global.System.Data.DataColumn
        Private columncenter_TaxNumber As Global.System.Data.DataColumn
        Private columncenter_EUTaxNumber As Global.System.Data.DataColumn
        Private columncenter_Licence As Global.System.Data.DataColumn
        Private columncenter_Date As Global.System.Data.DataColumn
        Private columncenter_InvoiceCopy As Global.System.Data.DataColumn
        Private columncenter_InvoiceDeadLine As Global.System.Data.DataColumn
        ''' <summary>
        ''' GeneralProfit, the fee columns and the Storno columns are stored here as plain
        ''' per-center values. Nothing in this table derives one from another.
        ''' </summary>
        Private columncenter_GeneralProfit As Global.System.Data.DataColumn
        Private columncenter_ModifyFee As Global.System.Data.DataColumn
        Private columncenter_CancelFee As Global.System.Data.DataColumn
        Private columncenter_StornoFee As Global.System.Data.DataColumn
        Private columncenter_StornoNone As Global.System.Data.DataColumn
        Private columncenter_StornoInc As Global.System.Data.DataColumn
        Private columncenter_StornoAdd As Global.System.Data.DataColumn
        Private columncenter_StornoDateFrom As Global.System.Data.DataColumn
        Private columncenter_Proforma As Global.System.Data.DataColumn
        Private columncenter_CurrencyEnabled As Global.System.Data.DataColumn
        Private columncenter_ReceiptRequired As Global.System.Data.DataColumn
        Private columncenter_DetailedInvoice As Global.System.Data.DataColumn
        Private columncenter_ShowPaymentInvoice As Global.System.Data.DataColumn
        Private columncenter_ShowMite As Global.System.Data.DataColumn
        Private columncenter_StornoFullFillToday As Global.System.Data.DataColumn
        Private columncenter_defaultcurrency_UniId As Global.System.Data.DataColumn
        Private columncenter_bookkeeper_UniId As Global.System.Data.DataColumn
        Private columncenter_QUALARAFilePath As Global.System.Data.DataColumn
        Private columncenter_NUraIP As Global.System.Data.DataColumn
        Private columncenter_NALogin As Global.System.Data.DataColumn
        Private columncenter_NAPassword As Global.System.Data.DataColumn
        Private columncenter_MiteNiaSQLLogin As Global.System.Data.DataColumn
        Private columncenter_MiteNiaSQLPassword As Global.System.Data.DataColumn
        Private columncenter_FinancialClose As Global.System.Data.DataColumn
        Private columncenter_CompanyLogo As Global.System.Data.DataColumn
        Private columncenter_Lock As Global.System.Data.DataColumn
        Private columncenter_VersionMajor As Global.System.Data.DataColumn
        Private columncenter_VersionMinor As Global.System.Data.DataColumn
        Private columncenter_VersionBuild As Global.System.Data.DataColumn
        Private columncenter_PdfFilesPath As Global.System.Data.DataColumn
        Private columncenter_BookKeepingMarkDelivered As Global.System.Data.DataColumn
        Private columncenter_UsePartnerBookingCode As Global.System.Data.DataColumn
        ''' <summary>
        ''' These typed row events mirror the base row events for the center table, and handlers get
        ''' the row as istCenterRow.
        ''' </summary>
        Public Event istCenterRowChanging As istCenterRowChangeEventHandler
        Public Event istCenterRowChanged As istCenterRowChangeEventHandler
        Public Event istCenterRowDeleting As istCenterRowChangeEventHandler
        Public Event istCenterRowDeleted As istCenterRowChangeEventHandler

        ''' <summary>
        ''' Sets TableName before building the columns because the set's InitVars finds this table
        ''' by the string istCenter.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCenter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached column. After a clone, it returns the clone's own column once
        ''' InitVars has rebound it.
        ''' </summary>
        Public ReadOnly Property center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UniId
            End Get
        End Property

        Public ReadOnly Property center_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TechId
            End Get
        End Property

        Public ReadOnly Property center_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_SysActive
            End Get
        End Property

        Public ReadOnly Property center_MiteNia_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_MiteNia_UniId
            End Get
        End Property

        Public ReadOnly Property center_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property

        Public ReadOnly Property center_ShortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShortName
            End Get
        End Property

        Public ReadOnly Property center_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PostCode
            End Get
        End Property

        Public ReadOnly Property center_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_City
            End Get
        End Property

        Public ReadOnly Property center_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Address
            End Get
        End Property

        Public ReadOnly Property center_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Country
            End Get
        End Property

        Public ReadOnly Property center_BillPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillPostCode
            End Get
        End Property

        Public ReadOnly Property center_BillCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillCity
            End Get
        End Property

        Public ReadOnly Property center_BillAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BillAddress
            End Get
        End Property

        Public ReadOnly Property center_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Telephone
            End Get
        End Property

        Public ReadOnly Property center_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Fax
            End Get
        End Property

        Public ReadOnly Property center_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Email
            End Get
        End Property

        Public ReadOnly Property center_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Web
            End Get
        End Property

        Public ReadOnly Property center_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TaxNumber
            End Get
        End Property

        Public ReadOnly Property center_EUTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_EUTaxNumber
            End Get
        End Property

        Public ReadOnly Property center_LicenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Licence
            End Get
        End Property

        Public ReadOnly Property center_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Date
            End Get
        End Property

        Public ReadOnly Property center_InvoiceCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceCopy
            End Get
        End Property

        Public ReadOnly Property center_InvoiceDeadLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceDeadLine
            End Get
        End Property

        Public ReadOnly Property center_GeneralProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GeneralProfit
            End Get
        End Property

        Public ReadOnly Property center_ModifyFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ModifyFee
            End Get
        End Property

        Public ReadOnly Property center_CancelFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CancelFee
            End Get
        End Property

        Public ReadOnly Property center_StornoFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoFee
            End Get
        End Property

        Public ReadOnly Property center_StornoNoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoNone
            End Get
        End Property

        Public ReadOnly Property center_StornoIncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoInc
            End Get
        End Property

        Public ReadOnly Property center_StornoAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoAdd
            End Get
        End Property

        Public ReadOnly Property center_StornoDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoDateFrom
            End Get
        End Property

        Public ReadOnly Property center_ProformaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Proforma
            End Get
        End Property

        Public ReadOnly Property center_CurrencyEnabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CurrencyEnabled
            End Get
        End Property

        Public ReadOnly Property center_ReceiptRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReceiptRequired
            End Get
        End Property

        Public ReadOnly Property center_DetailedInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DetailedInvoice
            End Get
        End Property

        Public ReadOnly Property center_ShowPaymentInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShowPaymentInvoice
            End Get
        End Property

        Public ReadOnly Property center_ShowMiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ShowMite
            End Get
        End Property

        Public ReadOnly Property center_StornoFullFillTodayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoFullFillToday
            End Get
        End Property

        Public ReadOnly Property center_defaultcurrency_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_defaultcurrency_UniId
            End Get
        End Property

        Public ReadOnly Property center_bookkeeper_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_bookkeeper_UniId
            End Get
        End Property

        Public ReadOnly Property center_QUALARAFilePathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_QUALARAFilePath
            End Get
        End Property

        Public ReadOnly Property center_NUraIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NUraIP
            End Get
        End Property

        Public ReadOnly Property center_NALoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NALogin
            End Get
        End Property

        Public ReadOnly Property center_NAPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NAPassword
            End Get
        End Property

        Public ReadOnly Property center_MiteNiaSQLLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_MiteNiaSQLLogin
            End Get
        End Property

        Public ReadOnly Property center_MiteNiaSQLPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_MiteNiaSQLPassword
            End Get
        End Property

        Public ReadOnly Property center_FinancialCloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FinancialClose
            End Get
        End Property

        Public ReadOnly Property center_CompanyLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CompanyLogo
            End Get
        End Property

        Public ReadOnly Property center_LockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Lock
            End Get
        End Property

        Public ReadOnly Property center_VersionMajorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VersionMajor
            End Get
        End Property

        Public ReadOnly Property center_VersionMinorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VersionMinor
            End Get
        End Property

        Public ReadOnly Property center_VersionBuildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VersionBuild
            End Get
        End Property

        Public ReadOnly Property center_PdfFilesPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PdfFilesPath
            End Get
        End Property

        Public ReadOnly Property center_BookKeepingMarkDeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BookKeepingMarkDelivered
            End Get
        End Property

        Public ReadOnly Property center_UsePartnerBookingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UsePartnerBookingCode
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides this from property grids. It returns Rows.Count, which includes
        ''' rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the index to istCenterRow. The cast relies on the table creating typed
        ''' rows, and an out-of-range index throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCenterRow
            Get
                Return CType(Me.Rows(index),istCenterRow)
            End Get
        End Property

        ''' <summary>
        ''' Appends an istCenterRow made by this table. Adding it twice, or adding a row from
        ''' another table, throws.
        ''' </summary>
        Public Overloads Sub AddistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Returns the Rows enumerator, so For Each sees the same rows, in the same order, as the
        ''' indexer.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Structural copy without rows. InitVars runs on the copy so its column fields refer to
        ''' the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCenterDataTable = CType(MyBase.Clone,istCenterDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Supplies the instance that the base Clone and Copy build on, keeping their results typed
        ''' as istCenterDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCenterDataTable
        End Function

        ''' <summary>
        ''' Re-binds every column field by name after a clone. A missing name sets that field to
        ''' Nothing; nothing fails here, and the error appears only when code later uses the
        ''' matching ColumnXxx property.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup string must stay identical to the column's name in the schema. A typo
            ' here does not throw; it only leaves the field Nothing.
            Me.columncenter_UniId = MyBase.Columns("center_UniId")
            Me.columncenter_TechId = MyBase.Columns("center_TechId")
            Me.columncenter_SysActive = MyBase.Columns("center_SysActive")
            Me.columncenter_MiteNia_UniId = MyBase.Columns("center_MiteNia_UniId")
            Me.columncenter_Name = MyBase.Columns("center_Name")
            Me.columncenter_ShortName = MyBase.Columns("center_ShortName")
            Me.columncenter_PostCode = MyBase.Columns("center_PostCode")
            Me.columncenter_City = MyBase.Columns("center_City")
            Me.columncenter_Address = MyBase.Columns("center_Address")
            Me.columncenter_Country = MyBase.Columns("center_Country")
            Me.columncenter_BillPostCode = MyBase.Columns("center_BillPostCode")
            Me.columncenter_BillCity = MyBase.Columns("center_BillCity")
            Me.columncenter_BillAddress = MyBase.Columns("center_BillAddress")
            Me.columncenter_Telephone = MyBase.Columns("center_Telephone")
            Me.columncenter_Fax = MyBase.Columns("center_Fax")
            Me.columncenter_Email = MyBase.Columns("center_Email")
            Me.columncenter_Web = MyBase.Columns("center_Web")
            Me.columncenter_TaxNumber = MyBase.Columns("center_TaxNumber")
            Me.columncenter_EUTaxNumber = MyBase.Columns("center_EUTaxNumber")
            Me.columncenter_Licence = MyBase.Columns("center_Licence")
            Me.columncenter_Date = MyBase.Columns("center_Date")
            Me.columncenter_InvoiceCopy = MyBase.Columns("center_InvoiceCopy")
            Me.columncenter_InvoiceDeadLine = MyBase.Columns("center_InvoiceDeadLine")
            Me.columncenter_GeneralProfit = MyBase.Columns("center_GeneralProfit")
            Me.columncenter_ModifyFee = MyBase.Columns("center_ModifyFee")
            Me.columncenter_CancelFee = MyBase.Columns("center_CancelFee")
            Me.columncenter_StornoFee = MyBase.Columns("center_StornoFee")
            Me.columncenter_StornoNone = MyBase.Columns("center_StornoNone")
            Me.columncenter_StornoInc = MyBase.Columns("center_StornoInc")
            Me.columncenter_StornoAdd = MyBase.Columns("center_StornoAdd")
            Me.columncenter_StornoDateFrom = MyBase.Columns("center_StornoDateFrom")
            Me.columncenter_Proforma = MyBase.Columns("center_Proforma")
            Me.columncenter_CurrencyEnabled = MyBase.Columns("center_CurrencyEnabled")
            Me.columncenter_ReceiptRequired = MyBase.Columns("center_ReceiptRequired")
            Me.columncenter_DetailedInvoice = MyBase.Columns("center_DetailedInvoice")
            Me.columncenter_ShowPaymentInvoice = MyBase.Columns("center_ShowPaymentInvoice")
            Me.columncenter_ShowMite = MyBase.Columns("center_ShowMite")
            Me.columncenter_StornoFullFillToday = MyBase.Columns("center_StornoFullFillToday")
            Me.columncenter_defaultcurrency_UniId = MyBase.Columns("center_defaultcurrency_UniId")
            Me.columncenter_bookkeeper_UniId = MyBase.Columns("center_bookkeeper_UniId")
            Me.columncenter_QUALARAFilePath = MyBase.Columns("center_QUALARAFilePath")
            Me.columncenter_NUraIP = MyBase.Columns("center_NUraIP")
            Me.columncenter_NALogin = MyBase.Columns("center_NALogin")
            Me.columncenter_NAPassword = MyBase.Columns("center_NAPassword")
            Me.columncenter_MiteNiaSQLLogin = MyBase.Columns("center_MiteNiaSQLLogin")
            Me.columncenter_MiteNiaSQLPassword = MyBase.Columns("center_MiteNiaSQLPassword")
            Me.columncenter_FinancialClose = MyBase.Columns("center_FinancialClose")
            Me.columncenter_CompanyLogo = MyBase.Columns("center_CompanyLogo")
            Me.columncenter_Lock = MyBase.Columns("center_Lock")
            Me.columncenter_VersionMajor = MyBase.Columns("center_VersionMajor")
            Me.columncenter_VersionMinor = MyBase.Columns("center_VersionMinor")
            Me.columncenter_VersionBuild = MyBase.Columns("center_VersionBuild")
            Me.columncenter_PdfFilesPath = MyBase.Columns("center_PdfFilesPath")
            Me.columncenter_BookKeepingMarkDelivered = MyBase.Columns("center_BookKeepingMarkDelivered")
            Me.columncenter_UsePartnerBookingCode = MyBase.Columns("center_UsePartnerBookingCode")
        End Sub

    End Class

    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Tests the stored value of this column for DBNull. Only some columns of this table have
        ''' an IsNull and SetNull pair.
        ''' </summary>
        Public Function Iscenter_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniIdColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into the column, which raises the row's change events. The column must
        ''' allow DBNull or the assignment throws.
        ''' </summary>
        Public Sub Setcenter_UniIdNull()
            Me(Me.tableistCenter.center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each IsNull/SetNull pair follows the same rule: Is reports DBNull without throwing, and
        ''' Set stores DBNull.Value through the row indexer.
        ''' </summary>
        Public Function Iscenter_NAPasswordNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NAPasswordColumn)
        End Function

        Public Sub Setcenter_NAPasswordNull()
            Me(Me.tableistCenter.center_NAPasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_MiteNiaSQLLoginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MiteNiaSQLLoginColumn)
        End Function

        Public Sub Setcenter_MiteNiaSQLLoginNull()
            Me(Me.tableistCenter.center_MiteNiaSQLLoginColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_MiteNiaSQLPasswordNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MiteNiaSQLPasswordColumn)
        End Function

        Public Sub Setcenter_MiteNiaSQLPasswordNull()
            Me(Me.tableistCenter.center_MiteNiaSQLPasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_FinancialCloseNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FinancialCloseColumn)
        End Function

        Public Sub Setcenter_FinancialCloseNull()
            Me(Me.tableistCenter.center_FinancialCloseColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The null test works the same for every column type, so it also serves to check whether
        ''' the stored logo value is present before reading it.
        ''' </summary>
        Public Function Iscenter_CompanyLogoNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CompanyLogoColumn)
        End Function

        Public Sub Setcenter_CompanyLogoNull()
            Me(Me.tableistCenter.center_CompanyLogoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_LockNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_LockColumn)
        End Function

        Public Sub Setcenter_LockNull()
            Me(Me.tableistCenter.center_LockColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_VersionMajorNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VersionMajorColumn)
        End Function

        Public Sub Setcenter_VersionMajorNull()
            Me(Me.tableistCenter.center_VersionMajorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_VersionMinorNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VersionMinorColumn)
        End Function

        Public Sub Setcenter_VersionMinorNull()
            Me(Me.tableistCenter.center_VersionMinorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_VersionBuildNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VersionBuildColumn)
        End Function

        Public Sub Setcenter_VersionBuildNull()
            Me(Me.tableistCenter.center_VersionBuildColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_PdfFilesPathNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PdfFilesPathColumn)
        End Function

        Public Sub Setcenter_PdfFilesPathNull()
            Me(Me.tableistCenter.center_PdfFilesPathColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_BookKeepingMarkDeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn)
        End Function

        Public Sub Setcenter_BookKeepingMarkDeliveredNull()
            Me(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_UsePartnerBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UsePartnerBookingCodeColumn)
        End Function

        Public Sub Setcenter_UsePartnerBookingCodeNull()
            Me(Me.tableistCenter.center_UsePartnerBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for the typed center-row events. It holds the affected row and the action
    ''' from the base DataRowChangeEventArgs.
    ''' </summary>
    Public Class istCenterRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Both fields are set once in the constructor. Only getters expose them, so handlers
        ''' cannot change what the event reports.
        ''' </summary>
        Private eventRow As istCenterRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Takes the row already cast by the table, so handlers get an istCenterRow directly.
        ''' </summary>
        Public Sub New(ByVal row As istCenterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCenterRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Action reports the kind of change, such as Add or Delete, so one handler can tell the
        ''' cases apart.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the handler signature for the typed row events of istUserDataTable, with the row
    ''' typed as istUserRow.
    ''' </summary>
    Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' These fields cache the user table's columns. InitVars rebinds them by name whenever the
        ''' table is cloned.
        ''' </summary>
        Private columnuser_UniId As Global.System.Data.DataColumn
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_SysActive As Global.System.Data.DataColumn
        Private columnuser_office_TechId As Global.System.Data.DataColumn
        Private columnuser_changeoffice_TechId As Global.System.Data.DataColumn
        Private columnuser_ChangeDateTo As Global.System.Data.DataColumn
        Private columnuser_ChangeDateFrom As Global.System.Data.DataColumn
        Private columnuser_Login As Global.System.Data.DataColumn
        Private columnuser_Password As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn
        Private columnuser_Nick As Global.System.Data.DataColumn
        Private columnuser_Active As Global.System.Data.DataColumn
        Private columnuser_Code As Global.System.Data.DataColumn
        Private columnuser_Activity As Global.System.Data.DataColumn
        Private columnuser_DateOfBirth As Global.System.Data.DataColumn
        Private columnuser_BirthPlace As Global.System.Data.DataColumn
        Private columnuser_MotherName As Global.System.Data.DataColumn
        Private columnuser_MaidenName As Global.System.Data.DataColumn
        Private columnuser_IDCardNumber As Global.System.Data.DataColumn
        Private columnuser_TAJNumber As Global.System.Data.DataColumn
        Private columnuser_TaxNumber As Global.System.Data.DataColumn
        Private columnuser_PensionOrg As Global.System.Data.DataColumn
        Private columnuser_PensionNumber As Global.System.Data.DataColumn
        Private columnuser_DateOfJoin As Global.System.Data.DataColumn
        Private columnuser_DateOfLeave As Global.System.Data.DataColumn
        Private columnuser_Holidays As Global.System.Data.DataColumn
        ''' <summary>
        ''' These typed events are raised for changes to user rows in the same way as the base row
        ''' events.
        ''' </summary>
        Public Event istUserRowChanging As istUserRowChangeEventHandler
        Public Event istUserRowChanged As istUserRowChangeEventHandler
        Public Event istUserRowDeleting As istUserRowChangeEventHandler
        Public Event istUserRowDeleted As istUserRowChangeEventHandler

        ''' <summary>
        ''' TableName istUser is set before InitClass so that the set's InitVars can find this table
        ''' under that name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached column, so callers avoid a lookup by name.
        ''' </summary>
        Public ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property

        Public ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property

        Public ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property

        Public ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property

        Public ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property

        Public ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property

        Public ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property

        Public ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property

        Public ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property

        Public ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property

        Public ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property

        Public ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property

        Public ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property

        Public ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property

        Public ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property

        Public ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property

        Public ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property

        Public ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property

        Public ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property

        Public ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property

        Public ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property

        Public ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property

        Public ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property

        Public ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property

        Public ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property

        Public ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) keeps this out of property grids. It reports Rows.Count, with
        ''' deleted-but-unaccepted rows included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at the index as istUserRow; a negative index or one at or past Count
        ''' throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row produced by this table's NewRow. Adding it raises RowChanging and RowChanged
        ''' with the Add action.
        ''' </summary>
        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so changing the collection during For Each throws.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema only. InitVars then binds the copy's fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returning this class makes the base Clone and Copy produce an istUserDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function

        ''' <summary>
        ''' Rebinds all column fields of the user table by name. An absent name leaves that field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnuser_UniId = MyBase.Columns("user_UniId")
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_SysActive = MyBase.Columns("user_SysActive")
            Me.columnuser_office_TechId = MyBase.Columns("user_office_TechId")
            Me.columnuser_changeoffice_TechId = MyBase.Columns("user_changeoffice_TechId")
            Me.columnuser_ChangeDateTo = MyBase.Columns("user_ChangeDateTo")
            Me.columnuser_ChangeDateFrom = MyBase.Columns("user_ChangeDateFrom")
            Me.columnuser_Login = MyBase.Columns("user_Login")
            Me.columnuser_Password = MyBase.Columns("user_Password")
            Me.columnuser_Name = MyBase.Columns("user_Name")
            Me.columnuser_Nick = MyBase.Columns("user_Nick")
            Me.columnuser_Active = MyBase.Columns("user_Active")
            Me.columnuser_Code = MyBase.Columns("user_Code")
            Me.columnuser_Activity = MyBase.Columns("user_Activity")
            Me.columnuser_DateOfBirth = MyBase.Columns("user_DateOfBirth")
            Me.columnuser_BirthPlace = MyBase.Columns("user_BirthPlace")
            Me.columnuser_MotherName = MyBase.Columns("user_MotherName")
            Me.columnuser_MaidenName = MyBase.Columns("user_MaidenName")
            Me.columnuser_IDCardNumber = MyBase.Columns("user_IDCardNumber")
            Me.columnuser_TAJNumber = MyBase.Columns("user_TAJNumber")
            Me.columnuser_TaxNumber = MyBase.Columns("user_TaxNumber")
            Me.columnuser_PensionOrg = MyBase.Columns("user_PensionOrg")
            Me.columnuser_PensionNumber = MyBase.Columns("user_PensionNumber")
            Me.columnuser_DateOfJoin = MyBase.Columns("user_DateOfJoin")
            Me.columnuser_DateOfLeave = MyBase.Columns("user_DateOfLeave")
            Me.columnuser_Holidays = MyBase.Columns("user_Holidays")
        End Sub

    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Returns True when the stored value is DBNull. Typed getters on this row throw in that
        ''' case, so call this first.
        ''' </summary>
        Public Function Isuser_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value in the column. It throws if the column disallows nulls.
        ''' </summary>
        Public Sub Setuser_UniIdNull()
            Me(Me.tableistUser.user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null check for the last column of the user table. It follows the same rule as the other
        ''' IsNull methods.
        ''' </summary>
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_HolidaysColumn)
        End Function

        Public Sub Setuser_HolidaysNull()
            Me(Me.tableistUser.user_HolidaysColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for typed user-row events. It carries the row and the action unchanged from
    ''' the base event.
    ''' </summary>
    Public Class istUserRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istUserRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row comes in already cast by the raising table, so handlers get an istUserRow
        ''' without casting.
        ''' </summary>
        Public Sub New(ByVal row As istUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istUserRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the handler signature for the four typed IssueNr row events. The argument carries
    ''' the row typed as IssueNrRow and the action.
    ''' </summary>
    Public Delegate Sub IssueNrRowChangeEventHandler(ByVal sender As Object, ByVal e As IssueNrRowChangeEvent)

    Partial Public Class IssueNrDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the two columns of the IssueNr table. InitClass fills them on
        ''' construction, and InitVars fills them on a clone.
        ''' </summary>
        Private columnNr As Global.System.Data.DataColumn
        Private columncashrec_UniId As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set to IssueNr before InitClass, matching the name the set's InitVars looks
        ''' up. BeginInit and EndInit bracket the column setup.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "IssueNr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached Nr column, for use with IsNull or the row indexer without a name
        ''' lookup.
        ''' </summary>
        Public ReadOnly Property NrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNr
            End Get
        End Property

        Public ReadOnly Property cashrec_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_UniId
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides this from property grids. Rows marked Deleted but not yet
        ''' accepted are still counted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns row index cast to IssueNrRow. With two rows, indexes 0 and 1 work and 2 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As IssueNrRow
            Get
                Return CType(Me.Rows(index),IssueNrRow)
            End Get
        End Property

        ''' <summary>
        ''' The typed row events are raised by the OnRowXxx overrides below, each after the base
        ''' event of the same kind.
        ''' </summary>
        Public Event IssueNrRowChanging As IssueNrRowChangeEventHandler
        Public Event IssueNrRowChanged As IssueNrRowChangeEventHandler
        Public Event IssueNrRowDeleting As IssueNrRowChangeEventHandler
        Public Event IssueNrRowDeleted As IssueNrRowChangeEventHandler

        ''' <summary>
        ''' Adds an existing IssueNrRow, typically one from NewIssueNrRow. A row already in a table
        ''' is rejected by the base collection.
        ''' </summary>
        Public Overloads Sub AddIssueNrRow(ByVal row As IssueNrRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and appends a row in one call, and returns it so the caller can keep a
        ''' reference. ItemArray assigns by position, so the array order must match the column order
        ''' from InitClass. For example, AddIssueNrRow(5, 42) gives Nr = 5 and cashrec_UniId = 42.
        ''' </summary>
        Public Overloads Function AddIssueNrRow(ByVal Nr As Integer, ByVal cashrec_UniId As Integer) As IssueNrRow
            ' NewRow goes through NewRowFromBuilder, so the cast to IssueNrRow holds. The row
            ' stays detached until Rows.Add.
            Dim rowIssueNrRow As IssueNrRow = CType(Me.NewRow,IssueNrRow)
            ' Nr comes first and cashrec_UniId second, the same as ordinals 0 and 1 in InitClass.
            ' Swapping either order silently swaps the two stored values.
            Dim columnValuesArray() As Object = New Object() {Nr, cashrec_UniId}
            rowIssueNrRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and then RowChanged with the Add action, so the typed
            ' IssueNr events fire before the row is returned.
            Me.Rows.Add(rowIssueNrRow)
            Return rowIssueNrRow
        End Function

        ''' <summary>
        ''' Returns the Rows enumerator, which yields IssueNrRow objects as Object in row order.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the two-column schema without rows. InitVars points the copy's fields at its own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IssueNrDataTable = CType(MyBase.Clone,IssueNrDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone and Copy create their new table through this method, so the copy is an
        ''' IssueNrDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IssueNrDataTable
        End Function

        ''' <summary>
        ''' Rebinds both column fields by name. If a column called Nr or cashrec_UniId is absent,
        ''' that field becomes Nothing and the matching row property fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNr = MyBase.Columns("Nr")
            Me.columncashrec_UniId = MyBase.Columns("cashrec_UniId")
        End Sub

        ''' <summary>
        ''' Creates both columns as Integer, with no expression and Element mapping, so each value
        ''' is written as a child element in XML. The add order fixes Nr at ordinal 0 and
        ''' cashrec_UniId at 1, which the value-list AddIssueNrRow relies on.
        ''' </summary>
        Private Sub InitClass()
            ' A new column has DBNull as its default value. A fresh row therefore holds DBNull
            ' here until Nr is assigned, and reading Nr before that throws.
            Me.columnNr = New Global.System.Data.DataColumn("Nr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNr)
            Me.columncashrec_UniId = New Global.System.Data.DataColumn("cashrec_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashrec_UniId)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with default values. It becomes part of the table only
        ''' after AddIssueNrRow(row).
        ''' </summary>
        Public Function NewIssueNrRow() As IssueNrRow
            Return CType(Me.NewRow,IssueNrRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this factory, so every row this table creates is an IssueNrRow.
        ''' The casts in the indexer, events and AddIssueNrRow depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IssueNrRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the row type. Row arrays it builds, such as those returned by
        ''' Select, then hold IssueNrRow elements and can be cast to that type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IssueNrRow)
        End Function

        ''' <summary>
        ''' The base call raises the untyped RowChanged event first, and then the typed event
        ''' follows. Untyped handlers therefore run first, and if one of them throws, the typed
        ''' event is not raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Row can be cast because the table creates only IssueNrRow objects. The new event
            ' argument copies the action as reported.
            RaiseEvent IssueNrRowChanged(Me, New IssueNrRowChangeEvent(CType(e.Row,IssueNrRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowChanging fires before a change is committed to the row. A handler of either event
        ''' that throws stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IssueNrRowChanging(Me, New IssueNrRowChangeEvent(CType(e.Row,IssueNrRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowDeleted fires after Delete has marked the row. Reading the row's current values in a
        ''' handler then throws, because a deleted row has no current version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IssueNrRowDeleted(Me, New IssueNrRowChangeEvent(CType(e.Row,IssueNrRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowDeleting fires before the row is marked Deleted. Throwing from a handler stops the
        ''' deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IssueNrRowDeleting(Me, New IssueNrRowChangeEvent(CType(e.Row,IssueNrRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted as row.Delete does.
        ''' No pending deletion is kept for a later update, and removing a row that is not in this
        ''' table throws.
        ''' </summary>
        Public Sub RemoveIssueNrRow(ByVal row As IssueNrRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class IssueNrRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, typed, cached so the properties can reach its column fields without
        ''' casting Me.Table each time.
        ''' </summary>
        Private tableIssueNr As IssueNrDataTable

        ''' <summary>
        ''' Friend, so rows are created inside this assembly, through NewRowFromBuilder. The builder
        ''' ties the row to its table before the constructor body runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the row to its table, so Me.Table is set
            ' and the cast gives the owning IssueNrDataTable.
            Me.tableIssueNr = CType(Me.Table,IssueNrDataTable)
        End Sub

        ''' <summary>
        ''' The stored value is an Object. Converting DBNull to Integer raises InvalidCastException,
        ''' which the getter rethrows as StrongTypingException with the original as inner exception.
        ''' For example, after SetNrNull, reading Nr throws and IsNrNull returns True.
        ''' </summary>
        Public Property Nr() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.NrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Stores the Integer through the row indexer, which raises the table's change
                ' events. An Integer cannot carry null, so clearing the value needs SetNrNull.
                Me(Me.tableIssueNr.NrColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Nr: reading it while the column holds DBNull throws
        ''' StrongTypingException, and writing it raises change events.
        ''' </summary>
        Public Property cashrec_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.cashrec_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableIssueNr.cashrec_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Safe-to-call test for DBNull in Nr. Use it before the Nr getter on rows that may be
        ''' null, such as fresh ones from NewIssueNrRow.
        ''' </summary>
        Public Function IsNrNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.NrColumn)
        End Function

        ''' <summary>
        ''' Marks Nr as null by storing DBNull.Value. The column was created with default settings,
        ''' which allow DBNull.
        ''' </summary>
        Public Sub SetNrNull()
            Me(Me.tableIssueNr.NrColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests cashrec_UniId for DBNull without the exception the typed getter would raise.
        ''' </summary>
        Public Function Iscashrec_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.cashrec_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clears cashrec_UniId to DBNull, after which its getter throws until a value is assigned
        ''' again.
        ''' </summary>
        Public Sub Setcashrec_UniIdNull()
            Me(Me.tableIssueNr.cashrec_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for the typed IssueNr events. It holds the row and the action captured from
    ''' the base event.
    ''' </summary>
    Public Class IssueNrRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As IssueNrRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Both values are stored once. Because there are only getters, handlers see exactly what
        ''' the table reported.
        ''' </summary>
        Public Sub New(ByVal row As IssueNrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As IssueNrRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' For example, the Add action arrives when AddIssueNrRow appends a row, and Delete arrives
        ''' when a row's Delete is called.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the handler signature for the typed istCashRegister row events, with the row typed
    ''' as istCashRegisterRow.
    ''' </summary>
    Public Delegate Sub istCashRegisterRowChangeEventHandler(ByVal sender As Object, ByVal e As istCashRegisterRowChangeEvent)

    Partial Public Class istCashRegisterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the two register columns. InitClass sets them at construction and
        ''' InitVars sets them after a clone.
        ''' </summary>
        Private columncashreg_UniId As Global.System.Data.DataColumn
        Private columncashreg_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must be istCashRegister so the set's InitVars binds this table. InitClass runs
        ''' between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCashRegister"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached key column, so callers avoid a name lookup.
        ''' </summary>
        Public ReadOnly Property cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_UniId
            End Get
        End Property

        Public ReadOnly Property cashreg_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Name
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. The count includes rows that are marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at the index as istCashRegisterRow, and throws for an index outside the
        ''' Rows range.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCashRegisterRow
            Get
                Return CType(Me.Rows(index),istCashRegisterRow)
            End Get
        End Property

        ''' <summary>
        ''' These events are raised from the OnRowXxx overrides below, after the base event of the
        ''' same kind.
        ''' </summary>
        Public Event istCashRegisterRowChanging As istCashRegisterRowChangeEventHandler
        Public Event istCashRegisterRowChanged As istCashRegisterRowChangeEventHandler
        Public Event istCashRegisterRowDeleting As istCashRegisterRowChangeEventHandler
        Public Event istCashRegisterRowDeleted As istCashRegisterRowChangeEventHandler

        ''' <summary>
        ''' Adds a row from NewistCashRegisterRow. The base collection rejects rows that already
        ''' belong to a table.
        ''' </summary>
        Public Overloads Sub AddistCashRegisterRow(ByVal row As istCashRegisterRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and appends a row from values and returns it. The values go in by position:
        ''' AddistCashRegisterRow(2, "Front") sets cashreg_UniId = 2 and cashreg_Name = "Front".
        ''' </summary>
        Public Overloads Function AddistCashRegisterRow(ByVal cashreg_UniId As Integer, ByVal cashreg_Name As String) As istCashRegisterRow
            Dim rowistCashRegisterRow As istCashRegisterRow = CType(Me.NewRow,istCashRegisterRow)
            ' The array order must equal the column order from InitClass, Integer key first and
            ' then name. A mismatch stores the values in the wrong columns or fails the type
            ' conversion.
            Dim columnValuesArray() As Object = New Object() {cashreg_UniId, cashreg_Name}
            rowistCashRegisterRow.ItemArray = columnValuesArray
            ' Appending raises RowChanging and RowChanged with the Add action, so subscribers of
            ' the typed events see the row before it is returned.
            Me.Rows.Add(rowistCashRegisterRow)
            Return rowistCashRegisterRow
        End Function

        ''' <summary>
        ''' For Each over the table walks Rows in order and yields istCashRegisterRow objects as
        ''' Object.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds the copy's column fields through InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCashRegisterDataTable = CType(MyBase.Clone,istCashRegisterDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base Clone and Copy, keeping the copy an istCashRegisterDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCashRegisterDataTable
        End Function

        ''' <summary>
        ''' Rebinds the two column fields by their names. A missing column leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncashreg_UniId = MyBase.Columns("cashreg_UniId")
            Me.columncashreg_Name = MyBase.Columns("cashreg_Name")
        End Sub

        ''' <summary>
        ''' Creates an Integer key column and a String name column, both with Element mapping. The
        ''' order sets ordinals 0 and 1 for the value-list add.
        ''' </summary>
        Private Sub InitClass()
            ' A new column defaults to DBNull, so a row from NewistCashRegisterRow throws on
            ' reading cashreg_UniId until it is assigned.
            Me.columncashreg_UniId = New Global.System.Data.DataColumn("cashreg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_UniId)
            Me.columncashreg_Name = New Global.System.Data.DataColumn("cashreg_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_Name)
        End Sub

        ''' <summary>
        ''' Returns a typed, detached row. It joins the table only when passed to
        ''' AddistCashRegisterRow.
        ''' </summary>
        Public Function NewistCashRegisterRow() As istCashRegisterRow
            Return CType(Me.NewRow,istCashRegisterRow)
        End Function

        ''' <summary>
        ''' Factory behind NewRow, ensuring every row of this table is an istCashRegisterRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCashRegisterRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the row type so the row arrays it builds, such as Select results,
        ''' hold istCashRegisterRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCashRegisterRow)
        End Function

        ''' <summary>
        ''' The base call raises the untyped RowChanged event first, and then the typed event is
        ''' raised with the row cast to istCashRegisterRow.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCashRegisterRowChanged(Me, New istCashRegisterRowChangeEvent(CType(e.Row,istCashRegisterRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing handlers run before the change is committed, and an exception from one stops
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCashRegisterRowChanging(Me, New istCashRegisterRowChangeEvent(CType(e.Row,istCashRegisterRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after the row is marked Deleted, when only its original values can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCashRegisterRowDeleted(Me, New istCashRegisterRowChangeEvent(CType(e.Row,istCashRegisterRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the row is marked Deleted. A handler that throws prevents the deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCashRegisterRowDeleting(Me, New istCashRegisterRowChangeEvent(CType(e.Row,istCashRegisterRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so no deletion is pending
        ''' afterwards. It throws if the row is not in this table.
        ''' </summary>
        Public Sub RemoveistCashRegisterRow(ByVal row As istCashRegisterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCashRegisterRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed owning table, captured once in the constructor, gives the properties direct
        ''' access to the cached columns.
        ''' </summary>
        Private tableistCashRegister As istCashRegisterDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder in this assembly creates register rows. The builder attaches the
        ''' row to its table first.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the base constructor, so this cast yields the owning
            ' register table.
            Me.tableistCashRegister = CType(Me.Table,istCashRegisterDataTable)
        End Sub

        ''' <summary>
        ''' Reading while the column holds DBNull turns the InvalidCastException into
        ''' StrongTypingException. Writing goes through the indexer and raises change events.
        ''' </summary>
        Public Property cashreg_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashRegister.cashreg_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String properties follow the same rule: an empty string reads back normally, but DBNull
        ''' makes the getter throw. For example, "" returns "", while a nulled name throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property cashreg_Name() As String
            Get
                Try
                    ' CType cannot turn DBNull into a String, which is why a null name ends in the
                    ' Catch below rather than returning Nothing.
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
        ''' Reports DBNull in the key column without throwing. Check this before reading
        ''' cashreg_UniId.
        ''' </summary>
        Public Function Iscashreg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value in the key column, after which the typed getter throws until a new
        ''' value is set.
        ''' </summary>
        Public Sub Setcashreg_UniIdNull()
            Me(Me.tableistCashRegister.cashreg_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading cashreg_Name when the name may be absent.
        ''' </summary>
        Public Function Iscashreg_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_NameColumn)
        End Function

        ''' <summary>
        ''' Clears the name to DBNull, which is distinct from an empty string.
        ''' </summary>
        Public Sub Setcashreg_NameNull()
            Me(Me.tableistCashRegister.cashreg_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for the typed register events, holding the row and the reported action.
    ''' </summary>
    Public Class istCashRegisterRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCashRegisterRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Receives the row already cast by the table's OnRowXxx override.
        ''' </summary>
        Public Sub New(ByVal row As istCashRegisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCashRegisterRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the handler signature for the typed istCurrency row events, with the row typed as
    ''' istCurrencyRow.
    ''' </summary>
    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the two currency columns. They are filled at construction and again
        ''' by InitVars after a clone.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The istCurrency name set here is the key the set's InitVars uses to find this table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCurrency"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached key column.
        ''' </summary>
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
        ''' Not shown in property grids. The count includes deleted-but-unaccepted rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed access by position. An out-of-range index throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property

        ''' <summary>
        ''' These events are raised from the overrides below, with the row typed as istCurrencyRow.
        ''' </summary>
        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler

        ''' <summary>
        ''' Adds a row created by NewistCurrencyRow. A row already in a table is rejected.
        ''' </summary>
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from an id and a name and appends it. AddistCurrencyRow(3, "EUR") stores
        ''' curr_UniId = 3 and curr_Name = "EUR", matched by position.
        ''' </summary>
        Public Overloads Function AddistCurrencyRow(ByVal curr_UniId As Integer, ByVal curr_Name As String) As istCurrencyRow
            Dim rowistCurrencyRow As istCurrencyRow = CType(Me.NewRow,istCurrencyRow)
            ' Positional values must follow the InitClass column order, curr_UniId then curr_Name.
            Dim columnValuesArray() As Object = New Object() {curr_UniId, curr_Name}
            rowistCurrencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        ''' <summary>
        ''' Enumerates Rows in order, so For Each yields the currency rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy whose column fields are rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base Clone and Copy return an istCurrencyDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function

        ''' <summary>
        ''' Rebinds both column fields by name after a clone. An absent name leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' Creates an Integer id and a String name, both with Element mapping. Ordinals 0 and 1
        ''' follow this order.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached istCurrencyRow. Its columns hold DBNull until they are set.
        ''' </summary>
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function

        ''' <summary>
        ''' Factory used by NewRow, so the table creates only istCurrencyRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function

        ''' <summary>
        ''' Lets arrays built by the base class, such as Select results, be typed as istCurrencyRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' The untyped RowChanged event is raised first, and then the typed one.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler that throws during Changing stops the change before it is committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row is marked Deleted; only its original values remain readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, so a handler can throw to stop it.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no Deleted row behind. It throws if the row is not in
        ''' the table.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed owning table, set in the constructor, used by every accessor to reach its
        ''' column.
        ''' </summary>
        Private tableistCurrency As istCurrencyDataTable

        ''' <summary>
        ''' The Friend constructor is reached through NewRowFromBuilder, which binds the row to its
        ''' table via the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub

        ''' <summary>
        ''' DBNull in curr_UniId makes the getter throw StrongTypingException. Check
        ''' Iscurr_UniIdNull first when a row may be incomplete.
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
        ''' Works the same as the other typed getters: a stored name is returned as is, and DBNull
        ''' throws.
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
        ''' True when curr_UniId holds DBNull, such as on a new row before assignment.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value. Reading curr_UniId afterwards throws until a value is set.
        ''' </summary>
        Public Sub Setcurr_UniIdNull()
            Me(Me.tableistCurrency.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the name column, which does not throw.
        ''' </summary>
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function

        ''' <summary>
        ''' Sets the name to DBNull, which is not the same as an empty string.
        ''' </summary>
        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for the typed currency events, carrying the row and the action.
    ''' </summary>
    Public Class istCurrencyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istCurrencyRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row arrives already cast in the table's OnRowXxx override.
        ''' </summary>
        Public Sub New(ByVal row As istCurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCurrencyRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the handler signature for the typed istOffice row events, with the row typed as
    ''' istOfficeRow.
    ''' </summary>
    Public Delegate Sub istOfficeRowChangeEventHandler(ByVal sender As Object, ByVal e As istOfficeRowChangeEvent)

    Partial Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the office key and name columns. InitClass sets them, and InitVars
        ''' sets them again after a clone.
        ''' </summary>
        Private columnoffice_TechId As Global.System.Data.DataColumn
        Private columnoffice_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName istOffice must match the lookup in the set's InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istOffice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' The key column of this table is named TechId rather than UniId; the cached column is
        ''' returned as is.
        ''' </summary>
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
        ''' Hidden from property grids. Rows marked Deleted are counted until accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at the index as istOfficeRow, and throws if the index is out of range.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index),istOfficeRow)
            End Get
        End Property

        ''' <summary>
        ''' The overrides below raise these events after the base events.
        ''' </summary>
        Public Event istOfficeRowChanging As istOfficeRowChangeEventHandler
        Public Event istOfficeRowChanged As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleting As istOfficeRowChangeEventHandler
        Public Event istOfficeRowDeleted As istOfficeRowChangeEventHandler

        ''' <summary>
        ''' Adds a typed row created by this table. Rows that already belong to a table are
        ''' rejected.
        ''' </summary>
        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and appends an office row from values and returns it. AddistOfficeRow(7, "Main")
        ''' stores office_TechId = 7 and office_Name = "Main".
        ''' </summary>
        Public Overloads Function AddistOfficeRow(ByVal office_TechId As Integer, ByVal office_Name As String) As istOfficeRow
            Dim rowistOfficeRow As istOfficeRow = CType(Me.NewRow,istOfficeRow)
            ' The values are listed in the same order as the columns in InitClass, because
            ' ItemArray matches them by position.
            Dim columnValuesArray() As Object = New Object() {office_TechId, office_Name}
            rowistOfficeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistOfficeRow)
            Return rowistOfficeRow
        End Function

        ''' <summary>
        ''' For Each walks the Rows collection in order.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the structure only, then rebinds the copy's column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps base Clone and Copy results typed as istOfficeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function

        ''' <summary>
        ''' Name-based rebinding of both columns. A missing column leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
        End Sub

        ''' <summary>
        ''' Creates an Integer key and a String name, both with Element mapping. The order fixes
        ''' ordinals 0 and 1.
        ''' </summary>
        Private Sub InitClass()
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached office row whose values are DBNull until assigned.
        ''' </summary>
        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function

        ''' <summary>
        ''' Factory behind NewRow, so this table yields only istOfficeRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOfficeRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the row type so arrays it builds, such as Select results, hold
        ''' istOfficeRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOfficeRow)
        End Function

        ''' <summary>
        ''' Base event first, then the typed event with the cast row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istOfficeRowChanged(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from a Changing handler cancels the pending change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istOfficeRowChanging(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised once the row is marked Deleted; only its original values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istOfficeRowDeleted(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked Deleted, and a throwing handler prevents it.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istOfficeRowDeleting(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted. It throws for a row that is not
        ''' in this table.
        ''' </summary>
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istOfficeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, typed and cached for direct access to the column fields.
        ''' </summary>
        Private tableistOffice As istOfficeDataTable

        ''' <summary>
        ''' The Friend constructor is used by NewRowFromBuilder, which attaches the row to its table
        ''' through the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub

        ''' <summary>
        ''' The getter throws StrongTypingException when office_TechId is DBNull. The setter stores
        ''' the value and raises change events.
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
        ''' The name getter follows the same rule: an empty string is returned normally, but DBNull
        ''' throws.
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
        ''' Reports DBNull in the key column without throwing.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_TechIdColumn)
        End Function

        ''' <summary>
        ''' Clears office_TechId to DBNull. Its getter throws until a new value is set.
        ''' </summary>
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableistOffice.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the office name.
        ''' </summary>
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_NameColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value in the name column.
        ''' </summary>
        Public Sub Setoffice_NameNull()
            Me(Me.tableistOffice.office_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for typed office events, holding the row and the action.
    ''' </summary>
    Public Class istOfficeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istOfficeRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Takes the row after the table has cast it to istOfficeRow.
        ''' </summary>
        Public Sub New(ByVal row As istOfficeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istOfficeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the handler signature for the typed istPretence row events, with the row typed as
    ''' istPretenceRow.
    ''' </summary>
    Public Delegate Sub istPretenceRowChangeEventHandler(ByVal sender As Object, ByVal e As istPretenceRowChangeEvent)

    Partial Public Class istPretenceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the three pretence columns: the Integer key, the Boolean SysActive
        ''' flag and the String name.
        ''' </summary>
        Private columnpretence_UniId As Global.System.Data.DataColumn
        Private columnpretence_SysActive As Global.System.Data.DataColumn
        Private columnpretence_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The TableName istPretence is what the set's InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPretence"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached key column.
        ''' </summary>
        Public ReadOnly Property pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_UniId
            End Get
        End Property

        Public ReadOnly Property pretence_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_SysActive
            End Get
        End Property

        Public ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property

        ''' <summary>
        ''' Not browsable. The count includes rows marked Deleted until they are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at the index cast to istPretenceRow, or throws if the index is outside
        ''' the Rows range.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPretenceRow
            Get
                Return CType(Me.Rows(index),istPretenceRow)
            End Get
        End Property

        ''' <summary>
        ''' These events are raised from the overrides below, after the matching base events.
        ''' </summary>
        Public Event istPretenceRowChanging As istPretenceRowChangeEventHandler
        Public Event istPretenceRowChanged As istPretenceRowChangeEventHandler
        Public Event istPretenceRowDeleting As istPretenceRowChangeEventHandler
        Public Event istPretenceRowDeleted As istPretenceRowChangeEventHandler

        ''' <summary>
        ''' Appends a row from NewistPretenceRow. A row already in a table is rejected.
        ''' </summary>
        Public Overloads Sub AddistPretenceRow(ByVal row As istPretenceRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and appends a row from three values. AddistPretenceRow(4, True, "Rent") gives
        ''' pretence_UniId = 4, pretence_SysActive = True and pretence_Name = "Rent".
        ''' </summary>
        Public Overloads Function AddistPretenceRow(ByVal pretence_UniId As Integer, ByVal pretence_SysActive As Boolean, ByVal pretence_Name As String) As istPretenceRow
            Dim rowistPretenceRow As istPretenceRow = CType(Me.NewRow,istPretenceRow)
            ' The order must be key, flag, name, matching ordinals 0, 1 and 2 from InitClass.
            ' Swapping the Boolean and String positions makes the conversion fail.
            Dim columnValuesArray() As Object = New Object() {pretence_UniId, pretence_SysActive, pretence_Name}
            rowistPretenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPretenceRow)
            Return rowistPretenceRow
        End Function

        ''' <summary>
        ''' Enumerates Rows in order for For Each.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy. InitVars binds the copy's three column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPretenceDataTable = CType(MyBase.Clone,istPretenceDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps base Clone and Copy results typed as istPretenceDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPretenceDataTable
        End Function

        ''' <summary>
        ''' Rebinds all three column fields by name. A missing one leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpretence_UniId = MyBase.Columns("pretence_UniId")
            Me.columnpretence_SysActive = MyBase.Columns("pretence_SysActive")
            Me.columnpretence_Name = MyBase.Columns("pretence_Name")
        End Sub

        ''' <summary>
        ''' Creates the three columns in order, with Element mapping. Their ordinals 0 to 2 drive
        ''' the value-list add.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpretence_UniId = New Global.System.Data.DataColumn("pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_UniId)
            ' The flag column is Boolean with default DBNull. A fresh row from NewistPretenceRow
            ' holds neither True nor False here until assigned, and reading the flag then throws.
            Me.columnpretence_SysActive = New Global.System.Data.DataColumn("pretence_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_SysActive)
            Me.columnpretence_Name = New Global.System.Data.DataColumn("pretence_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row. All three values are DBNull until set.
        ''' </summary>
        Public Function NewistPretenceRow() As istPretenceRow
            Return CType(Me.NewRow,istPretenceRow)
        End Function

        ''' <summary>
        ''' Factory used by NewRow, so each row of this table is an istPretenceRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPretenceRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the row type, so row arrays from calls like Select hold
        ''' istPretenceRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPretenceRow)
        End Function

        ''' <summary>
        ''' Raises the untyped RowChanged first, then the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istPretenceRowChanged(Me, New istPretenceRowChangeEvent(CType(e.Row,istPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' A throwing Changing handler stops the change from being committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istPretenceRowChanging(Me, New istPretenceRowChangeEvent(CType(e.Row,istPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row is marked Deleted; only original values remain readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istPretenceRowDeleted(Me, New istPretenceRowChangeEvent(CType(e.Row,istPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, and an exception in a handler cancels it.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istPretenceRowDeleting(Me, New istPretenceRowChangeEvent(CType(e.Row,istPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright with no Deleted state kept. It throws if the row is not in this
        ''' table.
        ''' </summary>
        Public Sub RemoveistPretenceRow(ByVal row As istPretenceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPretenceRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed owning table, captured in the constructor.
        ''' </summary>
        Private tableistPretence As istPretenceDataTable

        ''' <summary>
        ''' The Friend constructor is called through NewRowFromBuilder, which binds the row to its
        ''' table with the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPretence = CType(Me.Table,istPretenceDataTable)
        End Sub

        ''' <summary>
        ''' DBNull in the key makes the getter throw StrongTypingException. Writing raises change
        ''' events.
        ''' </summary>
        Public Property pretence_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPretence.pretence_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The flag is read as Boolean, and there is no third state through this property: a DBNull
        ''' value throws instead of being reported as False.
        ''' </summary>
        Public Property pretence_SysActive() As Boolean
            Get
                Try
                    ' CType of DBNull to Boolean fails with InvalidCastException, which the Catch
                    ' below converts. For example, on a row from NewistPretenceRow, reading this
                    ' throws until the flag is set.
                    Return CType(Me(Me.tableistPretence.pretence_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistPretence.pretence_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The name getter returns stored strings, including "", and throws on DBNull.
        ''' </summary>
        Public Property pretence_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretence.pretence_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for the key column.
        ''' </summary>
        Public Function Ispretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_UniIdColumn)
        End Function

        Public Sub Setpretence_UniIdNull()
            Me(Me.tableistPretence.pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Use this to tell an unset flag apart from False before reading pretence_SysActive.
        ''' </summary>
        Public Function Ispretence_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Returns the flag to DBNull. Its getter throws again until a Boolean is assigned.
        ''' </summary>
        Public Sub Setpretence_SysActiveNull()
            Me(Me.tableistPretence.pretence_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the name column.
        ''' </summary>
        Public Function Ispretence_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_NameColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value as the name.
        ''' </summary>
        Public Sub Setpretence_NameNull()
            Me(Me.tableistPretence.pretence_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for typed pretence events, carrying the row and the action.
    ''' </summary>
    Public Class istPretenceRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istPretenceRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Receives the row after the table has cast it in its OnRowXxx override.
        ''' </summary>
        Public Sub New(ByVal row As istPretenceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istPretenceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the handler signature for the typed istTokenType row events, with the row typed as
    ''' istTokenTypeRow.
    ''' </summary>
    Public Delegate Sub istTokenTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istTokenTypeRowChangeEvent)

    Partial Public Class istTokenTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the token-type columns: the Integer key, the String name and the
        ''' Boolean Own flag.
        ''' </summary>
        Private columntokentype_UniId As Global.System.Data.DataColumn
        Private columntokentype_Name As Global.System.Data.DataColumn
        Private columntokentype_Own As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName istTokenType must match the name used in the set's InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istTokenType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached key column.
        ''' </summary>
        Public ReadOnly Property tokentype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntokentype_UniId
            End Get
        End Property

        Public ReadOnly Property tokentype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntokentype_Name
            End Get
        End Property

        Public ReadOnly Property tokentype_OwnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntokentype_Own
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. Deleted-but-unaccepted rows are still counted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at the index as istTokenTypeRow, and throws if the index is out of
        ''' range.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istTokenTypeRow
            Get
                Return CType(Me.Rows(index),istTokenTypeRow)
            End Get
        End Property

        ''' <summary>
        ''' These events are raised from the overrides below, after each matching base event.
        ''' </summary>
        Public Event istTokenTypeRowChanging As istTokenTypeRowChangeEventHandler
        Public Event istTokenTypeRowChanged As istTokenTypeRowChangeEventHandler
        Public Event istTokenTypeRowDeleting As istTokenTypeRowChangeEventHandler
        Public Event istTokenTypeRowDeleted As istTokenTypeRowChangeEventHandler

        ''' <summary>
        ''' Adds a row created by NewistTokenTypeRow. A row that already belongs to a table is
        ''' rejected.
        ''' </summary>
        Public Overloads Sub AddistTokenTypeRow(ByVal row As istTokenTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and appends a row from three values and returns it. AddistTokenTypeRow(1, "Card",
        ''' False) stores tokentype_UniId = 1, tokentype_Name = "Card" and tokentype_Own = False.
        ''' </summary>
        Public Overloads Function AddistTokenTypeRow(ByVal tokentype_UniId As Integer, ByVal tokentype_Name As String, ByVal tokentype_Own As Boolean) As istTokenTypeRow
            Dim rowistTokenTypeRow As istTokenTypeRow = CType(Me.NewRow,istTokenTypeRow)
            ' The order is key, name, flag, mirroring ordinals 0 to 2 from InitClass. This differs
            ' from istPretence, where the flag comes before the name.
            Dim columnValuesArray() As Object = New Object() {tokentype_UniId, tokentype_Name, tokentype_Own}
            rowistTokenTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistTokenTypeRow)
            Return rowistTokenTypeRow
        End Function

        ''' <summary>
        ''' For Each walks the Rows collection in row order.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the structure without rows, then rebinds the copy's fields with InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTokenTypeDataTable = CType(MyBase.Clone,istTokenTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps base Clone and Copy results typed as istTokenTypeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTokenTypeDataTable
        End Function

        ''' <summary>
        ''' Rebinds all three column fields by name after a clone. Absent names leave their fields
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntokentype_UniId = MyBase.Columns("tokentype_UniId")
            Me.columntokentype_Name = MyBase.Columns("tokentype_Name")
            Me.columntokentype_Own = MyBase.Columns("tokentype_Own")
        End Sub

        ''' <summary>
        ''' Creates the three columns with Element mapping. The add order fixes the ordinals that
        ''' AddistTokenTypeRow fills by position.
        ''' </summary>
        Private Sub InitClass()
            Me.columntokentype_UniId = New Global.System.Data.DataColumn("tokentype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntokentype_UniId)
            Me.columntokentype_Name = New Global.System.Data.DataColumn("tokentype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntokentype_Name)
            ' A Boolean column defaulting to DBNull, so an unassigned Own flag reads as neither
            ' True nor False.
            Me.columntokentype_Own = New Global.System.Data.DataColumn("tokentype_Own", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntokentype_Own)
        End Sub

        ''' <summary>
        ''' Returns a detached row with DBNull in every column until the values are set.
        ''' </summary>
        Public Function NewistTokenTypeRow() As istTokenTypeRow
            Return CType(Me.NewRow,istTokenTypeRow)
        End Function

        ''' <summary>
        ''' Factory behind NewRow, making every row of this table an istTokenTypeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTokenTypeRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the row type so arrays it builds, such as Select results, hold
        ''' istTokenTypeRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTokenTypeRow)
        End Function

        ''' <summary>
        ''' The base RowChanged event is raised first, then the typed event with the cast row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istTokenTypeRowChanged(Me, New istTokenTypeRowChangeEvent(CType(e.Row,istTokenTypeRow), e.Action))
        End Sub

        ''' <summary>
        ''' A Changing handler that throws stops the change before commit.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istTokenTypeRowChanging(Me, New istTokenTypeRowChangeEvent(CType(e.Row,istTokenTypeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row is marked Deleted, when only its original values can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istTokenTypeRowDeleted(Me, New istTokenTypeRowChangeEvent(CType(e.Row,istTokenTypeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked Deleted. Throwing from a handler prevents the deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istTokenTypeRowDeleting(Me, New istTokenTypeRowChangeEvent(CType(e.Row,istTokenTypeRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted. It throws if the row is not in
        ''' this table.
        ''' </summary>
        Public Sub RemoveistTokenTypeRow(ByVal row As istTokenTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istTokenTypeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, typed and cached once in the constructor for the accessors below.
        ''' </summary>
        Private tableistTokenType As istTokenTypeDataTable

        ''' <summary>
        ''' Friend, so rows come from NewRowFromBuilder. The builder has attached the row to its
        ''' table before this body runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTokenType = CType(Me.Table,istTokenTypeDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull key throws StrongTypingException. Writing stores the value and raises
        ''' change events.
        ''' </summary>
        Public Property tokentype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistTokenType.tokentype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistTokenType.tokentype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns stored names, including an empty string, and throws StrongTypingException on
        ''' DBNull.
        ''' </summary>
        Public Property tokentype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistTokenType.tokentype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTokenType.tokentype_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An unset Own flag does not read as False: the getter throws until a Boolean is stored.
        ''' </summary>
        Public Property tokentype_Own() As Boolean
            Get
                Try
                    ' DBNull cannot be converted to Boolean, so this line raises
                    ' InvalidCastException, and the Catch rethrows it as StrongTypingException
                    ' with the cause kept as inner exception.
                    Return CType(Me(Me.tableistTokenType.tokentype_OwnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistTokenType.tokentype_OwnColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for the key column, which does not throw.
        ''' </summary>
        Public Function Istokentype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTokenType.tokentype_UniIdColumn)
        End Function

        Public Sub Settokentype_UniIdNull()
            Me(Me.tableistTokenType.tokentype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the name column.
        ''' </summary>
        Public Function Istokentype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTokenType.tokentype_NameColumn)
        End Function

        Public Sub Settokentype_NameNull()
            Me(Me.tableistTokenType.tokentype_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets callers tell an unset Own flag from False before reading tokentype_Own.
        ''' </summary>
        Public Function Istokentype_OwnNull() As Boolean
            Return Me.IsNull(Me.tableistTokenType.tokentype_OwnColumn)
        End Function

        ''' <summary>
        ''' Clears Own back to DBNull. The getter throws again until True or False is assigned.
        ''' </summary>
        Public Sub Settokentype_OwnNull()
            Me(Me.tableistTokenType.tokentype_OwnColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for typed token-type events. It holds the row and the action reported by the
    ''' base event.
    ''' </summary>
    Public Class istTokenTypeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As istTokenTypeRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row comes already cast by the table's OnRowXxx override, so handlers use it
        ''' directly.
        ''' </summary>
        Public Sub New(ByVal row As istTokenTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istTokenTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action distinguishes, for example, an Add from AddistTokenTypeRow from a Delete,
        ''' letting one handler serve all four events.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
