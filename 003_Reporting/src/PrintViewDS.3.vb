' Holds flattened flight-ticket report rows, each joining currency, airline, ticket and
' payment-mode fields into 52 typed columns, with a typed row class that reads and writes them.
' InitClass builds the columns, their auto-increment settings and a four-column unique constraint.
' InitVars later rebinds the cached column fields by name, and Clone depends on that step. Rows
' are made by NewRow, which goes through NewRowFromBuilder, so rows the table builds are
' isvFlightTicketRow instances; they are added either whole or from a positional value list whose
' order must match the column order. Row events run through the base handlers first and are then
' raised again as typed events carrying the cast row.
Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvFlightTicketDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Browsable(False) keeps this out of designer property grids. The value is the live Rows
        ''' count, so it includes rows marked Deleted until AcceptChanges removes them, and it is
        ''' zero for a fresh table.
        ''' </summary>
        <System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Each Column accessor returns the field set by InitClass or rebound by InitVars. They are
        ''' Friend so the typed row can index its values by DataColumn object rather than by name
        ''' string. If InitVars ran on a table with no column of the expected name, the accessor
        ''' returns Nothing and the row properties that use it fail.
        ''' </summary>
        Friend ReadOnly Property ValutaColumn() As DataColumn
            Get
                Return Me.columnValuta
            End Get
        End Property
        
        ''' <summary>
        ''' FizetesiMod is auto-increment and read-only like Valuta, but InitClass leaves it
        ''' nullable, which is why its row getter guards against DBNull.
        ''' </summary>
        Friend ReadOnly Property FizetesiModColumn() As DataColumn
            Get
                Return Me.columnFizetesiMod
            End Get
        End Property
        
        Friend ReadOnly Property KiallitvaColumn() As DataColumn
            Get
                Return Me.columnKiallitva
            End Get
        End Property
        
        ''' <summary>
        ''' curr_UniId is one of six columns the table numbers itself; InitClass makes it
        ''' auto-increment, read-only and non-nullable.
        ''' </summary>
        Friend ReadOnly Property curr_UniIdColumn() As DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        ''' <summary>
        ''' airline_UniId is one of the four columns whose combined values the unique constraint
        ''' checks.
        ''' </summary>
        Friend ReadOnly Property airline_UniIdColumn() As DataColumn
            Get
                Return Me.columnairline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airline_SysActiveColumn() As DataColumn
            Get
                Return Me.columnairline_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property airline_NameColumn() As DataColumn
            Get
                Return Me.columnairline_Name
            End Get
        End Property
        
        Friend ReadOnly Property airline_BSPCodeColumn() As DataColumn
            Get
                Return Me.columnairline_BSPCode
            End Get
        End Property
        
        Friend ReadOnly Property airline_QUALARACodeColumn() As DataColumn
            Get
                Return Me.columnairline_QUALARACode
            End Get
        End Property
        
        ''' <summary>
        ''' ft_UniId is the last of the four columns in the unique constraint, after Valuta,
        ''' FizetesiMod and airline_UniId.
        ''' </summary>
        Friend ReadOnly Property ft_UniIdColumn() As DataColumn
            Get
                Return Me.columnft_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_SysActiveColumn() As DataColumn
            Get
                Return Me.columnft_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property ft_TypeColumn() As DataColumn
            Get
                Return Me.columnft_Type
            End Get
        End Property
        
        ''' <summary>
        ''' ft_airlines_UniId is an ordinary Integer the caller supplies, unlike the self-numbered
        ''' airline_UniId; nothing in this table ties the two values together.
        ''' </summary>
        Friend ReadOnly Property ft_airlines_UniIdColumn() As DataColumn
            Get
                Return Me.columnft_airlines_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_inv_UniIdColumn() As DataColumn
            Get
                Return Me.columnft_inv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_user_TechIdColumn() As DataColumn
            Get
                Return Me.columnft_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_office_TechIdColumn() As DataColumn
            Get
                Return Me.columnft_office_TechId
            End Get
        End Property
        
        ''' <summary>
        ''' ft_MakeOutDate is a separate Date column from Kiallitva, and each is filled from its own
        ''' argument in AddisvFlightTicketRow.
        ''' </summary>
        Friend ReadOnly Property ft_MakeOutDateColumn() As DataColumn
            Get
                Return Me.columnft_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property ft_NumberColumn() As DataColumn
            Get
                Return Me.columnft_Number
            End Get
        End Property
        
        ''' <summary>
        ''' ft_Price, ft_SellPrice, ft_TAX, ft_TAXExtra, ft_ComissionPercent and ft_RegistrationFee
        ''' are Decimal columns.
        ''' </summary>
        Friend ReadOnly Property ft_PriceColumn() As DataColumn
            Get
                Return Me.columnft_Price
            End Get
        End Property
        
        ''' <summary>
        ''' ft_Discount and ft_DiscountPercent are Integer columns, so they hold whole numbers only,
        ''' unlike the Decimal price columns next to them.
        ''' </summary>
        Friend ReadOnly Property ft_DiscountColumn() As DataColumn
            Get
                Return Me.columnft_Discount
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountPercentColumn() As DataColumn
            Get
                Return Me.columnft_DiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property ft_SellPriceColumn() As DataColumn
            Get
                Return Me.columnft_SellPrice
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXColumn() As DataColumn
            Get
                Return Me.columnft_TAX
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXExtraColumn() As DataColumn
            Get
                Return Me.columnft_TAXExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerNameColumn() As DataColumn
            Get
                Return Me.columnft_PassangerName
            End Get
        End Property
        
        Friend ReadOnly Property ft_PassangerTypeColumn() As DataColumn
            Get
                Return Me.columnft_PassangerType
            End Get
        End Property
        
        Friend ReadOnly Property ft_RouteColumn() As DataColumn
            Get
                Return Me.columnft_Route
            End Get
        End Property
        
        Friend ReadOnly Property ft_destcountry_UniIdColumn() As DataColumn
            Get
                Return Me.columnft_destcountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_DistanceColumn() As DataColumn
            Get
                Return Me.columnft_Distance
            End Get
        End Property
        
        Friend ReadOnly Property ft_CommentColumn() As DataColumn
            Get
                Return Me.columnft_Comment
            End Get
        End Property
        
        ''' <summary>
        ''' ft_ExtraPrice is also an Integer column, although the other money columns are Decimal.
        ''' </summary>
        Friend ReadOnly Property ft_ExtraPriceColumn() As DataColumn
            Get
                Return Me.columnft_ExtraPrice
            End Get
        End Property
        
        Friend ReadOnly Property ft_cashrecdet_TechIdColumn() As DataColumn
            Get
                Return Me.columnft_cashrecdet_TechId
            End Get
        End Property
        
        Friend ReadOnly Property ft_SegmentsColumn() As DataColumn
            Get
                Return Me.columnft_Segments
            End Get
        End Property
        
        Friend ReadOnly Property ft_ComissionPercentColumn() As DataColumn
            Get
                Return Me.columnft_ComissionPercent
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportFileColumn() As DataColumn
            Get
                Return Me.columnft_ImportFile
            End Get
        End Property
        
        Friend ReadOnly Property ft_ImportDateColumn() As DataColumn
            Get
                Return Me.columnft_ImportDate
            End Get
        End Property
        
        ''' <summary>
        ''' ft_curr_UniId is set by the caller, while curr_UniId is numbered by the table, so the
        ''' two can hold different values in the same row.
        ''' </summary>
        Friend ReadOnly Property ft_curr_UniIdColumn() As DataColumn
            Get
                Return Me.columnft_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_qualara_UniIdColumn() As DataColumn
            Get
                Return Me.columnft_qualara_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' ft_paymode_UniId is caller-supplied, unlike the self-numbered paymode_UniId below.
        ''' </summary>
        Friend ReadOnly Property ft_paymode_UniIdColumn() As DataColumn
            Get
                Return Me.columnft_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ft_NotInvoiceColumn() As DataColumn
            Get
                Return Me.columnft_NotInvoice
            End Get
        End Property
        
        Friend ReadOnly Property ft_ExchangeTypeColumn() As DataColumn
            Get
                Return Me.columnft_ExchangeType
            End Get
        End Property
        
        Friend ReadOnly Property ft_RegistrationFeeColumn() As DataColumn
            Get
                Return Me.columnft_RegistrationFee
            End Get
        End Property
        
        ''' <summary>
        ''' paymode_UniId is auto-increment and read-only but, unlike the other self-numbered key
        ''' columns except FizetesiMod, it accepts DBNull.
        ''' </summary>
        Friend ReadOnly Property paymode_UniIdColumn() As DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property paymode_SysActiveColumn() As DataColumn
            Get
                Return Me.columnpaymode_SysActive
            End Get
        End Property
        
        ''' <summary>
        ''' The four paymode name columns hold one name each in a separate language; they are plain
        ''' nullable strings.
        ''' </summary>
        Friend ReadOnly Property paymode_NameHunColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameEngColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameEng
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameGerColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameGer
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameFrColumn() As DataColumn
            Get
                Return Me.columnpaymode_NameFr
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result to the typed row. An index outside 0 to
        ''' Count-1 throws from the Rows collection before the cast runs.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvFlightTicketRow
            Get
                Return CType(Me.Rows(index),isvFlightTicketRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from NewisvFlightTicketRow on this same table; the Rows collection
        ''' rejects a row that belongs to another table or is already added.
        ''' </summary>
        Public Overloads Sub AddisvFlightTicketRow(ByVal row As isvFlightTicketRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes one argument per column except the six self-numbered ones, in column order, and
        ''' returns the row after adding it. The Add step can throw if the row breaks the unique
        ''' constraint.
        ''' </summary>
        Public Overloads Function AddisvFlightTicketRow( _
                    ByVal Kiallitva As Date,  _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
                    ByVal airline_SysActive As Boolean,  _
                    ByVal airline_Name As String,  _
                    ByVal airline_BSPCode As String,  _
                    ByVal airline_QUALARACode As String,  _
                    ByVal ft_SysActive As Boolean,  _
                    ByVal ft_Type As String,  _
                    ByVal ft_airlines_UniId As Integer,  _
                    ByVal ft_inv_UniId As Integer,  _
                    ByVal ft_user_TechId As Integer,  _
                    ByVal ft_office_TechId As Integer,  _
                    ByVal ft_MakeOutDate As Date,  _
                    ByVal ft_Number As String,  _
                    ByVal ft_Price As Decimal,  _
                    ByVal ft_Discount As Integer,  _
                    ByVal ft_DiscountPercent As Integer,  _
                    ByVal ft_SellPrice As Decimal,  _
                    ByVal ft_TAX As Decimal,  _
                    ByVal ft_TAXExtra As Decimal,  _
                    ByVal ft_PassangerName As String,  _
                    ByVal ft_PassangerType As String,  _
                    ByVal ft_Route As String,  _
                    ByVal ft_destcountry_UniId As Integer,  _
                    ByVal ft_Distance As Integer,  _
                    ByVal ft_Comment As String,  _
                    ByVal ft_ExtraPrice As Integer,  _
                    ByVal ft_cashrecdet_TechId As Integer,  _
                    ByVal ft_Segments As Integer,  _
                    ByVal ft_ComissionPercent As Decimal,  _
                    ByVal ft_ImportFile As String,  _
                    ByVal ft_ImportDate As Date,  _
                    ByVal ft_curr_UniId As Integer,  _
                    ByVal ft_qualara_UniId As Integer,  _
                    ByVal ft_paymode_UniId As Integer,  _
                    ByVal ft_NotInvoice As Boolean,  _
                    ByVal ft_ExchangeType As String,  _
                    ByVal ft_RegistrationFee As Decimal,  _
                    ByVal paymode_SysActive As Boolean,  _
                    ByVal paymode_NameHun As String,  _
                    ByVal paymode_NameEng As String,  _
                    ByVal paymode_NameGer As String,  _
                    ByVal paymode_NameFr As String) As isvFlightTicketRow
            ' NewRow goes through NewRowFromBuilder, so the result is already an
            ' isvFlightTicketRow and the cast cannot fail, and the auto-increment columns already
            ' hold their next values.
            Dim rowisvFlightTicketRow As isvFlightTicketRow = CType(Me.NewRow,isvFlightTicketRow)
            ' Positions must follow the column order from InitClass exactly, since ItemArray
            ' assigns by index. Nothing leaves a column's current value in place, so the six
            ' self-numbered columns at positions 0, 1, 3, 8, 13 and 46 keep what NewRow gave them.
            ' With the default seed 0 and step 1, the first row added to an empty table gets 0 in
            ' each of those six columns and the second row gets 1.
            rowisvFlightTicketRow.ItemArray = New Object() {Nothing, Nothing, Kiallitva, Nothing, curr_SysActive, curr_Name, curr_LongName, curr_Cent, Nothing, airline_SysActive, airline_Name, airline_BSPCode, airline_QUALARACode, Nothing, ft_SysActive, ft_Type, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_SellPrice, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_destcountry_UniId, ft_Distance, ft_Comment, ft_ExtraPrice, ft_cashrecdet_TechId, ft_Segments, ft_ComissionPercent, ft_ImportFile, ft_ImportDate, ft_curr_UniId, ft_qualara_UniId, ft_paymode_UniId, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, Nothing, paymode_SysActive, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr}
            ' A ConstraintException here means another row already has the same Valuta,
            ' FizetesiMod, airline_UniId and ft_UniId; for example a row with 1, 2, 3 and 4 can
            ' sit beside one with 1, 2, 3 and 5, but not beside a second row with 1, 2, 3 and 4.
            Me.Rows.Add(rowisvFlightTicketRow)
            Return rowisvFlightTicketRow
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table itself. Items come back typed as Object, as the
        ''' DataRowCollection holds them, so callers cast each one to isvFlightTicketRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the new table through CreateInstance and copies the schema
            ' but no rows.
            Dim cln As isvFlightTicketDataTable = CType(MyBase.Clone,isvFlightTicketDataTable)
            ' Rebinding is needed because the clone's column fields must point at the clone's own
            ' DataColumn objects; without it, the typed row properties on the clone would not
            ' reliably index that table's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this when it needs an empty instance of the same type, as Clone does, so
        ''' the copy stays an isvFlightTicketDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New isvFlightTicketDataTable
        End Function
        
        ''' <summary>
        ''' Looks up every column field by its exact name string. The Columns indexer returns
        ''' Nothing for an unknown name, so renaming a column in InitClass without changing the
        ''' matching string here leaves that field unset with no error until it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnValuta = Me.Columns("Valuta")
            Me.columnFizetesiMod = Me.Columns("FizetesiMod")
            Me.columnKiallitva = Me.Columns("Kiallitva")
            Me.columncurr_UniId = Me.Columns("curr_UniId")
            Me.columncurr_SysActive = Me.Columns("curr_SysActive")
            Me.columncurr_Name = Me.Columns("curr_Name")
            Me.columncurr_LongName = Me.Columns("curr_LongName")
            Me.columncurr_Cent = Me.Columns("curr_Cent")
            Me.columnairline_UniId = Me.Columns("airline_UniId")
            Me.columnairline_SysActive = Me.Columns("airline_SysActive")
            Me.columnairline_Name = Me.Columns("airline_Name")
            Me.columnairline_BSPCode = Me.Columns("airline_BSPCode")
            Me.columnairline_QUALARACode = Me.Columns("airline_QUALARACode")
            Me.columnft_UniId = Me.Columns("ft_UniId")
            Me.columnft_SysActive = Me.Columns("ft_SysActive")
            Me.columnft_Type = Me.Columns("ft_Type")
            Me.columnft_airlines_UniId = Me.Columns("ft_airlines_UniId")
            Me.columnft_inv_UniId = Me.Columns("ft_inv_UniId")
            Me.columnft_user_TechId = Me.Columns("ft_user_TechId")
            Me.columnft_office_TechId = Me.Columns("ft_office_TechId")
            Me.columnft_MakeOutDate = Me.Columns("ft_MakeOutDate")
            Me.columnft_Number = Me.Columns("ft_Number")
            Me.columnft_Price = Me.Columns("ft_Price")
            Me.columnft_Discount = Me.Columns("ft_Discount")
            Me.columnft_DiscountPercent = Me.Columns("ft_DiscountPercent")
            Me.columnft_SellPrice = Me.Columns("ft_SellPrice")
            Me.columnft_TAX = Me.Columns("ft_TAX")
            Me.columnft_TAXExtra = Me.Columns("ft_TAXExtra")
            Me.columnft_PassangerName = Me.Columns("ft_PassangerName")
            Me.columnft_PassangerType = Me.Columns("ft_PassangerType")
            Me.columnft_Route = Me.Columns("ft_Route")
            Me.columnft_destcountry_UniId = Me.Columns("ft_destcountry_UniId")
            Me.columnft_Distance = Me.Columns("ft_Distance")
            Me.columnft_Comment = Me.Columns("ft_Comment")
            Me.columnft_ExtraPrice = Me.Columns("ft_ExtraPrice")
            Me.columnft_cashrecdet_TechId = Me.Columns("ft_cashrecdet_TechId")
            Me.columnft_Segments = Me.Columns("ft_Segments")
            Me.columnft_ComissionPercent = Me.Columns("ft_ComissionPercent")
            Me.columnft_ImportFile = Me.Columns("ft_ImportFile")
            Me.columnft_ImportDate = Me.Columns("ft_ImportDate")
            Me.columnft_curr_UniId = Me.Columns("ft_curr_UniId")
            Me.columnft_qualara_UniId = Me.Columns("ft_qualara_UniId")
            Me.columnft_paymode_UniId = Me.Columns("ft_paymode_UniId")
            Me.columnft_NotInvoice = Me.Columns("ft_NotInvoice")
            Me.columnft_ExchangeType = Me.Columns("ft_ExchangeType")
            Me.columnft_RegistrationFee = Me.Columns("ft_RegistrationFee")
            Me.columnpaymode_UniId = Me.Columns("paymode_UniId")
            Me.columnpaymode_SysActive = Me.Columns("paymode_SysActive")
            Me.columnpaymode_NameHun = Me.Columns("paymode_NameHun")
            Me.columnpaymode_NameEng = Me.Columns("paymode_NameEng")
            Me.columnpaymode_NameGer = Me.Columns("paymode_NameGer")
            Me.columnpaymode_NameFr = Me.Columns("paymode_NameFr")
        End Sub
        
        ''' <summary>
        ''' Adds the 52 columns in the order that AddisvFlightTicketRow's value array depends on,
        ''' then the constraint, then the key-column settings; changing the order of the column adds
        ''' shifts every later ItemArray position.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is created with no namespace and MappingType.Element, so XML written
            ' from the table writes every field as a child element.
            Me.columnValuta = New DataColumn("Valuta", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnValuta)
            Me.columnFizetesiMod = New DataColumn("FizetesiMod", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFizetesiMod)
            Me.columnKiallitva = New DataColumn("Kiallitva", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKiallitva)
            Me.columncurr_UniId = New DataColumn("curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_SysActive = New DataColumn("curr_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncurr_SysActive)
            Me.columncurr_Name = New DataColumn("curr_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New DataColumn("curr_LongName", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncurr_LongName)
            Me.columncurr_Cent = New DataColumn("curr_Cent", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncurr_Cent)
            Me.columnairline_UniId = New DataColumn("airline_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnairline_UniId)
            Me.columnairline_SysActive = New DataColumn("airline_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnairline_SysActive)
            Me.columnairline_Name = New DataColumn("airline_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnairline_Name)
            Me.columnairline_BSPCode = New DataColumn("airline_BSPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnairline_BSPCode)
            Me.columnairline_QUALARACode = New DataColumn("airline_QUALARACode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnairline_QUALARACode)
            Me.columnft_UniId = New DataColumn("ft_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_UniId)
            Me.columnft_SysActive = New DataColumn("ft_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_SysActive)
            Me.columnft_Type = New DataColumn("ft_Type", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_Type)
            Me.columnft_airlines_UniId = New DataColumn("ft_airlines_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_airlines_UniId)
            Me.columnft_inv_UniId = New DataColumn("ft_inv_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_inv_UniId)
            Me.columnft_user_TechId = New DataColumn("ft_user_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_user_TechId)
            Me.columnft_office_TechId = New DataColumn("ft_office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_office_TechId)
            Me.columnft_MakeOutDate = New DataColumn("ft_MakeOutDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_MakeOutDate)
            Me.columnft_Number = New DataColumn("ft_Number", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_Number)
            Me.columnft_Price = New DataColumn("ft_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_Price)
            Me.columnft_Discount = New DataColumn("ft_Discount", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_Discount)
            Me.columnft_DiscountPercent = New DataColumn("ft_DiscountPercent", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_DiscountPercent)
            Me.columnft_SellPrice = New DataColumn("ft_SellPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_SellPrice)
            Me.columnft_TAX = New DataColumn("ft_TAX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_TAX)
            Me.columnft_TAXExtra = New DataColumn("ft_TAXExtra", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_TAXExtra)
            Me.columnft_PassangerName = New DataColumn("ft_PassangerName", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_PassangerName)
            Me.columnft_PassangerType = New DataColumn("ft_PassangerType", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_PassangerType)
            Me.columnft_Route = New DataColumn("ft_Route", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_Route)
            Me.columnft_destcountry_UniId = New DataColumn("ft_destcountry_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_destcountry_UniId)
            Me.columnft_Distance = New DataColumn("ft_Distance", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_Distance)
            Me.columnft_Comment = New DataColumn("ft_Comment", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_Comment)
            Me.columnft_ExtraPrice = New DataColumn("ft_ExtraPrice", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_ExtraPrice)
            Me.columnft_cashrecdet_TechId = New DataColumn("ft_cashrecdet_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_cashrecdet_TechId)
            Me.columnft_Segments = New DataColumn("ft_Segments", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_Segments)
            Me.columnft_ComissionPercent = New DataColumn("ft_ComissionPercent", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_ComissionPercent)
            Me.columnft_ImportFile = New DataColumn("ft_ImportFile", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_ImportFile)
            Me.columnft_ImportDate = New DataColumn("ft_ImportDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_ImportDate)
            Me.columnft_curr_UniId = New DataColumn("ft_curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_curr_UniId)
            Me.columnft_qualara_UniId = New DataColumn("ft_qualara_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_qualara_UniId)
            Me.columnft_paymode_UniId = New DataColumn("ft_paymode_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_paymode_UniId)
            Me.columnft_NotInvoice = New DataColumn("ft_NotInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_NotInvoice)
            Me.columnft_ExchangeType = New DataColumn("ft_ExchangeType", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_ExchangeType)
            Me.columnft_RegistrationFee = New DataColumn("ft_RegistrationFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnft_RegistrationFee)
            Me.columnpaymode_UniId = New DataColumn("paymode_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_SysActive = New DataColumn("paymode_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpaymode_SysActive)
            Me.columnpaymode_NameHun = New DataColumn("paymode_NameHun", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpaymode_NameHun)
            Me.columnpaymode_NameEng = New DataColumn("paymode_NameEng", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpaymode_NameEng)
            Me.columnpaymode_NameGer = New DataColumn("paymode_NameGer", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpaymode_NameGer)
            Me.columnpaymode_NameFr = New DataColumn("paymode_NameFr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpaymode_NameFr)
            ' The False argument means the constraint does not become the table's PrimaryKey, so
            ' Rows.Find cannot look rows up by these four columns.
            Me.Constraints.Add(New UniqueConstraint("PrintViewDSKey9", New DataColumn() {Me.columnValuta, Me.columnFizetesiMod, Me.columnairline_UniId, Me.columnft_UniId}, false))
            ' Valuta is numbered by the table, must never hold DBNull, and is read-only, which
            ' means it can be changed only while a row has not yet been added.
            Me.columnValuta.AutoIncrement = true
            Me.columnValuta.AllowDBNull = false
            Me.columnValuta.ReadOnly = true
            ' FizetesiMod gets no AllowDBNull setting, so it stays nullable even though it is
            ' auto-numbered.
            Me.columnFizetesiMod.AutoIncrement = true
            Me.columnFizetesiMod.ReadOnly = true
            ' curr_UniId, airline_UniId and ft_UniId get the same three settings as Valuta.
            Me.columncurr_UniId.AutoIncrement = true
            Me.columncurr_UniId.AllowDBNull = false
            Me.columncurr_UniId.ReadOnly = true
            Me.columnairline_UniId.AutoIncrement = true
            Me.columnairline_UniId.AllowDBNull = false
            Me.columnairline_UniId.ReadOnly = true
            Me.columnft_UniId.AutoIncrement = true
            Me.columnft_UniId.AllowDBNull = false
            Me.columnft_UniId.ReadOnly = true
            ' paymode_UniId, like FizetesiMod, is auto-numbered and read-only but stays nullable.
            Me.columnpaymode_UniId.AutoIncrement = true
            Me.columnpaymode_UniId.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row whose auto-increment columns are already filled; it becomes
        ''' part of the table only after AddisvFlightTicketRow.
        ''' </summary>
        Public Function NewisvFlightTicketRow() As isvFlightTicketRow
            Return CType(Me.NewRow,isvFlightTicketRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow path calls this, and it is what makes every row the table creates an
        ''' isvFlightTicketRow instance.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New isvFlightTicketRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type, which it uses when it builds row arrays for this
        ''' table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(isvFlightTicketRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first, so its handlers run before
            ' the typed handlers.
            MyBase.OnRowChanged(e)
            ' The cast cannot fail for rows built by this table, since NewRowFromBuilder only
            ' makes isvFlightTicketRow instances.
            RaiseEvent isvFlightTicketRowChanged(Me, New isvFlightTicketRowChangeEvent(CType(e.Row,isvFlightTicketRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Changing events fire before the change is committed, so a handler that throws here stops
        ''' the change from taking place.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvFlightTicketRowChanging(Me, New isvFlightTicketRowChangeEvent(CType(e.Row,isvFlightTicketRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time of the Deleted event the row's state is Deleted, so handlers can still get
        ''' the row object but not read its current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvFlightTicketRowDeleted(Me, New isvFlightTicketRowChangeEvent(CType(e.Row,isvFlightTicketRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting runs before the row is marked, so its values can still be read in handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvFlightTicketRowDeleting(Me, New isvFlightTicketRowChangeEvent(CType(e.Row,isvFlightTicketRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges, so the row leaves the table at
        ''' once and is not reported later as a Deleted change.
        ''' </summary>
        Public Sub RemoveisvFlightTicketRow(ByVal row As isvFlightTicketRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvFlightTicketRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached in the constructor so each property reaches its column accessor without casting
        ''' Me.Table each time.
        ''' </summary>
        Private tableisvFlightTicket As isvFlightTicketDataTable
        
        ''' <summary>
        ''' The table creates rows through NewRowFromBuilder; this constructor is Friend, so code
        ''' outside the assembly cannot build rows directly.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because only isvFlightTicketDataTable builds these rows through
            ' NewRowFromBuilder.
            Me.tableisvFlightTicket = CType(Me.Table,isvFlightTicketDataTable)
        End Sub
        
        ''' <summary>
        ''' Valuta's getter has no DBNull guard because the column refuses DBNull; a missing value
        ''' would still surface as a plain InvalidCastException.
        ''' </summary>
        Public Property Valuta() As Integer
            Get
                Return CType(Me(Me.tableisvFlightTicket.ValutaColumn),Integer)
            End Get
            Set
                ' Since the column is read-only, this assignment only takes effect on a row that
                ' has not yet been added to the table.
                Me(Me.tableisvFlightTicket.ValutaColumn) = value
            End Set
        End Property
        
        Public Property FizetesiMod() As Integer
            Get
                ' FizetesiMod may hold DBNull, and casting DBNull to Integer throws
                ' InvalidCastException, which is caught here.
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.FizetesiModColumn),Integer)
                Catch e As InvalidCastException
                    ' The StrongTypingException keeps the cast failure as its inner exception, so
                    ' callers can tell a null field apart from other errors.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.FizetesiModColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kiallitva is a nullable Date column; reading it while it holds DBNull raises
        ''' StrongTypingException rather than returning a default date.
        ''' </summary>
        Public Property Kiallitva() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.KiallitvaColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.KiallitvaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Valuta, curr_UniId refuses DBNull, so it reads without a guard and its setter works
        ''' only before the row is added.
        ''' </summary>
        Public Property curr_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFlightTicket.curr_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvFlightTicket.curr_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' curr_SysActive is nullable, so a DBNull value raises StrongTypingException instead of
        ''' reading as False.
        ''' </summary>
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.curr_SysActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.curr_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull curr_Name raises StrongTypingException rather than returning Nothing or an
        ''' empty string, because the CType from DBNull to String throws.
        ''' </summary>
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.curr_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.curr_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' curr_LongName follows the same DBNull rule as curr_Name; assigning Nothing in the setter
        ''' stores DBNull in the column.
        ''' </summary>
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.curr_LongNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.curr_LongNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
