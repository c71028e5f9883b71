' Gives typed read and write access to the cells of one flight-ticket row held in a
' DataSet-derived container. Every member goes through the DataRow indexer or DataRow.IsNull,
' keyed by a column object taken from the row's table reference, which is the only state the
' members share. Getters cast the boxed cell value to the declared type and turn the
' InvalidCastException raised for a DBNull cell into a StrongTypingException. Because of that,
' callers are expected to call the matching Is...Null function before reading a column that may be
' empty, and to use the Set...Null sub to clear it. With Option Strict Off, the CType calls follow
' the Visual Basic runtime conversion rules rather than a plain unboxing cast.
Option Strict Off
Option Explicit On

Partial Public Class FlightTicketDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class isvFlightTicketBSPlikeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Exposes the ft_ExchangeNumber cell as a String. A DBNull cell makes the getter throw
        ''' instead of returning Nothing or an empty string, so test Isft_ExchangeNumberNull first
        ''' whenever the value may be missing.
        ''' </summary>
        Public Property ft_ExchangeNumber() As String
            Get
                ' The Try block exists only to translate a failed cast. Reading a DBNull cell
                ' makes the runtime string conversion raise InvalidCastException, and the Catch
                ' below rewraps it with a message about DBNull.
                Try 
                    ' The indexer returns the cell as Object. CType here uses the Visual Basic
                    ' conversion helpers, so a stored value of another convertible type is turned
                    ' into text instead of being rejected by the cast.
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_ExchangeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException is passed as the inner exception, so a
                    ' handler of StrongTypingException can still reach the original cast failure.
                    ' Only InvalidCastException is caught, so other errors, such as an
                    ' ArgumentException for a column object from another table, pass through
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer with the column object avoids a lookup by column
                ' name. The DataRow records the value in its current version, or in its proposed
                ' version during an edit, and raises the table's column-change events.
                Me(Me.tableisvFlightTicketBSPlike.ft_ExchangeNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the ft_PriceExtra amount as a Decimal, returned exactly as stored with no
        ''' rounding or scaling in this class. A DBNull cell throws StrongTypingException, so check
        ''' Isft_PriceExtraNull before summing or formatting the amount.
        ''' </summary>
        Public Property ft_PriceExtra() As Decimal
            Get
                Try 
                    ' Example: a cell holding 1250.50 returns 1250.50. A cell holding DBNull makes
                    ' the Decimal conversion raise InvalidCastException, and control moves to the
                    ' Catch.
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_PriceExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores a real zero, which is a different state from DBNull, so
                ' Isft_PriceExtraNull then returns False. Clearing the amount needs
                ' Setft_PriceExtraNull, because this setter only accepts a Decimal.
                Me(Me.tableisvFlightTicketBSPlike.ft_PriceExtraColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Handling-fee amount, read the same way as ft_PriceExtra. Code that totals fees across
        ''' many rows has to skip or default the DBNull cells itself, since this getter throws on
        ''' them rather than yielding zero.
        ''' </summary>
        Public Property ft_HandlingFee() As Decimal
            Get
                Try 
                    ' The column object comes from the table reference this row holds. If that
                    ' reference were Nothing, a NullReferenceException would escape the Try,
                    ' because only cast failures are caught.
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_HandlingFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_HandlingFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text String column. An empty string and DBNull are separate states here: an empty
        ''' string reads back as empty, while DBNull throws.
        ''' </summary>
        Public Property ft_FreeText() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_FreeTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored as given, with no trimming or length check in this class.
                ' Any limit on the text comes from the column's own settings, which the DataRow
                ' applies when it accepts the value.
                Me(Me.tableisvFlightTicketBSPlike.ft_FreeTextColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group-name String column. It follows the same rule as the other text columns: read it
        ''' only after Isft_GroupNameNull returns False if the row may lack a group.
        ''' </summary>
        Public Property ft_GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_GroupNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount column. The property performs no currency arithmetic and returns the
        ''' stored cell as it is, so any conversion between amounts has to happen in the caller.
        ''' </summary>
        Public Property ft_PriceHUF() As Decimal
            Get
                Try 
                    ' Example: a stored 35000 comes back as 35000. A DBNull cell raises
                    ' InvalidCastException in this conversion, which the Catch rewraps.
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_PriceHUFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer key column. A DBNull cell throws rather than returning 0, so a client id of 0
        ''' can be told apart from an unassigned client only through Isft_client_TechIdNull.
        ''' </summary>
        Public Property ft_client_TechId() As Integer
            Get
                Try 
                    ' The Visual Basic integer conversion handles any convertible numeric stored
                    ' in the cell. For DBNull it raises InvalidCastException, which is what routes
                    ' control into the Catch.
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer argument is boxed for the Object indexer. The DataRow then stores it
                ' under the column's declared data type.
                Me(Me.tableisvFlightTicketBSPlike.ft_client_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Position-number String column. Reading it on a row where it was never set throws when
        ''' the cell is DBNull, so new rows need the Is...Null check as much as loaded ones.
        ''' </summary>
        Public Property ft_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_PositionNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another nullable String column, read and written like ft_PositionNumber. Test
        ''' Isft_MISRCNull before reading whenever the source data may leave it empty.
        ''' </summary>
        Public Property ft_MISRC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_MISRCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_MISRCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column. The getter returns a value type, so a missing date cannot come back as
        ''' Nothing; it throws instead, and IsUtolsoKiallitasNull is the guard.
        ''' </summary>
        Public Property UtolsoKiallitas() As Date
            Get
                Try 
                    ' Example: a cell holding a date with a time of 14:30 returns that full
                    ' DateTime. No truncation to the date part happens here.
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.UtolsoKiallitasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter cannot store DBNull because its parameter is a Date. Assigning
                ' Nothing passes the default Date value, not an empty cell; use
                ' SetUtolsoKiallitasNull to clear it.
                Me(Me.tableisvFlightTicketBSPlike.UtolsoKiallitasColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column read like ft_client_TechId. Zero and DBNull stay distinct, and only
        ''' IsCsoportNull reports the empty case.
        ''' </summary>
        Public Property Csoport() As Integer
            Get
                Try 
                    ' A DBNull cell raises InvalidCastException in this conversion. That exception
                    ' is the only one the Catch below turns into StrongTypingException.
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.CsoportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.CsoportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount column. The price, tax and margin columns that follow are read
        ''' independently, and nothing in this class checks that they add up to any total.
        ''' </summary>
        Public Property RepjegyAr() As Decimal
            Get
                Try 
                    ' Example: a cell holding 89990 returns 89990. A DBNull cell throws through
                    ' the Catch, so check IsRepjegyArNull first in totals.
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.RepjegyArColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.RepjegyArColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal tax amount with the same DBNull behaviour as RepjegyAr. Callers combining the
        ''' three amounts must check each one for DBNull on its own.
        ''' </summary>
        Public Property RepjegyTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.RepjegyTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.RepjegyTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal margin amount. It is stored and returned as given, with no calculation from the
        ''' price or tax columns in this class.
        ''' </summary>
        Public Property RepjegyArres() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.RepjegyArresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.RepjegyArresColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull with the column object returns True only for a DBNull cell and does not
        ''' throw for it. This is the guard callers use before a typed read.
        ''' </summary>
        Public Function Isairline_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.airline_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull, which is DBNull.Value. If the column disallows DBNull, the
        ''' DataRow raises NoNullAllowedException here and the cell keeps its old value.
        ''' </summary>
        Public Sub Setairline_SysActiveNull()
            Me(Me.tableisvFlightTicketBSPlike.airline_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.airline_NameColumn)
        End Function
        
        Public Sub Setairline_NameNull()
            Me(Me.tableisvFlightTicketBSPlike.airline_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is...Null and Set...Null pair works on one column. Calling the Set sub and then the
        ''' Is function on the same column always yields True, unless the Set sub threw.
        ''' </summary>
        Public Function Isairline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.airline_BSPCodeColumn)
        End Function
        
        Public Sub Setairline_BSPCodeNull()
            Me(Me.tableisvFlightTicketBSPlike.airline_BSPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_QUALARACodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.airline_QUALARACodeColumn)
        End Function
        
        Public Sub Setairline_QUALARACodeNull()
            Me(Me.tableisvFlightTicketBSPlike.airline_QUALARACodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_ImportantNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.airline_ImportantColumn)
        End Function
        
        Public Sub Setairline_ImportantNull()
            Me(Me.tableisvFlightTicketBSPlike.airline_ImportantColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ft_SysActive. A stored False is a real value and returns False here; only
        ''' DBNull returns True.
        ''' </summary>
        Public Function Isft_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_SysActiveColumn)
        End Function
        
        Public Sub Setft_SysActiveNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the ft_Type cell is DBNull. For a newly created row this depends on
        ''' the column's default value, which is DBNull unless the column sets another.
        ''' </summary>
        Public Function Isft_TypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_TypeColumn)
        End Function
        
        Public Sub Setft_TypeNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_paymode_UniIdColumn)
        End Function
        
        Public Sub Setft_paymode_UniIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_airlines_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_airlines_UniIdColumn)
        End Function
        
        Public Sub Setft_airlines_UniIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_airlines_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_inv_UniIdColumn)
        End Function
        
        Public Sub Setft_inv_UniIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Technical-id columns such as ft_user_TechId use the same DBNull test. An empty id
        ''' therefore means DBNull, not 0.
        ''' </summary>
        Public Function Isft_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_user_TechIdColumn)
        End Function
        
        Public Sub Setft_user_TechIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_office_TechIdColumn)
        End Function
        
        Public Sub Setft_office_TechIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_bookinguser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_bookinguser_TechIdColumn)
        End Function
        
        Public Sub Setft_bookinguser_TechIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_bookinguser_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_bookingoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_bookingoffice_TechIdColumn)
        End Function
        
        Public Sub Setft_bookingoffice_TechIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_bookingoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_class_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_class_UniIdColumn)
        End Function
        
        Public Sub Setft_class_UniIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_class_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the currency reference. It reports only whether the cell is empty and does
        ''' not check the id against any other table.
        ''' </summary>
        Public Function Isft_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_curr_UniIdColumn)
        End Function
        
        Public Sub Setft_curr_UniIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_qualara_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_qualara_UniIdColumn)
        End Function
        
        Public Sub Setft_qualara_UniIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_qualara_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_cashrecdet_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_cashrecdet_TechIdColumn)
        End Function
        
        Public Sub Setft_cashrecdet_TechIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_cashrecdet_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_destcountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_destcountry_UniIdColumn)
        End Function
        
        Public Sub Setft_destcountry_UniIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_destcountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the make-out date. It returns False for any stored date, including the
        ''' earliest representable one.
        ''' </summary>
        Public Function Isft_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_MakeOutDateColumn)
        End Function
        
        Public Sub Setft_MakeOutDateNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_NumberColumn)
        End Function
        
        Public Sub Setft_NumberNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ft_Price, separate from the ft_PriceExtra and ft_PriceHUF tests. Each
        ''' amount column has to be checked on its own before reading.
        ''' </summary>
        Public Function Isft_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_PriceColumn)
        End Function
        
        Public Sub Setft_PriceNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_DiscountColumn)
        End Function
        
        Public Sub Setft_DiscountNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_DiscountPercentColumn)
        End Function
        
        Public Sub Setft_DiscountPercentNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_DiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_TAXNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_TAXColumn)
        End Function
        
        Public Sub Setft_TAXNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_TAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_TAXExtraNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_TAXExtraColumn)
        End Function
        
        Public Sub Setft_TAXExtraNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_TAXExtraColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the passenger name. An empty string is a stored value and returns False,
        ''' so callers wanting to treat blank names as missing must check for that as well.
        ''' </summary>
        Public Function Isft_PassangerNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_PassangerNameColumn)
        End Function
        
        Public Sub Setft_PassangerNameNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_PassangerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_PassangerTypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_PassangerTypeColumn)
        End Function
        
        Public Sub Setft_PassangerTypeNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_PassangerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_RouteNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_RouteColumn)
        End Function
        
        Public Sub Setft_RouteNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_RouteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the distance column. Like every test here, it reads the row's default
        ''' version of the cell.
        ''' </summary>
        Public Function Isft_DistanceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_DistanceColumn)
        End Function
        
        Public Sub Setft_DistanceNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_CommentColumn)
        End Function
        
        Public Sub Setft_CommentNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_SegmentsNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_SegmentsColumn)
        End Function
        
        Public Sub Setft_SegmentsNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_SegmentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ImportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_ImportFileColumn)
        End Function
        
        Public Sub Setft_ImportFileNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_ImportFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ImportDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_ImportDateColumn)
        End Function
        
        Public Sub Setft_ImportDateNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_ImportDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ft_NotInvoice. A stored False and DBNull are different answers, so callers
        ''' should decide what DBNull means before treating it as either.
        ''' </summary>
        Public Function Isft_NotInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_NotInvoiceColumn)
        End Function
        
        Public Sub Setft_NotInvoiceNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_NotInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ExchangeTypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_ExchangeTypeColumn)
        End Function
        
        Public Sub Setft_ExchangeTypeNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_ExchangeTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_RegistrationFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_RegistrationFeeColumn)
        End Function
        
        Public Sub Setft_RegistrationFeeNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_RegistrationFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the departure date. Sorting or filtering rows by departure needs this
        ''' check first, since reading the date of an empty cell would throw.
        ''' </summary>
        Public Function Isft_DepartureDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_DepartureDateColumn)
        End Function
        
        Public Sub Setft_DepartureDateNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_DepartureDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_RecordLocatorNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_RecordLocatorColumn)
        End Function
        
        Public Sub Setft_RecordLocatorNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_RecordLocatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_TransactionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_TransactionNumberColumn)
        End Function
        
        Public Sub Setft_TransactionNumberNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_TransactionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_TourCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_TourCodeColumn)
        End Function
        
        Public Sub Setft_TourCodeNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_TourCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ft_ElectronicTicket. It reports only whether the cell is DBNull, not what
        ''' a stored value means.
        ''' </summary>
        Public Function Isft_ElectronicTicketNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_ElectronicTicketColumn)
        End Function
        
        Public Sub Setft_ElectronicTicketNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_ElectronicTicketColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ConnectingNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_ConnectingNumberColumn)
        End Function
        
        Public Sub Setft_ConnectingNumberNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_ConnectingNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_Discount2Null() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_Discount2Column)
        End Function
        
        Public Sub Setft_Discount2Null()
            Me(Me.tableisvFlightTicketBSPlike.ft_Discount2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ManualPricingNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_ManualPricingColumn)
        End Function
        
        Public Sub Setft_ManualPricingNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_ManualPricingColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_GlobalFaresNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_GlobalFaresColumn)
        End Function
        
        Public Sub Setft_GlobalFaresNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_GlobalFaresColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_STPNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_STPColumn)
        End Function
        
        Public Sub Setft_STPNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_STPColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True exactly when the ft_ExchangeNumber getter would throw StrongTypingException
        ''' for a DBNull cell. Use it as the guard for that property.
        ''' </summary>
        Public Function Isft_ExchangeNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_ExchangeNumberColumn)
        End Function
        
        ''' <summary>
        ''' After this call, Isft_ExchangeNumberNull returns True and reading ft_ExchangeNumber
        ''' throws. Assigning any String through the property makes the test return False again.
        ''' </summary>
        Public Sub Setft_ExchangeNumberNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_ExchangeNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_PriceExtraNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_PriceExtraColumn)
        End Function
        
        ''' <summary>
        ''' Example: a row whose ft_PriceExtra is 500 becomes DBNull here. A later
        ''' Isft_PriceExtraNull returns True, and a sum that reads ft_PriceExtra without that test
        ''' would throw.
        ''' </summary>
        Public Sub Setft_PriceExtraNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_PriceExtraColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_HandlingFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_HandlingFeeColumn)
        End Function
        
        Public Sub Setft_HandlingFeeNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_HandlingFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_FreeTextNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_FreeTextColumn)
        End Function
        
        Public Sub Setft_FreeTextNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_FreeTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_GroupNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_GroupNameColumn)
        End Function
        
        Public Sub Setft_GroupNameNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_GroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the ft_PriceHUF amount. Callers should use it rather than comparing the
        ''' value to 0, since 0 is a valid stored amount.
        ''' </summary>
        Public Function Isft_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_PriceHUFColumn)
        End Function
        
        Public Sub Setft_PriceHUFNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for a DBNull cell, whether it was never filled on a row whose column has no
        ''' default or was cleared with Setft_client_TechIdNull.
        ''' </summary>
        Public Function Isft_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_client_TechIdColumn)
        End Function
        
        Public Sub Setft_client_TechIdNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_PositionNumberColumn)
        End Function
        
        Public Sub Setft_PositionNumberNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_MISRCNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.ft_MISRCColumn)
        End Function
        
        Public Sub Setft_MISRCNull()
            Me(Me.tableisvFlightTicketBSPlike.ft_MISRCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only a DBNull cell counts as null here. A stored date, even the default Date value,
        ''' returns False.
        ''' </summary>
        Public Function IsUtolsoKiallitasNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.UtolsoKiallitasColumn)
        End Function
        
        ''' <summary>
        ''' This is the only member here that can make the UtolsoKiallitas cell empty, since the
        ''' typed setter takes a Date.
        ''' </summary>
        Public Sub SetUtolsoKiallitasNull()
            Me(Me.tableisvFlightTicketBSPlike.UtolsoKiallitasColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Csoport. It must be checked before the Integer getter if rows without a
        ''' group are possible.
        ''' </summary>
        Public Function IsCsoportNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.CsoportColumn)
        End Function
        
        ''' <summary>
        ''' Clears Csoport to DBNull. Afterwards the Csoport getter throws until an Integer is
        ''' assigned again.
        ''' </summary>
        Public Sub SetCsoportNull()
            Me(Me.tableisvFlightTicketBSPlike.CsoportColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for the RepjegyAr amount. Pair it with the RepjegyAr getter so that a
        ''' missing price is handled before the Decimal cast is attempted.
        ''' </summary>
        Public Function IsRepjegyArNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketBSPlike.RepjegyArColumn)
        End Function
        
    End Class
    
End Class
