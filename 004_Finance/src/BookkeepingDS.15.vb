Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column order fixes the ordinal positions, so any read by index depends on this sequence
        ''' staying as it is. The name strings are the keys for name-based access. When data is
        ''' loaded by matching source column names, a renamed string leaves its typed column at
        ''' DBNull. Every column is a plain stored value with no expression, and each is written as
        ''' an XML element when serialized.
        ''' </summary>
        Private Sub InitClass()
            ' No primary key or unique constraint is declared, so nothing stops the same inv_UniId
            ' from appearing on several rows. Rows.Find cannot be used on this table.
            Me.columninv_UniId = New Global.System.Data.DataColumn("inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Added first, so inv_UniId has ordinal 0 and Me(0) on a row reads it.
            ' DataColumnCollection.Add throws DuplicateNameException when another column already
            ' uses the same name, so every name string in this method has to stay distinct from
            ' all the others.
            MyBase.Columns.Add(Me.columninv_UniId)
            ' inv_Number is a String column, so sorting and comparing go by text rather than by
            ' number. For example, "10" sorts before "9", and "007" stays a different value from
            ' "7".
            Me.columninv_Number = New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_Name = New Global.System.Data.DataColumn("inv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            ' inv_client_UniId and the client_UniId column further down, at ordinal 98, are two
            ' separate stored values. InitClass declares no DataRelation or constraint between
            ' them, so a row can hold different numbers in the two without raising any error.
            Me.columninv_client_UniId = New Global.System.Data.DataColumn("inv_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId)
            ' Money and rate columns use Decimal, so amounts and conversions keep exact decimal
            ' fractions instead of binary floating-point rounding.
            Me.columninv_ContractPrice = New Global.System.Data.DataColumn("inv_ContractPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' inv_ContractPrice is left writable, unlike inv_Price right after it. It can be
            ' assigned at any time, including after the row has joined the table.
            MyBase.Columns.Add(Me.columninv_ContractPrice)
            Me.columninv_Price = New Global.System.Data.DataColumn("inv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' inv_Price sits at ordinal 5. It is one of the columns marked ReadOnly at the end of
            ' InitClass, so its value has to be assigned before Rows.Add.
            MyBase.Columns.Add(Me.columninv_Price)
            ' Each HUF column is stored beside its counterpart in the invoice currency. Both are
            ' plain stored values, so nothing in this table keeps them in step when one of them
            ' changes.
            Me.columninv_PriceHUF = New Global.System.Data.DataColumn("inv_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' inv_PriceHUF sits at ordinal 6 and gets the same ReadOnly flag as inv_Price at the
            ' end of this method. Both values therefore have to be filled in on the detached row
            ' before it is added.
            MyBase.Columns.Add(Me.columninv_PriceHUF)
            ' inv_curr_UniId, curr_UniId at ordinal 87 and currrate_curr_UniId at ordinal 94 are
            ' three independent Integer columns. Nothing in this table checks that they agree, so
            ' a mismatch between them goes unnoticed here.
            Me.columninv_curr_UniId = New Global.System.Data.DataColumn("inv_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_curr_UniId)
            Me.columninv_invtype_UniId = New Global.System.Data.DataColumn("inv_invtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_invtype_UniId)
            Me.columninv_office_UniId = New Global.System.Data.DataColumn("inv_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_office_UniId)
            Me.columninv_res_TechId = New Global.System.Data.DataColumn("inv_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_res_TechId)
            ' inv_UniId has no unique constraint, so matching this value against inv_UniId with
            ' Select can return several rows, not just one. The value stays DBNull until it is
            ' assigned.
            Me.columninv_inv_UniId_Storno = New Global.System.Data.DataColumn("inv_inv_UniId_Storno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Storno)
            Me.columninv_paymode_UniId = New Global.System.Data.DataColumn("inv_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_paymode_UniId)
            Me.columninv_client_UniId_Agent = New Global.System.Data.DataColumn("inv_client_UniId_Agent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId_Agent)
            ' Like the Storno column above it, this Integer column accepts DBNull. IsNull is the
            ' way to tell "not set" apart from 0, since 0 is an ordinary stored value.
            Me.columninv_inv_UniId_Correction = New Global.System.Data.DataColumn("inv_inv_UniId_Correction", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Correction)
            Me.columninv_country_UniId = New Global.System.Data.DataColumn("inv_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_country_UniId)
            ' Because postcodes are kept as String, "0123" stays "0123". An Integer column would
            ' have stored it as 123 and dropped the leading zero.
            Me.columninv_PostCode = New Global.System.Data.DataColumn("inv_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PostCode)
            Me.columninv_City = New Global.System.Data.DataColumn("inv_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_City)
            Me.columninv_Address = New Global.System.Data.DataColumn("inv_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' inv_Address is the last of the inv_ text columns before the dates, at ordinal 18.
            ' The dates that follow begin at ordinal 19.
            MyBase.Columns.Add(Me.columninv_Address)
            ' Date columns keep the default DateTimeMode, UnspecifiedLocal. Values written to XML
            ' carry the local offset and are adjusted when read on a machine in another time zone,
            ' so a date can shift by a day.
            Me.columninv_FulFilmentDate = New Global.System.Data.DataColumn("inv_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' Date columns keep the time-of-day part too. A filter that compares against a
            ' date-only value such as #2/1# misses a row whose stored value carries a nonzero time
            ' on that same day.
            MyBase.Columns.Add(Me.columninv_FulFilmentDate)
            Me.columninv_DeadlineDate = New Global.System.Data.DataColumn("inv_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeadlineDate)
            Me.columninv_MakeOutDate = New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columninv_PaymentDate = New Global.System.Data.DataColumn("inv_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PaymentDate)
            ' A stored value like 392.15 keeps exactly two decimal places. If code multiplies a
            ' price of 250.00 by it, Decimal gives exactly 98037.5000, with no binary rounding
            ' residue. No code in this table performs that multiplication.
            Me.columninv_CurrRateFulFill = New Global.System.Data.DataColumn("inv_CurrRateFulFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRateFulFill)
            Me.columninv_CurrRatePayment = New Global.System.Data.DataColumn("inv_CurrRatePayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRatePayment)
            Me.columninv_CommentHeader = New Global.System.Data.DataColumn("inv_CommentHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' MaxLength is left at its default of -1 here and on every other String column. The
            ' table therefore accepts text of any length in inv_CommentHeader and
            ' inv_CommentFooter.
            MyBase.Columns.Add(Me.columninv_CommentHeader)
            Me.columninv_CommentFooter = New Global.System.Data.DataColumn("inv_CommentFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentFooter)
            ' Boolean columns also accept DBNull, which makes them three-state. Casting one
            ' straight to Boolean throws when it holds DBNull.
            Me.columninv_Package = New Global.System.Data.DataColumn("inv_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Package)
            Me.columninv_StornoDate = New Global.System.Data.DataColumn("inv_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' inv_StornoDate is a separate Date column at ordinal 28. InitClass does not tie it to
            ' inv_inv_UniId_Storno, so either one can be set while the other is still DBNull.
            MyBase.Columns.Add(Me.columninv_StornoDate)
            Me.columninv_Delivered = New Global.System.Data.DataColumn("inv_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' inv_Delivered at ordinal 29 and client_Delivered at ordinal 133 are independent
            ' Boolean columns that share nothing but part of their names.
            MyBase.Columns.Add(Me.columninv_Delivered)
            Me.columninv_DeliveredDate = New Global.System.Data.DataColumn("inv_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' inv_DeliveredDate can be filled while inv_Delivered is False or DBNull, and the
            ' reverse also holds. No constraint or expression links the two columns.
            MyBase.Columns.Add(Me.columninv_DeliveredDate)
            Me.columninv_PositionNumber = New Global.System.Data.DataColumn("inv_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PositionNumber)
            Me.columninv_ReservationNumber = New Global.System.Data.DataColumn("inv_ReservationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReservationNumber)
            Me.columninv_CreditedDate = New Global.System.Data.DataColumn("inv_CreditedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' inv_CreditedDate and inv_VATDate are the last two dates in the inv_ block, at
            ' ordinals 33 and 34. inv_VATClosed follows at 35.
            MyBase.Columns.Add(Me.columninv_CreditedDate)
            Me.columninv_VATDate = New Global.System.Data.DataColumn("inv_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATDate)
            Me.columninv_VATClosed = New Global.System.Data.DataColumn("inv_VATClosed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATClosed)
            Me.columnrealserv_UniId = New Global.System.Data.DataColumn("realserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' realserv_UniId starts a block of 21 columns, ordinals 36 to 56.
            ' invdet_realserv_UniId at ordinal 60 is stored separately, and nothing here keeps it
            ' equal to this column.
            MyBase.Columns.Add(Me.columnrealserv_UniId)
            Me.columnrealserv_TechId = New Global.System.Data.DataColumn("realserv_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_TechId)
            Me.columnrealserv_SysActive = New Global.System.Data.DataColumn("realserv_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' A Select filter such as "realserv_SysActive = true" skips rows where the column is
            ' DBNull as well as rows where it is False. A comparison with DBNull is never true.
            MyBase.Columns.Add(Me.columnrealserv_SysActive)
            Me.columnrealserv_pretence_TechId = New Global.System.Data.DataColumn("realserv_pretence_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_pretence_TechId)
            Me.columnrealserv_vat_TechId = New Global.System.Data.DataColumn("realserv_vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_vat_TechId)
            Me.columnrealserv_Name = New Global.System.Data.DataColumn("realserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Name)
            Me.columnrealserv_Code = New Global.System.Data.DataColumn("realserv_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Code)
            Me.columnrealserv_Sign = New Global.System.Data.DataColumn("realserv_Sign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' realserv_Sign is a String column, so it takes any text. No length or set of allowed
            ' values is enforced on it.
            MyBase.Columns.Add(Me.columnrealserv_Sign)
            Me.columnrealserv_Active = New Global.System.Data.DataColumn("realserv_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Active)
            Me.columnrealserv_CenterView = New Global.System.Data.DataColumn("realserv_CenterView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_CenterView)
            Me.columnrealserv_Margin = New Global.System.Data.DataColumn("realserv_Margin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Margin)
            Me.columnrealserv_Protected = New Global.System.Data.DataColumn("realserv_Protected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Protected)
            Me.columnrealserv_Service = New Global.System.Data.DataColumn("realserv_Service", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Service)
            Me.columnrealserv_Interior = New Global.System.Data.DataColumn("realserv_Interior", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Interior)
            Me.columnrealserv_EU = New Global.System.Data.DataColumn("realserv_EU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_EU)
            Me.columnrealserv_NonEU = New Global.System.Data.DataColumn("realserv_NonEU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_NonEU)
            Me.columnrealserv_FlightTicket = New Global.System.Data.DataColumn("realserv_FlightTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_FlightTicket)
            Me.columnrealserv_Tax = New Global.System.Data.DataColumn("realserv_Tax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Tax)
            Me.columnrealserv_InvoiceString = New Global.System.Data.DataColumn("realserv_InvoiceString", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' realserv_InvoiceString is a Boolean column. It holds only True, False or DBNull,
            ' never text.
            MyBase.Columns.Add(Me.columnrealserv_InvoiceString)
            Me.columnrealserv_Comment = New Global.System.Data.DataColumn("realserv_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Comment)
            Me.columnrealserv_ts = New Global.System.Data.DataColumn("realserv_ts", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' realserv_ts holds a Date and has no special handling in this table. It is assigned
            ' and compared like any other DateTime value.
            MyBase.Columns.Add(Me.columnrealserv_ts)
            Me.columninvdet_UniId = New Global.System.Data.DataColumn("invdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' invdet_UniId begins the invdet_ block at ordinal 57. Like every column except
            ' inv_UniId, it accepts DBNull.
            MyBase.Columns.Add(Me.columninvdet_UniId)
            Me.columninvdet_inv_UniId = New Global.System.Data.DataColumn("invdet_inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' invdet_inv_UniId is a separate stored value from inv_UniId at ordinal 0. No relation
            ' or expression keeps the two equal on a row.
            MyBase.Columns.Add(Me.columninvdet_inv_UniId)
            Me.columninvdet_stock_UniId = New Global.System.Data.DataColumn("invdet_stock_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_stock_UniId)
            Me.columninvdet_realserv_UniId = New Global.System.Data.DataColumn("invdet_realserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_realserv_UniId)
            Me.columninvdet_vat_UniId = New Global.System.Data.DataColumn("invdet_vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_vat_UniId)
            ' This is an Integer column, so it cannot hold a fractional quantity.
            Me.columninvdet_Amount = New Global.System.Data.DataColumn("invdet_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_Amount)
            Me.columninvdet_NetPrice = New Global.System.Data.DataColumn("invdet_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' Net and gross amounts are stored side by side, each with its HUF counterpart.
            ' Nothing in this table derives the gross value from the net value or from
            ' vat_Multiply, so all four must be set consistently by whatever fills the row.
            MyBase.Columns.Add(Me.columninvdet_NetPrice)
            Me.columninvdet_NetPriceHUF = New Global.System.Data.DataColumn("invdet_NetPriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_NetPriceHUF)
            Me.columninvdet_GrossPrice = New Global.System.Data.DataColumn("invdet_GrossPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_GrossPrice)
            Me.columninvdet_GrossPriceHUF = New Global.System.Data.DataColumn("invdet_GrossPriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' invdet_GrossPriceHUF is not marked ReadOnly, unlike inv_PriceHUF. It stays writable
            ' after the row joins the table.
            MyBase.Columns.Add(Me.columninvdet_GrossPriceHUF)
            Me.columninvdet_Name = New Global.System.Data.DataColumn("invdet_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' invdet_Name and inv_Name are separate String columns. Changing one leaves the other
            ' untouched.
            MyBase.Columns.Add(Me.columninvdet_Name)
            Me.columninvdet_ft_UniId = New Global.System.Data.DataColumn("invdet_ft_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_ft_UniId)
            Me.columninvdet_fp_UniId = New Global.System.Data.DataColumn("invdet_fp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_fp_UniId)
            Me.columnpretence_UniId = New Global.System.Data.DataColumn("pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' pretence_UniId starts a block of 12 columns, ordinals 70 to 81.
            ' realserv_pretence_TechId at ordinal 39 is not tied to any of them.
            MyBase.Columns.Add(Me.columnpretence_UniId)
            Me.columnpretence_TechId = New Global.System.Data.DataColumn("pretence_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_TechId)
            Me.columnpretence_SysActive = New Global.System.Data.DataColumn("pretence_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_SysActive)
            Me.columnpretence_pretencetype_UniId = New Global.System.Data.DataColumn("pretence_pretencetype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_pretencetype_UniId)
            Me.columnpretence_Name = New Global.System.Data.DataColumn("pretence_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Name)
            Me.columnpretence_LedgerNumInterior = New Global.System.Data.DataColumn("pretence_LedgerNumInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The ledger number columns are String, so any leading zeros and separators in a value
            ' are kept exactly as given.
            MyBase.Columns.Add(Me.columnpretence_LedgerNumInterior)
            Me.columnpretence_LedgerNumEU = New Global.System.Data.DataColumn("pretence_LedgerNumEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumEU)
            Me.columnpretence_LedgerNumNonEU = New Global.System.Data.DataColumn("pretence_LedgerNumNonEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumNonEU)
            Me.columnpretence_LedgerNumVAT = New Global.System.Data.DataColumn("pretence_LedgerNumVAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumVAT)
            Me.columnpretence_CenterView = New Global.System.Data.DataColumn("pretence_CenterView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_CenterView)
            Me.columnpretence_PlantCode = New Global.System.Data.DataColumn("pretence_PlantCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_PlantCode)
            Me.columnpretence_Package = New Global.System.Data.DataColumn("pretence_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Package)
            Me.columnvat_UniId = New Global.System.Data.DataColumn("vat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' vat_UniId starts a five-column block, ordinals 82 to 86. invdet_vat_UniId at ordinal
            ' 61 is stored separately from it.
            MyBase.Columns.Add(Me.columnvat_UniId)
            Me.columnvat_TechId = New Global.System.Data.DataColumn("vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_TechId)
            Me.columnvat_SysActive = New Global.System.Data.DataColumn("vat_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_SysActive)
            Me.columnvat_Name = New Global.System.Data.DataColumn("vat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Name)
            Me.columnvat_Multiply = New Global.System.Data.DataColumn("vat_Multiply", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' vat_Multiply is Decimal, so a value such as 1.27 is stored exactly. No column in
            ' this table is computed from it.
            MyBase.Columns.Add(Me.columnvat_Multiply)
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_SysActive = New Global.System.Data.DataColumn("curr_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_SysActive)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New Global.System.Data.DataColumn("curr_LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
            Me.columncurr_Cent = New Global.System.Data.DataColumn("curr_Cent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' curr_Cent is a String column, not a number. It is stored and compared as text.
            MyBase.Columns.Add(Me.columncurr_Cent)
            Me.columncurrrate_UniId = New Global.System.Data.DataColumn("currrate_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' currrate_UniId starts a six-column block, ordinals 92 to 97. The block ends with the
            ' Byte column currrate_Amount.
            MyBase.Columns.Add(Me.columncurrrate_UniId)
            Me.columncurrrate_SysActive = New Global.System.Data.DataColumn("currrate_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_SysActive)
            Me.columncurrrate_curr_UniId = New Global.System.Data.DataColumn("currrate_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_curr_UniId)
            Me.columncurrrate_Date = New Global.System.Data.DataColumn("currrate_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' currrate_Date is independent of the inv_ date columns. Nothing here checks that a
            ' rate's date matches inv_FulFilmentDate or inv_PaymentDate.
            MyBase.Columns.Add(Me.columncurrrate_Date)
            Me.columncurrrate_Rate = New Global.System.Data.DataColumn("currrate_Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Rate)
            ' Byte holds only 0 to 255. Assigning a negative value or anything above 255 fails the
            ' conversion and throws.
            Me.columncurrrate_Amount = New Global.System.Data.DataColumn("currrate_Amount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Amount)
            Me.columnclient_UniId = New Global.System.Data.DataColumn("client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' client_UniId starts the largest block, 41 columns at ordinals 98 to 138.
            MyBase.Columns.Add(Me.columnclient_UniId)
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_SysActive = New Global.System.Data.DataColumn("client_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_SysActive)
            Me.columnclient_office_TechId = New Global.System.Data.DataColumn("client_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_office_TechId)
            Me.columnclient_user_TechId = New Global.System.Data.DataColumn("client_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_user_TechId)
            Me.columnclient_clienttype_UniId = New Global.System.Data.DataColumn("client_clienttype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_clienttype_UniId)
            Me.columnclient_country_UniId = New Global.System.Data.DataColumn("client_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_country_UniId)
            Me.columnclient_trag_UniId = New Global.System.Data.DataColumn("client_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_trag_UniId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnclient_CompressedName = New Global.System.Data.DataColumn("client_CompressedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_CompressedName)
            Me.columnclient_Code = New Global.System.Data.DataColumn("client_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Code)
            Me.columnclient_Date = New Global.System.Data.DataColumn("client_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Date)
            Me.columnclient_KeepBookingClientCode = New Global.System.Data.DataColumn("client_KeepBookingClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_KeepBookingClientCode)
            Me.columnclient_Active = New Global.System.Data.DataColumn("client_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Active)
            Me.columnclient_TAXNumber = New Global.System.Data.DataColumn("client_TAXNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' client_TAXNumber is a String column, so characters such as hyphens in a value are
            ' kept rather than stripped.
            MyBase.Columns.Add(Me.columnclient_TAXNumber)
            Me.columnclient_BankName = New Global.System.Data.DataColumn("client_BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_BankName)
            Me.columnclient_Client = New Global.System.Data.DataColumn("client_Client", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' The Boolean role columns from client_Client through client_Representation are
            ' independent flags. Nothing here makes them exclusive, so client_Client and
            ' client_Supplier can both be True on the same row.
            MyBase.Columns.Add(Me.columnclient_Client)
            Me.columnclient_Supplier = New Global.System.Data.DataColumn("client_Supplier", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Supplier)
            Me.columnclient_ClientBookingCode = New Global.System.Data.DataColumn("client_ClientBookingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ClientBookingCode)
            Me.columnclient_SupplierBookingCode = New Global.System.Data.DataColumn("client_SupplierBookingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_SupplierBookingCode)
            Me.columnclient_Organizer = New Global.System.Data.DataColumn("client_Organizer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Organizer)
            Me.columnclient_Reseller = New Global.System.Data.DataColumn("client_Reseller", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' client_Reseller and the Organizer and Reseller variants after it accept DBNull like
            ' every other Boolean here. A row can leave any of them unset.
            MyBase.Columns.Add(Me.columnclient_Reseller)
            Me.columnclient_OrganizerAgent = New Global.System.Data.DataColumn("client_OrganizerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerAgent)
            Me.columnclient_OrganizerConsignee = New Global.System.Data.DataColumn("client_OrganizerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerConsignee)
            Me.columnclient_OrganizerMixed = New Global.System.Data.DataColumn("client_OrganizerMixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerMixed)
            Me.columnclient_ResellerAgent = New Global.System.Data.DataColumn("client_ResellerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerAgent)
            Me.columnclient_ResellerConsignee = New Global.System.Data.DataColumn("client_ResellerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerConsignee)
            Me.columnclient_ResellerMixed = New Global.System.Data.DataColumn("client_ResellerMixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerMixed)
            Me.columnclient_Representation = New Global.System.Data.DataColumn("client_Representation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Representation)
            Me.columnclient_client_TechId = New Global.System.Data.DataColumn("client_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_client_TechId)
            Me.columnclient_Comment = New Global.System.Data.DataColumn("client_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Comment)
            Me.columnclient_B2C = New Global.System.Data.DataColumn("client_B2C", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_B2C)
            Me.columnclient_B2B = New Global.System.Data.DataColumn("client_B2B", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_B2B)
            Me.columnclient_ContactName = New Global.System.Data.DataColumn("client_ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ContactName)
            Me.columnclient_ContactPhone = New Global.System.Data.DataColumn("client_ContactPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ContactPhone)
            Me.columnclient_Delivered = New Global.System.Data.DataColumn("client_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Delivered)
            Me.columnclient_airline_BSPCode = New Global.System.Data.DataColumn("client_airline_BSPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_airline_BSPCode)
            Me.columnclient_PCC = New Global.System.Data.DataColumn("client_PCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_PCC)
            Me.columnclient_CustomDeadline = New Global.System.Data.DataColumn("client_CustomDeadline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' client_CustomDeadline and client_CustomDeadlineDays are stored separately.
            ' client_CustomDeadlineDays can hold a number while the flag is False or DBNull.
            MyBase.Columns.Add(Me.columnclient_CustomDeadline)
            Me.columnclient_CustomDeadlineDays = New Global.System.Data.DataColumn("client_CustomDeadlineDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_CustomDeadlineDays)
            Me.columnclient_Guide = New Global.System.Data.DataColumn("client_Guide", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Guide)
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' paymode_UniId at ordinal 139 and inv_paymode_UniId at ordinal 12 are two separate
            ' columns with no link between them.
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columncashreg_cashregtype_UniId = New Global.System.Data.DataColumn("cashreg_cashregtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' cashreg_cashregtype_UniId sits at ordinal 141. It is the third column marked
            ' ReadOnly at the end of this method, so it too must be set before Rows.Add.
            MyBase.Columns.Add(Me.columncashreg_cashregtype_UniId)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
            ' This column is added last, so its ordinal is the highest. Inserting a column
            ' anywhere above shifts the index of every column after it.
            Me.columninv_Discount = New Global.System.Data.DataColumn("inv_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' With 144 columns in all, inv_Discount is at ordinal 143, which equals Columns.Count
            ' - 1.
            MyBase.Columns.Add(Me.columninv_Discount)
            ' Only inv_UniId rejects DBNull. Adding a row whose inv_UniId was never set throws
            ' NoNullAllowedException. Every other column accepts DBNull, so code that casts a
            ' field straight to a value type throws InvalidCastException when that field is
            ' DBNull. Check IsNull first.
            Me.columninv_UniId.AllowDBNull = false
            ' Once a row belongs to the table, assigning inv_Price or inv_PriceHUF throws
            ' ReadOnlyException. These values can only be given while the row is still detached.
            Me.columninv_Price.ReadOnly = true
            ' Only inv_Price, inv_PriceHUF and cashreg_cashregtype_UniId become ReadOnly.
            ' inv_ContractPrice, inv_Discount and the invdet_ price columns stay writable once a
            ' row is attached.
            Me.columninv_PriceHUF.ReadOnly = true
            ' Same ReadOnly rule as the two price columns. These flags come after the columns are
            ' created because each one refers to a field that is assigned above. Setting them
            ' earlier would hit a Nothing reference.
            Me.columncashreg_cashregtype_UniId.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' The row comes back detached, with every column at its default of DBNull. It joins the
        ''' table only through Rows.Add, which is where the inv_UniId null check applies.
        ''' </summary>
        Public Function NewisvBookkeeping_InvoiceRow() As isvBookkeeping_InvoiceRow
            ' A safe order is to get the row here, then set inv_UniId, inv_Price, inv_PriceHUF and
            ' cashreg_cashregtype_UniId, and only then call Rows.Add. The three ReadOnly columns
            ' cannot be set after that point. A row that is never added is simply left detached.
            Return CType(Me.NewRow,isvBookkeeping_InvoiceRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates goes through this override, whether by NewRow, loading or
        ''' merging. That is why the casts in NewisvBookkeeping_InvoiceRow, in the event overrides
        ''' and in the row constructor cannot fail. Removing it breaks all of them.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Each call returns a new row object bound to this table through the builder.
            ' DataTable supplies the builder, and calling code cannot create one itself.
            Return New isvBookkeeping_InvoiceRow(builder)
        End Function
        
        ''' <summary>
        ''' This must name the same class that NewRowFromBuilder builds. The base table uses it to
        ''' create row arrays with the right element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Arrays the base table creates for this table, such as the result of Select, get this
            ' element type. Such an array can be cast directly to isvBookkeeping_InvoiceRow().
            Return GetType(isvBookkeeping_InvoiceRow)
        End Function
        
        ''' <summary>
        ''' This is raised after the change is applied, with the untyped event firing before the
        ''' typed one. The cast holds because every row of this table is an
        ''' isvBookkeeping_InvoiceRow.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The same event fires for several kinds of change, told apart by e.Action. Rows.Add
            ' raises it with DataRowAction.Add, a field edit with Change, and AcceptChanges with
            ' Commit. A handler that should react only to edits has to check the action.
            MyBase.OnRowChanged(e)
            ' The typed arguments are built from e's row and action. Typed handlers therefore see
            ' the same row and DataRowAction as untyped RowChanged handlers.
            RaiseEvent isvBookkeeping_InvoiceRowChanged(Me, New isvBookkeeping_InvoiceRowChangeEvent(CType(e.Row,isvBookkeeping_InvoiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base call raises the untyped RowChanging event first, then the typed one. An
        ''' exception thrown from either handler aborts the pending change, and the row keeps its
        ''' old values.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' For Rows.Add this fires before the row is inserted. Inside the handler the row's
            ' RowState is still Detached.
            MyBase.OnRowChanging(e)
            RaiseEvent isvBookkeeping_InvoiceRowChanging(Me, New isvBookkeeping_InvoiceRowChangeEvent(CType(e.Row,isvBookkeeping_InvoiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' When this runs the row has already been deleted. Handlers reading its current values get
        ''' an exception. For a row whose changes were accepted before, read DataRowVersion.Original
        ''' instead.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A row that was added and then deleted without AcceptChanges becomes Detached, so it
            ' has neither a Current nor an Original version to read.
            MyBase.OnRowDeleted(e)
            ' For a deletion, e.Action is DataRowAction.Delete. The row passed along is the same
            ' object that was deleted.
            RaiseEvent isvBookkeeping_InvoiceRowDeleted(Me, New isvBookkeeping_InvoiceRowChangeEvent(CType(e.Row,isvBookkeeping_InvoiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is still intact here. An exception thrown from a handler stops the deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Rows.Remove also passes through here and through OnRowDeleted, so handlers on both
            ' deletion events run for RemoveisvBookkeeping_InvoiceRow calls as well.
            MyBase.OnRowDeleting(e)
            RaiseEvent isvBookkeeping_InvoiceRowDeleting(Me, New isvBookkeeping_InvoiceRowChangeEvent(CType(e.Row,isvBookkeeping_InvoiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so no pending deletion
        ''' is left for an adapter update to send. Call Delete on the row when the removal has to be
        ''' persisted.
        ''' </summary>
        Public Sub RemoveisvBookkeeping_InvoiceRow(ByVal row As isvBookkeeping_InvoiceRow)
            ' Remove also accepts the deletion at once, which leaves the row Detached. Passing a
            ' row that is not in this table makes Rows.Remove throw.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvBookkeeping_InvoiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so code outside this assembly cannot construct rows directly. Rows come only
        ''' from the table's own creation paths.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor has to run first, because it binds the row to the builder's
            ' table. Only after that does Me.Table hold a value for the cast below to read.
            MyBase.New(rb)
            ' This cast throws InvalidCastException if the builder belongs to any other table
            ' type. Only NewRowFromBuilder above passes one in.
            Me.tableisvBookkeeping_Invoice = CType(Me.Table,isvBookkeeping_InvoiceDataTable)
        End Sub
        
        ''' <summary>
        ''' Both accessors go through a DataColumn object taken from the table instead of the name
        ''' string, so no name lookup happens per call. The getter reads the Current version, so on
        ''' a row marked Deleted it throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Property inv_UniId() As Integer
            Get
                ' On a detached row whose inv_UniId was never set, the field is DBNull and this
                ' cast throws InvalidCastException.
                Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_UniIdColumn),Integer)
            End Get
            Set
                ' On a row already in the table, this assignment raises the changing and changed
                ' events immediately. If an edit was opened with BeginEdit, the change waits for
                ' EndEdit instead.
                Me(Me.tableisvBookkeeping_Invoice.inv_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
