' Gives typed, per-column access to the rows of the istReservationDetail table inside the
' ReservationDS DataSet. The nested row class reads each value through the DataRow indexer, keyed
' by a DataColumn taken from tableistReservationDetail, and casts the boxed object to the
' property's type. A failed cast, which is what a DBNull cell produces, is rethrown as
' StrongTypingException with the original error kept as the inner exception. Setters write back
' through the same indexer, so DataRow's own type checks, change tracking and column events all
' apply. The paired Is...Null and Set...Null methods test for DBNull or store it. Callers reading
' a column that may be empty must test it first, because no typed getter here returns a default
' value in place of DBNull.
Partial Public Class ReservationDS

    Inherits DataSet

    Partial Public Class istReservationDetailRow
        Inherits DataRow

        ''' <summary>
        ''' Exposes client_TechIdSupplierColumn as an Integer. This getter has no null test of its
        ''' own, so an empty cell surfaces only as the StrongTypingException thrown from the Catch
        ''' below.
        ''' </summary>
        Public Property client_TechIdSupplier() As Integer
            Get
                ' The Try covers only the read and the cast. A CType from a boxed DBNull to
                ' Integer raises InvalidCastException, and that is the one exception the Catch
                ' handles.
                Try
                    Return CType(Me(Me.tableistReservationDetail.client_TechIdSupplierColumn), Integer)
                Catch e As InvalidCastException
                    ' Wrapping the error lets callers catch a single exception type for every
                    ' typed getter in this class. The original InvalidCastException is passed on
                    ' as the InnerException.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. If the row is not being edited, an Unchanged row becomes
                ' Modified, so the new value goes out on the next update of the changed rows.
                Me(Me.tableistReservationDetail.client_TechIdSupplierColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' An empty cell is never returned as Nothing or as an empty string. A DBNull cell makes
        ''' this getter throw, just like the numeric getters do.
        ''' </summary>
        Public Property client_Name() As String
            Get
                Try
                    ' CType(Object, String) on DBNull.Value fails with InvalidCastException
                    ' instead of yielding Nothing. That is why the String properties need the same
                    ' Try block as the Integer and Boolean ones.
                    Return CType(Me(Me.tableistReservationDetail.client_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' No trimming or length check happens here. The only limit applied is the one
                ' DataRow enforces on assignment, which is the column's MaxLength if one is set.
                Me(Me.tableistReservationDetail.client_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Each supply_ name property (NameHun, NameEng and Name further down) maps to its own
        ''' column. Writing one never updates the others, so keeping them consistent is up to the
        ''' caller.
        ''' </summary>
        Public Property supply_NameHun() As String
            Get
                Try
                    ' The cast to String succeeds for any non-null string cell, including an empty
                    ' string. Only DBNull, or a non-string value, reaches the Catch.
                    Return CType(Me(Me.tableistReservationDetail.supply_NameHunColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservationDetail.supply_NameHunColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as supply_NameHun, bound to supply_NameEngColumn. Reading it in a row where
        ''' that column was never filled throws rather than falling back to another name column.
        ''' </summary>
        Public Property supply_NameEng() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.supply_NameEngColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' The assignment goes into the row's current version. If the row is inside
                ' BeginEdit, it goes into the proposed version and is kept only when EndEdit runs.
                Me(Me.tableistReservationDetail.supply_NameEngColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Worked example: a cell holding 3 returns 3, while a DBNull cell throws
        ''' StrongTypingException instead of returning 0. Callers therefore cannot treat 0 from this
        ''' getter as meaning "absent".
        ''' </summary>
        Public Property resdetcont_Amount() As Integer
            Get
                Try
                    ' If the row has been deleted, the indexer itself throws
                    ' DeletedRowInaccessibleException. That exception is not an
                    ' InvalidCastException, so it passes through the Catch unwrapped.
                    Return CType(Me(Me.tableistReservationDetail.resdetcont_AmountColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.resdetcont_AmountColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposes roomtype_NameColumn as a String. Like the other getters, it depends on the cell
        ''' having been filled when the table was loaded.
        ''' </summary>
        Public Property roomtype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.roomtype_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservationDetail.roomtype_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' roomtype_ForeignName is a separate column from roomtype_Name. Filling one leaves the
        ''' other unchanged, so each may independently hold DBNull and throw on read.
        ''' </summary>
        Public Property roomtype_ForeignName() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.roomtype_ForeignNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservationDetail.roomtype_ForeignNameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposes transgroup_NameColumn as a String. A DBNull cell throws on read, as with the
        ''' other name columns.
        ''' </summary>
        Public Property transgroup_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.transgroup_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Storing Nothing is a different operation from the Set...Null helpers. To write
                ' DBNull deliberately, assign System.Convert.DBNull the way those helpers do.
                Me(Me.tableistReservationDetail.transgroup_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposes unittype_NameColumn as a String. It is read independently of the two unittype_
        ''' Boolean columns that follow.
        ''' </summary>
        Public Property unittype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.unittype_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservationDetail.unittype_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell does not read as False; it throws. Three-state data (True, False, empty)
        ''' therefore needs a null test on this column before the getter is called.
        ''' </summary>
        Public Property unittype_Unit() As Boolean
            Get
                Try
                    ' The cast to Boolean on the boxed cell succeeds for stored True or False
                    ' values. Any other content, DBNull included, ends in the Catch.
                    Return CType(Me(Me.tableistReservationDetail.unittype_UnitColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistReservationDetail.unittype_UnitColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' unittype_Person is a separate Boolean column from unittype_Unit. Both, either or neither
        ''' may be True, because nothing here keeps them exclusive.
        ''' </summary>
        Public Property unittype_Person() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.unittype_PersonColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistReservationDetail.unittype_PersonColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposes resturn_NameColumn as a String, using the same read, cast and wrap path as the
        ''' other String properties.
        ''' </summary>
        Public Property resturn_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.resturn_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservationDetail.resturn_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supply_Name reads its own column, apart from the NameHun and NameEng variants above.
        ''' Each of the three can be empty independently.
        ''' </summary>
        Public Property supply_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.supply_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservationDetail.supply_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns the Integer in accomroomtype_BedColumn. Example: a cell holding 2 gives 2. No
        ''' range check is made on read or write, so negative values pass straight through.
        ''' </summary>
        Public Property accomroomtype_Bed() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.accomroomtype_BedColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.accomroomtype_BedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' accomroomtype_ExtraBed is an Integer count, whereas servrule_ExtraBed further down is a
        ''' Boolean in a different column. The two are never synchronised by this class.
        ''' </summary>
        Public Property accomroomtype_ExtraBed() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.accomroomtype_ExtraBedColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.accomroomtype_ExtraBedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposes servrule_UniIdColumn as an Integer. A DBNull cell throws StrongTypingException,
        ''' not a zero identifier.
        ''' </summary>
        Public Property servrule_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.servrule_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.servrule_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposes servrule_servruletype_UniIdColumn as an Integer. It is read and written
        ''' independently of servrule_UniId.
        ''' </summary>
        Public Property servrule_servruletype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.servrule_servruletype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.servrule_servruletype_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns servrule_AdultNumber as an Integer, with no bounds check. Any consistency with
        ''' the bed columns is left to the calling code.
        ''' </summary>
        Public Property servrule_AdultNumber() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.servrule_AdultNumberColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.servrule_AdultNumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' servrule_ChildNumber and servrule_ChildCounter are distinct columns. Setting one leaves
        ''' the other as it was.
        ''' </summary>
        Public Property servrule_ChildNumber() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.servrule_ChildNumberColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.servrule_ChildNumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of servrule_ChildCounterColumn. As with every getter here, a DBNull cell
        ''' throws instead of reading as zero.
        ''' </summary>
        Public Property servrule_ChildCounter() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.servrule_ChildCounterColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.servrule_ChildCounterColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of servrule_ExtraBedColumn. Unlike accomroomtype_ExtraBed, it holds a flag
        ''' rather than a count.
        ''' </summary>
        Public Property servrule_ExtraBed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.servrule_ExtraBedColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistReservationDetail.servrule_ExtraBedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of servrule_MainBedColumn. It has no link to servrule_ExtraBed, so both
        ''' flags may be True together.
        ''' </summary>
        Public Property servrule_MainBed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.servrule_MainBedColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistReservationDetail.servrule_MainBedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of servrule_EachBedWithParentColumn. A DBNull cell throws here rather than
        ''' being read as False.
        ''' </summary>
        Public Property servrule_EachBedWithParent() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.servrule_EachBedWithParentColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistReservationDetail.servrule_EachBedWithParentColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of servrule_OtherColumn. Nothing in this class stops it from being True
        ''' alongside the other servrule_ flags.
        ''' </summary>
        Public Property servrule_Other() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.servrule_OtherColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistReservationDetail.servrule_OtherColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of resdet_supplycurr_UniIdColumn. A row without this value throws on read,
        ''' so check the cell first when it may be empty.
        ''' </summary>
        Public Property resdet_supplycurr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.resdet_supplycurr_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.resdet_supplycurr_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of realserv_orig_TechIdColumn. Its column is separate from
        ''' resdet_realizeservice_TechIdColumn, which has its own null helpers below.
        ''' </summary>
        Public Property realserv_orig_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.realserv_orig_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistReservationDetail.realserv_orig_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' String view of progserv_CommentColumn. An empty comment stored as DBNull throws, whereas
        ''' one stored as an empty string returns the empty string.
        ''' </summary>
        Public Property progserv_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetail.progserv_CommentColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistReservationDetail.progserv_CommentColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull with a DataColumn argument reports whether the cell holds DBNull. Calling
        ''' this before any typed read of resdet_SysActiveColumn avoids the StrongTypingException
        ''' path.
        ''' </summary>
        Public Function Isresdet_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_SysActiveColumn)
        End Function

        ''' <summary>
        ''' System.Convert.DBNull is the same DBNull.Value singleton, so Isresdet_SysActiveNull
        ''' returns True afterwards. If the column disallows nulls, DataRow rejects the value with
        ''' NoNullAllowedException.
        ''' </summary>
        Public Sub Setresdet_SysActiveNull()
            Me(Me.tableistReservationDetail.resdet_SysActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Worked example: a row loaded with a value in resdet_res_TechIdColumn returns False here.
        ''' After Setresdet_res_TechIdNull is called, it returns True.
        ''' </summary>
        Public Function Isresdet_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_res_TechIdColumn)
        End Function

        Public Sub Setresdet_res_TechIdNull()
            ' Storing DBNull counts as an ordinary change, so the row state and column events
            ' behave exactly as they do for a typed setter.
            Me(Me.tableistReservationDetail.resdet_res_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_progserv_UniIdNull() As Boolean
            ' Tests resdet_progserv_UniIdColumn for DBNull. Like every Is...Null method here, it
            ' throws DeletedRowInaccessibleException on a deleted row.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_progserv_UniIdColumn)
        End Function

        Public Sub Setresdet_progserv_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_accom_UniIdNull() As Boolean
            ' Tests resdet_accom_UniIdColumn for DBNull, which lets callers tell an empty cell
            ' apart from any stored identifier, zero included.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_accom_UniIdColumn)
        End Function

        Public Sub Setresdet_accom_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_transgroup_UniIdNull() As Boolean
            ' Checks resdet_transgroup_UniIdColumn for DBNull, independently of the
            ' transgroup_Name column read by the property above.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn)
        End Function

        Public Sub Setresdet_transgroup_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_client_TechIdNull() As Boolean
            ' Tests resdet_client_TechIdColumn. This is a different column from
            ' client_TechIdSupplierColumn, so the result says nothing about whether that property
            ' will throw.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_client_TechIdColumn)
        End Function

        Public Sub Setresdet_client_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_client_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_unittype_UniIdNull() As Boolean
            ' Tests resdet_unittype_UniIdColumn for DBNull. The unittype_ name and flag properties
            ' read their own separate columns.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_unittype_UniIdColumn)
        End Function

        Public Sub Setresdet_unittype_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_realizeservice_TechIdNull() As Boolean
            ' Tests resdet_realizeservice_TechIdColumn for DBNull, separately from the
            ' realserv_orig_TechId property.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn)
        End Function

        Public Sub Setresdet_realizeservice_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_NameNull() As Boolean
            ' Tests resdet_NameColumn for DBNull. A stored empty string returns False here,
            ' because only DBNull counts as null.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_NameColumn)
        End Function

        Public Sub Setresdet_NameNull()
            Me(Me.tableistReservationDetail.resdet_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_PriceGrossNull() As Boolean
            ' resdet_PriceGross, resdet_Margin, resdet_PriceVAT, resdet_Brokerage and
            ' resdet_Discount each have their own pair of helpers. Clearing one price column
            ' leaves the rest untouched, and any total derived from them is not recomputed here.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceGrossColumn)
        End Function

        Public Sub Setresdet_PriceGrossNull()
            Me(Me.tableistReservationDetail.resdet_PriceGrossColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_MarginColumn)
        End Function

        Public Sub Setresdet_MarginNull()
            ' Clears resdet_MarginColumn only. Related columns such as resdet_PriceGross keep
            ' their values.
            Me(Me.tableistReservationDetail.resdet_MarginColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_PriceVATNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceVATColumn)
        End Function

        Public Sub Setresdet_PriceVATNull()
            Me(Me.tableistReservationDetail.resdet_PriceVATColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokerageColumn)
        End Function

        Public Sub Setresdet_BrokerageNull()
            ' Clears resdet_BrokerageColumn only. resdet_BrokeragePercent and
            ' resdet_BrokeragePercentBit are separate columns with their own helpers.
            Me(Me.tableistReservationDetail.resdet_BrokerageColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountColumn)
        End Function

        Public Sub Setresdet_DiscountNull()
            ' Clears resdet_DiscountColumn alone. resdet_DiscountPercent and
            ' resdet_DiscountPercentBit keep whatever they held.
            Me(Me.tableistReservationDetail.resdet_DiscountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_PersonNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PersonColumn)
        End Function

        Public Sub Setresdet_PersonNull()
            Me(Me.tableistReservationDetail.resdet_PersonColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_AmountNull() As Boolean
            ' Tests resdet_AmountColumn, which is separate from resdet_PriceSum and from the
            ' resdetcont_Amount property above.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_AmountColumn)
        End Function

        Public Sub Setresdet_AmountNull()
            Me(Me.tableistReservationDetail.resdet_AmountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceSumColumn)
        End Function

        Public Sub Setresdet_PriceSumNull()
            ' Clearing resdet_PriceSumColumn does not touch the columns it might be computed from.
            ' They must be cleared or updated through their own helpers.
            Me(Me.tableistReservationDetail.resdet_PriceSumColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_DateFromNull() As Boolean
            ' resdet_DateFrom and resdet_DateTo are tested separately, so one end of the range can
            ' be empty while the other holds a value.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateFromColumn)
        End Function

        Public Sub Setresdet_DateFromNull()
            Me(Me.tableistReservationDetail.resdet_DateFromColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateToColumn)
        End Function

        Public Sub Setresdet_DateToNull()
            ' Clears resdet_DateToColumn alone. No check is made against resdet_DateFrom.
            Me(Me.tableistReservationDetail.resdet_DateToColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_UniId_DataSetNull() As Boolean
            ' Tests resdet_UniId_DataSetColumn for DBNull, using the same IsNull call as the other
            ' helpers.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_UniId_DataSetColumn)
        End Function

        Public Sub Setresdet_UniId_DataSetNull()
            Me(Me.tableistReservationDetail.resdet_UniId_DataSetColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_DiscountPercentNull() As Boolean
            ' resdet_DiscountPercent and resdet_DiscountPercentBit have separate null helpers.
            ' Setting one to null leaves the other as it was.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountPercentColumn)
        End Function

        Public Sub Setresdet_DiscountPercentNull()
            Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_DiscountPercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn)
        End Function

        Public Sub Setresdet_DiscountPercentBitNull()
            ' Stores DBNull in resdet_DiscountPercentBitColumn, after which
            ' Isresdet_DiscountPercentBitNull returns True.
            Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_BrokeragePercentNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokeragePercentColumn)
        End Function

        Public Sub Setresdet_BrokeragePercentNull()
            Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_BrokeragePercentBitNull() As Boolean
            ' Tests resdet_BrokeragePercentBitColumn. Its null state is independent of
            ' resdet_BrokeragePercentColumn.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn)
        End Function

        Public Sub Setresdet_BrokeragePercentBitNull()
            Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_SupplyPriceNull() As Boolean
            ' Tests resdet_SupplyPriceColumn for DBNull, independently of the supply currency
            ' column read by resdet_supplycurr_UniId.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_SupplyPriceColumn)
        End Function

        Public Sub Setresdet_SupplyPriceNull()
            Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_servprice_UniIdNull() As Boolean
            ' Tests resdet_servprice_UniIdColumn for DBNull, using the same IsNull call as every
            ' other helper.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_servprice_UniIdColumn)
        End Function

        Public Sub Setresdet_servprice_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_ForeignNameNull() As Boolean
            ' resdet_ForeignName has its own null test, separate from resdet_Name, so either one
            ' can be empty on its own.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_ForeignNameColumn)
        End Function

        Public Sub Setresdet_ForeignNameNull()
            Me(Me.tableistReservationDetail.resdet_ForeignNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_InvoiceableNull() As Boolean
            ' resdet_Invoiceable, resdet_Insured and resdet_Generated each have their own null
            ' helpers. DBNull in any of them is a third state alongside True and False.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_InvoiceableColumn)
        End Function

        Public Sub Setresdet_InvoiceableNull()
            Me(Me.tableistReservationDetail.resdet_InvoiceableColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_InsuredNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_InsuredColumn)
        End Function

        Public Sub Setresdet_InsuredNull()
            Me(Me.tableistReservationDetail.resdet_InsuredColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_GeneratedColumn)
        End Function

        Public Sub Setresdet_GeneratedNull()
            ' Clears resdet_GeneratedColumn. If the column is marked non-nullable, the DataRow
            ' assignment throws NoNullAllowedException and the cell keeps its old value.
            Me(Me.tableistReservationDetail.resdet_GeneratedColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_supply_UniIdNull() As Boolean
            ' Tests resdet_supply_UniIdColumn, which is separate from the supply_ name columns
            ' read by the properties above.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_supply_UniIdColumn)
        End Function

        Public Sub Setresdet_supply_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_RoomNull() As Boolean
            ' Tests resdet_RoomColumn for DBNull, so callers can detect an empty room cell before
            ' any typed read.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_RoomColumn)
        End Function

        Public Sub Setresdet_RoomNull()
            Me(Me.tableistReservationDetail.resdet_RoomColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_accomroomtype_UniIdNull() As Boolean
            ' Tests resdet_accomroomtype_UniIdColumn. The accomroomtype_Bed and
            ' accomroomtype_ExtraBed properties read other columns and may throw even when this
            ' returns False.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn)
        End Function

        Public Sub Setresdet_accomroomtype_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdet_resturn_UniIdNull() As Boolean
            ' Tests resdet_resturn_UniIdColumn, which is separate from the resturn_Name column.
            Return Me.IsNull(Me.tableistReservationDetail.resdet_resturn_UniIdColumn)
        End Function

        Public Sub Setresdet_resturn_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_resturn_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isaccom_NameNull() As Boolean
            ' The accom_ helpers test and clear the accom_Name, accom_Code, accom_PostCode and
            ' accom_Address columns. Each works on a single column.
            Return Me.IsNull(Me.tableistReservationDetail.accom_NameColumn)
        End Function

        Public Sub Setaccom_NameNull()
            Me(Me.tableistReservationDetail.accom_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isaccom_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.accom_CodeColumn)
        End Function

        Public Sub Setaccom_CodeNull()
            Me(Me.tableistReservationDetail.accom_CodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isaccom_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.accom_PostCodeColumn)
        End Function

        Public Sub Setaccom_PostCodeNull()
            ' Clears only accom_PostCodeColumn. accom_Address and the other accom_ columns keep
            ' their values.
            Me(Me.tableistReservationDetail.accom_PostCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isaccom_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.accom_AddressColumn)
        End Function

        Public Sub Setaccom_AddressNull()
            Me(Me.tableistReservationDetail.accom_AddressColumn) = System.Convert.DBNull
        End Sub

        Public Function Isaccom_PhoneNull() As Boolean
            ' Returns True only when accom_PhoneColumn holds DBNull. A stored empty string returns
            ' False.
            Return Me.IsNull(Me.tableistReservationDetail.accom_PhoneColumn)
        End Function

    End Class

End Class
