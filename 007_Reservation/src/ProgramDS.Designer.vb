Imports System.ComponentModel
Imports System.Runtime.Serialization

<System.Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class ProgramDS
    Inherits DataSet

    Private tableistCatalog As istCatalogDataTable
    Private tableistProgramType As istProgramTypeDataTable
    Private tableistLanguage As istLanguageDataTable
    Private tableistProgram As istProgramDataTable
    Private tableistCountry As istCountryDataTable
    Private tableistProgramCountry As istProgramCountryDataTable
    Private tableistUser As istUserDataTable
    Private tableistProgramPicture As istProgramPictureDataTable


    Public Sub New()
        MyBase.New()
        InitClass()

        Dim l_schemaChangedDelegate As CollectionChangeEventHandler = AddressOf SchemaChanged

        AddHandler Tables.CollectionChanged, l_schemaChangedDelegate
        AddHandler Relations.CollectionChanged, l_schemaChangedDelegate
    End Sub


    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If (Not (ds.Tables("istCatalog")) Is Nothing) Then
                Tables.Add(New istCatalogDataTable(ds.Tables("istCatalog")))
            End If
            If (Not (ds.Tables("istProgramType")) Is Nothing) Then
                Tables.Add(New istProgramTypeDataTable(ds.Tables("istProgramType")))
            End If
            If (Not (ds.Tables("istLanguage")) Is Nothing) Then
                Tables.Add(New istLanguageDataTable(ds.Tables("istLanguage")))
            End If
            If (Not (ds.Tables("istProgram")) Is Nothing) Then
                Tables.Add(New istProgramDataTable(ds.Tables("istProgram")))
            End If
            If (Not (ds.Tables("istCountry")) Is Nothing) Then
                Tables.Add(New istCountryDataTable(ds.Tables("istCountry")))
            End If
            If (Not (ds.Tables("istProgramCountry")) Is Nothing) Then
                Tables.Add(New istProgramCountryDataTable(ds.Tables("istProgramCountry")))
            End If
            If (Not (ds.Tables("istUser")) Is Nothing) Then
                Tables.Add(New istUserDataTable(ds.Tables("istUser")))
            End If
            If (Not (ds.Tables("istProgramPicture")) Is Nothing) Then
                Tables.Add(New istProgramPictureDataTable(ds.Tables("istProgramPicture")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As CollectionChangeEventHandler = New CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub


    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istCatalog() As istCatalogDataTable
        Get
            Return Me.tableistCatalog
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istProgramType() As istProgramTypeDataTable
        Get
            Return Me.tableistProgramType
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istLanguage() As istLanguageDataTable
        Get
            Return Me.tableistLanguage
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istProgram() As istProgramDataTable
        Get
            Return Me.tableistProgram
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istProgramCountry() As istProgramCountryDataTable
        Get
            Return Me.tableistProgramCountry
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istProgramPicture() As istProgramPictureDataTable
        Get
            Return Me.tableistProgramPicture
        End Get
    End Property


    Public Overrides Function Clone() As DataSet
        Dim cln As ProgramDS = CType(MyBase.Clone, ProgramDS)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        Me.Reset()
        Dim ds As DataSet = New DataSet
        ds.ReadXml(reader)
        If (Not (ds.Tables("istCatalog")) Is Nothing) Then
            Tables.Add(New istCatalogDataTable(ds.Tables("istCatalog")))
        End If
        If (Not (ds.Tables("istProgramType")) Is Nothing) Then
            Tables.Add(New istProgramTypeDataTable(ds.Tables("istProgramType")))
        End If
        If (Not (ds.Tables("istLanguage")) Is Nothing) Then
            Tables.Add(New istLanguageDataTable(ds.Tables("istLanguage")))
        End If
        If (Not (ds.Tables("istProgram")) Is Nothing) Then
            Tables.Add(New istProgramDataTable(ds.Tables("istProgram")))
        End If
        If (Not (ds.Tables("istCountry")) Is Nothing) Then
            Tables.Add(New istCountryDataTable(ds.Tables("istCountry")))
        End If
        If (Not (ds.Tables("istProgramCountry")) Is Nothing) Then
            Tables.Add(New istProgramCountryDataTable(ds.Tables("istProgramCountry")))
        End If
        If (Not (ds.Tables("istUser")) Is Nothing) Then
            Tables.Add(New istUserDataTable(ds.Tables("istUser")))
        End If
        If (Not (ds.Tables("istProgramPicture")) Is Nothing) Then
            Tables.Add(New istProgramPictureDataTable(ds.Tables("istProgramPicture")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream
        WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        tableistCatalog = CType(Me.Tables("istCatalog"), istCatalogDataTable)
        If (Not (tableistCatalog) Is Nothing) Then
            tableistCatalog.InitVars()
        End If
        tableistProgramType = CType(Me.Tables("istProgramType"), istProgramTypeDataTable)
        If (Not (tableistProgramType) Is Nothing) Then
            tableistProgramType.InitVars()
        End If
        tableistLanguage = CType(Me.Tables("istLanguage"), istLanguageDataTable)
        If (Not (tableistLanguage) Is Nothing) Then
            tableistLanguage.InitVars()
        End If
        tableistProgram = CType(Me.Tables("istProgram"), istProgramDataTable)
        If (Not (tableistProgram) Is Nothing) Then
            tableistProgram.InitVars()
        End If
        tableistCountry = CType(Me.Tables("istCountry"), istCountryDataTable)
        If (Not (tableistCountry) Is Nothing) Then
            tableistCountry.InitVars()
        End If
        tableistProgramCountry = CType(Me.Tables("istProgramCountry"), istProgramCountryDataTable)
        If (Not (tableistProgramCountry) Is Nothing) Then
            tableistProgramCountry.InitVars()
        End If
        tableistUser = CType(Me.Tables("istUser"), istUserDataTable)
        If (Not (tableistUser) Is Nothing) Then
            tableistUser.InitVars()
        End If
        tableistProgramPicture = CType(Me.Tables("istProgramPicture"), istProgramPictureDataTable)
        If (Not (tableistProgramPicture) Is Nothing) Then
            tableistProgramPicture.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ProgramDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ProgramDS.xsd"
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        tableistCatalog = New istCatalogDataTable
        Tables.Add(tableistCatalog)
        tableistProgramType = New istProgramTypeDataTable
        Tables.Add(tableistProgramType)
        tableistLanguage = New istLanguageDataTable
        Tables.Add(tableistLanguage)
        tableistProgram = New istProgramDataTable
        Tables.Add(tableistProgram)
        tableistCountry = New istCountryDataTable
        Tables.Add(tableistCountry)
        tableistProgramCountry = New istProgramCountryDataTable
        Tables.Add(tableistProgramCountry)
        tableistUser = New istUserDataTable
        Tables.Add(tableistUser)
        tableistProgramPicture = New istProgramPictureDataTable
        Tables.Add(tableistProgramPicture)
    End Sub

    Private Function ShouldSerializeistCatalog() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistProgramType() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistLanguage() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistProgram() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistCountry() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistProgramCountry() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistUser() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistProgramPicture() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub


    Public Delegate Sub istCatalogRowChangeEventHandler(ByVal sender As Object, ByVal e As istCatalogRowChangeEvent)

    Public Delegate Sub istProgramTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramTypeRowChangeEvent)

    Public Delegate Sub istLanguageRowChangeEventHandler(ByVal sender As Object, ByVal e As istLanguageRowChangeEvent)

    Public Delegate Sub istProgramRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramRowChangeEvent)

    Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)

    Public Delegate Sub istProgramCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramCountryRowChangeEvent)

    Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)

    Public Delegate Sub istProgramPictureRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramPictureRowChangeEvent)

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCatalogDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columncatalog_UniId As DataColumn
        Private columncatalog_Name As DataColumn
        Private columncatalog_B2B As DataColumn
        Private columncatalog_B2C As DataColumn
        Private columncatalog_Active As DataColumn

        Friend Sub New()
            MyBase.New("istCatalog")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property catalog_UniIdColumn() As DataColumn
            Get
                Return columncatalog_UniId
            End Get
        End Property

        Friend ReadOnly Property catalog_NameColumn() As DataColumn
            Get
                Return Me.columncatalog_Name
            End Get
        End Property

        Friend ReadOnly Property catalog_B2BColumn() As DataColumn
            Get
                Return Me.columncatalog_B2B
            End Get
        End Property

        Friend ReadOnly Property catalog_B2CColumn() As DataColumn
            Get
                Return Me.columncatalog_B2C
            End Get
        End Property

        Friend ReadOnly Property catalog_ActiveColumn() As DataColumn
            Get
                Return Me.columncatalog_Active
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istCatalogRow
            Get
                Return CType(Me.Rows(index), istCatalogRow)
            End Get
        End Property

        Public Event istCatalogRowChanging As istCatalogRowChangeEventHandler

        Public Event istCatalogRowDeleting As istCatalogRowChangeEventHandler

        Public Event istCatalogRowDeleted As istCatalogRowChangeEventHandler

        Public Event istCatalogRowChanged As istCatalogRowChangeEventHandler

        Public Overloads Sub AddistCatalogRow(ByVal row As istCatalogRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistCatalogRow(ByVal catalog_Name As String, ByVal catalog_B2B As Boolean, ByVal catalog_B2C As Boolean, ByVal catalog_Active As Boolean) As istCatalogRow
            Dim rowistCatalogRow As istCatalogRow = CType(Me.NewRow, istCatalogRow)
            rowistCatalogRow.ItemArray = New Object() {Nothing, catalog_Name, catalog_B2B, catalog_B2C, catalog_Active}
            Me.Rows.Add(rowistCatalogRow)
            Return rowistCatalogRow
        End Function

        Public Function FindBycatalog_UniId(ByVal catalog_UniId As Integer) As istCatalogRow
            Return CType(Me.Rows.Find(New Object() {catalog_UniId}), istCatalogRow)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istCatalogDataTable = CType(MyBase.Clone, istCatalogDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istCatalogDataTable
        End Function

        Friend Sub InitVars()
            columncatalog_UniId = Columns("catalog_UniId")
            columncatalog_Name = Columns("catalog_Name")
            columncatalog_B2B = Columns("catalog_B2B")
            columncatalog_B2C = Columns("catalog_B2C")
            columncatalog_Active = Columns("catalog_Active")
        End Sub

        Private Sub InitClass()
            columncatalog_UniId = New DataColumn("catalog_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncatalog_UniId)
            columncatalog_Name = New DataColumn("catalog_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncatalog_Name)
            columncatalog_B2B = New DataColumn("catalog_B2B", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncatalog_B2B)
            columncatalog_B2C = New DataColumn("catalog_B2C", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncatalog_B2C)
            columncatalog_Active = New DataColumn("catalog_Active", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncatalog_Active)
            Constraints.Add(New UniqueConstraint("ProgramDSKey1", New DataColumn() {columncatalog_UniId}, True))
            columncatalog_UniId.AutoIncrement = True
            columncatalog_UniId.AllowDBNull = False
            columncatalog_UniId.ReadOnly = True
            columncatalog_UniId.Unique = True
            columncatalog_B2B.DefaultValue = False
            columncatalog_B2C.DefaultValue = False
        End Sub

        Public Function NewistCatalogRow() As istCatalogRow
            Return CType(Me.NewRow, istCatalogRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCatalogRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCatalogRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCatalogRowChanged(Me, New istCatalogRowChangeEvent(CType(e.Row, istCatalogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCatalogRowChanging(Me, New istCatalogRowChangeEvent(CType(e.Row, istCatalogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCatalogRowDeleted(Me, New istCatalogRowChangeEvent(CType(e.Row, istCatalogRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCatalogRowDeleting(Me, New istCatalogRowChangeEvent(CType(e.Row, istCatalogRow), e.Action))
        End Sub

        Public Sub RemoveistCatalogRow(ByVal row As istCatalogRow)
            Me.Rows.Remove(row)
        End Sub

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCatalogRow
        Inherits DataRow

        Private tableistCatalog As istCatalogDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCatalog = CType(Me.Table, istCatalogDataTable)
        End Sub

        Public Property catalog_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCatalog.catalog_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCatalog.catalog_UniIdColumn) = Value
            End Set
        End Property

        Public Property catalog_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCatalog.catalog_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCatalog.catalog_NameColumn) = Value
            End Set
        End Property

        Public Property catalog_B2B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCatalog.catalog_B2BColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCatalog.catalog_B2BColumn) = Value
            End Set
        End Property

        Public Property catalog_B2C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCatalog.catalog_B2CColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCatalog.catalog_B2CColumn) = Value
            End Set
        End Property

        Public Property catalog_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCatalog.catalog_ActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCatalog.catalog_ActiveColumn) = Value
            End Set
        End Property

        Public Function Iscatalog_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_NameColumn)
        End Function

        Public Sub Setcatalog_NameNull()
            Me(Me.tableistCatalog.catalog_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscatalog_B2BNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_B2BColumn)
        End Function

        Public Sub Setcatalog_B2BNull()
            Me(Me.tableistCatalog.catalog_B2BColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscatalog_B2CNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_B2CColumn)
        End Function

        Public Sub Setcatalog_B2CNull()
            Me(Me.tableistCatalog.catalog_B2CColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscatalog_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_ActiveColumn)
        End Function

        Public Sub Setcatalog_ActiveNull()
            Me(Me.tableistCatalog.catalog_ActiveColumn) = System.Convert.DBNull
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCatalogRowChangeEvent
        Inherits EventArgs

        Private eventRow As istCatalogRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istCatalogRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCatalogRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramTypeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnprogtype_UniId As DataColumn
        Private columnprogtype_Name As DataColumn

        Friend Sub New()
            MyBase.New("istProgramType")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property progtype_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogtype_UniId
            End Get
        End Property

        Friend ReadOnly Property progtype_NameColumn() As DataColumn
            Get
                Return Me.columnprogtype_Name
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramTypeRow
            Get
                Return CType(Me.Rows(index), istProgramTypeRow)
            End Get
        End Property

        Public Event istProgramTypeRowChanging As istProgramTypeRowChangeEventHandler

        Public Event istProgramTypeRowDeleting As istProgramTypeRowChangeEventHandler

        Public Event istProgramTypeRowDeleted As istProgramTypeRowChangeEventHandler

        Public Event istProgramTypeRowChanged As istProgramTypeRowChangeEventHandler

        Public Overloads Sub AddistProgramTypeRow(ByVal row As istProgramTypeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistProgramTypeRow(ByVal progtype_Name As String) As istProgramTypeRow
            Dim rowistProgramTypeRow As istProgramTypeRow = CType(Me.NewRow, istProgramTypeRow)
            rowistProgramTypeRow.ItemArray = New Object() {Nothing, progtype_Name}
            Me.Rows.Add(rowistProgramTypeRow)
            Return rowistProgramTypeRow
        End Function

        Public Function FindByprogtype_UniId(ByVal progtype_UniId As Integer) As istProgramTypeRow
            Return CType(Me.Rows.Find(New Object() {progtype_UniId}), istProgramTypeRow)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istProgramTypeDataTable = CType(MyBase.Clone, istProgramTypeDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istProgramTypeDataTable
        End Function

        Friend Sub InitVars()
            columnprogtype_UniId = Columns("progtype_UniId")
            columnprogtype_Name = Columns("progtype_Name")
        End Sub

        Private Sub InitClass()
            columnprogtype_UniId = New DataColumn("progtype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprogtype_UniId)
            columnprogtype_Name = New DataColumn("progtype_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprogtype_Name)
            Constraints.Add(New UniqueConstraint("ProgramDSKey4", New DataColumn() {columnprogtype_UniId}, True))
            columnprogtype_UniId.AutoIncrement = True
            columnprogtype_UniId.AllowDBNull = False
            columnprogtype_UniId.ReadOnly = True
            columnprogtype_UniId.Unique = True
        End Sub

        Public Function NewistProgramTypeRow() As istProgramTypeRow
            Return CType(Me.NewRow, istProgramTypeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istProgramTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istProgramTypeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istProgramTypeRowChanged(Me, New istProgramTypeRowChangeEvent(CType(e.Row, istProgramTypeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istProgramTypeRowChanging(Me, New istProgramTypeRowChangeEvent(CType(e.Row, istProgramTypeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istProgramTypeRowDeleted(Me, New istProgramTypeRowChangeEvent(CType(e.Row, istProgramTypeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istProgramTypeRowDeleting(Me, New istProgramTypeRowChangeEvent(CType(e.Row, istProgramTypeRow), e.Action))
        End Sub

        Public Sub RemoveistProgramTypeRow(ByVal row As istProgramTypeRow)
            Me.Rows.Remove(row)
        End Sub

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramTypeRow
        Inherits DataRow

        Private tableistProgramType As istProgramTypeDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgramType = CType(Me.Table, istProgramTypeDataTable)
        End Sub

        Public Property progtype_UniId() As Integer
            Get
                Return CType(Me(Me.tableistProgramType.progtype_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramType.progtype_UniIdColumn) = Value
            End Set
        End Property

        Public Property progtype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgramType.progtype_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgramType.progtype_NameColumn) = Value
            End Set
        End Property

        Public Function Isprogtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgramType.progtype_NameColumn)
        End Function

        Public Sub Setprogtype_NameNull()
            Me(Me.tableistProgramType.progtype_NameColumn) = System.Convert.DBNull
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramTypeRowChangeEvent
        Inherits EventArgs

        Private eventRow As istProgramTypeRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istProgramTypeRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istProgramTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istLanguageDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnlang_UniId As DataColumn
        Private columnlang_Name As DataColumn

        Friend Sub New()
            MyBase.New("istLanguage")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property lang_UniIdColumn() As DataColumn
            Get
                Return Me.columnlang_UniId
            End Get
        End Property

        Friend ReadOnly Property lang_NameColumn() As DataColumn
            Get
                Return Me.columnlang_Name
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istLanguageRow
            Get
                Return CType(Me.Rows(index), istLanguageRow)
            End Get
        End Property

        Public Event istLanguageRowChanging As istLanguageRowChangeEventHandler

        Public Event istLanguageRowDeleting As istLanguageRowChangeEventHandler

        Public Event istLanguageRowDeleted As istLanguageRowChangeEventHandler

        Public Event istLanguageRowChanged As istLanguageRowChangeEventHandler

        Public Overloads Sub AddistLanguageRow(ByVal row As istLanguageRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistLanguageRow(ByVal lang_Name As String) As istLanguageRow
            Dim rowistLanguageRow As istLanguageRow = CType(Me.NewRow, istLanguageRow)
            rowistLanguageRow.ItemArray = New Object() {Nothing, lang_Name}
            Me.Rows.Add(rowistLanguageRow)
            Return rowistLanguageRow
        End Function

        Public Function FindBylang_UniId(ByVal lang_UniId As Integer) As istLanguageRow
            Return CType(Me.Rows.Find(New Object() {lang_UniId}), istLanguageRow)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istLanguageDataTable = CType(MyBase.Clone, istLanguageDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istLanguageDataTable
        End Function

        Friend Sub InitVars()
            columnlang_UniId = Columns("lang_UniId")
            columnlang_Name = Columns("lang_Name")
        End Sub

        Private Sub InitClass()
            columnlang_UniId = New DataColumn("lang_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnlang_UniId)
            columnlang_Name = New DataColumn("lang_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnlang_Name)
            Constraints.Add(New UniqueConstraint("ProgramDSKey5", New DataColumn() {columnlang_UniId}, True))
            columnlang_UniId.AutoIncrement = True
            columnlang_UniId.AllowDBNull = False
            columnlang_UniId.ReadOnly = True
            columnlang_UniId.Unique = True
        End Sub

        Public Function NewistLanguageRow() As istLanguageRow
            Return CType(Me.NewRow, istLanguageRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istLanguageRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istLanguageRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istLanguageRowChanged(Me, New istLanguageRowChangeEvent(CType(e.Row, istLanguageRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istLanguageRowChanging(Me, New istLanguageRowChangeEvent(CType(e.Row, istLanguageRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istLanguageRowDeleted(Me, New istLanguageRowChangeEvent(CType(e.Row, istLanguageRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istLanguageRowDeleting(Me, New istLanguageRowChangeEvent(CType(e.Row, istLanguageRow), e.Action))
        End Sub

        Public Sub RemoveistLanguageRow(ByVal row As istLanguageRow)
            Me.Rows.Remove(row)
        End Sub

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istLanguageRow
        Inherits DataRow

        Private tableistLanguage As istLanguageDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistLanguage = CType(Me.Table, istLanguageDataTable)
        End Sub

        Public Property lang_UniId() As Integer
            Get
                Return CType(Me(Me.tableistLanguage.lang_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistLanguage.lang_UniIdColumn) = Value
            End Set
        End Property

        Public Property lang_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistLanguage.lang_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistLanguage.lang_NameColumn) = Value
            End Set
        End Property

        Public Function Islang_NameNull() As Boolean
            Return Me.IsNull(Me.tableistLanguage.lang_NameColumn)
        End Function

        Public Sub Setlang_NameNull()
            Me(Me.tableistLanguage.lang_NameColumn) = System.Convert.DBNull
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istLanguageRowChangeEvent
        Inherits EventArgs

        Private eventRow As istLanguageRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istLanguageRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istLanguageRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnprog_UniId As DataColumn
        Private columnprog_SysActive As DataColumn
        Private columnprog_Name As DataColumn
        Private columnprog_reg_UniId As DataColumn
        Private columnprog_progtype_UniId As DataColumn
        Private columnprog_catalog_UniId As DataColumn
        Private columnprog_B2B As DataColumn
        Private columnprog_B2C As DataColumn
        Private columnprog_Code As DataColumn
        Private columnprog_WebHomePage As DataColumn
        Private columnprog_Comment As DataColumn
        Private columnprog_organizer_UniId As DataColumn
        Private columnprog_Service As DataColumn
        Private columnprog_TurnHandler As DataColumn
        Private columnprog_Active As DataColumn
        Private columnprog_AllowMoreTurn As DataColumn
        Private columnprog_Roundtour As DataColumn

        Friend Sub New()
            MyBase.New("istProgram")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property prog_UniIdColumn() As DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_SysActiveColumn() As DataColumn
            Get
                Return Me.columnprog_SysActive
            End Get
        End Property

        Friend ReadOnly Property prog_NameColumn() As DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property

        Friend ReadOnly Property prog_reg_UniIdColumn() As DataColumn
            Get
                Return Me.columnprog_reg_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_progtype_UniIdColumn() As DataColumn
            Get
                Return Me.columnprog_progtype_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_catalog_UniIdColumn() As DataColumn
            Get
                Return Me.columnprog_catalog_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_B2BColumn() As DataColumn
            Get
                Return Me.columnprog_B2B
            End Get
        End Property

        Friend ReadOnly Property prog_B2CColumn() As DataColumn
            Get
                Return Me.columnprog_B2C
            End Get
        End Property

        Friend ReadOnly Property prog_CodeColumn() As DataColumn
            Get
                Return Me.columnprog_Code
            End Get
        End Property

        Friend ReadOnly Property prog_WebHomePageColumn() As DataColumn
            Get
                Return Me.columnprog_WebHomePage
            End Get
        End Property

        Friend ReadOnly Property prog_CommentColumn() As DataColumn
            Get
                Return Me.columnprog_Comment
            End Get
        End Property

        Friend ReadOnly Property prog_organizer_UniIdColumn() As DataColumn
            Get
                Return Me.columnprog_organizer_UniId
            End Get
        End Property

        Friend ReadOnly Property prog_ServiceColumn() As DataColumn
            Get
                Return Me.columnprog_Service
            End Get
        End Property

        Friend ReadOnly Property prog_TurnHandlerColumn() As DataColumn
            Get
                Return Me.columnprog_TurnHandler
            End Get
        End Property

        Friend ReadOnly Property prog_ActiveColumn() As DataColumn
            Get
                Return Me.columnprog_Active
            End Get
        End Property

        Friend ReadOnly Property prog_AllowMoreTurnColumn() As DataColumn
            Get
                Return Me.columnprog_AllowMoreTurn
            End Get
        End Property

        Friend ReadOnly Property prog_RoundtourColumn() As DataColumn
            Get
                Return Me.columnprog_Roundtour
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramRow
            Get
                Return CType(Me.Rows(index), istProgramRow)
            End Get
        End Property

        Public Event istProgramRowChanging As istProgramRowChangeEventHandler

        Public Event istProgramRowDeleting As istProgramRowChangeEventHandler

        Public Event istProgramRowDeleted As istProgramRowChangeEventHandler

        Public Event istProgramRowChanged As istProgramRowChangeEventHandler

        Public Overloads Sub AddistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistProgramRow(ByVal prog_SysActive As Boolean, ByVal prog_Name As String, ByVal prog_reg_UniId As Integer, ByVal prog_progtype_UniId As Integer, ByVal prog_catalog_UniId As Integer, ByVal prog_B2B As Boolean, ByVal prog_B2C As Boolean, ByVal prog_Code As String, ByVal prog_WebHomePage As String, ByVal prog_Comment As String, ByVal prog_organizer_UniId As Integer, ByVal prog_Service As String, ByVal prog_TurnHandler As Boolean, ByVal prog_Active As Boolean, ByVal prog_AllowMoreTurn As Boolean, ByVal prog_Roundtour As Boolean) As istProgramRow
            Dim rowistProgramRow As istProgramRow = CType(Me.NewRow, istProgramRow)
            rowistProgramRow.ItemArray = New Object() {Nothing, prog_SysActive, prog_Name, prog_reg_UniId, prog_progtype_UniId, prog_catalog_UniId, prog_B2B, prog_B2C, prog_Code, prog_WebHomePage, prog_Comment, prog_organizer_UniId, prog_Service, prog_TurnHandler, prog_Active, prog_AllowMoreTurn, prog_Roundtour}
            Me.Rows.Add(rowistProgramRow)
            Return rowistProgramRow
        End Function

        Public Function FindByprog_UniId(ByVal prog_UniId As Integer) As istProgramRow
            Return CType(Me.Rows.Find(New Object() {prog_UniId}), istProgramRow)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istProgramDataTable = CType(MyBase.Clone, istProgramDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istProgramDataTable
        End Function

        Friend Sub InitVars()
            columnprog_UniId = Columns("prog_UniId")
            columnprog_SysActive = Columns("prog_SysActive")
            columnprog_Name = Columns("prog_Name")
            columnprog_reg_UniId = Columns("prog_reg_UniId")
            columnprog_progtype_UniId = Columns("prog_progtype_UniId")
            columnprog_catalog_UniId = Columns("prog_catalog_UniId")
            columnprog_B2B = Columns("prog_B2B")
            columnprog_B2C = Columns("prog_B2C")
            columnprog_Code = Columns("prog_Code")
            columnprog_WebHomePage = Columns("prog_WebHomePage")
            columnprog_Comment = Columns("prog_Comment")
            columnprog_organizer_UniId = Columns("prog_organizer_UniId")
            columnprog_Service = Columns("prog_Service")
            columnprog_TurnHandler = Columns("prog_TurnHandler")
            columnprog_Active = Columns("prog_Active")
            columnprog_AllowMoreTurn = Columns("prog_AllowMoreTurn")
            columnprog_Roundtour = Columns("prog_Roundtour")
        End Sub

        Private Sub InitClass()
            columnprog_UniId = New DataColumn("prog_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_UniId)
            columnprog_SysActive = New DataColumn("prog_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_SysActive)
            columnprog_Name = New DataColumn("prog_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_Name)
            columnprog_reg_UniId = New DataColumn("prog_reg_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_reg_UniId)
            columnprog_progtype_UniId = New DataColumn("prog_progtype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_progtype_UniId)
            columnprog_catalog_UniId = New DataColumn("prog_catalog_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_catalog_UniId)
            columnprog_B2B = New DataColumn("prog_B2B", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_B2B)
            columnprog_B2C = New DataColumn("prog_B2C", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_B2C)
            columnprog_Code = New DataColumn("prog_Code", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_Code)
            columnprog_WebHomePage = New DataColumn("prog_WebHomePage", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_WebHomePage)
            columnprog_Comment = New DataColumn("prog_Comment", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_Comment)
            columnprog_organizer_UniId = New DataColumn("prog_organizer_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_organizer_UniId)
            columnprog_Service = New DataColumn("prog_Service", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_Service)
            columnprog_TurnHandler = New DataColumn("prog_TurnHandler", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_TurnHandler)
            columnprog_Active = New DataColumn("prog_Active", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_Active)
            columnprog_AllowMoreTurn = New DataColumn("prog_AllowMoreTurn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_AllowMoreTurn)
            columnprog_Roundtour = New DataColumn("prog_Roundtour", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprog_Roundtour)
            Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {columnprog_UniId}, True))
            columnprog_UniId.AutoIncrement = True
            columnprog_UniId.AutoIncrementSeed = -1
            columnprog_UniId.AutoIncrementStep = -1
            columnprog_UniId.AllowDBNull = False
            columnprog_UniId.ReadOnly = True
            columnprog_UniId.Unique = True
            columnprog_SysActive.DefaultValue = True
            columnprog_Name.DefaultValue = ""
            columnprog_reg_UniId.DefaultValue = CType(0, Integer)
            columnprog_progtype_UniId.DefaultValue = CType(0, Integer)
            columnprog_catalog_UniId.DefaultValue = CType(0, Integer)
            columnprog_B2B.DefaultValue = False
            columnprog_B2C.DefaultValue = False
            columnprog_Code.DefaultValue = ""
            columnprog_WebHomePage.DefaultValue = ""
            columnprog_Comment.DefaultValue = ""
            columnprog_organizer_UniId.DefaultValue = CType(0, Integer)
            columnprog_Service.DefaultValue = ""
            columnprog_TurnHandler.DefaultValue = True
            columnprog_Active.DefaultValue = True
            columnprog_AllowMoreTurn.DefaultValue = False
            columnprog_Roundtour.DefaultValue = False
        End Sub

        Public Function NewistProgramRow() As istProgramRow
            Return CType(Me.NewRow, istProgramRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istProgramRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istProgramRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istProgramRowChanged(Me, New istProgramRowChangeEvent(CType(e.Row, istProgramRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istProgramRowChanging(Me, New istProgramRowChangeEvent(CType(e.Row, istProgramRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istProgramRowDeleted(Me, New istProgramRowChangeEvent(CType(e.Row, istProgramRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istProgramRowDeleting(Me, New istProgramRowChangeEvent(CType(e.Row, istProgramRow), e.Action))
        End Sub

        Public Sub RemoveistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Remove(row)
        End Sub

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramRow
        Inherits DataRow

        Private tableistProgram As istProgramDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgram = CType(Me.Table, istProgramDataTable)
        End Sub

        Public Property prog_UniId() As Integer
            Get
                Return CType(Me(Me.tableistProgram.prog_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgram.prog_UniIdColumn) = Value
            End Set
        End Property

        Public Property prog_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgram.prog_SysActiveColumn) = Value
            End Set
        End Property

        Public Property prog_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgram.prog_NameColumn) = Value
            End Set
        End Property

        Public Property prog_reg_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_reg_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgram.prog_reg_UniIdColumn) = Value
            End Set
        End Property

        Public Property prog_progtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_progtype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgram.prog_progtype_UniIdColumn) = Value
            End Set
        End Property

        Public Property prog_catalog_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_catalog_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgram.prog_catalog_UniIdColumn) = Value
            End Set
        End Property

        Public Property prog_B2B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_B2BColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgram.prog_B2BColumn) = Value
            End Set
        End Property

        Public Property prog_B2C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_B2CColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgram.prog_B2CColumn) = Value
            End Set
        End Property

        Public Property prog_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_CodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgram.prog_CodeColumn) = Value
            End Set
        End Property

        Public Property prog_WebHomePage() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_WebHomePageColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgram.prog_WebHomePageColumn) = Value
            End Set
        End Property

        Public Property prog_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_CommentColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgram.prog_CommentColumn) = Value
            End Set
        End Property

        Public Property prog_organizer_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_organizer_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgram.prog_organizer_UniIdColumn) = Value
            End Set
        End Property

        Public Property prog_Service() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_ServiceColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgram.prog_ServiceColumn) = Value
            End Set
        End Property

        Public Property prog_TurnHandler() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_TurnHandlerColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgram.prog_TurnHandlerColumn) = Value
            End Set
        End Property

        Public Property prog_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_ActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgram.prog_ActiveColumn) = Value
            End Set
        End Property

        Public Property prog_AllowMoreTurn() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_AllowMoreTurnColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgram.prog_AllowMoreTurnColumn) = Value
            End Set
        End Property

        Public Property prog_Roundtour() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_RoundtourColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgram.prog_RoundtourColumn) = Value
            End Set
        End Property

        Public Function Isprog_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_SysActiveColumn)
        End Function

        Public Sub Setprog_SysActiveNull()
            Me(Me.tableistProgram.prog_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_NameColumn)
        End Function

        Public Sub Setprog_NameNull()
            Me(Me.tableistProgram.prog_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_reg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_reg_UniIdColumn)
        End Function

        Public Sub Setprog_reg_UniIdNull()
            Me(Me.tableistProgram.prog_reg_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_progtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_progtype_UniIdColumn)
        End Function

        Public Sub Setprog_progtype_UniIdNull()
            Me(Me.tableistProgram.prog_progtype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_catalog_UniIdColumn)
        End Function

        Public Sub Setprog_catalog_UniIdNull()
            Me(Me.tableistProgram.prog_catalog_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_B2BNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_B2BColumn)
        End Function

        Public Sub Setprog_B2BNull()
            Me(Me.tableistProgram.prog_B2BColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_B2CNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_B2CColumn)
        End Function

        Public Sub Setprog_B2CNull()
            Me(Me.tableistProgram.prog_B2CColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_CodeColumn)
        End Function

        Public Sub Setprog_CodeNull()
            Me(Me.tableistProgram.prog_CodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_WebHomePageNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_WebHomePageColumn)
        End Function

        Public Sub Setprog_WebHomePageNull()
            Me(Me.tableistProgram.prog_WebHomePageColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_CommentColumn)
        End Function

        Public Sub Setprog_CommentNull()
            Me(Me.tableistProgram.prog_CommentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_organizer_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_organizer_UniIdColumn)
        End Function

        Public Sub Setprog_organizer_UniIdNull()
            Me(Me.tableistProgram.prog_organizer_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_ServiceColumn)
        End Function

        Public Sub Setprog_ServiceNull()
            Me(Me.tableistProgram.prog_ServiceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_TurnHandlerNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_TurnHandlerColumn)
        End Function

        Public Sub Setprog_TurnHandlerNull()
            Me(Me.tableistProgram.prog_TurnHandlerColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_ActiveColumn)
        End Function

        Public Sub Setprog_ActiveNull()
            Me(Me.tableistProgram.prog_ActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_AllowMoreTurnNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_AllowMoreTurnColumn)
        End Function

        Public Sub Setprog_AllowMoreTurnNull()
            Me(Me.tableistProgram.prog_AllowMoreTurnColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprog_RoundtourNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_RoundtourColumn)
        End Function

        Public Sub Setprog_RoundtourNull()
            Me(Me.tableistProgram.prog_RoundtourColumn) = System.Convert.DBNull
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramRowChangeEvent
        Inherits EventArgs

        Private eventRow As istProgramRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istProgramRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istProgramRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columncountry_UniId As DataColumn
        Private columncountry_NameHun As DataColumn

        Friend Sub New()
            MyBase.New("istCountry")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property country_UniIdColumn() As DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property

        Friend ReadOnly Property country_NameHunColumn() As DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index), istCountryRow)
            End Get
        End Property

        Public Event istCountryRowChanging As istCountryRowChangeEventHandler

        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler

        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler

        Public Event istCountryRowChanged As istCountryRowChangeEventHandler

        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistCountryRow(ByVal country_NameHun As String) As istCountryRow
            Dim rowistCountryRow As istCountryRow = CType(Me.NewRow, istCountryRow)
            rowistCountryRow.ItemArray = New Object() {Nothing, country_NameHun}
            Me.Rows.Add(rowistCountryRow)
            Return rowistCountryRow
        End Function

        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone, istCountryDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istCountryDataTable
        End Function

        Friend Sub InitVars()
            columncountry_UniId = Columns("country_UniId")
            columncountry_NameHun = Columns("country_NameHun")
        End Sub

        Private Sub InitClass()
            columncountry_UniId = New DataColumn("country_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_UniId)
            columncountry_NameHun = New DataColumn("country_NameHun", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_NameHun)
            columncountry_UniId.AutoIncrement = True
            columncountry_UniId.AllowDBNull = False
            columncountry_UniId.ReadOnly = True
        End Sub

        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow, istCountryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCountryRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRow
        Inherits DataRow

        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table, istCountryDataTable)
        End Sub

        Public Property country_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCountry.country_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCountry.country_UniIdColumn) = Value
            End Set
        End Property

        Public Property country_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistCountry.country_NameHunColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCountry.country_NameHunColumn) = Value
            End Set
        End Property

        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_NameHunColumn)
        End Function

        Public Sub Setcountry_NameHunNull()
            Me(Me.tableistCountry.country_NameHunColumn) = System.Convert.DBNull
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRowChangeEvent
        Inherits EventArgs

        Private eventRow As istCountryRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istCountryRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramCountryDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnprogcountry_UniId As DataColumn
        Private columnprogcountry_SysActive As DataColumn
        Private columnprogcountry_prog_UniId As DataColumn
        Private columnprogcountry_country_UniId As DataColumn
        Private columncountry_NameHun As DataColumn

        Friend Sub New()
            MyBase.New("istProgramCountry")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property progcountry_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogcountry_UniId
            End Get
        End Property

        Friend ReadOnly Property progcountry_SysActiveColumn() As DataColumn
            Get
                Return Me.columnprogcountry_SysActive
            End Get
        End Property

        Friend ReadOnly Property progcountry_prog_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogcountry_prog_UniId
            End Get
        End Property

        Friend ReadOnly Property progcountry_country_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogcountry_country_UniId
            End Get
        End Property

        Friend ReadOnly Property country_NameHunColumn() As DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramCountryRow
            Get
                Return CType(Me.Rows(index), istProgramCountryRow)
            End Get
        End Property

        Public Event istProgramCountryRowChanging As istProgramCountryRowChangeEventHandler

        Public Event istProgramCountryRowChanged As istProgramCountryRowChangeEventHandler

        Public Event istProgramCountryRowDeleting As istProgramCountryRowChangeEventHandler

        Public Event istProgramCountryRowDeleted As istProgramCountryRowChangeEventHandler

        Public Overloads Sub AddistProgramCountryRow(ByVal row As istProgramCountryRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistProgramCountryRow(ByVal progcountry_SysActive As Integer, ByVal progcountry_prog_UniId As Integer, ByVal progcountry_country_UniId As Integer, ByVal country_NameHun As String) As istProgramCountryRow
            Dim rowistProgramCountryRow As istProgramCountryRow = CType(Me.NewRow, istProgramCountryRow)
            rowistProgramCountryRow.ItemArray = New Object() {Nothing, progcountry_SysActive, progcountry_prog_UniId, progcountry_country_UniId, country_NameHun}
            Me.Rows.Add(rowistProgramCountryRow)
            Return rowistProgramCountryRow
        End Function

        Public Function FindByprogcountry_UniId(ByVal progcountry_UniId As Integer) As istProgramCountryRow
            Return CType(Me.Rows.Find(New Object() {progcountry_UniId}), istProgramCountryRow)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istProgramCountryDataTable = CType(MyBase.Clone, istProgramCountryDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istProgramCountryDataTable
        End Function

        Friend Sub InitVars()
            columnprogcountry_UniId = Columns("progcountry_UniId")
            columnprogcountry_SysActive = Columns("progcountry_SysActive")
            columnprogcountry_prog_UniId = Columns("progcountry_prog_UniId")
            columnprogcountry_country_UniId = Columns("progcountry_country_UniId")
            columncountry_NameHun = Columns("country_NameHun")
        End Sub

        Private Sub InitClass()
            columnprogcountry_UniId = New DataColumn("progcountry_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprogcountry_UniId)
            columnprogcountry_SysActive = New DataColumn("progcountry_SysActive", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprogcountry_SysActive)
            columnprogcountry_prog_UniId = New DataColumn("progcountry_prog_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprogcountry_prog_UniId)
            columnprogcountry_country_UniId = New DataColumn("progcountry_country_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprogcountry_country_UniId)
            columncountry_NameHun = New DataColumn("country_NameHun", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_NameHun)
            Constraints.Add(New UniqueConstraint("ProgramDSKey2", New DataColumn() {columnprogcountry_UniId}, True))
            columnprogcountry_UniId.AutoIncrement = True
            columnprogcountry_UniId.AutoIncrementSeed = -1
            columnprogcountry_UniId.AutoIncrementStep = -1
            columnprogcountry_UniId.AllowDBNull = False
            columnprogcountry_UniId.ReadOnly = True
            columnprogcountry_UniId.Unique = True
            columnprogcountry_SysActive.DefaultValue = CType(1, Integer)
            columnprogcountry_prog_UniId.DefaultValue = CType(1, Integer)
            columnprogcountry_country_UniId.DefaultValue = CType(1, Integer)
            columncountry_NameHun.DefaultValue = ""
        End Sub

        Public Function NewistProgramCountryRow() As istProgramCountryRow
            Return CType(Me.NewRow, istProgramCountryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istProgramCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istProgramCountryRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istProgramCountryRowChanged(Me, New istProgramCountryRowChangeEvent(CType(e.Row, istProgramCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istProgramCountryRowChanging(Me, New istProgramCountryRowChangeEvent(CType(e.Row, istProgramCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istProgramCountryRowDeleted(Me, New istProgramCountryRowChangeEvent(CType(e.Row, istProgramCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istProgramCountryRowDeleting(Me, New istProgramCountryRowChangeEvent(CType(e.Row, istProgramCountryRow), e.Action))
        End Sub

        Public Sub RemoveistProgramCountryRow(ByVal row As istProgramCountryRow)
            Me.Rows.Remove(row)
        End Sub

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramCountryRow
        Inherits DataRow

        Private tableistProgramCountry As istProgramCountryDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgramCountry = CType(Me.Table, istProgramCountryDataTable)
        End Sub

        Public Property progcountry_UniId() As Integer
            Get
                Return CType(Me(Me.tableistProgramCountry.progcountry_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramCountry.progcountry_UniIdColumn) = Value
            End Set
        End Property

        Public Property progcountry_SysActive() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramCountry.progcountry_SysActiveColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramCountry.progcountry_SysActiveColumn) = Value
            End Set
        End Property

        Public Property progcountry_prog_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramCountry.progcountry_prog_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramCountry.progcountry_prog_UniIdColumn) = Value
            End Set
        End Property

        Public Property progcountry_country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramCountry.progcountry_country_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramCountry.progcountry_country_UniIdColumn) = Value
            End Set
        End Property

        Public Property country_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgramCountry.country_NameHunColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgramCountry.country_NameHunColumn) = Value
            End Set
        End Property

        Public Function Isprogcountry_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistProgramCountry.progcountry_SysActiveColumn)
        End Function

        Public Sub Setprogcountry_SysActiveNull()
            Me(Me.tableistProgramCountry.progcountry_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprogcountry_prog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramCountry.progcountry_prog_UniIdColumn)
        End Function

        Public Sub Setprogcountry_prog_UniIdNull()
            Me(Me.tableistProgramCountry.progcountry_prog_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprogcountry_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramCountry.progcountry_country_UniIdColumn)
        End Function

        Public Sub Setprogcountry_country_UniIdNull()
            Me(Me.tableistProgramCountry.progcountry_country_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistProgramCountry.country_NameHunColumn)
        End Function

        Public Sub Setcountry_NameHunNull()
            Me(Me.tableistProgramCountry.country_NameHunColumn) = System.Convert.DBNull
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramCountryRowChangeEvent
        Inherits EventArgs

        Private eventRow As istProgramCountryRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istProgramCountryRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istProgramCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnuser_UniId As DataColumn
        Private columnuser_Name As DataColumn

        Friend Sub New()
            MyBase.New("istUser")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property user_UniIdColumn() As DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property

        Friend ReadOnly Property user_NameColumn() As DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index), istUserRow)
            End Get
        End Property

        Public Event istUserRowChanging As istUserRowChangeEventHandler

        Public Event istUserRowDeleting As istUserRowChangeEventHandler

        Public Event istUserRowDeleted As istUserRowChangeEventHandler

        Public Event istUserRowChanged As istUserRowChangeEventHandler

        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistUserRow(ByVal user_Name As String) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow, istUserRow)
            rowistUserRow.ItemArray = New Object() {Nothing, user_Name}
            Me.Rows.Add(rowistUserRow)
            Return rowistUserRow
        End Function

        Public Function FindByuser_UniId(ByVal user_UniId As Integer) As istUserRow
            Return CType(Me.Rows.Find(New Object() {user_UniId}), istUserRow)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone, istUserDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istUserDataTable
        End Function

        Friend Sub InitVars()
            columnuser_UniId = Columns("user_UniId")
            columnuser_Name = Columns("user_Name")
        End Sub

        Private Sub InitClass()
            columnuser_UniId = New DataColumn("user_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnuser_UniId)
            columnuser_Name = New DataColumn("user_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnuser_Name)
            Constraints.Add(New UniqueConstraint("ProgramDSKey3", New DataColumn() {columnuser_UniId}, True))
            columnuser_UniId.AutoIncrement = True
            columnuser_UniId.AllowDBNull = False
            columnuser_UniId.ReadOnly = True
            columnuser_UniId.Unique = True
        End Sub

        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow, istUserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istUserRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istUserRowChanged(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istUserRowChanging(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istUserRowDeleted(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istUserRowDeleting(Me, New istUserRowChangeEvent(CType(e.Row, istUserRow), e.Action))
        End Sub

        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub

    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserRow
        Inherits DataRow

        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table, istUserDataTable)
        End Sub

        Public Property user_UniId() As Integer
            Get
                Return CType(Me(Me.tableistUser.user_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistUser.user_UniIdColumn) = Value
            End Set
        End Property

        Public Property user_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistUser.user_NameColumn) = Value
            End Set
        End Property

        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NameColumn)
        End Function

        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = System.Convert.DBNull
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istUserRowChangeEvent
        Inherits EventArgs

        Private eventRow As istUserRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istUserRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istUserRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramPictureDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnprogpic_UniId As DataColumn
        Private columnprogpic_prog_UniId As DataColumn
        Private columnprogpic_Url As DataColumn

        Friend Sub New()
            MyBase.New("istProgramPicture")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property progpic_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogpic_UniId
            End Get
        End Property

        Friend ReadOnly Property progpic_prog_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogpic_prog_UniId
            End Get
        End Property

        Friend ReadOnly Property progpic_UrlColumn() As DataColumn
            Get
                Return Me.columnprogpic_Url
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramPictureRow
            Get
                Return CType(Me.Rows(index), istProgramPictureRow)
            End Get
        End Property

        Public Event istProgramPictureRowChanging As istProgramPictureRowChangeEventHandler

        Public Event istProgramPictureRowChanged As istProgramPictureRowChangeEventHandler

        Public Event istProgramPictureRowDeleting As istProgramPictureRowChangeEventHandler

        Public Event istProgramPictureRowDeleted As istProgramPictureRowChangeEventHandler

        Public Overloads Sub AddistProgramPictureRow(ByVal row As istProgramPictureRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistProgramPictureRow(ByVal progpic_prog_UniId As Integer, ByVal progpic_Url As String) As istProgramPictureRow
            Dim rowistProgramPictureRow As istProgramPictureRow = CType(Me.NewRow, istProgramPictureRow)
            rowistProgramPictureRow.ItemArray = New Object() {Nothing, progpic_prog_UniId, progpic_Url}
            Me.Rows.Add(rowistProgramPictureRow)
            Return rowistProgramPictureRow
        End Function

        Public Function FindByprogpic_UniId(ByVal progpic_UniId As Integer) As istProgramPictureRow
            Return CType(Me.Rows.Find(New Object() {progpic_UniId}), istProgramPictureRow)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As istProgramPictureDataTable = CType(MyBase.Clone, istProgramPictureDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istProgramPictureDataTable
        End Function

        Friend Sub InitVars()
            columnprogpic_UniId = Columns("progpic_UniId")
            columnprogpic_prog_UniId = Columns("progpic_prog_UniId")
            columnprogpic_Url = Columns("progpic_Url")
        End Sub

        Private Sub InitClass()
            columnprogpic_UniId = New DataColumn("progpic_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprogpic_UniId)
            columnprogpic_prog_UniId = New DataColumn("progpic_prog_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprogpic_prog_UniId)
            columnprogpic_Url = New DataColumn("progpic_Url", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columnprogpic_Url)
            Constraints.Add(New UniqueConstraint("ProgramDSKey6", New DataColumn() {columnprogpic_UniId}, True))
            columnprogpic_UniId.AutoIncrement = True
            columnprogpic_UniId.AllowDBNull = False
            columnprogpic_UniId.ReadOnly = True
            columnprogpic_UniId.Unique = True
        End Sub

        Public Function NewistProgramPictureRow() As istProgramPictureRow
            Return CType(Me.NewRow, istProgramPictureRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istProgramPictureRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istProgramPictureRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istProgramPictureRowChanged(Me, New istProgramPictureRowChangeEvent(CType(e.Row, istProgramPictureRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istProgramPictureRowChanging(Me, New istProgramPictureRowChangeEvent(CType(e.Row, istProgramPictureRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istProgramPictureRowDeleted(Me, New istProgramPictureRowChangeEvent(CType(e.Row, istProgramPictureRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istProgramPictureRowDeleting(Me, New istProgramPictureRowChangeEvent(CType(e.Row, istProgramPictureRow), e.Action))
        End Sub

        Public Sub RemoveistProgramPictureRow(ByVal row As istProgramPictureRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramPictureRow
        Inherits DataRow

        Private tableistProgramPicture As istProgramPictureDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgramPicture = CType(Me.Table, istProgramPictureDataTable)
        End Sub

        Public Property progpic_UniId() As Integer
            Get
                Return CType(Me(Me.tableistProgramPicture.progpic_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramPicture.progpic_UniIdColumn) = Value
            End Set
        End Property

        Public Property progpic_prog_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramPicture.progpic_prog_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramPicture.progpic_prog_UniIdColumn) = Value
            End Set
        End Property

        Public Property progpic_Url() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgramPicture.progpic_UrlColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgramPicture.progpic_UrlColumn) = Value
            End Set
        End Property

        Public Function Isprogpic_prog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramPicture.progpic_prog_UniIdColumn)
        End Function

        Public Sub Setprogpic_prog_UniIdNull()
            Me(Me.tableistProgramPicture.progpic_prog_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isprogpic_UrlNull() As Boolean
            Return Me.IsNull(Me.tableistProgramPicture.progpic_UrlColumn)
        End Function

        Public Sub Setprogpic_UrlNull()
            Me(Me.tableistProgramPicture.progpic_UrlColumn) = System.Convert.DBNull
        End Sub
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istProgramPictureRowChangeEvent
        Inherits EventArgs

        Private eventRow As istProgramPictureRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istProgramPictureRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istProgramPictureRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
