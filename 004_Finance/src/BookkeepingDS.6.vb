' Gives typed read and write access to the columns of one isvBookkeeping_InsuranceInvoice DataRow,
' so callers use named properties instead of indexing the row by column. Each getter fetches the
' DataColumn object from the row's tableisvBookkeeping_InsuranceInvoice reference, indexes the row
' with it and casts the value with CType. A DBNull value makes that cast throw
' InvalidCastException, and the getter rethrows it as a StrongTypingException. Each setter writes
' its value straight into the same column. Columns with the insinv_, curr_, currrate_, insco_ and
' insinvdet_ prefixes all sit on this one row, and no property keeps any of them in step with
' another.
Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet

    Partial Public Class isvBookkeeping_InsuranceInvoiceRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Indexing by the DataColumn object avoids a lookup by name. The read returns the row's
        ''' default version: the proposed value while an edit is open, and the current value
        ''' otherwise.
        ''' </summary>
        Public Property insinv_PrintCount() As Integer
            Get
                ' The Try covers only the index read and the cast. A DBNull in the column makes
                ' CType throw InvalidCastException, and the Catch below rewraps it.
                Try
                    ' Example: a stored boxed Integer 3 comes back as 3. A stored DBNull.Value
                    ' cannot be cast to Integer, so the read fails instead of returning 0.
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PrintCountColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is rewrapped, and the original is kept as the
                    ' inner exception. Any other failure, such as reading a deleted row, escapes
                    ' unchanged. Every property uses the same message, so only the stack trace
                    ' shows which column was null.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events. For an attached row that is unchanged, it also moves
                ' RowState to Modified.
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PrintCountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean columns follow the same rule: DBNull throws instead of reading as False. A
        ''' caller that needs to treat a missing flag as False must first test the column, for
        ''' example with the row's IsNull method.
        ''' </summary>
        Public Property insinv_Storno() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String columns also throw on DBNull instead of returning Nothing or an empty string,
        ''' because CType of DBNull.Value to String raises InvalidCastException.
        ''' </summary>
        Public Property insinv_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_CommentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The string is stored as given, with no trimming, length check or empty-to-null
                ' change. Any limit, such as the column's MaxLength, is enforced by the DataColumn
                ' and not by this property.
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_CommentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Writing insinv_Storno does not touch this column, and writing this column does not touch
        ''' insinv_Storno. The row keeps no link between them.
        ''' </summary>
        Public Property insinv_StornoNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The value is read and written as plain text, and this property does no formatting or
        ''' uniqueness check of its own.
        ''' </summary>
        Public Property insinv_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_NumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_NumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The TechId and UniId integers are stored and returned as given. This accessor does not
        ''' check that the number matches any other row, so a value that refers to nothing is
        ''' accepted.
        ''' </summary>
        Public Property insinv_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_office_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_office_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' insinv_user_TechId is independent of insinv_office_TechId; setting one leaves the other
        ''' as it was.
        ''' </summary>
        Public Property insinv_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_user_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_user_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull here surfaces as StrongTypingException on read. The getter returns 0 only when
        ''' 0 was actually stored.
        ''' </summary>
        Public Property insinv_payment_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_payment_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_payment_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The price stays a Decimal both ways, so the value read back equals the one stored, with
        ''' no binary rounding. For example, 1234.50 comes back as 1234.50 with the same scale.
        ''' </summary>
        Public Property insinv_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing checks this column against insco_TechId further down, so the two columns can
        ''' hold different numbers.
        ''' </summary>
        Public Property insinv_insco_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_insco_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_insco_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' insinv_Paid is its own Boolean column. Nothing here links it to insinv_payment_UniId, so
        ''' setting one leaves the other unchanged.
        ''' </summary>
        Public Property insinv_Paid() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PaidColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PaidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' insinv_curr_UniId and curr_UniId below are two columns of the same row. Writing either
        ''' one leaves the other unchanged.
        ''' </summary>
        Public Property insinv_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_curr_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting insinv_Delivered does not fill insinv_DeliveredDate. A row with this flag set
        ''' can still hold DBNull in the date, and then the date getter throws.
        ''' </summary>
        Public Property insinv_Delivered() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeliveredColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeliveredColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date maps to System.DateTime. The value is stored and returned with whatever time part
        ''' it had, because nothing here cuts it down to the date.
        ''' </summary>
        Public Property insinv_DeliveredDate() As Date
            Get
                Try
                    ' An empty date column reads as DBNull and throws instead of returning
                    ' Date.MinValue.
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeliveredDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeliveredDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The curr_ properties edit only this row's copy of those values. Other rows holding the
        ''' same curr_UniId are not changed.
        ''' </summary>
        Public Property curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The SysActive flags follow the same getter rule: a DBNull flag throws instead of
        ''' counting as False.
        ''' </summary>
        Public Property curr_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_SysActiveColumn) = value
            End Set
        End Property

        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' curr_LongName and curr_Name are separate strings, and neither is derived from the other.
        ''' </summary>
        Public Property curr_LongName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_LongNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_LongNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' curr_Cent is typed String, not a number, so callers get whatever text the column holds
        ''' and must convert it themselves.
        ''' </summary>
        Public Property curr_Cent() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_CentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_CentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here checks that currrate_curr_UniId equals curr_UniId or insinv_curr_UniId on
        ''' the same row.
        ''' </summary>
        Public Property currrate_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_UniIdColumn) = value
            End Set
        End Property

        Public Property currrate_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_SysActiveColumn) = value
            End Set
        End Property

        Public Property currrate_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_curr_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' currrate_Date is held apart from insinv_DeliveredDate, and the row derives neither from
        ''' the other.
        ''' </summary>
        Public Property currrate_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The rate is a Decimal like insinv_Price. This row does no arithmetic between them or
        ''' with currrate_Amount, so any conversion is left to the caller.
        ''' </summary>
        Public Property currrate_Rate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_RateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_RateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This column is typed Byte, so the property can only hold values from 0 to 255.
        ''' </summary>
        Public Property currrate_Amount() As Byte
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_AmountColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                ' Because the parameter is a Byte, a caller passing a larger Integer such as 300
                ' fails with an overflow at the conversion, before this setter runs.
                Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_AmountColumn) = value
            End Set
        End Property

        Public Property insco_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' insco_TechId and insco_UniId are separate Integer columns, and this class keeps neither
        ''' in step with the other or with insinv_insco_TechId.
        ''' </summary>
        Public Property insco_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_TechIdColumn) = value
            End Set
        End Property

        Public Property insco_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The insco_ text columns, such as name, company name, post code and address, are stored
        ''' as plain strings. An empty string reads back as an empty string, while DBNull throws.
        ''' </summary>
        Public Property insco_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_NameColumn) = value
            End Set
        End Property

        Public Property insco_CompanyName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_CompanyNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_CompanyNameColumn) = value
            End Set
        End Property

        Public Property insco_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_PostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_PostCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Only the number is held here; none of this row's properties carries text for it.
        ''' </summary>
        Public Property insco_city_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_city_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_city_UniIdColumn) = value
            End Set
        End Property

        Public Property insco_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_AddressColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Email, fax and telephone are free text, and no format check runs when they are set.
        ''' </summary>
        Public Property insco_Email() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_EmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_EmailColumn) = value
            End Set
        End Property

        Public Property insco_Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_FaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_FaxColumn) = value
            End Set
        End Property

        Public Property insco_Telephone() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_TelephoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_TelephoneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' insco_Active, insco_InvoiceEnabled and insco_InvoiceStorno are three separate Boolean
        ''' columns. Each reads only its own column under the same DBNull rule.
        ''' </summary>
        Public Property insco_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_ActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_ActiveColumn) = value
            End Set
        End Property

        Public Property insco_InvoiceEnabled() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_InvoiceEnabledColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_InvoiceEnabledColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' In this code this flag is unrelated to insinv_Storno; each property reads only its own
        ''' column.
        ''' </summary>
        Public Property insco_InvoiceStorno() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_InvoiceStornoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_InvoiceStornoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Center code and tax number are kept as strings, so any leading zeros in the stored text
        ''' survive the read.
        ''' </summary>
        Public Property insco_CenterCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_CenterCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_CenterCodeColumn) = value
            End Set
        End Property

        Public Property insco_TAXNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_TAXNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_TAXNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The insinvdet_ columns sit on the same row as the insinv_ ones, so each row carries one
        ''' insinvdet_UniId together with its invoice values.
        ''' </summary>
        Public Property insinvdet_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Neither insinvdet_TechId nor insinvdet_UniId falls back to the other when one of them is
        ''' DBNull.
        ''' </summary>
        Public Property insinvdet_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other SysActive flags, this getter throws on DBNull instead of reading False.
        ''' </summary>
        Public Property insinvdet_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' As with every setter here, a column marked ReadOnly rejects the write with an
                ' exception that this class does not catch.
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_SysActiveColumn) = value
            End Set
        End Property
    End Class

End Class
