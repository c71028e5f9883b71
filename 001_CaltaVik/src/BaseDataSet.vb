''' <summary>
''' The framework's own tables: istMessage (the messages GetMessage shows), istRule (the rules of
''' the logged-in user) and objAvail (addresses, phones and internet contacts of any record,
''' keyed by avail_ForeignTable and avail_ForeignId; avail_AvailType 0 address, 1 phone, 2 internet).
''' </summary>
Public Class BaseDataSet
    Inherits DataSet

    Public Sub New()
        MyBase.New()
        DataSetName = "BaseDataSet"
        ' The three tables are built in code. The typed properties below find them by these table
        ' names.
        Tables.Add(New istMessageDataTable)
        Tables.Add(New istRuleDataTable)
        Tables.Add(New objAvailDataTable)
    End Sub

    Public ReadOnly Property istMessage() As istMessageDataTable
        Get
            ' The table is looked up by name and cast, so a table of another class under that name
            ' would make the cast throw.
            Return CType(Tables("istMessage"), istMessageDataTable)
        End Get
    End Property

    Public ReadOnly Property istRule() As istRuleDataTable
        Get
            Return CType(Tables("istRule"), istRuleDataTable)
        End Get
    End Property

    Public ReadOnly Property objAvail() As objAvailDataTable
        Get
            Return CType(Tables("objAvail"), objAvailDataTable)
        End Get
    End Property

    ''' <summary>
    ''' One message per row: a key, the form it belongs to, and its text in three languages (HUN,
    ''' ENG, GER).
    ''' </summary>
    Public Class istMessageDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("istMessage")
            Columns.Add("mess_UniId", GetType(Integer))
            Columns.Add("mess_Form", GetType(String))
            Columns.Add("mess_NameHUN", GetType(String))
            Columns.Add("mess_NameENG", GetType(String))
            Columns.Add("mess_NameGER", GetType(String))
        End Sub
    End Class

    Public Class istRuleDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("istRule")
            ' Only the rule's key is kept.
            Columns.Add("rule_UniId", GetType(Integer))
        End Sub
    End Class

    Public Class objAvailDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("objAvail")
            Dim c As DataColumn = Columns.Add("avail_UniId", GetType(Integer))
            c.AutoIncrement = True
            ' Local rows get keys -1, -2, … and so cannot collide with loaded positive keys.
            ' AvailGrid never writes this column to the database.
            c.AutoIncrementSeed = -1
            c.AutoIncrementStep = -1
            ' The primary key makes avail_UniId unique within the table and lets rows be found by
            ' key.
            PrimaryKey = New DataColumn() {c}
            Columns.Add("avail_ForeignTable", GetType(String))
            Columns.Add("avail_ForeignId", GetType(Integer))
            ' The type is a Byte: 0 address, 1 phone, 2 internet.
            Columns.Add("avail_AvailType", GetType(Byte))
            For Each name As String In New String() {"avail_PostCode", "avail_City", "avail_Address", "avail_Contact", "avail_Prefix", "avail_Number", "avail_Internet", "avail_Country_BackUp"}
                Columns.Add(name, GetType(String))
            Next
            Columns.Add("avail_Country", GetType(Integer))
            For Each name As String In New String() {"avail_Home", "avail_Post", "avail_Invoice", "avail_Work", "avail_Mobile", "avail_Fax", "avail_Mail", "avail_WebPage", "avail_Spam"}
                ' Every flag starts False instead of DBNull. This lets AvailGrid's "= True"
                ' filters and its non-null tick columns treat an unset flag as unticked.
                Columns.Add(name, GetType(Boolean)).DefaultValue = False
            Next
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override and GetRowType make NewRow and Fill create objAvailRow, so rows can be
            ' cast to it for the typed getters.
            Return New objAvailRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(objAvailRow)
        End Function
    End Class

    Public Class objAvailRow
        Inherits DataRow

        Protected Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Private Function Text(ByVal Column As String) As String
            ' A null text field reads as "".
            If IsDBNull(Me(Column)) Then Return ""
            Return CStr(Me(Column))
        End Function

        Public ReadOnly Property avail_UniId() As Integer
            Get
                ' There is no null check; the auto-increment always gives the key a value.
                Return CInt(Me("avail_UniId"))
            End Get
        End Property

        Public ReadOnly Property avail_PostCode() As String
            Get
                Return Text("avail_PostCode")
            End Get
        End Property

        Public ReadOnly Property avail_City() As String
            Get
                Return Text("avail_City")
            End Get
        End Property

        Public ReadOnly Property avail_Address() As String
            Get
                Return Text("avail_Address")
            End Get
        End Property

        Public ReadOnly Property avail_Country() As Integer
            Get
                ' A null country reads as 0, the same as AvailGrid.ToAddress.
                If IsDBNull(Me("avail_Country")) Then Return 0
                Return CInt(Me("avail_Country"))
            End Get
        End Property
    End Class

End Class
