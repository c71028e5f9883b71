
' Gives typed access to one row of the istReservation table inside the UniqueReportDS dataset.
' Each property reads its cell by indexing the row with a column object taken from
' tableistReservation and casts the stored value to the property's type. A cast failure caused by
' DBNull is turned into a StrongTypingException, and setters write the value back through the same
' indexer. Paired Is…Null functions and Set…Null subs test for DBNull and store it, so a caller
' should check the Is…Null function before reading any property whose cell may be empty.
Partial Public Class UniqueReportDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istReservationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the res_Discount cell as a Decimal. A stored 12.5 comes back as 12.5D through
        ''' CType. A DBNull cell cannot be cast, so the getter throws instead of returning zero,
        ''' which keeps a missing discount from being read as no discount.
        ''' </summary>
        Public Property res_Discount() As Decimal
            Get
                ' The Try covers only the read and the cast, so InvalidCastException is the only
                ' exception translated here. Anything else raised by the DataRow indexer reaches
                ' the caller unchanged.
                Try 
                    ' Indexing by the DataColumn object ties the access to the table's own column
                    ' instance instead of looking the column up by name on every read. CType then
                    ' unboxes the stored value.
                    Return CType(Me(Me.tableistReservation.res_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so a
                    ' caller catching StrongTypingException can still see the underlying cast
                    ' failure.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer uses DataRow's normal change tracking:
                ' ColumnChanging and ColumnChanged fire, and an Unchanged row becomes Modified. A
                ' non-nullable Decimal cannot carry DBNull, so clearing the cell needs
                ' Setres_DiscountNull.
                Me(Me.tableistReservation.res_DiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_ContractPrinted has three states: True, False, or DBNull. The getter can only report
        ''' the first two and throws on the third. Code that wants a default such as False must test
        ''' Isres_ContractPrintedNull first.
        ''' </summary>
        Public Property res_ContractPrinted() As Boolean
            Get
                Try 
                    ' A stored True or False unboxes directly. CType on DBNull.Value raises
                    ' InvalidCastException, which is what reaches the Catch below.
                    Return CType(Me(Me.tableistReservation.res_ContractPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning False stores a real False, not DBNull, so after this call
                ' Isres_ContractPrintedNull returns False.
                Me(Me.tableistReservation.res_ContractPrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_VoucherPrinted uses the same three-state flag as res_ContractPrinted: a
        ''' never-assigned cell is not the same as False and makes this getter throw.
        ''' </summary>
        Public Property res_VoucherPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_VoucherPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting this flag touches only its own cell. None of the other printed flags in
                ' this row is updated along with it.
                Me(Me.tableistReservation.res_VoucherPrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A newly created row holds the column's DefaultValue in this cell, which is DBNull unless
        ''' the column defines another. So reading res_OrderFormPrinted on a fresh row throws unless
        ''' a value was assigned first.
        ''' </summary>
        Public Property res_OrderFormPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_OrderFormPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing True or False here also makes Isres_OrderFormPrintedNull return False
                ' from then on, until Setres_OrderFormPrintedNull is called.
                Me(Me.tableistReservation.res_OrderFormPrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_TravCondPrinted. For an empty cell it throws StrongTypingException, and
        ''' it never falls back to False.
        ''' </summary>
        Public Property res_TravCondPrinted() As Boolean
            Get
                Try 
                    ' When the cell holds DBNull, the cast on this line raises the
                    ' InvalidCastException.
                    Return CType(Me(Me.tableistReservation.res_TravCondPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The value passes through the DataRow indexer, so the change is recorded and can
                ' be undone with RejectChanges like any other edit to the row.
                Me(Me.tableistReservation.res_TravCondPrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_TravelTicketPrinted. Test Isres_TravelTicketPrintedNull first if the flag
        ''' may never have been set for this reservation.
        ''' </summary>
        Public Property res_TravelTicketPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_TravelTicketPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Boolean assignment, so there is no way to clear the flag to DBNull through this
                ' setter; Setres_TravelTicketPrintedNull does that.
                Me(Me.tableistReservation.res_TravelTicketPrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For string columns an empty string is a stored value and is returned as is. Only DBNull
        ''' throws. Callers wanting a blank name for a missing one must check Isres_ClientNameNull
        ''' and supply it themselves.
        ''' </summary>
        Public Property res_ClientName() As String
            Get
                Try 
                    ' In VB, CType to String does not turn DBNull into Nothing. It raises
                    ' InvalidCastException, so string columns need the same Catch as the
                    ' value-type ones.
                    Return CType(Me(Me.tableistReservation.res_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the string without trimming, length checking or other
                ' validation. Any limit comes from the column definition or the database on
                ' update.
                Me(Me.tableistReservation.res_ClientNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_ClientPostCode is typed as String, so a leading zero in a stored code survives the
        ''' read unchanged.
        ''' </summary>
        Public Property res_ClientPostCode() As String
            Get
                Try 
                    ' Same cast as the other text columns: a String comes back directly, and
                    ' DBNull becomes InvalidCastException, which the Catch rewraps.
                    Return CType(Me(Me.tableistReservation.res_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here does not touch res_ClientCity or res_ClientAddress. Callers
                ' updating a whole address must set each field in turn.
                Me(Me.tableistReservation.res_ClientPostCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_ClientCity. It throws StrongTypingException when the city cell holds
        ''' DBNull.
        ''' </summary>
        Public Property res_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the city text back through the indexer, which raises the row's
                ' column-change events.
                Me(Me.tableistReservation.res_ClientCityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_ClientAddress. Like the other client fields, an empty cell must be
        ''' detected with Isres_ClientAddressNull, not by catching the exception.
        ''' </summary>
        Public Property res_ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the address text. A row that was Unchanged becomes Modified after this
                ' call.
                Me(Me.tableistReservation.res_ClientAddressColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCountry_UniId() As Integer
            Get
                Try 
                    ' The cell must hold an Int32 for the unboxing CType to succeed. DBNull fails
                    ' the cast and is reported through StrongTypingException.
                    Return CType(Me(Me.tableistReservation.res_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Passing Nothing from VB to an Integer parameter gives 0, so this stores 0, not
                ' DBNull. Clearing needs Setres_ClientCountry_UniIdNull.
                Me(Me.tableistReservation.res_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_ClientPhone. Returns the text as stored, with no formatting applied.
        ''' </summary>
        Public Property res_ClientPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the phone text as given. The setter does no checking of the value.
                Me(Me.tableistReservation.res_ClientPhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_ClientMobile. It follows the same DBNull-throws rule as res_ClientPhone,
        ''' so each contact field has to be null-checked on its own.
        ''' </summary>
        Public Property res_ClientMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes res_ClientMobile through the indexer. This does not change
                ' res_ClientPhone.
                Me(Me.tableistReservation.res_ClientMobileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_ClientFax. A reservation with no fax stored makes this throw unless
        ''' Isres_ClientFaxNull is tested first.
        ''' </summary>
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientFaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_ClientMail. An empty string stored here reads back normally, while DBNull
        ''' throws.
        ''' </summary>
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the mail text as given. The setter does no format checking.
                Me(Me.tableistReservation.res_ClientMailColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_Program is text, separate from the numeric res_program_UniId cell that has its own
        ''' null check further down. Each can be empty independently of the other.
        ''' </summary>
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes res_Program only. res_program_UniId is left as it was.
                Me(Me.tableistReservation.res_ProgramColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_ConfirmationPrinted is another three-state flag: a DBNull cell throws here and is
        ''' not reported as False.
        ''' </summary>
        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ConfirmationPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores True or False and raises the usual column-change events.
                Me(Me.tableistReservation.res_ConfirmationPrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_SubNumber is typed as String, so any ordering a caller derives from it is textual:
        ''' "10" sorts before "9".
        ''' </summary>
        Public Property res_SubNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_SubNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the sub-number text. To clear it, store DBNull through the indexer; this
                ' String setter is not the way to do it.
                Me(Me.tableistReservation.res_SubNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_admin_TechId as Integer. It throws on DBNull rather than returning 0.
        ''' </summary>
        Public Property res_admin_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_admin_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing from VB here stores 0, because the parameter is a non-nullable
                ' Integer.
                Me(Me.tableistReservation.res_admin_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_orgstatus_UniId as Integer. An empty cell surfaces as
        ''' StrongTypingException.
        ''' </summary>
        Public Property res_orgstatus_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_orgstatus_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Integer. Isres_orgstatus_UniIdNull then returns False.
                Me(Me.tableistReservation.res_orgstatus_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_Several is a Boolean flag. DBNull is a third state that this getter cannot express
        ''' and therefore throws on.
        ''' </summary>
        Public Property res_Several() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_SeveralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_SeveralColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_Accomodation text. Test Isres_AccomodationNull-style checks are not
        ''' available through this property itself, so handle the StrongTypingException or check
        ''' IsNull on the column.
        ''' </summary>
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_AccomodationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_ResellerAgent and res_ResellerConsignee are read independently. Both may be True,
        ''' both False, or either DBNull, and the code enforces no relationship between them.
        ''' </summary>
        Public Property res_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ResellerAgentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_ResellerConsignee. It throws StrongTypingException when the cell is
        ''' DBNull.
        ''' </summary>
        Public Property res_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter for res_media_UniId as Integer. A stored 7 returns 7, and DBNull throws.
        ''' </summary>
        Public Property res_media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_media_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_StornoInsurance follows the same pattern as the other Boolean flags: it unboxes True
        ''' or False and throws on DBNull.
        ''' </summary>
        Public Property res_StornoInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_StornoInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the flag value, marking the row as changed.
                Me(Me.tableistReservation.res_StornoInsuranceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull with the column object checks the current version of the row. On a
        ''' deleted row it throws instead of answering, because that version is no longer reachable.
        ''' </summary>
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same singleton as DBNull.Value. Storing it goes through the
        ''' indexer like any other edit and raises the column-change events.
        ''' </summary>
        Public Sub Setres_TechIdNull()
            Me(Me.tableistReservation.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableistReservation.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether res_client_TechId_TourOperator is empty. It is checked separately from
        ''' res_client_TechId_Sales and res_client_TechId, each with its own pair.
        ''' </summary>
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_client_TechId_TourOperatorColumn)
        End Function
        
        ''' <summary>
        ''' Clears the tour-operator reference cell. The other client reference cells keep their
        ''' values.
        ''' </summary>
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableistReservation.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_client_TechId_Sales holds DBNull. Use it before any typed read of that
        ''' cell.
        ''' </summary>
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableistReservation.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_user_TechId is empty. The check reads the cell without casting, so it
        ''' cannot raise StrongTypingException.
        ''' </summary>
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableistReservation.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_office_TechId holds DBNull.
        ''' </summary>
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableistReservation.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_curr_UniId is empty. Amounts in res_Price, res_Margin and res_Brokerage
        ''' are checked by their own pairs, independently of this one.
        ''' </summary>
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableistReservation.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_client_TechId is empty.
        ''' </summary>
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableistReservation.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_resstat_UniId holds DBNull.
        ''' </summary>
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableistReservation.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_restype_UniId holds DBNull.
        ''' </summary>
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableistReservation.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks res_program_UniId, the numeric cell, not the res_Program text property.
        ''' </summary>
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableistReservation.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableistReservation.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_transtype_UniId is empty.
        ''' </summary>
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableistReservation.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' res_Number, res_NumberSales and res_PositionNumber are tested one by one. A row can have
        ''' any combination of them empty.
        ''' </summary>
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableistReservation.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableistReservation.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_PositionNumber holds DBNull.
        ''' </summary>
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableistReservation.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' res_DateFrom and res_DateTo are checked independently. A caller computing a stay length
        ''' must confirm both are False before subtracting, or the missing side will fail the typed
        ''' read.
        ''' </summary>
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableistReservation.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_DateTo is empty. For example, DateFrom set and DateTo DBNull gives False
        ''' from the previous check and True here.
        ''' </summary>
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableistReservation.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_BookingDate holds DBNull.
        ''' </summary>
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableistReservation.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_ConditionalDate is empty. It is independent of res_DeadlineDate.
        ''' </summary>
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableistReservation.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_DeadlineDate holds DBNull.
        ''' </summary>
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableistReservation.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Passenger counts are stored per cell. To total travellers, test Adult, Child and Infant
        ''' separately: with Adult 2, Child DBNull and Infant 0, only the child check returns True.
        ''' </summary>
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableistReservation.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableistReservation.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An infant count of 0 is a stored value and returns False here. Only DBNull returns True.
        ''' </summary>
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableistReservation.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_Comment holds DBNull. An empty comment string returns False.
        ''' </summary>
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableistReservation.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' res_Price, res_Margin, res_Brokerage and res_Discount each have their own null state. A
        ''' calculation combining them must check every one it uses.
        ''' </summary>
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableistReservation.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableistReservation.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableistReservation.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading res_Discount. With DBNull stored, this returns True and the
        ''' property getter throws StrongTypingException.
        ''' </summary>
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DiscountColumn)
        End Function
        
        ''' <summary>
        ''' After this call the res_Discount getter throws until a Decimal is assigned again through
        ''' its setter.
        ''' </summary>
        Public Sub Setres_DiscountNull()
            Me(Me.tableistReservation.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers tell an unset res_ContractPrinted apart from a stored False without
        ''' triggering the getter's exception.
        ''' </summary>
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ContractPrintedColumn)
        End Function
        
        ''' <summary>
        ''' Returns res_ContractPrinted to its unset state. This is different from assigning False
        ''' through the property.
        ''' </summary>
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableistReservation.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableistReservation.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableistReservation.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableistReservation.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableistReservation.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when res_ClientName holds DBNull. An empty name string still returns False.
        ''' </summary>
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableistReservation.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableistReservation.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableistReservation.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableistReservation.res_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the Integer getter res_ClientCountry_UniId. When this is False, the cell holds a
        ''' real Integer, which may be 0.
        ''' </summary>
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientCountry_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull here is the only way to clear this Integer cell, because the property
        ''' setter cannot carry a null.
        ''' </summary>
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableistReservation.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableistReservation.res_ClientPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableistReservation.res_ClientMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientFaxNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientFaxColumn)
        End Function
        
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableistReservation.res_ClientFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            Me(Me.tableistReservation.res_ClientMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ProgramColumn)
        End Function
        
        Public Sub Setres_ProgramNull()
            Me(Me.tableistReservation.res_ProgramColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards res_ConfirmationPrinted: when True, reading the property throws, and when False
        ''' it returns the stored flag.
        ''' </summary>
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ConfirmationPrintedColumn)
        End Function
        
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableistReservation.res_ConfirmationPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards res_SubNumber's getter. When True, reading res_SubNumber throws; when False, the
        ''' cell holds a String, possibly empty.
        ''' </summary>
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_SubNumberColumn)
        End Function
        
    End Class
    
End Class
