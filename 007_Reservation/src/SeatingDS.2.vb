' Gives typed, per-column access to one row of the reservation detail table inside the SeatingDS
' DataSet, so callers can use named properties instead of indexing cells by name or position. Each
' property reads or writes its cell through the row indexer, using a column object taken from the
' owning table held in tableistReservationDetail. Getters cast the stored object to the property's
' type and turn the InvalidCastException raised by a DBNull cell into a StrongTypingException. The
' Is...Null and Set...Null pairs are the only way here to test for or store a database null, so
' callers should test a nullable column before reading it. A small EventArgs subclass carries a
' row and the DataRowAction applied to it.
Imports System
Imports System.Data


Partial Public Class SeatingDS
    Inherits DataSet
    
    Partial Public Class istReservationDetailRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning table whose column objects every accessor below uses as its cell key; it must
        ''' point at the row's table before any property or null helper runs, or each one throws
        ''' NullReferenceException when it dereferences this field.
        ''' </summary>
        Private tableistReservationDetail As istReservationDetailDataTable
        
        ''' <summary>
        ''' All typed properties follow one pattern: the getter reads the cell by its DataColumn and
        ''' casts it, and the setter writes the value back through the same column, so reads and
        ''' writes never look up columns by name.
        ''' </summary>
        Public Property resdet_res_TechId() As Integer
            Get
                Try 
                    ' CType unboxes the stored object to Integer; when the cell holds DBNull.Value
                    ' the conversion fails with InvalidCastException, which is the only null
                    ' signal this getter relies on, since it does no IsNull test first.
                    Return CType(Me(Me.tableistReservationDetail.resdet_res_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    ' The cast error is rethrown as StrongTypingException with the original kept
                    ' as the inner exception, so callers catch one typed-dataset exception for
                    ' every column whatever its type. For example, with an empty cell, reading
                    ' this property throws, while Isresdet_res_TechIdNull returns True.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer lets the table apply its column rules and
                ' raise its column change events, and on a row already in the table it marks the
                ' row as Modified; because Integer cannot be Nothing, clearing the cell needs
                ' Setresdet_res_TechIdNull instead.
                Me(Me.tableistReservationDetail.resdet_res_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same cast-and-wrap pattern for an integer id column; a DBNull cell throws
        ''' StrongTypingException rather than returning 0, so 0 and missing stay distinct.
        ''' </summary>
        Public Property resdet_progserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column read and written through its own column object; test
        ''' Isresdet_accom_UniIdNull before reading if the cell may be empty.
        ''' </summary>
        Public Property resdet_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id column; the setter stores the value as given and does not check that a
        ''' matching row exists anywhere else in the DataSet.
        ''' </summary>
        Public Property resdet_transgroup_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id column following the shared pattern; an empty cell surfaces only as
        ''' StrongTypingException on read.
        ''' </summary>
        Public Property resdet_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_client_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_client_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id column; to empty it, call Setresdet_unittype_UniIdNull, since assigning a
        ''' number always stores that number.
        ''' </summary>
        Public Property resdet_unittype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id column with the same getter and setter pair; reading an empty cell throws
        ''' instead of yielding a default.
        ''' </summary>
        Public Property resdet_realizeservice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. Even here a DBNull cell does not come back as Nothing or an empty string:
        ''' the String cast of DBNull throws, so the getter raises StrongTypingException. Setting an
        ''' empty string stores real text, and Isresdet_NameNull then returns False.
        ''' </summary>
        Public Property resdet_Name() As String
            Get
                Try 
                    ' The String cast raises InvalidCastException for DBNull.Value, which the
                    ' catch below converts like the numeric columns.
                    Return CType(Me(Me.tableistReservationDetail.resdet_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount column; the setter stores exactly what is passed, and nothing in this row
        ''' class derives it from or checks it against the other price columns.
        ''' </summary>
        Public Property resdet_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceGrossColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceGrossColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column held on its own; changing it leaves resdet_PriceGross, resdet_PriceVAT
        ''' and resdet_PriceSum untouched, so any related figures must be set by the caller.
        ''' </summary>
        Public Property resdet_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_MarginColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_MarginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column; an empty cell throws StrongTypingException on read rather than giving 0,
        ''' so code that totals rows must test Isresdet_PriceVATNull first or handle the exception.
        ''' </summary>
        Public Property resdet_PriceVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceVATColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceVATColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column stored as given; it sits beside resdet_BrokeragePercent and
        ''' resdet_BrokeragePercentBit, and no code here keeps those three in step.
        ''' </summary>
        Public Property resdet_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokerageColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokerageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column stored as given; it sits beside resdet_DiscountPercent and
        ''' resdet_DiscountPercentBit, and no code here keeps those three in step.
        ''' </summary>
        Public Property resdet_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer count-style column; no range check is made here, so zero or negative values are
        ''' stored as passed.
        ''' </summary>
        Public Property resdet_Person() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PersonColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PersonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column stored as passed. For example, assigning 3 makes Isresdet_AmountNull
        ''' return False and a later read return 3; after Setresdet_AmountNull the same read throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property resdet_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_AmountColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column that is written directly; it is not recalculated from resdet_Amount or
        ''' any price column when those change, so a caller updating them must also set this one.
        ''' </summary>
        Public Property resdet_PriceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceSumColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceSumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column read with a Date cast; a DBNull cell throws rather than returning
        ''' Date.MinValue, so test Isresdet_DateFromNull when the date may be unset.
        ''' </summary>
        Public Property resdet_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DateFromColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column stored as given; this row class does not compare it with resdet_DateFrom, so
        ''' any ordering between the two dates is left to callers or to constraints elsewhere.
        ''' </summary>
        Public Property resdet_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DateToColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id column following the shared pattern, with its own null pair further down.
        ''' </summary>
        Public Property resdet_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column stored as given, with no bounds check here; it is independent of
        ''' resdet_Discount unless other code links them.
        ''' </summary>
        Public Property resdet_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column. A DBNull cell throws on read rather than reading as False, so three
        ''' states exist: True, False and empty, and only Isresdet_DiscountPercentBitNull tells the
        ''' last apart.
        ''' </summary>
        Public Property resdet_DiscountPercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column stored as given, with no bounds check in this row class.
        ''' </summary>
        Public Property resdet_BrokeragePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column with the same three states as the other flags: True, False, or DBNull,
        ''' which makes the getter throw.
        ''' </summary>
        Public Property resdet_BrokeragePercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column stored independently of the other price columns in this row.
        ''' </summary>
        Public Property resdet_SupplyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id column following the shared pattern.
        ''' </summary>
        Public Property resdet_servprice_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag; reading it while the cell is empty throws StrongTypingException, so a
        ''' missing value is never silently treated as False.
        ''' </summary>
        Public Property resdet_Invoiceable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_InvoiceableColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_InvoiceableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag with the same read rule: an empty cell throws instead of returning False.
        ''' </summary>
        Public Property resdet_Insured() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_InsuredColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_InsuredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag; set it explicitly or clear it with Setresdet_GeneratedNull, as the getter
        ''' never supplies a default.
        ''' </summary>
        Public Property resdet_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_GeneratedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_GeneratedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id column following the shared pattern.
        ''' </summary>
        Public Property resdet_resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_resturn_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_resturn_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id column following the shared pattern; the last typed property before the null
        ''' helpers.
        ''' </summary>
        Public Property resdet_accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test through DataRow.IsNull with the column object, which is True only when the
        ''' cell holds DBNull.Value, so it does not throw for an empty cell as the typed getters do.
        ''' </summary>
        Public Function Isresdet_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull.Value (Convert.DBNull) in the cell; this is the way to empty a value-typed
        ''' column, and, like any indexer write, it goes through the table's column rules and change
        ''' events.
        ''' </summary>
        Public Sub Setresdet_SysActiveNull()
            Me(Me.tableistReservationDetail.resdet_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call before reading resdet_res_TechId when the cell may be empty; True means the getter
        ''' would throw.
        ''' </summary>
        Public Function Isresdet_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_res_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Empties resdet_res_TechId; afterwards Isresdet_res_TechIdNull returns True until a
        ''' number is assigned again.
        ''' </summary>
        Public Sub Setresdet_res_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_res_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_progserv_UniId holds DBNull, in which case its getter throws.
        ''' </summary>
        Public Function Isresdet_progserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_progserv_UniIdColumn)
        End Function
        
        Public Sub Setresdet_progserv_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_accom_UniId holds DBNull.
        ''' </summary>
        Public Function Isresdet_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_accom_UniIdColumn)
        End Function
        
        Public Sub Setresdet_accom_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_transgroup_UniId holds DBNull.
        ''' </summary>
        Public Function Isresdet_transgroup_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn)
        End Function
        
        Public Sub Setresdet_transgroup_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_client_TechId holds DBNull.
        ''' </summary>
        Public Function Isresdet_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_client_TechIdColumn)
        End Function
        
        Public Sub Setresdet_client_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_client_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_unittype_UniId holds DBNull.
        ''' </summary>
        Public Function Isresdet_unittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_unittype_UniIdColumn)
        End Function
        
        Public Sub Setresdet_unittype_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_realizeservice_TechId holds DBNull.
        ''' </summary>
        Public Function Isresdet_realizeservice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn)
        End Function
        
        Public Sub Setresdet_realizeservice_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separates a missing name from an empty string: an empty string stored through the
        ''' property makes this return False.
        ''' </summary>
        Public Function Isresdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_NameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull rather than an empty string, so resdet_Name reads will throw until text is
        ''' set again.
        ''' </summary>
        Public Sub Setresdet_NameNull()
            Me(Me.tableistReservationDetail.resdet_NameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before using resdet_PriceGross in arithmetic; a True result means a read would
        ''' throw.
        ''' </summary>
        Public Function Isresdet_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceGrossColumn)
        End Function
        
        Public Sub Setresdet_PriceGrossNull()
            Me(Me.tableistReservationDetail.resdet_PriceGrossColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_Margin holds DBNull.
        ''' </summary>
        Public Function Isresdet_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_MarginColumn)
        End Function
        
        Public Sub Setresdet_MarginNull()
            Me(Me.tableistReservationDetail.resdet_MarginColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_PriceVAT holds DBNull.
        ''' </summary>
        Public Function Isresdet_PriceVATNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceVATColumn)
        End Function
        
        Public Sub Setresdet_PriceVATNull()
            Me(Me.tableistReservationDetail.resdet_PriceVATColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_Brokerage holds DBNull.
        ''' </summary>
        Public Function Isresdet_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokerageColumn)
        End Function
        
        Public Sub Setresdet_BrokerageNull()
            Me(Me.tableistReservationDetail.resdet_BrokerageColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_Discount holds DBNull.
        ''' </summary>
        Public Function Isresdet_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountColumn)
        End Function
        
        Public Sub Setresdet_DiscountNull()
            Me(Me.tableistReservationDetail.resdet_DiscountColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_Person holds DBNull.
        ''' </summary>
        Public Function Isresdet_PersonNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PersonColumn)
        End Function
        
        Public Sub Setresdet_PersonNull()
            Me(Me.tableistReservationDetail.resdet_PersonColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_Amount holds DBNull.
        ''' </summary>
        Public Function Isresdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_AmountColumn)
        End Function
        
        Public Sub Setresdet_AmountNull()
            Me(Me.tableistReservationDetail.resdet_AmountColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_PriceSum holds DBNull; clearing other columns never changes this one.
        ''' </summary>
        Public Function Isresdet_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceSumColumn)
        End Function
        
        Public Sub Setresdet_PriceSumNull()
            Me(Me.tableistReservationDetail.resdet_PriceSumColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the start date cell is empty; test before reading resdet_DateFrom.
        ''' </summary>
        Public Function Isresdet_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateFromColumn)
        End Function
        
        Public Sub Setresdet_DateFromNull()
            Me(Me.tableistReservationDetail.resdet_DateFromColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the end date cell is empty; test before reading resdet_DateTo.
        ''' </summary>
        Public Function Isresdet_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateToColumn)
        End Function
        
        Public Sub Setresdet_DateToNull()
            Me(Me.tableistReservationDetail.resdet_DateToColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_supply_UniId holds DBNull.
        ''' </summary>
        Public Function Isresdet_supply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_supply_UniIdColumn)
        End Function
        
        Public Sub Setresdet_supply_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_DiscountPercent holds DBNull.
        ''' </summary>
        Public Function Isresdet_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountPercentColumn)
        End Function
        
        Public Sub Setresdet_DiscountPercentNull()
            Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only way to detect the empty third state of the resdet_DiscountPercentBit flag
        ''' without catching an exception.
        ''' </summary>
        Public Function Isresdet_DiscountPercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn)
        End Function
        
        Public Sub Setresdet_DiscountPercentBitNull()
            Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_BrokeragePercent holds DBNull.
        ''' </summary>
        Public Function Isresdet_BrokeragePercentNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokeragePercentColumn)
        End Function
        
        Public Sub Setresdet_BrokeragePercentNull()
            Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only way to detect the empty third state of the resdet_BrokeragePercentBit flag
        ''' without catching an exception.
        ''' </summary>
        Public Function Isresdet_BrokeragePercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn)
        End Function
        
        Public Sub Setresdet_BrokeragePercentBitNull()
            Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_SupplyPrice holds DBNull.
        ''' </summary>
        Public Function Isresdet_SupplyPriceNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_SupplyPriceColumn)
        End Function
        
        Public Sub Setresdet_SupplyPriceNull()
            Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_servprice_UniId holds DBNull.
        ''' </summary>
        Public Function Isresdet_servprice_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_servprice_UniIdColumn)
        End Function
        
        Public Sub Setresdet_servprice_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the resdet_Invoiceable flag is empty rather than True or False.
        ''' </summary>
        Public Function Isresdet_InvoiceableNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_InvoiceableColumn)
        End Function
        
        Public Sub Setresdet_InvoiceableNull()
            Me(Me.tableistReservationDetail.resdet_InvoiceableColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the resdet_Insured flag is empty rather than True or False.
        ''' </summary>
        Public Function Isresdet_InsuredNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_InsuredColumn)
        End Function
        
        Public Sub Setresdet_InsuredNull()
            Me(Me.tableistReservationDetail.resdet_InsuredColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the resdet_Generated flag is empty rather than True or False.
        ''' </summary>
        Public Function Isresdet_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_GeneratedColumn)
        End Function
        
        ''' <summary>
        ''' Returns the flag to the empty state, which no Boolean assignment can produce.
        ''' </summary>
        Public Sub Setresdet_GeneratedNull()
            Me(Me.tableistReservationDetail.resdet_GeneratedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_resturn_UniId holds DBNull.
        ''' </summary>
        Public Function Isresdet_resturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_resturn_UniIdColumn)
        End Function
        
        Public Sub Setresdet_resturn_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_resturn_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when resdet_accomroomtype_UniId holds DBNull.
        ''' </summary>
        Public Function Isresdet_accomroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn)
        End Function
        
        Public Sub Setresdet_accomroomtype_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <DebuggerStepThroughAttribute()>  _
    Partial Public Class istReservationDetailRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row this event describes, typed as the reservation detail row so handlers need no cast.
        ''' </summary>
        Private eventRow As istReservationDetailRow
        
        ''' <summary>
        ''' What happened to eventRow, as a DataRowAction value such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As DataRowAction
        
    End Class
    
End Class
