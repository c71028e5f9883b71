' Extends a DataSet with a nested typed row class, isvFapadTicketRow, that exposes columns of the
' ticket table as strongly typed properties and null helpers. Each property reads or writes
' through the DataRow indexer, keyed by a DataColumn object taken from the row's
' tableisvFapadTicket reference. Getters cast the stored object to the property's type, and any
' InvalidCastException becomes a StrongTypingException, so a DBNull cell throws instead of giving
' a default value. To read a column that may be empty, call its Is...Null function first. The
' Set...Null subs are the only way here to store DBNull, because the typed setters accept only
' non-null value types or strings.
Partial Public Class PrintViewDS
    Inherits DataSet

    Partial Public Class isvFapadTicketRow
        Inherits DataRow

        ''' <summary>
        ''' Gets or sets the booker zip text in the current row version. Reading it while the cell
        ''' holds DBNull throws, so call Isfp_BookerZipNull first when the value may be missing.
        ''' </summary>
        Public Property fp_BookerZip() As String
            Get
                ' Only the cast is inside the Try. Exceptions raised by the indexer itself, such
                ' as reading a deleted or detached row, pass through unchanged and are not
                ' wrapped.
                Try
                    ' For example, a stored "1051" comes back as "1051". A stored DBNull makes the
                    ' Visual Basic conversion raise InvalidCastException, which the Catch below
                    ' turns into a StrongTypingException.
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerZipColumn), String)
                Catch e As InvalidCastException
                    ' The cast exception is kept as the InnerException. Any InvalidCastException
                    ' from the cast gets this same message.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' The indexer write fires the table's ColumnChanging and ColumnChanged events. On
                ' an attached row that was Unchanged, it moves RowState to Modified. Type, length
                ' and null rules of the column are enforced by DataRow, not here.
                Me(Me.tableisvFapadTicket.fp_BookerZipColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Booker city uses the same read and write pattern. Its null state is tested with
        ''' Isfp_BookerCityNull and cleared with Setfp_BookerCityNull.
        ''' </summary>
        Public Property fp_BookerCity() As String
            Get
                Try
                    ' Indexing by the DataColumn object, not by a column name, skips the name
                    ' lookup. It also ties the access to the table instance that created this row.
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerCityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Assigning an empty string stores an empty string, not DBNull. Afterwards
                ' Isfp_BookerCityNull still returns False.
                Me(Me.tableisvFapadTicket.fp_BookerCityColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Booker address follows the same pattern. A DBNull cell makes the getter throw, not
        ''' return an empty string.
        ''' </summary>
        Public Property fp_BookerAddress() As String
            Get
                Try
                    ' The value is returned as stored, with no trimming or reformatting.
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerAddressColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_BookerAddressColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Booker phone is typed as String, so the text is stored and returned unchanged. For
        ''' example, "+36 1 234" reads back exactly as written.
        ''' </summary>
        Public Property fp_BookerPhone() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerPhoneColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_BookerPhoneColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Booker cell number, stored and returned as plain text like the phone property.
        ''' </summary>
        Public Property fp_BookerCell() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerCellColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_BookerCellColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Booker fax, same pattern. Clear it with Setfp_BookerFaxNull, not by assigning Nothing.
        ''' </summary>
        Public Property fp_BookerFax() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerFaxColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_BookerFaxColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Booker email is returned as stored. No format checks are applied on get or set.
        ''' </summary>
        Public Property fp_BookerEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookerEmailColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_BookerEmailColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The invoice group of properties mirrors the booker group column for column. Each one
        ''' reads its own column, so changing a booker value does not change the invoice value.
        ''' </summary>
        Public Property fp_InvoiceName() As String
            Get
                Try
                    ' Like the booker getters, a DBNull invoice name raises StrongTypingException.
                    ' Guard the read with Isfp_InvoiceNameNull.
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' This write is independent of fp_BookerName. Copying booker data into the invoice
                ' fields takes explicit assignments, one per property.
                Me(Me.tableisvFapadTicket.fp_InvoiceNameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Invoice zip. Its null helpers are Isfp_InvoiceZipNull and Setfp_InvoiceZipNull.
        ''' </summary>
        Public Property fp_InvoiceZip() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceZipColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_InvoiceZipColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Invoice city. Its null helpers are Isfp_InvoiceCityNull and Setfp_InvoiceCityNull.
        ''' </summary>
        Public Property fp_InvoiceCity() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceCityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_InvoiceCityColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Invoice address, with the same get and set behaviour as the booker address.
        ''' </summary>
        Public Property fp_InvoiceAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceAddressColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_InvoiceAddressColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Invoice phone, stored as text.
        ''' </summary>
        Public Property fp_InvoicePhone() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoicePhoneColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_InvoicePhoneColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Invoice cell number, stored as text.
        ''' </summary>
        Public Property fp_InvoiceCell() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceCellColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_InvoiceCellColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Invoice fax, stored as text.
        ''' </summary>
        Public Property fp_InvoiceFax() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceFaxColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_InvoiceFaxColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The flag is a Boolean value type, so a DBNull cell cannot map to False. Reading an empty
        ''' cell throws instead.
        ''' </summary>
        Public Property fp_InvoiceBill() As Boolean
            Get
                Try
                    ' A boxed True or False unboxes directly. A DBNull cell raises
                    ' InvalidCastException and never becomes a default False.
                    Return CType(Me(Me.tableisvFapadTicket.fp_InvoiceBillColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' The setter can only store True or False. Putting the cell back to DBNull needs
                ' direct DataRow access, because no Set...Null helper for this column exists in
                ' this class.
                Me(Me.tableisvFapadTicket.fp_InvoiceBillColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The airline identifier is read as Int32. For example, a stored 42 returns 42, while a
        ''' DBNull cell throws StrongTypingException rather than returning 0.
        ''' </summary>
        Public Property airline_UniId() As Int32
            Get
                Try
                    ' The cast expects an integer-compatible stored value. Any value the
                    ' conversion cannot handle also ends in the same StrongTypingException.
                    Return CType(Me(Me.tableisvFapadTicket.airline_UniIdColumn), Int32)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Int32)
                ' The Int32 value is boxed into the row. Whether it must match an existing airline
                ' row depends on the relations and constraints configured on the DataSet.
                Me(Me.tableisvFapadTicket.airline_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Airline active flag, Boolean, with the same DBNull behaviour as fp_InvoiceBill.
        ''' </summary>
        Public Property airline_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.airline_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvFapadTicket.airline_SysActiveColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Airline name text, read from the airline columns held in this same row.
        ''' </summary>
        Public Property airline_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.airline_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.airline_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Airline BSP code, kept as a string exactly as stored.
        ''' </summary>
        Public Property airline_BSPCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.airline_BSPCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.airline_BSPCodeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Airline QUALARACode, kept as a string exactly as stored.
        ''' </summary>
        Public Property airline_QUALARACode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.airline_QUALARACodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.airline_QUALARACodeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Airline important flag. Reading a DBNull cell throws rather than returning False.
        ''' </summary>
        Public Property airline_Important() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.airline_ImportantColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvFapadTicket.airline_ImportantColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Currency identifier as Int32. Like airline_UniId, a DBNull cell throws instead of giving
        ''' 0.
        ''' </summary>
        Public Property curr_UniId() As Int32
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.curr_UniIdColumn), Int32)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Int32)
                Me(Me.tableisvFapadTicket.curr_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Currency active flag, Boolean, with DBNull rejected on read.
        ''' </summary>
        Public Property curr_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.curr_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvFapadTicket.curr_SysActiveColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Short currency name, read and written as text.
        ''' </summary>
        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.curr_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.curr_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Long currency name, read and written as text.
        ''' </summary>
        Public Property curr_LongName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.curr_LongNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.curr_LongNameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed as String, so the value is returned as stored text with no numeric parsing. Any
        ''' arithmetic on it must convert it first.
        ''' </summary>
        Public Property curr_Cent() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.curr_CentColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.curr_CentColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Invoice identifier as Int32. It throws on DBNull, so rows without an invoice cannot be
        ''' read through this property.
        ''' </summary>
        Public Property inv_UniId() As Int32
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.inv_UniIdColumn), Int32)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Int32)
                Me(Me.tableisvFapadTicket.inv_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The invoice number is held as a string, so any leading zeros or separators are kept as
        ''' stored.
        ''' </summary>
        Public Property inv_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.inv_NumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.inv_NumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type and cannot represent a missing value. An empty make-out date
        ''' surfaces as a StrongTypingException on read.
        ''' </summary>
        Public Property inv_MakeOutDate() As Date
            Get
                Try
                    ' The stored DateTime is returned as is, including any time-of-day part. No
                    ' time zone conversion is applied.
                    Return CType(Me(Me.tableisvFapadTicket.inv_MakeOutDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' The full Date value, time part included, is written into the row.
                Me(Me.tableisvFapadTicket.inv_MakeOutDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only when the current cell holds DBNull. An empty string, False or 0 all
        ''' count as not null.
        ''' </summary>
        Public Function Isfp_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in the column. This fails with NoNullAllowedException if the column's
        ''' AllowDBNull is False.
        ''' </summary>
        Public Sub Setfp_SysActiveNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so IsNull on this column
            ' returns True right after this write.
            Me(Me.tableisvFapadTicket.fp_SysActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the paymode identifier column for DBNull. Use this before any typed read of that
        ''' column.
        ''' </summary>
        Public Function Isfp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_paymode_UniIdColumn)
        End Function

        Public Sub Setfp_paymode_UniIdNull()
            Me(Me.tableisvFapadTicket.fp_paymode_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the transaction id column, built on DataRow.IsNull with the column object.
        ''' </summary>
        Public Function Isfp_TrIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_TrIdColumn)
        End Function

        Public Sub Setfp_TrIdNull()
            Me(Me.tableisvFapadTicket.fp_TrIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the auth column.
        ''' </summary>
        Public Function Isfp_AuthNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_AuthColumn)
        End Function

        Public Sub Setfp_AuthNull()
            Me(Me.tableisvFapadTicket.fp_AuthColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the approve column. True means DBNull, not a False value.
        ''' </summary>
        Public Function Isfp_ApproveNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ApproveColumn)
        End Function

        Public Sub Setfp_ApproveNull()
            Me(Me.tableisvFapadTicket.fp_ApproveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the airline identifier column held on the ticket side.
        ''' </summary>
        Public Function Isfp_airline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_airline_UniIdColumn)
        End Function

        Public Sub Setfp_airline_UniIdNull()
            Me(Me.tableisvFapadTicket.fp_airline_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the book date column. A Date getter cannot signal a missing date any other
        ''' way, so check here first.
        ''' </summary>
        Public Function Isfp_BookDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookDateColumn)
        End Function

        Public Sub Setfp_BookDateNull()
            Me(Me.tableisvFapadTicket.fp_BookDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the currency identifier column held on the ticket side.
        ''' </summary>
        Public Function Isfp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_curr_UniIdColumn)
        End Function

        Public Sub Setfp_curr_UniIdNull()
            Me(Me.tableisvFapadTicket.fp_curr_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the grand total. A stored 0 returns False here, so zero and missing are
        ''' told apart.
        ''' </summary>
        Public Function Isfp_GTotalNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_GTotalColumn)
        End Function

        Public Sub Setfp_GTotalNull()
            Me(Me.tableisvFapadTicket.fp_GTotalColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the tax column.
        ''' </summary>
        Public Function Isfp_TAXNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_TAXColumn)
        End Function

        Public Sub Setfp_TAXNull()
            Me(Me.tableisvFapadTicket.fp_TAXColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the service fee column.
        ''' </summary>
        Public Function Isfp_ServiceFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ServiceFeeColumn)
        End Function

        Public Sub Setfp_ServiceFeeNull()
            Me(Me.tableisvFapadTicket.fp_ServiceFeeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the foreign-currency grand total.
        ''' </summary>
        Public Function Isfp_ForeignGTotalNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ForeignGTotalColumn)
        End Function

        Public Sub Setfp_ForeignGTotalNull()
            Me(Me.tableisvFapadTicket.fp_ForeignGTotalColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the foreign currency identifier. It is kept separate from fp_curr_UniId,
        ''' so each can be empty on its own.
        ''' </summary>
        Public Function Isfp_curr_UniId_ForeignNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_curr_UniId_ForeignColumn)
        End Function

        Public Sub Setfp_curr_UniId_ForeignNull()
            Me(Me.tableisvFapadTicket.fp_curr_UniId_ForeignColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the route column.
        ''' </summary>
        Public Function Isfp_RouteNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_RouteColumn)
        End Function

        Public Sub Setfp_RouteNull()
            Me(Me.tableisvFapadTicket.fp_RouteColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the comment column.
        ''' </summary>
        Public Function Isfp_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_CommentColumn)
        End Function

        Public Sub Setfp_CommentNull()
            Me(Me.tableisvFapadTicket.fp_CommentColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the segments column.
        ''' </summary>
        Public Function Isfp_SegmentsNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_SegmentsColumn)
        End Function

        Public Sub Setfp_SegmentsNull()
            Me(Me.tableisvFapadTicket.fp_SegmentsColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the import date column.
        ''' </summary>
        Public Function Isfp_ImportDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ImportDateColumn)
        End Function

        Public Sub Setfp_ImportDateNull()
            Me(Me.tableisvFapadTicket.fp_ImportDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the not-invoice column.
        ''' </summary>
        Public Function Isfp_NotInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_NotInvoiceColumn)
        End Function

        Public Sub Setfp_NotInvoiceNull()
            Me(Me.tableisvFapadTicket.fp_NotInvoiceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the record locator column.
        ''' </summary>
        Public Function Isfp_RecordLocatorNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_RecordLocatorColumn)
        End Function

        Public Sub Setfp_RecordLocatorNull()
            Me(Me.tableisvFapadTicket.fp_RecordLocatorColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the reference column.
        ''' </summary>
        Public Function Isfp_ReferenceNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ReferenceColumn)
        End Function

        Public Sub Setfp_ReferenceNull()
            Me(Me.tableisvFapadTicket.fp_ReferenceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the LCC column.
        ''' </summary>
        Public Function Isfp_LCCNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_LCCColumn)
        End Function

        Public Sub Setfp_LCCNull()
            Me(Me.tableisvFapadTicket.fp_LCCColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the way column.
        ''' </summary>
        Public Function Isfp_WayNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_WayColumn)
        End Function

        Public Sub Setfp_WayNull()
            Me(Me.tableisvFapadTicket.fp_WayColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the LTkDay column.
        ''' </summary>
        Public Function Isfp_LTkDayNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_LTkDayColumn)
        End Function

        Public Sub Setfp_LTkDayNull()
            Me(Me.tableisvFapadTicket.fp_LTkDayColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the office TechId column.
        ''' </summary>
        Public Function Isfp_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_office_TechIdColumn)
        End Function

        Public Sub Setfp_office_TechIdNull()
            Me(Me.tableisvFapadTicket.fp_office_TechIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the electronic ticket column.
        ''' </summary>
        Public Function Isfp_ElectronicTicketNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_ElectronicTicketColumn)
        End Function

        Public Sub Setfp_ElectronicTicketNull()
            Me(Me.tableisvFapadTicket.fp_ElectronicTicketColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the booker name column, the counterpart of the fp_InvoiceName check.
        ''' </summary>
        Public Function Isfp_BookerNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookerNameColumn)
        End Function

        Public Sub Setfp_BookerNameNull()
            Me(Me.tableisvFapadTicket.fp_BookerNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_BookerZip. When this returns True, reading fp_BookerZip throws
        ''' StrongTypingException.
        ''' </summary>
        Public Function Isfp_BookerZipNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookerZipColumn)
        End Function

        ''' <summary>
        ''' After this call, fp_BookerZip throws on read until a new value is assigned through its
        ''' setter.
        ''' </summary>
        Public Sub Setfp_BookerZipNull()
            Me(Me.tableisvFapadTicket.fp_BookerZipColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_BookerCity.
        ''' </summary>
        Public Function Isfp_BookerCityNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookerCityColumn)
        End Function

        ''' <summary>
        ''' Clears the booker city to DBNull. This is not the same as assigning an empty string.
        ''' </summary>
        Public Sub Setfp_BookerCityNull()
            Me(Me.tableisvFapadTicket.fp_BookerCityColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_BookerAddress.
        ''' </summary>
        Public Function Isfp_BookerAddressNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookerAddressColumn)
        End Function

        Public Sub Setfp_BookerAddressNull()
            Me(Me.tableisvFapadTicket.fp_BookerAddressColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_BookerPhone.
        ''' </summary>
        Public Function Isfp_BookerPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookerPhoneColumn)
        End Function

        Public Sub Setfp_BookerPhoneNull()
            Me(Me.tableisvFapadTicket.fp_BookerPhoneColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_BookerCell.
        ''' </summary>
        Public Function Isfp_BookerCellNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookerCellColumn)
        End Function

        Public Sub Setfp_BookerCellNull()
            Me(Me.tableisvFapadTicket.fp_BookerCellColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_BookerFax.
        ''' </summary>
        Public Function Isfp_BookerFaxNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookerFaxColumn)
        End Function

        Public Sub Setfp_BookerFaxNull()
            Me(Me.tableisvFapadTicket.fp_BookerFaxColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_BookerEmail.
        ''' </summary>
        Public Function Isfp_BookerEmailNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_BookerEmailColumn)
        End Function

        Public Sub Setfp_BookerEmailNull()
            Me(Me.tableisvFapadTicket.fp_BookerEmailColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_InvoiceName.
        ''' </summary>
        Public Function Isfp_InvoiceNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_InvoiceNameColumn)
        End Function

        ''' <summary>
        ''' Clears the invoice name to DBNull. Like any indexer write, this fires the column change
        ''' events and can mark the row Modified.
        ''' </summary>
        Public Sub Setfp_InvoiceNameNull()
            Me(Me.tableisvFapadTicket.fp_InvoiceNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_InvoiceZip.
        ''' </summary>
        Public Function Isfp_InvoiceZipNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_InvoiceZipColumn)
        End Function

        Public Sub Setfp_InvoiceZipNull()
            Me(Me.tableisvFapadTicket.fp_InvoiceZipColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for fp_InvoiceCity.
        ''' </summary>
        Public Function Isfp_InvoiceCityNull() As Boolean
            Return Me.IsNull(Me.tableisvFapadTicket.fp_InvoiceCityColumn)
        End Function

        Public Sub Setfp_InvoiceCityNull()
            ' If the column's AllowDBNull is False, this write throws and the previous city value
            ' stays in place.
            Me(Me.tableisvFapadTicket.fp_InvoiceCityColumn) = System.Convert.DBNull
        End Sub

    End Class

End Class
