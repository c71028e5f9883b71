' Gives typed, per-column access to one row of the reservation-detail table in the report DataSet.
' Each property reads or writes one field of the underlying DataRow through the matching column
' object of the row's owning table. Getters convert the boxed field to the property's type and
' turn any InvalidCastException, which a DBNull field produces, into a StrongTypingException.
' Setters store through the DataRow indexer, so the column's declared type and the table's
' constraints decide what is accepted. Paired Is…Null and Set…Null methods test for and write
' DBNull, since the typed properties can neither return nor store it; callers check Is…Null before
' reading any column that may be empty.
Option Strict Off
Option Explicit On

Partial Public Class UniqueReportDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istReservationDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A row whose phone field is DBNull throws from this getter rather than returning Nothing
        ''' or an empty string, so code that prints the phone must call Isaccom_PhoneNull first.
        ''' Example: a row filled with no phone value gives Isaccom_PhoneNull = True, and reading
        ''' accom_Phone then raises StrongTypingException.
        ''' </summary>
        Public Property accom_Phone() As String
            Get
                Try 
                    ' CType on the boxed field performs VB's runtime conversion, which Option
                    ' Strict Off permits from Object. A DBNull value cannot be converted to String
                    ' and raises InvalidCastException, which the Catch below handles.
                    Return CType(Me(Me.tableistReservationDetail.accom_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The failed cast is kept as the inner exception. The message always names
                    ' DBNull, but any other value that fails to convert also lands here with the
                    ' same text.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer lets the column check and convert the value
                ' against its DataType. It also fires the table's column-change events and marks
                ' an attached, unchanged row as Modified.
                Me(Me.tableistReservationDetail.accom_PhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer-typed, so a DBNull field cannot be read as 0; the getter throws instead.
        ''' Assigning Nothing from VB passes 0 rather than DBNull, so clearing this field requires
        ''' Setclient_TechIdSupplierNull.
        ''' </summary>
        Public Property client_TechIdSupplier() As Integer
            Get
                Try 
                    ' Narrowing from Object to Integer happens at run time. A numeric string held
                    ' in the field would be converted by VB's rules, while DBNull fails and is
                    ' rewrapped.
                    Return CType(Me(Me.tableistReservationDetail.client_TechIdSupplierColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.client_TechIdSupplierColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property and the three that follow (Accomodation, TransThere, TransBack) each read
        ''' a separate column. A row may have some of them filled and others DBNull, so each one
        ''' needs its own Is…Null check before it is read.
        ''' </summary>
        Public Property progserv_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_client_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same throw-on-DBNull rule as the other Integer properties. A zero stored here is a real
        ''' value and is distinct from a missing one.
        ''' </summary>
        Public Property progserv_client_TechIdAccomodation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_client_TechIdAccomodationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_client_TechIdAccomodationColumn) = value
            End Set
        End Property
        
        Public Property progserv_client_TechIdTransThere() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_client_TechIdTransThereColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_client_TechIdTransThereColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to 0 stores 0, not DBNull. Only Setprogserv_client_TechIdTransBackNull
        ''' makes Isprogserv_client_TechIdTransBackNull return True again.
        ''' </summary>
        Public Property progserv_client_TechIdTransBack() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_client_TechIdTransBackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_client_TechIdTransBackColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string stored through this setter is a real value: Isclient_NameNull returns
        ''' False for it. Only DBNull counts as null, so "" and a missing name behave differently in
        ''' both the getter and the Is…Null check.
        ''' </summary>
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.client_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer key-style column with the same DBNull rule. Callers that join or look up by this
        ''' value must check Isresdet_supply_UniIdNull first, because the getter has no sentinel for
        ''' a missing value.
        ''' </summary>
        Public Property resdet_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' supply_NameHun and supply_NameEng are independent columns. Either may be DBNull while
        ''' the other is filled, and nothing in this row chooses between them, so a caller picking
        ''' one for display must test the one it reads.
        ''' </summary>
        Public Property supply_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.supply_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.supply_NameHunColumn) = value
            End Set
        End Property
        
        Public Property supply_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.supply_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.supply_NameEngColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer amount. A DBNull field throws rather than counting as zero, so any summing code
        ''' must decide for itself how to treat rows where Isresdetcont_AmountNull is True.
        ''' </summary>
        Public Property resdetcont_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdetcont_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdetcont_AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' roomtype_Name and roomtype_ForeignName are read separately, each with its own null
        ''' check. Neither getter falls back to the other.
        ''' </summary>
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.roomtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.roomtype_NameColumn) = value
            End Set
        End Property
        
        Public Property roomtype_ForeignName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.roomtype_ForeignNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.roomtype_ForeignNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' resdet_Room is an Integer, so a stored room value of 0 is returned as 0, while DBNull
        ''' throws.
        ''' </summary>
        Public Property resdet_Room() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_RoomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_RoomColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern: DBNull throws, and an empty string is returned as is.
        ''' </summary>
        Public Property transgroup_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.transgroup_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.transgroup_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal getter converts the boxed value with CType, so a compatible numeric value
        ''' still comes back as Decimal; DBNull or an inconvertible value throws. The percent and
        ''' resdet_DiscountPercentBit are separate columns, and nothing in this class keeps them
        ''' consistent with each other.
        ''' </summary>
        Public Property resdet_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean getter throws on DBNull instead of returning False, so a three-way reading
        ''' (True, False, unset) needs Isresdet_DiscountPercentBitNull first. Example: DBNull gives
        ''' Is…Null = True; a stored False gives Is…Null = False and the getter returns False.
        ''' </summary>
        Public Property resdet_DiscountPercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Works like resdet_DiscountPercent: the Decimal is read from its own column, and its
        ''' companion flag, resdet_BrokeragePercentBit, is read and nulled independently.
        ''' </summary>
        Public Property resdet_BrokeragePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the discount flag, DBNull is not treated as False. Reading a flag that was never
        ''' set raises StrongTypingException.
        ''' </summary>
        Public Property resdet_BrokeragePercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal price with no default. A row without a supply price throws here, so
        ''' Isresdet_SupplyPriceNull must be checked before any arithmetic.
        ''' </summary>
        Public Property resdet_SupplyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column with the same DBNull behaviour as the other identifier-style properties
        ''' in this row.
        ''' </summary>
        Public Property resdet_servprice_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String getter. A DBNull field throws rather than yielding Nothing, and
        ''' Isresdet_ForeignNameNull is its guard.
        ''' </summary>
        Public Property resdet_ForeignName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_ForeignNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_ForeignNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String rule: DBNull throws and an empty string is returned unchanged.
        ''' </summary>
        Public Property progserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.progserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.progserv_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull compares the field with DBNull, so it returns True only for a missing
        ''' value, never for 0, False or an empty string. It does not throw for an empty field,
        ''' which makes it the check to call before any typed getter of the same column.
        ''' </summary>
        Public Function Isresdet_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_SysActiveColumn)
        End Function
        
        Public Sub Setresdet_SysActiveNull()
            ' Convert.DBNull is the DBNull singleton. Writing it through the indexer marks the
            ' field as missing, subject to the column's AllowDBNull setting, and raises the same
            ' change events and row-state update as a normal setter.
            Me(Me.tableistReservationDetail.resdet_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is…Null / Set…Null pair from here on follows the same rule: Is… reads without
        ''' converting, and Set… is the only way to put DBNull back into the field.
        ''' </summary>
        Public Function Isresdet_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_res_TechIdColumn)
        End Function
        
        Public Sub Setresdet_res_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored 0 in this column is a value, not a null; this check reports True only after
        ''' DBNull was loaded or written.
        ''' </summary>
        Public Function Isresdet_progserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_progserv_UniIdColumn)
        End Function
        
        Public Sub Setresdet_progserv_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_accom_UniIdColumn)
        End Function
        
        Public Sub Setresdet_accom_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for the transgroup identifier column. It is independent of transgroup_Name,
        ''' so one can be filled while the other is DBNull.
        ''' </summary>
        Public Function Isresdet_transgroup_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn)
        End Function
        
        Public Sub Setresdet_transgroup_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separate column from client_TechIdSupplier and the progserv_client_TechId group; each
        ''' column has its own null state.
        ''' </summary>
        Public Function Isresdet_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_client_TechIdColumn)
        End Function
        
        Public Sub Setresdet_client_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_unittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_unittype_UniIdColumn)
        End Function
        
        Public Sub Setresdet_unittype_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the realizeservice identifier, read without any type conversion, so it
        ''' cannot throw StrongTypingException.
        ''' </summary>
        Public Function Isresdet_realizeservice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn)
        End Function
        
        Public Sub Setresdet_realizeservice_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty name is not null here; only DBNull returns True.
        ''' </summary>
        Public Function Isresdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_NameColumn)
        End Function
        
        Public Sub Setresdet_NameNull()
            Me(Me.tableistReservationDetail.resdet_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The price columns from here through resdet_PriceSum are nullable one by one. Nothing in
        ''' this row derives one from another or substitutes zero, so a total built from them must
        ''' check each column.
        ''' </summary>
        Public Function Isresdet_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceGrossColumn)
        End Function
        
        Public Sub Setresdet_PriceGrossNull()
            Me(Me.tableistReservationDetail.resdet_PriceGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_MarginColumn)
        End Function
        
        Public Sub Setresdet_MarginNull()
            Me(Me.tableistReservationDetail.resdet_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A missing VAT value is reported here independently of the gross price check above.
        ''' </summary>
        Public Function Isresdet_PriceVATNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceVATColumn)
        End Function
        
        Public Sub Setresdet_PriceVATNull()
            Me(Me.tableistReservationDetail.resdet_PriceVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokerageColumn)
        End Function
        
        Public Sub Setresdet_BrokerageNull()
            Me(Me.tableistReservationDetail.resdet_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Refers to the resdet_Discount column, which is separate from resdet_DiscountPercent and
        ''' its Bit flag; each of the three has its own null state.
        ''' </summary>
        Public Function Isresdet_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountColumn)
        End Function
        
        Public Sub Setresdet_DiscountNull()
            Me(Me.tableistReservationDetail.resdet_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored person count of 0 returns False here; only a missing value returns True.
        ''' </summary>
        Public Function Isresdet_PersonNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PersonColumn)
        End Function
        
        Public Sub Setresdet_PersonNull()
            Me(Me.tableistReservationDetail.resdet_PersonColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_AmountColumn)
        End Function
        
        Public Sub Setresdet_AmountNull()
            Me(Me.tableistReservationDetail.resdet_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The sum column is stored, not computed by this row, so it can be DBNull even when the
        ''' amount and price columns are filled.
        ''' </summary>
        Public Function Isresdet_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceSumColumn)
        End Function
        
        Public Sub Setresdet_PriceSumNull()
            Me(Me.tableistReservationDetail.resdet_PriceSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' resdet_DateFrom and resdet_DateTo are checked separately. A row may carry one date
        ''' without the other, so range logic must test both.
        ''' </summary>
        Public Function Isresdet_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateFromColumn)
        End Function
        
        Public Sub Setresdet_DateFromNull()
            Me(Me.tableistReservationDetail.resdet_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateToColumn)
        End Function
        
        Public Sub Setresdet_DateToNull()
            Me(Me.tableistReservationDetail.resdet_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the resdet_UniId_DataSet column; it uses the same DBNull comparison as
        ''' every other check here.
        ''' </summary>
        Public Function Isresdet_UniId_DataSetNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_UniId_DataSetColumn)
        End Function
        
        Public Sub Setresdet_UniId_DataSetNull()
            Me(Me.tableistReservationDetail.resdet_UniId_DataSetColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The accommodation fields (name, code, post code, address, phone) are each nullable on
        ''' their own. An address block built from them must skip or substitute the fields whose
        ''' check returns True.
        ''' </summary>
        Public Function Isaccom_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.accom_NameColumn)
        End Function
        
        Public Sub Setaccom_NameNull()
            Me(Me.tableistReservationDetail.accom_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.accom_CodeColumn)
        End Function
        
        Public Sub Setaccom_CodeNull()
            Me(Me.tableistReservationDetail.accom_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.accom_PostCodeColumn)
        End Function
        
        Public Sub Setaccom_PostCodeNull()
            Me(Me.tableistReservationDetail.accom_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.accom_AddressColumn)
        End Function
        
        Public Sub Setaccom_AddressNull()
            Me(Me.tableistReservationDetail.accom_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the accom_Phone getter at the top of this class. Calling it first avoids the
        ''' StrongTypingException that a DBNull phone causes.
        ''' </summary>
        Public Function Isaccom_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.accom_PhoneColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading accom_Phone throws until a new value is assigned through its
        ''' setter.
        ''' </summary>
        Public Sub Setaccom_PhoneNull()
            Me(Me.tableistReservationDetail.accom_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for client_TechIdSupplier. It returns True only for DBNull, never for 0.
        ''' </summary>
        Public Function Isclient_TechIdSupplierNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.client_TechIdSupplierColumn)
        End Function
        
        Public Sub Setclient_TechIdSupplierNull()
            Me(Me.tableistReservationDetail.client_TechIdSupplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each progserv_client_TechId… column has its own guard; checking one says nothing about
        ''' the other three.
        ''' </summary>
        Public Function Isprogserv_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.progserv_client_TechIdColumn)
        End Function
        
        Public Sub Setprogserv_client_TechIdNull()
            Me(Me.tableistReservationDetail.progserv_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_client_TechIdAccomodationNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.progserv_client_TechIdAccomodationColumn)
        End Function
        
        Public Sub Setprogserv_client_TechIdAccomodationNull()
            Me(Me.tableistReservationDetail.progserv_client_TechIdAccomodationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_client_TechIdTransThereNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.progserv_client_TechIdTransThereColumn)
        End Function
        
        Public Sub Setprogserv_client_TechIdTransThereNull()
            Me(Me.tableistReservationDetail.progserv_client_TechIdTransThereColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogserv_client_TechIdTransBackNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.progserv_client_TechIdTransBackColumn)
        End Function
        
        Public Sub Setprogserv_client_TechIdTransBackNull()
            Me(Me.tableistReservationDetail.progserv_client_TechIdTransBackColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for client_Name. An empty string returns False here, matching the getter, which
        ''' returns it unchanged.
        ''' </summary>
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableistReservationDetail.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_supply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_supply_UniIdColumn)
        End Function
        
        Public Sub Setresdet_supply_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards for the two supply name columns are separate. A caller choosing one language must
        ''' test the column it actually reads.
        ''' </summary>
        Public Function Issupply_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.supply_NameHunColumn)
        End Function
        
        Public Sub Setsupply_NameHunNull()
            Me(Me.tableistReservationDetail.supply_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.supply_NameEngColumn)
        End Function
        
        Public Sub Setsupply_NameEngNull()
            Me(Me.tableistReservationDetail.supply_NameEngColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for resdetcont_Amount, needed before summing because the getter has no zero
        ''' fallback.
        ''' </summary>
        Public Function Isresdetcont_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdetcont_AmountColumn)
        End Function
        
        Public Sub Setresdetcont_AmountNull()
            Me(Me.tableistReservationDetail.resdetcont_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.roomtype_NameColumn)
        End Function
        
        Public Sub Setroomtype_NameNull()
            Me(Me.tableistReservationDetail.roomtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_ForeignNameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.roomtype_ForeignNameColumn)
        End Function
        
        Public Sub Setroomtype_ForeignNameNull()
            Me(Me.tableistReservationDetail.roomtype_ForeignNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for resdet_Room. A stored 0 is a value and returns False.
        ''' </summary>
        Public Function Isresdet_RoomNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_RoomColumn)
        End Function
        
        Public Sub Setresdet_RoomNull()
            Me(Me.tableistReservationDetail.resdet_RoomColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransgroup_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.transgroup_NameColumn)
        End Function
        
        Public Sub Settransgroup_NameNull()
            Me(Me.tableistReservationDetail.transgroup_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the discount percent Decimal. Its Bit flag has its own check below.
        ''' </summary>
        Public Function Isresdet_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountPercentColumn)
        End Function
        
        Public Sub Setresdet_DiscountPercentNull()
            Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard that lets the Boolean flag be read as three states rather than throwing on DBNull.
        ''' </summary>
        Public Function Isresdet_DiscountPercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn)
        End Function
        
        Public Sub Setresdet_DiscountPercentBitNull()
            Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_BrokeragePercentNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokeragePercentColumn)
        End Function
        
        Public Sub Setresdet_BrokeragePercentNull()
            Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the brokerage flag; the same three-state reading applies as for the discount
        ''' flag.
        ''' </summary>
        Public Function Isresdet_BrokeragePercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn)
        End Function
        
        Public Sub Setresdet_BrokeragePercentBitNull()
            Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for resdet_SupplyPrice. Call it before any price arithmetic, since the getter
        ''' throws on DBNull.
        ''' </summary>
        Public Function Isresdet_SupplyPriceNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_SupplyPriceColumn)
        End Function
        
        Public Sub Setresdet_SupplyPriceNull()
            Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for resdet_servprice_UniId, with the same DBNull-only test as the other identifier
        ''' columns.
        ''' </summary>
        Public Function Isresdet_servprice_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_servprice_UniIdColumn)
        End Function
        
        Public Sub Setresdet_servprice_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the resdet_ForeignName getter. It returns True only when the field holds
        ''' DBNull, and it never throws StrongTypingException itself.
        ''' </summary>
        Public Function Isresdet_ForeignNameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_ForeignNameColumn)
        End Function
        
    End Class
    
End Class
