Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Public MustInherit Class AbstractModel
    Inherits Observerable
    Implements ICommand

#Region " Model-level declarations "

    ''' <summary>
    ''' Vezérlő által visszaadott értékek.
    ''' </summary>
    Protected result As Object

    Private Const SQL_GET_OFFICE_UNIID As String = "SELECT office_UniId FROM istOffice WHERE office_SysActive=1 AND office_TechId=@office_TechId"
    Private Const SQL_GET_IDENTITY As String = "SELECT ISNULL(@@IDENTITY,0)"

#End Region

#Region " Form-level declarations "

    ''' <summary>
    ''' Adatbázis kapcsolat.
    ''' </summary>
    Protected Connection As SqlClient.SqlConnection

    ''' <summary>
    ''' Adatok tárolására.
    ''' </summary>
    Protected DS As DataSet

    Private _cursor As Integer

    ''' <summary>
    ''' A tábla nézete.
    ''' </summary>
    Protected dv As DataView

#End Region

#Region " State properties "

    Private _officeTechId, _userUniId, _userTechId As Integer
    Private createdRow As DataRow

    Public Shared ReadOnly Property Transaction() As SqlTransaction
        Get
            Return _transaction
        End Get
    End Property

#End Region

#Region " Command property definitions "

    Public Property Table() As DataTable
        Get
            Return dv.Table
        End Get
        Set(ByVal Value As DataTable)
            dv.Table = Value
        End Set
    End Property


    Public Property SortExpr() As String
        Get
            If dv.Table Is Nothing Then Return ""
            Return dv.Sort
        End Get
        Set(ByVal Value As String)
            'Lehessen hamis értéket adni a rendezési kifejezés property-jének.
            If Not dv.Table Is Nothing Then dv.Sort = Value
        End Set
    End Property

    Public Property FilterExpr() As String
        Get
            If dv.Table Is Nothing Then Return ""
            Return dv.RowFilter
        End Get
        Set(ByVal Value As String)
            'Lehessen szűrőt adni adattáblának úgy is,
            'hogy még nincs is feltöltve.
            If Not dv.Table Is Nothing Then dv.RowFilter = Value
        End Set
    End Property

    Private _generateSqlCommands As Boolean
    ''' <summary>
    ''' "Fill" utáni automatikus Update-hez.
    ''' </summary>
    Protected Property GenerateSqlCommands() As Boolean
        Get
            Return _generateSqlCommands
        End Get
        Set(ByVal Value As Boolean)
            _generateSqlCommands = Value
        End Set
    End Property

    Private _generateWhereForFilter As Boolean
    ''' <summary>
    ''' Szűrtt feltöltéshez.
    ''' </summary>
    Protected Property GenerateWhereForFilter() As Boolean
        Get
            Return _generateWhereForFilter
        End Get
        Set(ByVal Value As Boolean)
            _generateWhereForFilter = Value
        End Set
    End Property

    Private _dataAdapter As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter()
    ''' <summary>
    ''' SqlDataAdapter, ajánlott kiterjeszteni Load()-ot,
    ''' paraméterezett SqlCommand objektumok hozzáadásával.
    ''' (Előtte-utána: MoveBeforeFirst() illetve FillProperties()).
    ''' </summary>
    Protected ReadOnly Property DataAdapter() As SqlClient.SqlDataAdapter
        Get
            Return _dataAdapter
        End Get
    End Property

    Private _filterDataAdapter As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Szűrés Load()-hoz.
    ''' </summary>
    Protected ReadOnly Property FilterDataAdapter() As SqlClient.SqlDataAdapter
        Get
            Return _filterDataAdapter
        End Get
    End Property

    ''' <summary>
    ''' Aktuális sornak va "create"-el hozzáadottnak.
    ''' </summary>
    Public ReadOnly Property CurrentRow() As DataRow
        Get
            If Not createdRow Is Nothing Then Return createdRow
            If dv.Count > 0 Then
                Return dv(Cursor).Row
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' feltöltött sorok száma.
    ''' </summary>
    ''' <returns>a feltöltött sorok számát.</returns>
    Public ReadOnly Property Count() As Integer
        Get
            If dv.Count > 0 Then Return dv.Count Else Return 0
        End Get
    End Property


#End Region

#Region " Állapot paraméterek kiolvasása "
    Protected ReadOnly Property OfficeTechId() As Integer
        Get
            Return _officeTechId
        End Get
    End Property
    Protected ReadOnly Property OfficeUniId() As Integer
        Get
            Dim sql As String = SQL_GET_OFFICE_UNIID
            sql = sql.Replace("@office_TechId", _officeTechId)
            Return CInt(Globals.ExecuteScalar(sql, Me.Connection, False))
        End Get
    End Property
    Protected ReadOnly Property UserUniId() As Integer
        Get
            Return _userUniId
        End Get
    End Property
    Protected ReadOnly Property UserTechId() As Integer
        Get
            Return _userTechId
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Szűrőfeltétel paramétereinek lekérdezése
    ''' </summary>
    Public ReadOnly Property Filters() As SqlClient.SqlParameterCollection
        Get
            Return FilterDataAdapter.SelectCommand.Parameters
        End Get
    End Property

    ''' <summary>
    ''' Aktuális sor pozíciója.
    ''' </summary>
    ''' <value>Kurzor aktuális pozíciója.</value>
    ''' <remarks>Kurzor aktuális pozíciója.</remarks>
    Public ReadOnly Property Cursor() As Integer
        Get
            Return _cursor
        End Get
    End Property

    ''' <summary>
    ''' Konstruktor, irodaId és userId 0 értékre állítódik.
    ''' </summary>
    ''' <param name="Connection">Adatbázis kapcsolat.</param>
    Public Sub New(ByVal Connection As SqlConnection)
        Me.New(Connection, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Konstruktor.
    ''' </summary>
    ''' <param name="Connection">Adatbázis kapcsolat.</param>
    ''' <param name="officeTechId">Office web-azonosítója.</param>
    ''' <param name="userUniId">felhasználó egyedi kódja.</param>
    Public Sub New(ByVal Connection As SqlConnection, ByVal officeTechId As Integer, ByVal userUniId As Integer, ByVal userTechId As Integer)
        Me.Connection = Connection
        Me.dv = New DataView()
        Me._officeTechId = officeTechId
        Me._userUniId = userUniId
        Me._userTechId = userTechId
        Me._generateWhereForFilter = True

        DataAdapter.SelectCommand = Connection.CreateCommand()
        DataAdapter.SelectCommand.Connection = Connection

        Me._filterDataAdapter = New SqlClient.SqlDataAdapter()
        FilterDataAdapter.SelectCommand = Connection.CreateCommand()
        FilterDataAdapter.SelectCommand.Connection = Connection

        Me.GenerateSqlCommands = False
    End Sub

    ''' <summary>
    ''' Kiüríti a táblát, a kurzort a befutó pozícióba állítja, és
    ''' ha kell, legenerálja az Update-hez szükséges parancsokat.
    ''' </summary>
    Public Overridable Sub Init()
        'Feltöltve reseteljük
        Table.Clear()
        dv.Table = Table
        MoveBeforeFirst()
        'Update miatt
        If Me.GenerateSqlCommands Then
            ' The builder reads the select's schema on the connection, inside its open transaction if any.
            Me.DataAdapter.SelectCommand.Transaction = Transaction
            Dim cb As SqlCommandBuilder = New SqlCommandBuilder(Me.DataAdapter)
            Me.DataAdapter.InsertCommand = cb.GetInsertCommand()
            ' The key that the database gives a new row is read back into it, so that a later update finds the row.
            If Table.PrimaryKey.Length = 1 AndAlso Table.PrimaryKey(0).AutoIncrement Then
                Me.DataAdapter.InsertCommand = cb.GetInsertCommand().Clone()
                Me.DataAdapter.InsertCommand.CommandText &= "; SELECT @@IDENTITY AS " & Table.PrimaryKey(0).ColumnName
                Me.DataAdapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            End If
            Me.DataAdapter.UpdateCommand = cb.GetUpdateCommand()
            Me.DataAdapter.DeleteCommand = cb.GetDeleteCommand()
        End If

        Me.createdRow = Nothing
    End Sub

    ''' <summary>
    ''' Új sort lehet a Data-táblába hozzáadni.
    ''' </summary>
    Public Overridable Sub Create()
        Dim row As DataRowView = dv.AddNew()
        row.EndEdit()
        Me.createdRow = row.Row
    End Sub

    ''' <summary>
    ''' Feltölti a táblát.
    ''' </summary>
    ''' <remarks>
    ''' Minden esetben alap adatbázisrekordok feltöltése a DataTable-be.
    ''' </remarks>
    Public Overridable Sub Load()
        Table.Clear()
        DataAdapter.Fill(Table)
        'Ez TableChanged-et dob ugye!
        dv.Table = Table
        dv.Sort = Me.SortExpr
        'Befutó pozíció
        MoveBeforeFirst()
    End Sub

    ''' <summary>
    ''' Beállított szúrési feltétellel tölt ssze adatbázisrekordokat
    ''' a DataTable-be.
    ''' </summary>
    Public Overridable Sub FilteredLoad()
        Table.Clear()

        Dim sqlold As String = FilterDataAdapter.SelectCommand.CommandText
        Dim addSql As String = " WHERE "

        'Ha kell, akkor where része 
        If GenerateWhereForFilter Then
            Dim param As SqlClient.SqlParameter
            For Each param In FilterDataAdapter.SelectCommand.Parameters
                addSql &= param.ParameterName.Replace("@", "") + "=" + param.ParameterName + " AND "
            Next
            'AND lerágása
            If FilterDataAdapter.SelectCommand.Parameters.Count > 0 Then
                addSql = addSql.Substring(0, addSql.Length - " AND".Length - 1)
            Else
                addSql = ""
            End If
        Else
            addSql = ""
        End If

        'Hozzáadás a lekérdezéshez
        If FilterDataAdapter.SelectCommand.CommandText = "" Then
            FilterDataAdapter.SelectCommand.CommandText = DataAdapter.SelectCommand.CommandText & addSql
        Else
            FilterDataAdapter.SelectCommand.CommandText &= addSql
        End If

        Me.FilterDataAdapter.SelectCommand.Transaction = Transaction
        Me.FilterDataAdapter.Fill(Table)
        'Ez TableChanged-et dob ugye!
        dv.Table = Table

        'visszamásolás
        FilterDataAdapter.SelectCommand.CommandText = sqlold
    End Sub


    ''' <summary>
    ''' Beállított szúrési feltétellel tölt ssze adatbázisrekordokat
    ''' a DataTable-be. Célszerű paraméterezni a FilterDataAdapter
    ''' SqlCommand objektumát.
    ''' </summary>
    Public Overridable Sub FilteredLoad(ByVal filterExpr As String, ByVal sortExpr As String, ByVal columns As ArrayList)
        If FilterDataAdapter.SelectCommand Is Nothing Then Exit Sub
        Table.Clear()
        Dim sqlold As String = FilterDataAdapter.SelectCommand.CommandText
        If FilterDataAdapter.SelectCommand.CommandType = CommandType.Text Then
            Dim columnList As String
            If columns Is Nothing OrElse columns.Count = 0 Then
                columnList = "*"
            Else
                Dim i As Integer = 0
                For Each column As String In columns
                    columnList &= column
                    i += 1
                    If i < columns.Count Then columnList &= ", "
                Next
            End If
            ' Update SELECT: where, order by, columns
            FilterDataAdapter.SelectCommand.CommandText = FilterDataAdapter.SelectCommand.CommandText.Replace("@columns", columnList)
            If filterExpr Is Nothing OrElse filterExpr = "" Then
                FilterDataAdapter.SelectCommand.CommandText = Regex.Replace(FilterDataAdapter.SelectCommand.CommandText, "\bWHERE\s+@filters\b", "", RegexOptions.IgnoreCase)
            End If
            If sortExpr Is Nothing OrElse sortExpr = "" Then
                FilterDataAdapter.SelectCommand.CommandText = Regex.Replace(FilterDataAdapter.SelectCommand.CommandText, "\bORDER\s+BY\s+@sort\b", "", RegexOptions.IgnoreCase)
            End If
            FilterDataAdapter.SelectCommand.CommandText = FilterDataAdapter.SelectCommand.CommandText.Replace("@filters", filterExpr)
            FilterDataAdapter.SelectCommand.CommandText = FilterDataAdapter.SelectCommand.CommandText.Replace("@sort", sortExpr)
        ElseIf FilterDataAdapter.SelectCommand.CommandType = CommandType.StoredProcedure Then
            FilterDataAdapter.SelectCommand.Parameters.Clear()
            FilterDataAdapter.SelectCommand.Parameters.Add("@columns", If(columns Is Nothing OrElse columns.Count = 0, "*", String.Join(", ", columns.ToArray())))
            FilterDataAdapter.SelectCommand.Parameters.Add("@filters", filterExpr)
            FilterDataAdapter.SelectCommand.Parameters.Add("@sort", sortExpr)
        End If
        Me.FilterDataAdapter.SelectCommand.Transaction = Transaction
        Me.FilterDataAdapter.Fill(Table)
        'Ez TableChanged-et dob !
        dv.Table = Table
        FilterDataAdapter.SelectCommand.CommandText = sqlold
    End Sub

    ''' <summary>
    ''' Adatbázis frissítése, az aktuális tranzakció azonosító
    ''' "Save" értékre van állítva.
    ''' </summary>
    Public Overridable Sub Save()
        BeginTransaction(Transaction)
        DataAdapter.Update(Table)
        Me.createdRow = Nothing
    End Sub

    ''' <summary>
    ''' Visszatáv ved a DataTable eredeti, változtatás előtti
    ''' állapotába.
    ''' </summary>
    Public Overridable Sub Revert()
        Table.RejectChanges()
        Me.createdRow = Nothing
    End Sub

#Region " Transaction kezelés "

    Private Shared _transaction As SqlClient.SqlTransaction

    Public Sub BeginTransaction()
        BeginTransaction(Nothing)
    End Sub

    ''' <summary>
    ''' Transaction kezelés biztosítás
    ''' </summary>
    Public Sub BeginTransaction(ByVal transaction As SqlClient.SqlTransaction)
        'ha nics tranzakció akkor kezdeményez egyet
        ' Ha kívülről lett kezdeményezve a tranzakció, akkor azt
        ' fogadjuk el, a hívó kezeli lezárását.
        If transaction Is Nothing Then
            If Connection.State = ConnectionState.Closed Then
                Connection.Open()
            End If
            _transaction = Connection.BeginTransaction(IsolationLevel.Serializable, "Save")

            'Transaction property-k feltöltése:
        Else
            _transaction = transaction
        End If

        If Not Me.DataAdapter.InsertCommand Is Nothing Then Me.DataAdapter.InsertCommand.Transaction = _transaction
        If Not Me.DataAdapter.UpdateCommand Is Nothing Then Me.DataAdapter.UpdateCommand.Transaction = _transaction
        If Not Me.DataAdapter.DeleteCommand Is Nothing Then Me.DataAdapter.DeleteCommand.Transaction = _transaction
        If Not Me.DataAdapter.SelectCommand Is Nothing Then Me.DataAdapter.SelectCommand.Transaction = _transaction
        If Not Me.FilterDataAdapter.SelectCommand Is Nothing Then Me.FilterDataAdapter.SelectCommand.Transaction = _transaction

    End Sub

    Public Sub Commit()
        Transaction.Commit()
        Transaction.Dispose()
        _transaction = Nothing
        Me.createdRow = Nothing
    End Sub

    Public Sub Rollback()
        Transaction.Rollback()
        Transaction.Dispose()
        _transaction = Nothing
        Me.createdRow = Nothing
    End Sub

#End Region

#Region " Kurzor Metódusok "

    ''' <summary>
    ''' Befutó pozícióba helyezi a kurzort.
    ''' </summary>
    ''' <returns>igaz, ha vannak a kurzor számára fogadó sorok.</returns>
    Public Function MoveBeforeFirst() As Boolean
        _cursor = -1
        If dv.Count > 0 Then Return True
        Return False
    End Function


    ''' <summary>
    ''' Kurzor léptetése a következő sorra; ha már az utolsón áll,
    ''' helyben marad és hamis értéket ad vissza.
    ''' </summary>
    ''' <returns>Igaz, ha sikerült továbblépni.</returns>
    Public Function MoveNext() As Boolean
        If _cursor < dv.Count - 1 Then
            _cursor += 1
            FillProperties()
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Van-e még következő?
    ''' </summary>
    ''' <returns>Határérték ellenőrzés.</returns>
    Public Function HasNext() As Boolean
        If _cursor < dv.Count - 1 Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Lekérdezi, hogy ez-e az első.
    ''' </summary>
    ''' <returns>Lekérdezi, hogy ez-e az első.</returns>
    Public Function IsFirst() As Boolean
        If dv.Count > 0 AndAlso _cursor = 0 Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Az aktuális sor értékeinek átvétele a leszármazott property-jeibe.
    ''' </summary>
    Protected Overridable Sub FillProperties()
    End Sub

#End Region

#Region " Dummy Command Interface Implementation "

    ''' <summary>
    ''' Parancs üzenetek fogadása.
    ''' </summary>
    ''' <param name="Sender">Küldő objektum neve.</param>
    ''' <param name="Args">Paraméterek listája, amelyek úgy küldhetők, mint (paraméter neve, paraméter érték) pár.</param>
    ''' <returns>Visszatérési értéket.</returns>
    Public Overridable Function DoCommand(ByVal Sender As Object, ByVal Args As System.Collections.Hashtable) As Object Implements ICommand.DoCommand
        result = Nothing
        Me.BeforeDoCommand(Sender, Args)
        Me.AfterDoCommand(Sender, Args)
    End Function

    ''' <summary>
    ''' Parancs üzenetek fogadása előtti művelet.
    ''' </summary>
    ''' <param name="sender">Küldő objektum neve.</param>
    ''' <param name="args">Paraméterek listája, amelyek úgy küldhetők, mint (paraméter neve, paraméter érték) pár.</param>
    ''' <returns>Igaz, ha minden rendben.</returns>
    ''' <remarks>A DoCommand előtt futó metódus.</remarks>
    Public Overridable Function BeforeDoCommand(ByVal sender As Object, ByVal args As System.Collections.Hashtable) As Boolean Implements ICommand.BeforeDoCommand
        Return True
    End Function

    ''' <summary>
    ''' Parancs üzenetek fogadása utáni művelet.
    ''' </summary>
    ''' <param name="sender">Küldő objektum neve.</param>
    ''' <param name="args">Paraméterek listája, amelyek úgy küldhetők, mint (paraméter neve, paraméter érték) pár.</param>
    ''' <returns>Igaz, ha minden rendben.</returns>
    ''' <remarks>A DoCommand után futó metódus.</remarks>
    Public Overridable Function AfterDoCommand(ByVal sender As Object, ByVal args As System.Collections.Hashtable) As Boolean Implements ICommand.AfterDoCommand
        Return True
    End Function

#End Region

End Class
