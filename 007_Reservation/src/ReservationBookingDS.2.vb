' Defines strongly typed in-memory tables for a reservation data set: istServiceDataTable holds
' rows describing a service with its price figures, rule ids, unit-type flags and a validity date
' range, and istCurrencyDataTable starts a second table of the same kind. The table creates its
' columns in InitClass and caches them in fields. istServiceRow reaches those fields through the
' table's column properties to offer typed getters and setters over the untyped DataRow storage.
' Rows are created through NewRow, which the table routes to NewRowFromBuilder so they come out as
' istServiceRow, and are then attached with AddistServiceRow. Base DataTable row notifications are
' forwarded as typed events carrying an istServiceRowChangeEvent. After Clone, InitVars must
' rebind the cached column fields to the copy's columns before the typed accessors are used.
Option Strict Off
Option Explicit On
Partial Public Class ReservationBookingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Exposes the cached servprice_DateTo column so istServiceRow can index by DataColumn
        ''' instead of looking the column up by name. The field behind it is set by InitClass and
        ''' reset by InitVars after a clone, and it stays Nothing until one of those has run.
        ''' </summary>
        Friend ReadOnly Property servprice_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_DateTo
            End Get
        End Property
        
        ''' <summary>
        ''' The cast succeeds because the table builds its rows through NewRowFromBuilder. An index
        ''' outside 0 to Rows.Count - 1 makes the Rows collection throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istServiceRow
            Get
                Return CType(Me.Rows(index),istServiceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Expects a row made by NewistServiceRow or NewRow of this table. Rows.Add throws if the
        ''' row already belongs to a table, and column rules such as the non-null progserv_UniId are
        ''' enforced at this point.
        ''' </summary>
        Public Overloads Sub AddistServiceRow(ByVal row As istServiceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row in one call from 18 values given in the column order of
        ''' InitClass. progserv_UniId is not a parameter because the table numbers it itself.
        ''' </summary>
        Public Overloads Function AddistServiceRow( _
                    ByVal progserv_Name As String,  _
                    ByVal servprice_PriceGross As Decimal,  _
                    ByVal servprice_Margin As Decimal,  _
                    ByVal servprice_Brokerage As Decimal,  _
                    ByVal servprice_PriceVAT As Decimal,  _
                    ByVal servprice_servrule_UniId As Integer,  _
                    ByVal servprice_PricePercentBit As Boolean,  _
                    ByVal servprice_PricePercent As Decimal,  _
                    ByVal servrule_servruletype_UniId As Integer,  _
                    ByVal unittype_UniId As String,  _
                    ByVal unittype_Unit As Boolean,  _
                    ByVal unittype_Person As Boolean,  _
                    ByVal unittype_Night As Boolean,  _
                    ByVal unittype_Day As Boolean,  _
                    ByVal unittype_Trip As Boolean,  _
                    ByVal unittype_Name As String,  _
                    ByVal servprice_DateFrom As Date,  _
                    ByVal servprice_DateTo As Date) As istServiceRow
            ' NewRow already fills in the column defaults and the next auto-increment id, which is
            ' -1 for the first row created and -2 for the second.
            Dim rowistServiceRow As istServiceRow = CType(Me.NewRow,istServiceRow)
                ' The array maps by position onto the 19 columns, so its order must match
                ' InitClass exactly. The leading Nothing keeps progserv_UniId at the value NewRow
                ' assigned, because a null entry in ItemArray leaves the column's default or
                ' auto-increment value in place. If a column is added or reordered without
                ' changing this array, the later values shift into the wrong columns or fail
                ' conversion to the column type.
                rowistServiceRow.ItemArray = New Object() {Nothing, progserv_Name, servprice_PriceGross, servprice_Margin, servprice_Brokerage, servprice_PriceVAT, servprice_servrule_UniId, servprice_PricePercentBit, servprice_PricePercent, servrule_servruletype_UniId, unittype_UniId, unittype_Unit, unittype_Person, unittype_Night, unittype_Day, unittype_Trip, unittype_Name, servprice_DateFrom, servprice_DateTo}
                ' The row is attached before it is returned, so the caller gets a row that is
                ' already in Rows, and the change events with Action Add have already fired.
                Me.Rows.Add(rowistServiceRow)
            Return rowistServiceRow
        End Function
        
        ''' <summary>
        ''' Lets For Each over the table yield its rows directly. Each item comes back typed as
        ''' Object but is an istServiceRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the schema into a new instance obtained from CreateInstance. The
        ''' copy's cached column fields may not refer to the columns in its own Columns collection,
        ''' so InitVars looks each one up again by name before the clone is returned.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istServiceDataTable = CType(MyBase.Clone,istServiceDataTable)
                cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base cloning uses this to create the copy, which makes the copy an
        ''' istServiceDataTable and lets the cast in Clone succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istServiceDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads each cached column field by name from Columns. A name that is absent yields
        ''' Nothing, and any typed accessor that uses that field then fails, so these names must
        ''' match those in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnprogserv_UniId = Me.Columns("progserv_UniId")
            Me.columnprogserv_Name = Me.Columns("progserv_Name")
            Me.columnservprice_PriceGross = Me.Columns("servprice_PriceGross")
            Me.columnservprice_Margin = Me.Columns("servprice_Margin")
            Me.columnservprice_Brokerage = Me.Columns("servprice_Brokerage")
            Me.columnservprice_PriceVAT = Me.Columns("servprice_PriceVAT")
            Me.columnservprice_servrule_UniId = Me.Columns("servprice_servrule_UniId")
            Me.columnservprice_PricePercentBit = Me.Columns("servprice_PricePercentBit")
            Me.columnservprice_PricePercent = Me.Columns("servprice_PricePercent")
            Me.columnservrule_servruletype_UniId = Me.Columns("servrule_servruletype_UniId")
            Me.columnunittype_UniId = Me.Columns("unittype_UniId")
            Me.columnunittype_Unit = Me.Columns("unittype_Unit")
            Me.columnunittype_Person = Me.Columns("unittype_Person")
            Me.columnunittype_Night = Me.Columns("unittype_Night")
            Me.columnunittype_Day = Me.Columns("unittype_Day")
            Me.columnunittype_Trip = Me.Columns("unittype_Trip")
            Me.columnunittype_Name = Me.Columns("unittype_Name")
            Me.columnservprice_DateFrom = Me.Columns("servprice_DateFrom")
            Me.columnservprice_DateTo = Me.Columns("servprice_DateTo")
        End Sub
        
        ''' <summary>
        ''' Creates the 19 columns in the order that AddistServiceRow's value array relies on. It
        ''' then sets the column rules: an auto-numbered, non-null, read-only key, plus defaults for
        ''' the name and the pricing fields.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row
            ' element when the data is written as XML.
            Me.columnprogserv_UniId = New Global.System.Data.DataColumn("progserv_UniId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_UniId)
            Me.columnprogserv_Name = New Global.System.Data.DataColumn("progserv_Name", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_Name)
            Me.columnservprice_PriceGross = New Global.System.Data.DataColumn("servprice_PriceGross", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_PriceGross)
            Me.columnservprice_Margin = New Global.System.Data.DataColumn("servprice_Margin", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Margin)
            Me.columnservprice_Brokerage = New Global.System.Data.DataColumn("servprice_Brokerage", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Brokerage)
            Me.columnservprice_PriceVAT = New Global.System.Data.DataColumn("servprice_PriceVAT", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_PriceVAT)
            Me.columnservprice_servrule_UniId = New Global.System.Data.DataColumn("servprice_servrule_UniId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_servrule_UniId)
            Me.columnservprice_PricePercentBit = New Global.System.Data.DataColumn("servprice_PricePercentBit", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_PricePercentBit)
            Me.columnservprice_PricePercent = New Global.System.Data.DataColumn("servprice_PricePercent", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_PricePercent)
            Me.columnservrule_servruletype_UniId = New Global.System.Data.DataColumn("servrule_servruletype_UniId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_servruletype_UniId)
            Me.columnunittype_UniId = New Global.System.Data.DataColumn("unittype_UniId", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_UniId)
            Me.columnunittype_Unit = New Global.System.Data.DataColumn("unittype_Unit", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Unit)
            Me.columnunittype_Person = New Global.System.Data.DataColumn("unittype_Person", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Person)
            Me.columnunittype_Night = New Global.System.Data.DataColumn("unittype_Night", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Night)
            Me.columnunittype_Day = New Global.System.Data.DataColumn("unittype_Day", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Day)
            Me.columnunittype_Trip = New Global.System.Data.DataColumn("unittype_Trip", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Trip)
            Me.columnunittype_Name = New Global.System.Data.DataColumn("unittype_Name", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Name)
            Me.columnservprice_DateFrom = New Global.System.Data.DataColumn("servprice_DateFrom", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_DateFrom)
            Me.columnservprice_DateTo = New Global.System.Data.DataColumn("servprice_DateTo", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_DateTo)
            ' The key counts down from -1 (-1, -2, -3, ...), so every id assigned in memory is
            ' negative and cannot equal any positive id stored in the same column.
            Me.columnprogserv_UniId.AutoIncrement = true
            Me.columnprogserv_UniId.AutoIncrementSeed = -1
            Me.columnprogserv_UniId.AutoIncrementStep = -1
            Me.columnprogserv_UniId.AllowDBNull = false
            ' A read-only column can be written only while the row is detached. Once the row is in
            ' the table, the progserv_UniId setter throws.
            Me.columnprogserv_UniId.ReadOnly = true
            ' With these defaults a new row reads an empty string for the name, 0 for the decimal
            ' figures and for servprice_servrule_UniId, and False for servprice_PricePercentBit,
            ' so those getters do not throw. The remaining columns have no default and start as
            ' DBNull.
            Me.columnprogserv_Name.DefaultValue = CType("",String)
            Me.columnservprice_PriceGross.DefaultValue = CType(0,Decimal)
            Me.columnservprice_Margin.DefaultValue = CType(0,Decimal)
            Me.columnservprice_Brokerage.DefaultValue = CType(0,Decimal)
            Me.columnservprice_PriceVAT.DefaultValue = CType(0,Decimal)
            Me.columnservprice_servrule_UniId.DefaultValue = CType(0,Integer)
            Me.columnservprice_PricePercentBit.DefaultValue = CType(false,Boolean)
            Me.columnservprice_PricePercent.DefaultValue = CType(0,Decimal)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already carries the defaults and the next key. The row joins
        ''' Rows only when it is passed to AddistServiceRow.
        ''' </summary>
        Public Function NewistServiceRow() As istServiceRow
            Return CType(Me.NewRow,istServiceRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow goes through here, so the rows this table creates are istServiceRow
        ''' objects and the casts in Item, NewistServiceRow and AddistServiceRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istServiceRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table, which uses it when it needs arrays of this row
        ''' type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istServiceRow)
        End Function
        
        ''' <summary>
        ''' The base call raises the standard RowChanged first, and the typed event follows with the
        ''' same row and action, so handlers of both see the change in that order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istServiceRowChanged(Me, New istServiceRowChangeEvent(CType(e.Row,istServiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Keeps the same order as OnRowChanged: the base RowChanging is raised first, then the
        ''' typed event, both before the change is applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istServiceRowChanging(Me, New istServiceRowChangeEvent(CType(e.Row,istServiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been deleted. The row passed on is marked Deleted, and reading
        ''' its current values through the typed getters fails.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istServiceRowDeleted(Me, New istServiceRowChangeEvent(CType(e.Row,istServiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read through the typed
        ''' getters.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istServiceRowDeleting(Me, New istServiceRowChangeEvent(CType(e.Row,istServiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' pending deletion is kept for it. Passing a row that is not in this table makes the Rows
        ''' collection throw.
        ''' </summary>
        Public Sub RemoveistServiceRow(ByVal row As istServiceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    ''' <summary>
    ''' Typed view over one row of istServiceDataTable. DebuggerStepThrough makes the debugger step
    ''' over these members instead of into them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, captured once when the row is built and used by each accessor to reach
        ''' the cached column fields.
        ''' </summary>
        Private tableistService As istServiceDataTable
        
        ''' <summary>
        ''' Rows are built only through the table's NewRowFromBuilder. The cast of Me.Table holds
        ''' because that table is an istServiceDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistService = CType(Me.Table,istServiceDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no DBNull handling because the column rejects null and receives an
        ''' auto-increment value when the row is created, so the cast to Integer always has a value.
        ''' </summary>
        Public Property progserv_UniId() As Integer
            Get
                Return CType(Me(Me.tableistService.progserv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistService.progserv_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading DBNull makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException. Call Isprogserv_NameNull first when the column may be null.
        ''' </summary>
        Public Property progserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistService.progserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.progserv_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as progserv_Name. A new row reads 0 here because of the column default, but
        ''' after Setservprice_PriceGrossNull the getter throws.
        ''' </summary>
        Public Property servprice_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_PriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_PriceGrossColumn) = value
            End Set
        End Property
        
        Public Property servprice_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_MarginColumn) = value
            End Set
        End Property
        
        Public Property servprice_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property servprice_PriceVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_PriceVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_PriceVATColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0 on a new row, so the getter returns 0 until a real id is assigned instead
        ''' of signalling that none is set.
        ''' </summary>
        Public Property servprice_servrule_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_servrule_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_servrule_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False on a new row. servprice_PricePercent is a separate column, and nothing
        ''' in this table links the two.
        ''' </summary>
        Public Property servprice_PricePercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_PricePercentBitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_PricePercentBitColumn) = value
            End Set
        End Property
        
        Public Property servprice_PricePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_PricePercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_PricePercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This column has no default, so on a row from NewistServiceRow the getter throws until a
        ''' value is assigned.
        ''' </summary>
        Public Property servrule_servruletype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistService.servrule_servruletype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servrule_servruletype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although the name ends in UniId, this column is typed String and stores text. Like the
        ''' other unittype columns, it starts as DBNull.
        ''' </summary>
        Public Property unittype_UniId() As String
            Get
                Try 
                    Return CType(Me(Me.tableistService.unittype_UniIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.unittype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The five unittype Boolean columns are independent, with no defaults. Nothing in this
        ''' table requires exactly one of them to be True.
        ''' </summary>
        Public Property unittype_Unit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistService.unittype_UnitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.unittype_UnitColumn) = value
            End Set
        End Property
        
        Public Property unittype_Person() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistService.unittype_PersonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.unittype_PersonColumn) = value
            End Set
        End Property
        
        Public Property unittype_Night() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistService.unittype_NightColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.unittype_NightColumn) = value
            End Set
        End Property
        
        Public Property unittype_Day() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistService.unittype_DayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.unittype_DayColumn) = value
            End Set
        End Property
        
        Public Property unittype_Trip() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistService.unittype_TripColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.unittype_TripColumn) = value
            End Set
        End Property
        
        Public Property unittype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistService.unittype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.unittype_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The date columns have no default and no rule tying servprice_DateFrom to
        ''' servprice_DateTo. A row can therefore hold a start after its end, or only one of the two
        ''' dates.
        ''' </summary>
        Public Property servprice_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_DateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through the table's Friend servprice_DateToColumn property. A DBNull value throws
        ''' StrongTypingException, as in the other getters.
        ''' </summary>
        Public Property servprice_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistService.servprice_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistService.servprice_DateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair lets callers test and clear a nullable column without
        ''' going through the throwing getter. progserv_UniId has no pair because it cannot be null.
        ''' </summary>
        Public Function Isprogserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableistService.progserv_NameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which is what IsNull detects. Afterwards the progserv_Name getter throws
        ''' until a new value is set.
        ''' </summary>
        Public Sub Setprogserv_NameNull()
            Me(Me.tableistService.progserv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_PriceGrossColumn)
        End Function
        
        ''' <summary>
        ''' Clears the column even though it has a default of 0. The default applies only when a row
        ''' is created, not after a clear.
        ''' </summary>
        Public Sub Setservprice_PriceGrossNull()
            Me(Me.tableistService.servprice_PriceGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_MarginColumn)
        End Function
        
        Public Sub Setservprice_MarginNull()
            Me(Me.tableistService.servprice_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_BrokerageColumn)
        End Function
        
        Public Sub Setservprice_BrokerageNull()
            Me(Me.tableistService.servprice_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PriceVATNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_PriceVATColumn)
        End Function
        
        Public Sub Setservprice_PriceVATNull()
            Me(Me.tableistService.servprice_PriceVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_servrule_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_servrule_UniIdColumn)
        End Function
        
        Public Sub Setservprice_servrule_UniIdNull()
            Me(Me.tableistService.servprice_servrule_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PricePercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_PricePercentBitColumn)
        End Function
        
        ''' <summary>
        ''' After this call servprice_PricePercentBit no longer reads False, and its getter throws
        ''' until a value is set.
        ''' </summary>
        Public Sub Setservprice_PricePercentBitNull()
            Me(Me.tableistService.servprice_PricePercentBitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_PricePercentNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_PricePercentColumn)
        End Function
        
        Public Sub Setservprice_PricePercentNull()
            Me(Me.tableistService.servprice_PricePercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_servruletype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistService.servrule_servruletype_UniIdColumn)
        End Function
        
        Public Sub Setservrule_servruletype_UniIdNull()
            Me(Me.tableistService.servrule_servruletype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistService.unittype_UniIdColumn)
        End Function
        
        Public Sub Setunittype_UniIdNull()
            Me(Me.tableistService.unittype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_UnitNull() As Boolean
            Return Me.IsNull(Me.tableistService.unittype_UnitColumn)
        End Function
        
        Public Sub Setunittype_UnitNull()
            Me(Me.tableistService.unittype_UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_PersonNull() As Boolean
            Return Me.IsNull(Me.tableistService.unittype_PersonColumn)
        End Function
        
        Public Sub Setunittype_PersonNull()
            Me(Me.tableistService.unittype_PersonColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_NightNull() As Boolean
            Return Me.IsNull(Me.tableistService.unittype_NightColumn)
        End Function
        
        Public Sub Setunittype_NightNull()
            Me(Me.tableistService.unittype_NightColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_DayNull() As Boolean
            Return Me.IsNull(Me.tableistService.unittype_DayColumn)
        End Function
        
        Public Sub Setunittype_DayNull()
            Me(Me.tableistService.unittype_DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_TripNull() As Boolean
            Return Me.IsNull(Me.tableistService.unittype_TripColumn)
        End Function
        
        Public Sub Setunittype_TripNull()
            Me(Me.tableistService.unittype_TripColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistService.unittype_NameColumn)
        End Function
        
        Public Sub Setunittype_NameNull()
            Me(Me.tableistService.unittype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_DateFromColumn)
        End Function
        
        ''' <summary>
        ''' Clearing servprice_DateFrom leaves servprice_DateTo untouched, so the pair can end up
        ''' half-filled.
        ''' </summary>
        Public Sub Setservprice_DateFromNull()
            Me(Me.tableistService.servprice_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservprice_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistService.servprice_DateToColumn)
        End Function
        
        ''' <summary>
        ''' Same as for servprice_DateFrom: only servprice_DateTo is cleared.
        ''' </summary>
        Public Sub Setservprice_DateToNull()
            Me(Me.tableistService.servprice_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    ''' <summary>
    ''' Carries the affected row and the DataRowAction reported by the base table to handlers of the
    ''' typed row events. Both values are fixed at construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The same row object the table passed when it raised the event.
        ''' </summary>
        Public ReadOnly Property Row() As istServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers what happened, for example Add when AddistServiceRow attaches a row,
        ''' Change after a value edit, or Delete for a deleted row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events for istCurrency rows, in the same form as
        ''' those of istServiceDataTable.
        ''' </summary>
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler
        
        ''' <summary>
        ''' Cached column for curr_UniId, used in place of a lookup by name.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table istCurrency, the name under which the data set's Tables collection finds
        ''' it, then builds its columns through InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCurrency")
            Me.InitClass
        End Sub
        
    End Class
    
End Class
