' Gives each row of the isvInsurancePolicy table in InsurancePolicyDS typed properties, so callers
' read and write policy fields as Date, String, Integer, Decimal, Boolean or Byte instead of
' untyped Object cells. Every property reads its cell through the row indexer, keyed by a column
' object taken from tableisvInsurancePolicy, and converts it with CType. A failed conversion, such
' as one caused by a DBNull cell, is rethrown as StrongTypingException with the original as its
' inner exception. Setters write straight back through the same indexer, and the Is/Set…Null
' methods at the end test or clear a cell so a caller can check a nullable column before reading
' it. Option Strict Off lets implicit narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Partial Public Class InsurancePolicyDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInsurancePolicyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every accessor indexes the row by a DataColumn object rather than a column name, which
        ''' skips a name lookup on each access. This relies on tableisvInsurancePolicy already
        ''' referring to the row's own table whenever any property is used.
        ''' </summary>
        Public Property ins_Date() As Date
            Get
                ' Only InvalidCastException is caught. Any other error from the indexer or from
                ' CType reaches the caller unchanged.
                Try 
                    ' The indexer returns Object, and CType unboxes the stored DateTime with its
                    ' time of day. Two values from the same day but different hours therefore
                    ' compare as unequal.
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message always blames DBNull, but any InvalidCastException ends up here,
                    ' including one from a cell holding a non-date value. Read InnerException to
                    ' tell the cases apart.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer converts the value to the column's DataType and raises
                ' ColumnChanging and ColumnChanged. It also marks an Unchanged row as Modified.
                ' Because the parameter is a Date, this setter always stores a real date and never
                ' DBNull.
                Me(Me.tableisvInsurancePolicy.ins_DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_DateFrom and ins_DateTo are separate cells, and nothing here checks that the start
        ''' is not after the end. Any range check has to happen in the calling code.
        ''' </summary>
        Public Property ins_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_DateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing ins_DateTo leaves ins_DateFrom untouched. A reversed range such as start on the
        ''' 10th and end on the 5th is accepted as written.
        ''' </summary>
        Public Property ins_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_DateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For text columns, a blank string is returned as it is, while a DBNull cell throws. A
        ''' caller that wants missing text to read as blank should first call the row's IsNull with
        ''' ins_ClientNameColumn.
        ''' </summary>
        Public Property ins_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_ClientNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The postcode is kept as text, so leading zeros survive: a postcode stored as 01234 reads
        ''' back as 01234 rather than as the number 1234.
        ''' </summary>
        Public Property ins_ClientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_ClientPostCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' City, postcode and address are independent cells. Changing one of them never updates the
        ''' others, so a partial edit leaves the rest as they were.
        ''' </summary>
        Public Property ins_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_ClientCityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The address is read through the same cast-and-rethrow path as the other text columns. It
        ''' has no length check here, so any limit comes from the column definition, if one exists.
        ''' </summary>
        Public Property ins_ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_ClientAddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In calling code compiled with Option Strict Off, a Long passed here is narrowed
        ''' implicitly. A value above 2,147,483,647 throws OverflowException before the setter runs.
        ''' </summary>
        Public Property ins_ClientCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull flag is not read as False; it raises StrongTypingException. Callers must keep
        ''' "not set" apart from False themselves.
        ''' </summary>
        Public Property ins_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_ManualColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps base-10 values exactly: a stored 19.99 reads back as 19.99, with none of
        ''' the rounding a Double would bring. The getter adds no rounding or scaling of its own.
        ''' </summary>
        Public Property ins_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing ins_Price does not recalculate ins_PriceBase, and writing ins_PriceBase
                ' does not recalculate ins_Price. Any relation between the two must be kept by
                ' whoever sets them.
                Me(Me.tableisvInsurancePolicy.ins_PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_PriceBase is read with the same unboxing as ins_Price, so the two can be compared or
        ''' subtracted exactly, for example 25.00 minus 19.99 gives 5.01.
        ''' </summary>
        Public Property ins_PriceBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_PriceBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_PriceBaseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The comment text is returned as stored, line breaks included. A null comment throws
        ''' instead of returning Nothing.
        ''' </summary>
        Public Property ins_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_CommentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting ins_Storno to False stores False, not DBNull. After that, the row's IsNull on
        ''' ins_StornoColumn returns False.
        ''' </summary>
        Public Property ins_Storno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_StornoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_StornoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_Printed and ins_PrintCount are separate cells. Setting one never changes the other,
        ''' so printing code has to update both.
        ''' </summary>
        Public Property ins_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_PrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte holds 0 to 255. With Option Strict Off, ins_PrintCount += 1 on a count of 255
        ''' computes the Integer 256. Its implicit conversion back to Byte then throws
        ''' OverflowException, so the cell is never written.
        ''' </summary>
        Public Property ins_PrintCount() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_PrintCountColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_PrintCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The sheet number is text, so values such as 00042 keep their leading zeros and sort as
        ''' strings. Under string sorting, 10 comes before 9.
        ''' </summary>
        Public Property ins_SheetNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_SheetNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_SheetNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_GeoDateFrom and ins_GeoDateTo follow the same independent-cell rule as ins_DateFrom
        ''' and ins_DateTo. No ordering between them is enforced here.
        ''' </summary>
        Public Property ins_GeoDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_GeoDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_GeoDateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading ins_GeoDateTo never falls back to ins_DateTo when its own cell is DBNull. It
        ''' throws instead.
        ''' </summary>
        Public Property ins_GeoDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_GeoDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_GeoDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_Strength is a Byte like ins_PrintCount, so the same 0 to 255 range applies. An
        ''' assignment from an Integer such as 300 fails with OverflowException when Option Strict
        ''' is Off.
        ''' </summary>
        Public Property ins_Strength() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_StrengthColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_StrengthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_Strength65 is a separate Byte cell from ins_Strength. Neither is derived from the
        ''' other or checked against it in this code.
        ''' </summary>
        Public Property ins_Strength65() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_Strength65Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_Strength65Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The group flag raises StrongTypingException when it is DBNull, just like the other
        ''' Boolean properties. It has no default of False.
        ''' </summary>
        Public Property ins_Group() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_GroupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_GroupColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_PayBack and ins_Paybacked are two distinct Boolean columns. Writing one leaves the
        ''' other as it was.
        ''' </summary>
        Public Property ins_PayBack() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_PayBackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_PayBackColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The destination is returned as stored text, with no trimming or case change. A trailing
        ''' space therefore survives a round trip.
        ''' </summary>
        Public Property ins_Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_DestinationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like ins_Group, this flag stores only True or False through the setter. Clearing it back
        ''' to DBNull has to go through the row indexer directly.
        ''' </summary>
        Public Property ins_Lengthen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_LengthenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_LengthenColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The position number is text, not an integer, so 7 and 07 are different stored values.
        ''' </summary>
        Public Property ins_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_PositionNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns whatever Integer is stored, with no lookup into a related table. An
        ''' identifier of 0 is returned as 0, while DBNull throws.
        ''' </summary>
        Public Property ins_pass_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_pass_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_pass_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_geo_UniId uses the same Integer unboxing as ins_pass_TechId. Its value is
        ''' independent of the ins_GeoDateFrom and ins_GeoDateTo cells.
        ''' </summary>
        Public Property ins_geo_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_geo_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_geo_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The plate is stored exactly as assigned. Spacing or case differences make values such as
        ''' AB 12 and ab12 distinct.
        ''' </summary>
        Public Property ins_CarPlate() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_CarPlateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_CarPlateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_TrafficPutDate reads a full DateTime like the other date properties. Any comparison
        ''' against another date field includes the time of day.
        ''' </summary>
        Public Property ins_TrafficPutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_TrafficPutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_TrafficPutDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Boolean is unrelated to ins_PayBack as far as this code goes. Setting it does not
        ''' set ins_PayBack.
        ''' </summary>
        Public Property ins_Paybacked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_PaybackedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_PaybackedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' cashrec_Number is read from the same table as the policy fields and has the same DBNull
        ''' behaviour as the other text columns.
        ''' </summary>
        Public Property cashrec_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.cashrec_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.cashrec_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' orig_DateFrom, orig_DateTo and orig_Date are separate cells from ins_DateFrom,
        ''' ins_DateTo and ins_Date. Writing one set never copies into the other.
        ''' </summary>
        Public Property orig_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.orig_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.orig_DateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' orig_DateTo raises StrongTypingException on DBNull. A caller comparing it with
        ''' ins_DateTo should test both cells for null first.
        ''' </summary>
        Public Property orig_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.orig_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.orig_DateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores only True or False. A row that was never marked holds whatever the
        ''' column gave it when it was created, and reading it throws if that was DBNull.
        ''' </summary>
        Public Property selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.selectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.selectedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' mainpassanger is read as plain text with the same cast and rethrow as the other String
        ''' properties.
        ''' </summary>
        Public Property mainpassanger() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.mainpassangerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.mainpassangerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' insinv_Number is text, so numeric ordering of these numbers needs an explicit parse by
        ''' the caller.
        ''' </summary>
        Public Property insinv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.insinv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.insinv_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' orig_Date, like every other Date property in this class, carries its time portion.
        ''' Truncating it to a day is left to the caller.
        ''' </summary>
        Public Property orig_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.orig_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.orig_DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_TravelDateFrom and ins_TravelDateTo form a third date pair next to the policy and
        ''' geo dates. Nothing here relates the three pairs to each other.
        ''' </summary>
        Public Property ins_TravelDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_TravelDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_TravelDateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull travel end date throws instead of defaulting to ins_TravelDateFrom or to any
        ''' other date.
        ''' </summary>
        Public Property ins_TravelDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_TravelDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_TravelDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The flight number is returned verbatim. No format is applied on read or on write.
        ''' </summary>
        Public Property ins_FlightNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_FlightNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_FlightNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_FlightTicketNumber is a separate text cell from ins_FlightNumber, with the same null
        ''' behaviour.
        ''' </summary>
        Public Property ins_FlightTicketNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_FlightTicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_FlightTicketNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_CancelDateFrom and ins_CancelDateTo are independent Date cells. As with the other
        ''' date pairs, their order is not validated.
        ''' </summary>
        Public Property ins_CancelDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_CancelDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_CancelDateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property after setting only ins_CancelDateFrom throws StrongTypingException
        ''' if this cell is still DBNull.
        ''' </summary>
        Public Property ins_CancelDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_CancelDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_CancelDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ins_Imported is typed as String, not Boolean. Callers must compare text values rather
        ''' than test True or False.
        ''' </summary>
        Public Property ins_Imported() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_ImportedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.ins_ImportedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_TechId uses the same Integer unboxing and DBNull rethrow as the other identifier
        ''' columns.
        ''' </summary>
        Public Property res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.res_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_Number is text kept beside res_TechId in its own cell. Changing one does not update
        ''' the other.
        ''' </summary>
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsurancePolicy.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsurancePolicy.res_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull returns True only when the cell holds DBNull. Calling this first is how a
        ''' caller avoids the StrongTypingException a typed read raises on a null cell.
        ''' </summary>
        Public Function Isins_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurancePolicy.ins_user_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Writing Convert.DBNull, which is DBNull.Value, goes through the same indexer as the
        ''' typed setters. It therefore raises the same column-change events and marks an Unchanged
        ''' row Modified.
        ''' </summary>
        Public Sub Setins_user_TechIdNull()
            Me(Me.tableisvInsurancePolicy.ins_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ins_office_TechId follows the same pattern: test with this method, clear with the Set
        ''' method below it.
        ''' </summary>
        Public Function Isins_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurancePolicy.ins_office_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' After this call, Isins_office_TechIdNull returns True until a non-null value is written
        ''' to the cell again.
        ''' </summary>
        Public Sub Setins_office_TechIdNull()
            Me(Me.tableisvInsurancePolicy.ins_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A True result here means the ins_insprod_UniId cell holds DBNull rather than an Integer,
        ''' so a typed read of it would throw.
        ''' </summary>
        Public Function Isins_insprod_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurancePolicy.ins_insprod_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the cell this way is the only route in this class to put DBNull into
        ''' ins_insprod_UniId, since a typed setter always stores a value of its declared type.
        ''' </summary>
        Public Sub Setins_insprod_UniIdNull()
            Me(Me.tableisvInsurancePolicy.ins_insprod_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This method only tests the ins_client_TechId cell for DBNull. It reads no other column
        ''' and changes nothing.
        ''' </summary>
        Public Function Isins_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInsurancePolicy.ins_client_TechIdColumn)
        End Function
        
    End Class
    
End Class
