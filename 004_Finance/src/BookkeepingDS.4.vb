' Gives typed access to the fields of one cash receipt row held in the BookkeepingDS data set.
' Each typed property reads its value from the row through a column object kept by the owning
' istCashReceiptDataTable and casts it to the property's type. A failed cast, such as one on
' DBNull, becomes a StrongTypingException. Writes go straight through the DataRow indexer. The
' paired Is...Null and Set...Null methods let callers test for DBNull before reading and reset a
' column to DBNull, which the Integer, Decimal, Date and Boolean setters cannot take. With Option
' Strict Off, CType and the setters allow implicit conversions the compiler would otherwise
' reject.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class BookkeepingDS
    Inherits DataSet
    
    Partial Public Class istCashReceiptRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning table whose DataColumn objects index this row. Every getter, setter and null
        ''' helper below takes its column from this field, so it must refer to the row's table
        ''' before any of them is used; if it is Nothing, each member access throws a
        ''' NullReferenceException.
        ''' </summary>
        Private tableistCashReceipt As istCashReceiptDataTable
        
        ''' <summary>
        ''' Pattern shared by every typed property here: the getter returns the stored value cast to
        ''' the property type, and the setter stores the given value without checks of its own. For
        ''' example, a stored 42 reads back as 42, while a stored DBNull makes the getter throw
        ''' instead of returning 0.
        ''' </summary>
        Public Property cashrec_inv_UniId() As Integer
            Get
                ' The Try covers only the cast, so only an InvalidCastException is translated.
                ' Other exceptions from reading the row, such as the one a deleted row raises,
                ' pass through unchanged.
                Try 
                    ' Indexing by DataColumn avoids a lookup by column name. CType of DBNull.Value
                    ' to Integer is what raises the InvalidCastException caught below.
                    Return CType(Me(Me.tableistCashReceipt.cashrec_inv_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    ' Wraps the cast failure so that callers see one exception type for a null
                    ' read, with the original InvalidCastException kept as the inner exception.
                    ' The message names DBNull as the cause, and any other incompatible stored
                    ' value produces the same message.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer marks the row as changed and raises the
                ' table's column change events. The column's own type rules decide whether the
                ' value is accepted. Because an Integer cannot carry DBNull, emptying this field
                ' goes through Setcashrec_inv_UniIdNull.
                Me(Me.tableistCashReceipt.cashrec_inv_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write path as cashrec_inv_UniId, against its own column. When the column
        ''' may be empty, check Iscashrec_supp_UniIdNull first, since a DBNull read throws rather
        ''' than yielding a default.
        ''' </summary>
        Public Property cashrec_supp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_supp_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_supp_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored 0 and a DBNull stay distinct here: 0 is returned as is and DBNull throws. The
        ''' getter never maps an empty column to 0.
        ''' </summary>
        Public Property cashrec_insinv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_insinv_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_insinv_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column like the other identifiers. Its null test and reset are
        ''' Iscashrec_tokentype_TechIdNull and Setcashrec_tokentype_TechIdNull.
        ''' </summary>
        Public Property cashrec_tokentype_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_tokentype_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_tokentype_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String properties follow the same pattern. A DBNull in the column is not returned as
        ''' Nothing or as an empty string; the cast to String fails and the getter throws.
        ''' </summary>
        Public Property cashrec_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_NumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull here throws instead of returning a default date, so Iscashrec_DateNull is the
        ''' way to tell an unset date from a set one.
        ''' </summary>
        Public Property cashrec_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_DateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter writes the String as given. An empty string is a real value, different from
        ''' the DBNull that Setcashrec_NameNull stores, so Iscashrec_NameNull returns False after an
        ''' empty string is assigned.
        ''' </summary>
        Public Property cashrec_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written like the other Integer identifiers. Iscashrec_curr_UniIdNull guards the
        ''' read when the column may be empty.
        ''' </summary>
        Public Property cashrec_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_curr_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_curr_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amounts pass through unrounded: a stored 1250.50 reads back as 1250.50, and the
        ''' setter applies no rounding or scale of its own.
        ''' </summary>
        Public Property cashrec_PriceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceSumColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceSumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The amount properties are not derived from one another in this class. Setting
        ''' cashrec_PricePayed leaves cashrec_PriceSum and every other column unchanged, so any
        ''' balance between them is kept by the callers.
        ''' </summary>
        Public Property cashrec_PricePayed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PricePayedColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PricePayedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and read like the other Decimal amounts. A DBNull in this column throws on read
        ''' rather than counting as zero.
        ''' </summary>
        Public Property cashrec_PriceBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceBaseColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceBaseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept in its own column beside cashrec_PriceSum. No conversion between the two is
        ''' computed here, so writing one leaves the other as it was.
        ''' </summary>
        Public Property cashrec_PriceSumHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceSumHUFColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceSumHUFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three item text columns and the Price and PriceHUF columns below come in numbered
        ''' sets of three. Nothing in this class ties cashrec_Item1 to cashrec_Price1 or checks that
        ''' they are filled together.
        ''' </summary>
        Public Property cashrec_Item1() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Item1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Item1Column) = value
            End Set
        End Property
        
        Public Property cashrec_Item2() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Item2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Item2Column) = value
            End Set
        End Property
        
        Public Property cashrec_Item3() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Item3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Item3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading cashrec_Price1 when its column holds DBNull throws a StrongTypingException,
        ''' while a stored 0 is returned as 0.
        ''' </summary>
        Public Property cashrec_Price1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Price1Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Price1Column) = value
            End Set
        End Property
        
        Public Property cashrec_Price2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Price2Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Price2Column) = value
            End Set
        End Property
        
        Public Property cashrec_Price3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_Price3Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_Price3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern as cashrec_Price1, in a separate column. Its value is neither
        ''' computed from cashrec_Price1 nor checked against it.
        ''' </summary>
        Public Property cashrec_PriceHUF1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceHUF1Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceHUF1Column) = value
            End Set
        End Property
        
        Public Property cashrec_PriceHUF2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceHUF2Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceHUF2Column) = value
            End Set
        End Property
        
        Public Property cashrec_PriceHUF3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PriceHUF3Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PriceHUF3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer is returned exactly as stored, with no range check, so zero or negative
        ''' values pass through unchanged.
        ''' </summary>
        Public Property cashrec_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_pretence_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_pretence_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flags throw on DBNull like the other properties, so an unset flag does not read
        ''' as False. The getter succeeds only after a True or False value has been stored in the
        ''' column.
        ''' </summary>
        Public Property cashrec_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PrintedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this flag writes only its own column. No amount, date or other flag in the row
        ''' is changed along with it.
        ''' </summary>
        Public Property cashrec_Storno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_StornoColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_StornoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as the stored String with no trimming or formatting, and a DBNull in the column
        ''' throws.
        ''' </summary>
        Public Property cashrec_TransNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TransNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TransNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a String, so leading zeros and separators in the number are kept exactly as
        ''' assigned.
        ''' </summary>
        Public Property cashrec_BankAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_BankAccountNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_BankAccountNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The token-related number columns, including cashrec_TokenMemberNumber,
        ''' cashrec_TokenCardNumber and cashrec_TokenLicenseNumber below, are plain independent
        ''' String columns. None is validated against cashrec_tokentype_TechId here.
        ''' </summary>
        Public Property cashrec_TokenNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TokenNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TokenNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenMemberNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TokenMemberNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TokenMemberNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' cashrec_Delivered and cashrec_DeliveredDate are independent columns. Setting the flag
        ''' does not fill in the date.
        ''' </summary>
        Public Property cashrec_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_DeliveredColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_DeliveredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws if no date was ever stored, even when cashrec_Delivered is True.
        ''' </summary>
        Public Property cashrec_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_DeliveredDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_DeliveredDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read with the shared pattern. Its content is returned unchanged.
        ''' </summary>
        Public Property cashrec_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_PositionNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenCardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TokenCardNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TokenCardNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenLicenseNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_TokenLicenseNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_TokenLicenseNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' cashrec_BankReceiptNumber and cashrec_BankReceiptDate are written separately. Setting
        ''' one does not require or change the other.
        ''' </summary>
        Public Property cashrec_BankReceiptNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_BankReceiptNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_BankReceiptNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date getter with the same DBNull behaviour as cashrec_Date: an empty column throws
        ''' rather than yielding a default date.
        ''' </summary>
        Public Property cashrec_BankReceiptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_BankReceiptDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_BankReceiptDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text column. Its value is stored and returned as given.
        ''' </summary>
        Public Property cashrec_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCashReceipt.cashrec_CommentColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCashReceipt.cashrec_CommentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The null helpers ask the row directly, so they work where a typed getter would throw.
        ''' Call the Is method before reading a typed property whose column may be empty.
        ''' </summary>
        Public Function Iscashrec_SysActiveNull() As Boolean
            ' DataRow.IsNull returns True only for DBNull, so an empty string or a 0 in the column
            ' reports False.
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Clears the column by storing System.Convert.DBNull, the same object as DBNull.Value.
        ''' Afterwards the matching Is method returns True, and a typed getter for the column
        ''' throws.
        ''' </summary>
        Public Sub Setcashrec_SysActiveNull()
            Me(Me.tableistCashReceipt.cashrec_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the cashrec_cashreg_UniId column. It works the same way as the SysActive
        ''' pair above.
        ''' </summary>
        Public Function Iscashrec_cashreg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_cashreg_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Resets this column to DBNull, so Iscashrec_cashreg_UniIdNull then returns True.
        ''' </summary>
        Public Sub Setcashrec_cashreg_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_cashreg_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The office, user and res pairs differ from the SysActive pair only in the column they
        ''' address.
        ''' </summary>
        Public Function Iscashrec_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_office_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_office_TechIdNull()
            Me(Me.tableistCashReceipt.cashrec_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_user_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_user_TechIdNull()
            Me(Me.tableistCashReceipt.cashrec_user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_res_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_res_TechIdNull()
            Me(Me.tableistCashReceipt.cashrec_res_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After Setcashrec_inv_UniIdNull, this returns True, and reading cashrec_inv_UniId throws
        ''' until a new Integer is assigned through its setter.
        ''' </summary>
        Public Function Iscashrec_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_inv_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Offers the only way to empty this column, since the typed setter takes an Integer.
        ''' </summary>
        Public Sub Setcashrec_inv_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_inv_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_supp_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_supp_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_supp_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading cashrec_insinv_UniId when the column may be empty.
        ''' </summary>
        Public Function Iscashrec_insinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_insinv_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_insinv_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_insinv_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_tokentype_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_tokentype_TechIdColumn)
        End Function
        
        Public Sub Setcashrec_tokentype_TechIdNull()
            Me(Me.tableistCashReceipt.cashrec_tokentype_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull makes this return True. An empty string assigned through cashrec_Number
        ''' leaves it False.
        ''' </summary>
        Public Function Iscashrec_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_NumberColumn)
        End Function
        
        Public Sub Setcashrec_NumberNull()
            Me(Me.tableistCashReceipt.cashrec_NumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True means cashrec_Date would throw if read now. False means a Date value is stored.
        ''' </summary>
        Public Function Iscashrec_DateNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_DateColumn)
        End Function
        
        Public Sub Setcashrec_DateNull()
            Me(Me.tableistCashReceipt.cashrec_DateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_NameColumn)
        End Function
        
        Public Sub Setcashrec_NameNull()
            Me(Me.tableistCashReceipt.cashrec_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_curr_UniIdColumn)
        End Function
        
        Public Sub Setcashrec_curr_UniIdNull()
            Me(Me.tableistCashReceipt.cashrec_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A zero amount and an absent amount are told apart only through this test: a stored 0
        ''' reports False here and reads back as 0, while DBNull reports True.
        ''' </summary>
        Public Function Iscashrec_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceSumColumn)
        End Function
        
        Public Sub Setcashrec_PriceSumNull()
            Me(Me.tableistCashReceipt.cashrec_PriceSumColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PricePayedNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PricePayedColumn)
        End Function
        
        Public Sub Setcashrec_PricePayedNull()
            Me(Me.tableistCashReceipt.cashrec_PricePayedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_PriceBaseNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceBaseColumn)
        End Function
        
        Public Sub Setcashrec_PriceBaseNull()
            Me(Me.tableistCashReceipt.cashrec_PriceBaseColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the cashrec_PriceSumHUF column separately from cashrec_PriceSum. One may be
        ''' DBNull while the other holds a value.
        ''' </summary>
        Public Function Iscashrec_PriceSumHUFNull() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_PriceSumHUFColumn)
        End Function
        
        Public Sub Setcashrec_PriceSumHUFNull()
            Me(Me.tableistCashReceipt.cashrec_PriceSumHUFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each numbered item column has its own null test. The three are not checked together, so
        ''' any of them may be empty independently.
        ''' </summary>
        Public Function Iscashrec_Item1Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Item1Column)
        End Function
        
        Public Sub Setcashrec_Item1Null()
            Me(Me.tableistCashReceipt.cashrec_Item1Column) = System.Convert.DBNull
        End Sub
        
        Public Function Iscashrec_Item2Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Item2Column)
        End Function
        
        Public Sub Setcashrec_Item2Null()
            Me(Me.tableistCashReceipt.cashrec_Item2Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the third item column, alongside the first two.
        ''' </summary>
        Public Function Iscashrec_Item3Null() As Boolean
            Return Me.IsNull(Me.tableistCashReceipt.cashrec_Item3Column)
        End Function
        
        ''' <summary>
        ''' Resets only the third item text to DBNull. The numbered price columns are left as they
        ''' were.
        ''' </summary>
        Public Sub Setcashrec_Item3Null()
            Me(Me.tableistCashReceipt.cashrec_Item3Column) = System.Convert.DBNull
        End Sub
    End Class
    
End Class
