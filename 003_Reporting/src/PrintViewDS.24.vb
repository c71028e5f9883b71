' Wraps ADO.NET DataTable and DataRow objects in strongly typed classes so reporting code can read
' and write reservation-passenger and accommodation rows through named, typed properties. Each
' typed table builds its columns once, keeps a private DataColumn field for each, and exposes
' those fields to its row class. Rows reach their cells through these column objects, turn DBNull
' into StrongTypingException on nullable reads, and offer paired IsNull and SetNull helpers. The
' table's overridden row-event hooks pass each base DataRowChangeEventArgs on to table-specific
' events carrying the typed row.
Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Collections

Partial Public Class PrintViewDS
    Inherits DataSet

    Partial Public Class istReservationPassengerRow
        Inherits DataRow

        ''' <summary>
        ''' Typed owner table of this row; every accessor below reads its column objects, so it must
        ''' hold the table the row belongs to before any property is used.
        ''' </summary>
        Private tableistReservationPassenger As istReservationPassengerDataTable

        Public Property respass_seat_UniId_There() As Integer
            Get
                ' Casting a DBNull cell to Integer raises InvalidCastException, which is rethrown
                ' as StrongTypingException with the original as the inner exception; call
                ' Isrespass_seat_UniId_ThereNull first when the cell may be empty.
                Try
                    Return CType(Me(Me.tableistReservationPassenger.respass_seat_UniId_ThereColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' Writing through the row indexer raises the table's RowChanging and RowChanged
                ' events and converts the value to the column's type.
                Me(Me.tableistReservationPassenger.respass_seat_UniId_ThereColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull-to-StrongTypingException rule as the outbound seat;
        ''' Isrespass_seat_UniId_BackNull tests the cell before a read.
        ''' </summary>
        Public Property respass_seat_UniId_Back() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationPassenger.respass_seat_UniId_BackColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationPassenger.respass_seat_UniId_BackColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Paired with Isrespass_busstation_UniIdThereNull and Setrespass_busstation_UniIdThereNull
        ''' below; assigning an Integer here can never store DBNull.
        ''' </summary>
        Public Property respass_busstation_UniIdThere() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationPassenger.respass_busstation_UniIdThereColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationPassenger.respass_busstation_UniIdThereColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reading an empty cell throws StrongTypingException; to clear it, use
        ''' Setrespass_busstation_UniIdBackNull rather than assigning a sentinel number such as 0.
        ''' </summary>
        Public Property respass_busstation_UniIdBack() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationPassenger.respass_busstation_UniIdBackColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationPassenger.respass_busstation_UniIdBackColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same guarded read: a DBNull cell surfaces as StrongTypingException rather than 0.
        ''' </summary>
        Public Property respass_mister_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationPassenger.respass_mister_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationPassenger.respass_mister_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer-typed, so a missing value can only be recorded as DBNull through
        ''' Setrespass_accom_UniIdNull.
        ''' </summary>
        Public Property respass_accom_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationPassenger.respass_accom_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationPassenger.respass_accom_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Guarded read like the others; check Isrespass_insdet_UniIdNull before reading rows that
        ''' may lack this value.
        ''' </summary>
        Public Property respass_insdet_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationPassenger.respass_insdet_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationPassenger.respass_insdet_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull checks the current version of the cell for DBNull, so it is the safe test
        ''' to run before a typed getter that would otherwise throw.
        ''' </summary>
        Public Function Isrespass_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value, so this clears the cell and raises the same change
        ''' events as any other write.
        ''' </summary>
        Public Sub Setrespass_SysActiveNull()
            Me(Me.tableistReservationPassenger.respass_SysActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the pass_TechId cell; it looks only at the cell and does not throw on
        ''' DBNull.
        ''' </summary>
        Public Function Isrespass_pass_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_pass_TechIdColumn)
        End Function

        Public Sub Setrespass_pass_TechIdNull()
            Me(Me.tableistReservationPassenger.respass_pass_TechIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A True result means a typed read of res_TechId would fail.
        ''' </summary>
        Public Function Isrespass_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_res_TechIdColumn)
        End Function

        Public Sub Setrespass_res_TechIdNull()
            Me(Me.tableistReservationPassenger.respass_res_TechIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets callers tell an empty name cell apart from a stored empty string, since DBNull and
        ''' "" are different values.
        ''' </summary>
        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_NameColumn)
        End Function

        Public Sub Setrespass_NameNull()
            Me(Me.tableistReservationPassenger.respass_NameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Date cells cannot hold Nothing as a null marker, so DBNull is the only way to mark a
        ''' missing birth date and this check is how to detect it.
        ''' </summary>
        Public Function Isrespass_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_DateOfBirthColumn)
        End Function

        Public Sub Setrespass_DateOfBirthNull()
            Me(Me.tableistReservationPassenger.respass_DateOfBirthColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the Child cell for DBNull before it is read as a typed value.
        ''' </summary>
        Public Function Isrespass_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_ChildColumn)
        End Function

        Public Sub Setrespass_ChildNull()
            Me(Me.tableistReservationPassenger.respass_ChildColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the Main cell for DBNull.
        ''' </summary>
        Public Function Isrespass_MainNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_MainColumn)
        End Function

        Public Sub Setrespass_MainNull()
            Me(Me.tableistReservationPassenger.respass_MainColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the respass_seat_UniId_There getter above, which throws on exactly the case
        ''' this returns True for.
        ''' </summary>
        Public Function Isrespass_seat_UniId_ThereNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_seat_UniId_ThereColumn)
        End Function

        Public Sub Setrespass_seat_UniId_ThereNull()
            Me(Me.tableistReservationPassenger.respass_seat_UniId_ThereColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the respass_seat_UniId_Back getter.
        ''' </summary>
        Public Function Isrespass_seat_UniId_BackNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_seat_UniId_BackColumn)
        End Function

        Public Sub Setrespass_seat_UniId_BackNull()
            Me(Me.tableistReservationPassenger.respass_seat_UniId_BackColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for respass_busstation_UniIdThere.
        ''' </summary>
        Public Function Isrespass_busstation_UniIdThereNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_busstation_UniIdThereColumn)
        End Function

        Public Sub Setrespass_busstation_UniIdThereNull()
            Me(Me.tableistReservationPassenger.respass_busstation_UniIdThereColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for respass_busstation_UniIdBack.
        ''' </summary>
        Public Function Isrespass_busstation_UniIdBackNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_busstation_UniIdBackColumn)
        End Function

        Public Sub Setrespass_busstation_UniIdBackNull()
            Me(Me.tableistReservationPassenger.respass_busstation_UniIdBackColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for respass_mister_UniId.
        ''' </summary>
        Public Function Isrespass_mister_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_mister_UniIdColumn)
        End Function

        Public Sub Setrespass_mister_UniIdNull()
            Me(Me.tableistReservationPassenger.respass_mister_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for respass_accom_UniId.
        ''' </summary>
        Public Function Isrespass_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_accom_UniIdColumn)
        End Function

        Public Sub Setrespass_accom_UniIdNull()
            Me(Me.tableistReservationPassenger.respass_accom_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for respass_insdet_UniId; Setrespass_insdet_UniIdNull below is the matching way to
        ''' clear the value.
        ''' </summary>
        Public Function Isrespass_insdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_insdet_UniIdColumn)
        End Function

        Public Sub Setrespass_insdet_UniIdNull()
            Me(Me.tableistReservationPassenger.respass_insdet_UniIdColumn) = System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Immutable event payload pairing a typed reservation-passenger row with the DataRowAction
    ''' from the underlying row event, so handlers need no cast from DataRow.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class istReservationPassengerRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Set once in the constructor and never reassigned, so every handler sees the same row
        ''' reference.
        ''' </summary>
        Private eventRow As istReservationPassengerRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Both values come straight from the base DataRowChangeEventArgs when the owning table
        ''' raises its typed events.
        ''' </summary>
        Public Sub New(ByVal row As istReservationPassengerRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istReservationPassengerRow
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

    ''' <summary>
    ''' Typed table for accommodation rows with 19 columns; the DebuggerStepThrough attribute makes
    ''' the debugger step over its members.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class isvAccomodationContDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Raised after a row change commits, with the typed row and the action (for example Add or
        ''' Change).
        ''' </summary>
        Public Event isvAccomodationContRowChanged As isvAccomodationContRowChangeEventHandler

        ''' <summary>
        ''' Raised before a row is deleted, while its values are still readable.
        ''' </summary>
        Public Event isvAccomodationContRowDeleting As isvAccomodationContRowChangeEventHandler

        Public Event isvAccomodationContRowDeleted As isvAccomodationContRowChangeEventHandler

        ''' <summary>
        ''' Raised before a change is applied; a handler that throws stops the change.
        ''' </summary>
        Public Event isvAccomodationContRowChanging As isvAccomodationContRowChangeEventHandler

        ''' <summary>
        ''' Column fields are filled by InitClass for a new table or by InitVars after cloning; a
        ''' field left Nothing breaks every row accessor that uses it.
        ''' </summary>
        Private columnaccomroomtype_UniId As DataColumn

        Private columnroomtype_UniId As DataColumn

        Private columnaccom_UniId As DataColumn

        Private columnSzallas As DataColumn

        Private columnSzobatipus As DataColumn

        Private columnMennyiseg As DataColumn

        Private columnFoglalt As DataColumn

        Private columnSzabad As DataColumn

        Private columnFelteteles As DataColumn

        Private columnaccomcont_Guarantee As DataColumn

        Private columnDatum As DataColumn

        Private columnaccomcont_DateGuarantee As DataColumn

        Private columnaccomcont_B2B As DataColumn

        Private columnaccomcont_B2C As DataColumn

        Private columnRegio As DataColumn

        Private columnregion_UniId As DataColumn

        Private columnaccomroomtype_Attribute As DataColumn

        Private columnaccomroomtype_Bed As DataColumn

        Private columnaccomroomtype_ExtraBed As DataColumn

        ''' <summary>
        ''' Creates the table under the name "isvAccomodationCont" and builds its full column set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvAccomodationCont")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table settings but builds no columns and does not fill the column fields, so
        ''' InitVars must run once matching columns exist; table must belong to a DataSet because
        ''' table.DataSet is read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Only a value that differs from the containing DataSet's is copied, so a table that
            ' matched keeps following the DataSet's own setting.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name; for example, a table on hu-HU inside an en-US
            ' DataSet keeps hu-HU.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: copied only when it overrides the DataSet's value.
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied every time, with no
            ' comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Hidden from designer property grids; returns the size of Rows, which still includes rows
        ''' marked Deleted until changes are accepted.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors give the row class the column objects, so indexing by DataColumn avoids
        ''' a name lookup on each access.
        ''' </summary>
        Friend ReadOnly Property accomroomtype_UniIdColumn() As DataColumn
            Get
                Return Me.columnaccomroomtype_UniId
            End Get
        End Property

        Friend ReadOnly Property roomtype_UniIdColumn() As DataColumn
            Get
                Return Me.columnroomtype_UniId
            End Get
        End Property

        Friend ReadOnly Property accom_UniIdColumn() As DataColumn
            Get
                Return Me.columnaccom_UniId
            End Get
        End Property

        Friend ReadOnly Property SzallasColumn() As DataColumn
            Get
                Return Me.columnSzallas
            End Get
        End Property

        Friend ReadOnly Property SzobatipusColumn() As DataColumn
            Get
                Return Me.columnSzobatipus
            End Get
        End Property

        Friend ReadOnly Property MennyisegColumn() As DataColumn
            Get
                Return Me.columnMennyiseg
            End Get
        End Property

        Friend ReadOnly Property FoglaltColumn() As DataColumn
            Get
                Return Me.columnFoglalt
            End Get
        End Property

        Friend ReadOnly Property SzabadColumn() As DataColumn
            Get
                Return Me.columnSzabad
            End Get
        End Property

        Friend ReadOnly Property FeltetelesColumn() As DataColumn
            Get
                Return Me.columnFelteteles
            End Get
        End Property

        Friend ReadOnly Property accomcont_GuaranteeColumn() As DataColumn
            Get
                Return Me.columnaccomcont_Guarantee
            End Get
        End Property

        Friend ReadOnly Property DatumColumn() As DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property

        Friend ReadOnly Property accomcont_DateGuaranteeColumn() As DataColumn
            Get
                Return Me.columnaccomcont_DateGuarantee
            End Get
        End Property

        Friend ReadOnly Property accomcont_B2BColumn() As DataColumn
            Get
                Return Me.columnaccomcont_B2B
            End Get
        End Property

        Friend ReadOnly Property accomcont_B2CColumn() As DataColumn
            Get
                Return Me.columnaccomcont_B2C
            End Get
        End Property

        Friend ReadOnly Property RegioColumn() As DataColumn
            Get
                Return Me.columnRegio
            End Get
        End Property

        Friend ReadOnly Property region_UniIdColumn() As DataColumn
            Get
                Return Me.columnregion_UniId
            End Get
        End Property

        Friend ReadOnly Property accomroomtype_AttributeColumn() As DataColumn
            Get
                Return Me.columnaccomroomtype_Attribute
            End Get
        End Property

        Friend ReadOnly Property accomroomtype_BedColumn() As DataColumn
            Get
                Return Me.columnaccomroomtype_Bed
            End Get
        End Property

        Friend ReadOnly Property accomroomtype_ExtraBedColumn() As DataColumn
            Get
                Return Me.columnaccomroomtype_ExtraBed
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based position; an index outside 0..Count-1 throws from the
        ''' DataRowCollection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvAccomodationContRow
            Get
                Return CType(Me.Rows(index), isvAccomodationContRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row that came from NewisvAccomodationContRow; a row already in a table, or one
        ''' with DBNull in a non-nullable column, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddisvAccomodationContRow(ByVal row As isvAccomodationContRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and appends a row in one call; the 19 arguments must follow the column
        ''' order set up in InitClass.
        ''' </summary>
        Public Overloads Function AddisvAccomodationContRow(ByVal accomroomtype_UniId As Integer, ByVal roomtype_UniId As Integer, ByVal accom_UniId As Integer, ByVal Szallas As String, ByVal Szobatipus As String, ByVal Mennyiseg As Integer, ByVal Foglalt As Integer, ByVal Szabad As Integer, ByVal Felteteles As Integer, ByVal accomcont_Guarantee As Boolean, ByVal Datum As Date, ByVal accomcont_DateGuarantee As Date, ByVal accomcont_B2B As Integer, ByVal accomcont_B2C As Integer, ByVal Regio As String, ByVal region_UniId As Integer, ByVal accomroomtype_Attribute As String, ByVal accomroomtype_Bed As Integer, ByVal accomroomtype_ExtraBed As Integer) As isvAccomodationContRow
            ' NewRow goes through NewRowFromBuilder below, so the cast to the typed row succeeds.
            Dim rowisvAccomodationContRow As isvAccomodationContRow = CType(Me.NewRow, isvAccomodationContRow)
            ' ItemArray assigns by position: the sixth value, Mennyiseg, lands in column index 5,
            ' so reordering columns in InitClass silently shifts every value.
            rowisvAccomodationContRow.ItemArray = New Object() {accomroomtype_UniId, roomtype_UniId, accom_UniId, Szallas, Szobatipus, Mennyiseg, Foglalt, Szabad, Felteteles, accomcont_Guarantee, Datum, accomcont_DateGuarantee, accomcont_B2B, accomcont_B2C, Regio, region_UniId, accomroomtype_Attribute, accomroomtype_Bed, accomroomtype_ExtraBed}
            ' The row is added here, after it is filled, so the AllowDBNull checks see the filled
            ' values and RowChanged fires with Action Add.
            Me.Rows.Add(rowisvAccomodationContRow)
            Return rowisvAccomodationContRow
        End Function

        ''' <summary>
        ''' Yields the untyped DataRow objects of Rows, including ones marked Deleted; callers cast
        ''' each to isvAccomodationContRow.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone builds the new instance through CreateInstance and copies the schema, but
        ''' the private column fields in the copy stay empty until InitVars rebinds them by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As isvAccomodationContDataTable = CType(MyBase.Clone, isvAccomodationContDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base methods such as Clone and Copy produce this typed table instead of a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New isvAccomodationContDataTable
        End Function

        ''' <summary>
        ''' Looks up each column by the exact name InitClass gave it; renaming a column in one place
        ''' but not the other leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaccomroomtype_UniId = MyBase.Columns("accomroomtype_UniId")
            Me.columnroomtype_UniId = MyBase.Columns("roomtype_UniId")
            Me.columnaccom_UniId = MyBase.Columns("accom_UniId")
            Me.columnSzallas = MyBase.Columns("Szallas")
            Me.columnSzobatipus = MyBase.Columns("Szobatipus")
            Me.columnMennyiseg = MyBase.Columns("Mennyiseg")
            Me.columnFoglalt = MyBase.Columns("Foglalt")
            Me.columnSzabad = MyBase.Columns("Szabad")
            Me.columnFelteteles = MyBase.Columns("Felteteles")
            Me.columnaccomcont_Guarantee = MyBase.Columns("accomcont_Guarantee")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnaccomcont_DateGuarantee = MyBase.Columns("accomcont_DateGuarantee")
            Me.columnaccomcont_B2B = MyBase.Columns("accomcont_B2B")
            Me.columnaccomcont_B2C = MyBase.Columns("accomcont_B2C")
            Me.columnRegio = MyBase.Columns("Regio")
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columnaccomroomtype_Attribute = MyBase.Columns("accomroomtype_Attribute")
            Me.columnaccomroomtype_Bed = MyBase.Columns("accomroomtype_Bed")
            Me.columnaccomroomtype_ExtraBed = MyBase.Columns("accomroomtype_ExtraBed")
        End Sub

        ''' <summary>
        ''' Column order here fixes each column's ordinal, which the ItemArray in
        ''' AddisvAccomodationContRow relies on.
        ''' </summary>
        Private Sub InitClass()
            ' No expression is given (Nothing), so each column stores plain values and maps to an
            ' XML element.
            Me.columnaccomroomtype_UniId = New DataColumn("accomroomtype_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_UniId)
            Me.columnroomtype_UniId = New DataColumn("roomtype_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_UniId)
            Me.columnaccom_UniId = New DataColumn("accom_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_UniId)
            Me.columnSzallas = New DataColumn("Szallas", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSzallas)
            Me.columnSzobatipus = New DataColumn("Szobatipus", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSzobatipus)
            Me.columnMennyiseg = New DataColumn("Mennyiseg", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMennyiseg)
            Me.columnFoglalt = New DataColumn("Foglalt", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFoglalt)
            Me.columnSzabad = New DataColumn("Szabad", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSzabad)
            Me.columnFelteteles = New DataColumn("Felteteles", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFelteteles)
            Me.columnaccomcont_Guarantee = New DataColumn("accomcont_Guarantee", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Guarantee)
            Me.columnDatum = New DataColumn("Datum", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnaccomcont_DateGuarantee = New DataColumn("accomcont_DateGuarantee", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_DateGuarantee)
            Me.columnaccomcont_B2B = New DataColumn("accomcont_B2B", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_B2B)
            Me.columnaccomcont_B2C = New DataColumn("accomcont_B2C", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_B2C)
            Me.columnRegio = New DataColumn("Regio", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnRegio)
            Me.columnregion_UniId = New DataColumn("region_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columnaccomroomtype_Attribute = New DataColumn("accomroomtype_Attribute", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_Attribute)
            Me.columnaccomroomtype_Bed = New DataColumn("accomroomtype_Bed", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_Bed)
            Me.columnaccomroomtype_ExtraBed = New DataColumn("accomroomtype_ExtraBed", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_ExtraBed)
            ' The three identifiers here and region_UniId below reject DBNull, so adding a row
            ' without them throws NoNullAllowedException; this is also why their row getters lack
            ' the DBNull wrapper.
            Me.columnaccomroomtype_UniId.AllowDBNull = False
            Me.columnroomtype_UniId.AllowDBNull = False
            Me.columnaccom_UniId.AllowDBNull = False
            ' Szabad is marked ReadOnly, so once a row is in the table, writing this column raises
            ' ReadOnlyException.
            Me.columnSzabad.ReadOnly = True
            Me.columnregion_UniId.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Creates a detached typed row with this table's schema; it joins the table only through
        ''' AddisvAccomodationContRow.
        ''' </summary>
        Public Function NewisvAccomodationContRow() As isvAccomodationContRow
            Return CType(Me.NewRow, isvAccomodationContRow)
        End Function

        ''' <summary>
        ''' Overriding this makes every NewRow call, including those from loading and merging,
        ''' create isvAccomodationContRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New isvAccomodationContRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type to use when it creates row arrays, so results such
        ''' as Select can be cast to typed rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(isvAccomodationContRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so the plain RowChanged event fires before the typed one;
        ''' e.Row is cast because all rows here come from NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvAccomodationContRowChanged(Me, New isvAccomodationContRowChangeEvent(CType(e.Row, isvAccomodationContRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing handlers run before the change is applied, and an exception from either the
        ''' base or the typed event cancels it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvAccomodationContRowChanging(Me, New isvAccomodationContRowChangeEvent(CType(e.Row, isvAccomodationContRow), e.Action))
        End Sub

        ''' <summary>
        ''' At this point the row is already marked Deleted, so reading its current values throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvAccomodationContRowDeleted(Me, New isvAccomodationContRowChangeEvent(CType(e.Row, isvAccomodationContRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row is still intact, so handlers can still read its values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvAccomodationContRowDeleting(Me, New isvAccomodationContRowChangeEvent(CType(e.Row, isvAccomodationContRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so a later adapter
        ''' update sends no delete for it.
        ''' </summary>
        Public Sub RemoveisvAccomodationContRow(ByVal row As isvAccomodationContRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <DebuggerStepThrough()> _
    Partial Public Class isvAccomodationContRow
        Inherits DataRow

        ''' <summary>
        ''' Cached in the constructor so property accessors avoid casting Me.Table on every call.
        ''' </summary>
        Private tableisvAccomodationCont As isvAccomodationContDataTable

        ''' <summary>
        ''' The builder comes from NewRowFromBuilder, so Me.Table is already this typed table when
        ''' the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvAccomodationCont = CType(Me.Table, isvAccomodationContDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull wrapper because InitClass marks this column AllowDBNull = False, so a row in
        ''' the table always holds a value.
        ''' </summary>
        Public Property accomroomtype_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvAccomodationCont.accomroomtype_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvAccomodationCont.accomroomtype_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable column; read without a DBNull guard, like accomroomtype_UniId.
        ''' </summary>
        Public Property roomtype_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvAccomodationCont.roomtype_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvAccomodationCont.roomtype_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Non-nullable column; the getter casts directly.
        ''' </summary>
        Public Property accom_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvAccomodationCont.accom_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvAccomodationCont.accom_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell cannot be cast to String, so it becomes StrongTypingException; assigning
        ''' Nothing in the setter stores Nothing instead of DBNull.
        ''' </summary>
        Public Property Szallas() As String
            Get
                Try
                    Return CType(Me(Me.tableisvAccomodationCont.SzallasColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvAccomodationCont.SzallasColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same guarded String read as Szallas.
        ''' </summary>
        Public Property Szobatipus() As String
            Get
                Try
                    Return CType(Me(Me.tableisvAccomodationCont.SzobatipusColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvAccomodationCont.SzobatipusColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Integer column: an empty cell throws StrongTypingException instead of returning
        ''' 0.
        ''' </summary>
        Public Property Mennyiseg() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvAccomodationCont.MennyisegColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvAccomodationCont.MennyisegColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Guarded read like Mennyiseg; the setter also raises the table's change events.
        ''' </summary>
        Public Property Foglalt() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvAccomodationCont.FoglaltColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvAccomodationCont.FoglaltColumn) = Value
            End Set
        End Property

    End Class

End Class
