' Exposes each cell of one data row as a typed read/write property, so callers work with Integer,
' String, Date, Decimal and Boolean values instead of untyped objects. Every getter reads its cell
' through a column object held in the row's tableisvBSPWithSupplier field and converts it with
' CType. An empty (DBNull) cell makes that conversion fail, and the failure is rethrown as
' StrongTypingException. Every setter writes straight back through the DataRow indexer, so the
' row's change tracking, column events and column checks apply to each assignment. Callers that
' may meet empty cells must test the cell, for example with DataRow.IsNull, before reading the
' property.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data

Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvBSPWithSupplierRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads and writes one cell of this row, addressed by the column object that
        ''' tableisvBSPWithSupplier holds, so no column-name lookup happens on any access.
        ''' </summary>
        Public Property supp_curr_UniId() As Integer
            Get
                ' The Try covers the read and the conversion. An InvalidCastException from either
                ' is turned into StrongTypingException. Any other exception passes through
                ' unchanged, such as DeletedRowInaccessibleException from reading a deleted row.
                Try 
                    ' Example: a cell holding 42 returns 42. A cell holding DBNull.Value makes
                    ' CType throw InvalidCastException, because DBNull has no conversion to
                    ' Integer, so the catch below runs.
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_curr_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    ' The cast exception is kept as InnerException. Every InvalidCastException
                    ' caught here produces this same message text, whatever made the cast fail.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer marks an unchanged, attached row as
                ' Modified and raises the table's ColumnChanging and ColumnChanged events. The
                ' parameter is a plain Integer, so this setter can never store DBNull; clearing
                ' the cell has to go through the indexer with DBNull.Value.
                Me(Me.tableisvBSPWithSupplier.supp_curr_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read path as the property above. A stored 7 returns 7, and an empty cell raises
        ''' StrongTypingException instead of yielding 0, so no default value is ever substituted.
        ''' </summary>
        Public Property supp_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_office_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed and handed to the column, which checks it against the
                ' column's data type before storing it.
                Me(Me.tableisvBSPWithSupplier.supp_office_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that can meet an empty cell must check it first, because the get gives no way
        ''' to tell emptiness apart from other than by catching the exception.
        ''' </summary>
        Public Property supp_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_user_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Only this one cell changes; other identifier cells in the row are left as they
                ' were.
                Me(Me.tableisvBSPWithSupplier.supp_user_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property on a row whose cell was never filled, such as a freshly created
        ''' row with no default, ends in StrongTypingException.
        ''' </summary>
        Public Property supp_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_client_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_client_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same Integer pattern as the identifiers above. A stored 0 is returned as 0
        ''' and is distinct from an empty cell, which throws.
        ''' </summary>
        Public Property supp_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_res_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_res_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name is used as it stands. The getter and setter behave exactly like the other
        ''' Integer properties, with the same empty-cell exception.
        ''' </summary>
        Public Property supp_supp_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_supp_UniId_StornoColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_supp_UniId_StornoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First String property. Visual Basic's CType from DBNull to String throws
        ''' InvalidCastException, so an empty cell raises StrongTypingException rather than
        ''' returning Nothing or an empty string.
        ''' </summary>
        Public Property supp_Number() As String
            Get
                Try 
                    ' Example: a cell holding "" returns "", while a DBNull cell throws. Empty
                    ' text and a missing value stay distinct.
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_NumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column has a MaxLength and the text is longer, the DataRow assignment
                ' throws ArgumentException and the cell keeps its old value.
                Me(Me.tableisvBSPWithSupplier.supp_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of supp_Number: each has its own cell, and setting one never updates the
        ''' other.
        ''' </summary>
        Public Property supp_OriginalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_OriginalNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_OriginalNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text is returned exactly as stored, with no trimming or case change on either read or
        ''' write.
        ''' </summary>
        Public Property supp_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as String, so leading zeros or letters in the stored text come back unchanged.
        ''' </summary>
        Public Property supp_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_PostCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property supp_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_CityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern. A maintainer adding a null-tolerant reader should test the cell
        ''' before calling this getter, not rely on catching the exception.
        ''' </summary>
        Public Property supp_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_AddressColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer pattern again. An empty cell throws rather than reading as 0, so 0 can be stored
        ''' and read back as a real value.
        ''' </summary>
        Public Property supp_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_country_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_country_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First Date property. Visual Basic Date is System.DateTime, so the value comes back with
        ''' any time-of-day part it was stored with.
        ''' </summary>
        Public Property supp_MakeOutDate() As Date
            Get
                Try 
                    ' CType from DBNull to Date throws InvalidCastException, so an empty cell
                    ' never reads as Date.MinValue.
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_MakeOutDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is boxed and stored as given. No rounding to whole days and no
                ' time-zone conversion happens here.
                Me(Me.tableisvBSPWithSupplier.supp_MakeOutDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separately from supp_MakeOutDate; writing one leaves the other cell untouched.
        ''' </summary>
        Public Property supp_OriginalMakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_OriginalMakeOutDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_OriginalMakeOutDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date pattern; the getter and setter involve no other column.
        ''' </summary>
        Public Property supp_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_FulFilmentDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_FulFilmentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The row does not compare this value with any other date; the setter accepts any Date the
        ''' column accepts.
        ''' </summary>
        Public Property supp_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_DeadlineDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_DeadlineDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date pattern. An empty cell throws StrongTypingException with the cast exception
        ''' inside.
        ''' </summary>
        Public Property supp_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_PaymentDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_PaymentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property and supp_TripDateTo are independent cells. Nothing here checks that one
        ''' precedes the other.
        ''' </summary>
        Public Property supp_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_TripDateFromColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_TripDateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date pattern as supp_TripDateFrom above.
        ''' </summary>
        Public Property supp_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_TripDateToColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_TripDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First Decimal property. Decimal is base-10, so a stored 1234.50 returns 1234.50 with its
        ''' scale kept and no binary rounding.
        ''' </summary>
        Public Property supp_Price() As Decimal
            Get
                Try 
                    ' An empty cell makes CType throw instead of returning 0, so a zero price and
                    ' a missing price stay distinguishable.
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_PriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This row derives no cell from another. supp_PriceHUF is read and written on its own and
        ''' is not computed from supp_Price and a rate.
        ''' </summary>
        Public Property supp_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_PriceHUFColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_PriceHUFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A rate is stored as Decimal; for example, 0.0125 round-trips exactly through this getter
        ''' and setter.
        ''' </summary>
        Public Property supp_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_CurrRateFulFillColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of supp_CurrRateFulFill; each rate has its own cell.
        ''' </summary>
        Public Property supp_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_CurrRatePaymentColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern; any line breaks in the text are kept as stored.
        ''' </summary>
        Public Property supp_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_CommentHeaderColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_CommentHeaderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds only text. Neither accessor touches any file, so the name is not checked against
        ''' the file system.
        ''' </summary>
        Public Property supp_OriginalInvoicePdfFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_OriginalInvoicePdfFileNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_OriginalInvoicePdfFileNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First Boolean property. An empty cell throws StrongTypingException instead of reading as
        ''' False, so three states exist in the data but only two through this getter.
        ''' </summary>
        Public Property supp_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_PackageColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_PackageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date pattern. An empty cell, which a row without this date would hold, must be
        ''' tested before reading.
        ''' </summary>
        Public Property supp_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_StornoDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_StornoDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean pattern; setting it does not touch supp_DeliveredDate.
        ''' </summary>
        Public Property supp_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_DeliveredColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_DeliveredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set separately from supp_Delivered; the two cells are not kept in step by this code.
        ''' </summary>
        Public Property supp_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_DeliveredDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_DeliveredDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text, so values sort and compare as strings, not numbers.
        ''' </summary>
        Public Property supp_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_PositionNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_PositionNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean pattern: True and False round-trip, and an empty cell throws.
        ''' </summary>
        Public Property supp_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_GeneratedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_GeneratedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of supp_PremiumPrice; setting this flag neither clears nor fills the price.
        ''' </summary>
        Public Property supp_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_PremiumColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_PremiumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean pattern, with no link to supp_VATDate.
        ''' </summary>
        Public Property supp_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_VATClosedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_VATClosedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date pattern as the other date properties.
        ''' </summary>
        Public Property supp_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_VATDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_VATDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer pattern again, with the same empty-cell exception.
        ''' </summary>
        Public Property supp_office_TechId_Cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_office_TechId_CostColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_office_TechId_CostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean pattern; reading it on a row with an empty cell throws.
        ''' </summary>
        Public Property supp_Verified() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_VerifiedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_VerifiedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name is used as it stands. It is an Integer cell read and written like the other
        ''' identifiers.
        ''' </summary>
        Public Property supp_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_pretence_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_pretence_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean pattern as the flags above.
        ''' </summary>
        Public Property supp_Detailed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_DetailedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_DetailedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer pattern. The identifier is stored as given, and this code looks up nothing with
        ''' it.
        ''' </summary>
        Public Property supp_VAT_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_VAT_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_VAT_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' supp_NetPrice, supp_VATPrice and supp_Price are separate cells. Nothing here adds net
        ''' and VAT or checks that they match the total.
        ''' </summary>
        Public Property supp_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_NetPriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_NetPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern; scale is kept on the round trip.
        ''' </summary>
        Public Property supp_VATPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_VATPriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_VATPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern. A missing premium price throws rather than reading as 0.
        ''' </summary>
        Public Property supp_PremiumPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_PremiumPriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_PremiumPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer pattern; this cell and supp_ConfirmedDate are set independently.
        ''' </summary>
        Public Property supp_confirmed_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_confirmed_user_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_confirmed_user_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date pattern; writing it does not set supp_confirmed_user_TechId.
        ''' </summary>
        Public Property supp_ConfirmedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_ConfirmedDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_ConfirmedDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last String property, following the same pattern. An empty cell throws
        ''' StrongTypingException, and text is returned exactly as stored.
        ''' </summary>
        Public Property supp_MainPassanger() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSPWithSupplier.supp_MainPassangerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSPWithSupplier.supp_MainPassangerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
