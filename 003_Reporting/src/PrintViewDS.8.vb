' Defines the column layout and typed row handling of isvSupplierDataTable, a table nested in the
' PrintViewDS DataSet. Each row flattens columns with the office_, supp_, paymode_, curr_ and res_
' prefixes together with unprefixed ones such as Szallito, Szamlaszam, OsszBe and Fizetve.
' InitClass builds the schema: it creates every column, stores it in its column field, adds it to
' the table, and then sets auto-increment, null and read-only rules on the key and total columns.
' Row creation runs from NewisvSupplierRow through the base NewRow into NewRowFromBuilder, and
' GetRowType reports the same class, so base-class code and callers agree on isvSupplierRow. Each
' of the three event overrides lets the base table raise its generic event first and then raises a
' typed event carrying the same row and action.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet

    Partial Public Class isvSupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Until this runs, the column fields hold Nothing. Each column is created with a name, a
        ''' .NET type, no expression and element mapping, then added, so its ordinal is its position
        ''' in this sequence: Szallito gets 0, Valuta 1, Iroda 2, and so on. Code that reads rows by
        ''' index or through ItemArray depends on this order, so inserting a column in the middle
        ''' shifts every later ordinal by one.
        ''' </summary>
        Private Sub InitClass()
            ' Passing Nothing as the expression makes this a plain stored column rather than a
            ' computed one. MappingType.Element writes its value as a child element when the
            ' DataSet is serialized to XML, and every column below follows the same pattern.
            Me.columnSzallito = New Global.System.Data.DataColumn("Szallito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add throws if a column with the same name is already in the table, so each
            ' name passed to a DataColumn constructor in this method must stay unique.
            MyBase.Columns.Add(Me.columnSzallito)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columnIroda = New Global.System.Data.DataColumn("Iroda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroda)
            ' This starts the office_ group. office_UniId is one of the five columns given
            ' auto-increment numbering at the end of this method; the other office_ columns get no
            ' extra rules.
            Me.columnoffice_UniId = New Global.System.Data.DataColumn("office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_UniId)
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            ' Boolean columns such as office_SysActive can hold True, False or DBNull, because
            ' AllowDBNull keeps its default of True for every column not changed at the end of
            ' this method. Readers must check for DBNull before casting.
            Me.columnoffice_SysActive = New Global.System.Data.DataColumn("office_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SysActive)
            Me.columnoffice_center_TechId = New Global.System.Data.DataColumn("office_center_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_center_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnoffice_PostCode = New Global.System.Data.DataColumn("office_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New Global.System.Data.DataColumn("office_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New Global.System.Data.DataColumn("office_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
            Me.columnoffice_Telephone = New Global.System.Data.DataColumn("office_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Telephone)
            Me.columnoffice_Fax = New Global.System.Data.DataColumn("office_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Fax)
            Me.columnoffice_Email = New Global.System.Data.DataColumn("office_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Email)
            Me.columnoffice_Contact = New Global.System.Data.DataColumn("office_Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Contact)
            Me.columnoffice_NUCode = New Global.System.Data.DataColumn("office_NUCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_NUCode)
            Me.columnoffice_IATA = New Global.System.Data.DataColumn("office_IATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_IATA)
            Me.columnoffice_Active = New Global.System.Data.DataColumn("office_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Active)
            ' office_QUALARA_UniId and office_trag_UniId are plain Integer columns without
            ' auto-increment, so unlike office_UniId they stay DBNull on a new row until something
            ' sets them.
            Me.columnoffice_QUALARA_UniId = New Global.System.Data.DataColumn("office_QUALARA_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_QUALARA_UniId)
            Me.columnoffice_trag_UniId = New Global.System.Data.DataColumn("office_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_trag_UniId)
            Me.columnoffice_PCC = New Global.System.Data.DataColumn("office_PCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PCC)
            Me.columnoffice_FilterFlightTickets = New Global.System.Data.DataColumn("office_FilterFlightTickets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_FilterFlightTickets)
            ' office_DefaultDiscountPercent is typed Integer, so a value such as 12.5 cannot be
            ' kept with its fraction, while whole numbers such as 12 fit exactly.
            Me.columnoffice_DefaultDiscountPercent = New Global.System.Data.DataColumn("office_DefaultDiscountPercent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DefaultDiscountPercent)
            Me.columnoffice_DiscountModifiable = New Global.System.Data.DataColumn("office_DiscountModifiable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DiscountModifiable)
            Me.columnoffice_SmtpHost = New Global.System.Data.DataColumn("office_SmtpHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpHost)
            Me.columnoffice_SmtpPort = New Global.System.Data.DataColumn("office_SmtpPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpPort)
            Me.columnoffice_SmtpLogin = New Global.System.Data.DataColumn("office_SmtpLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpLogin)
            Me.columnoffice_SmtpPassword = New Global.System.Data.DataColumn("office_SmtpPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpPassword)
            Me.columnoffice_SmtpSubject = New Global.System.Data.DataColumn("office_SmtpSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpSubject)
            Me.columnoffice_SmtpTo = New Global.System.Data.DataColumn("office_SmtpTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpTo)
            ' This starts the supp_ group. supp_UniId is the second auto-increment key and the
            ' only supp_ column that gets rules at the end of this method.
            Me.columnsupp_UniId = New Global.System.Data.DataColumn("supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_UniId)
            Me.columnsupp_supptype_UniId = New Global.System.Data.DataColumn("supp_supptype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_supptype_UniId)
            Me.columnsupp_paymode_UniId = New Global.System.Data.DataColumn("supp_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_paymode_UniId)
            Me.columnsupp_curr_UniId = New Global.System.Data.DataColumn("supp_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_curr_UniId)
            Me.columnsupp_office_UniId = New Global.System.Data.DataColumn("supp_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_office_UniId)
            Me.columnsupp_user_UniId = New Global.System.Data.DataColumn("supp_user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_user_UniId)
            Me.columnsupp_client_UniId = New Global.System.Data.DataColumn("supp_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_client_UniId)
            Me.columnsupp_res_TechId = New Global.System.Data.DataColumn("supp_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_res_TechId)
            Me.columnsupp_supp_UniId_Storno = New Global.System.Data.DataColumn("supp_supp_UniId_Storno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_supp_UniId_Storno)
            Me.columnsupp_Number = New Global.System.Data.DataColumn("supp_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Number)
            Me.columnsupp_OriginalNumber = New Global.System.Data.DataColumn("supp_OriginalNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalNumber)
            Me.columnsupp_Name = New Global.System.Data.DataColumn("supp_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Name)
            Me.columnsupp_PostCode = New Global.System.Data.DataColumn("supp_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PostCode)
            Me.columnsupp_City = New Global.System.Data.DataColumn("supp_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_City)
            Me.columnsupp_Address = New Global.System.Data.DataColumn("supp_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Address)
            Me.columnsupp_country_UniId = New Global.System.Data.DataColumn("supp_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_country_UniId)
            ' GetType(Date) is System.DateTime, so these date columns also keep the time of day.
            ' Two values on the same calendar day but at different times compare unequal.
            Me.columnsupp_MakeOutDate = New Global.System.Data.DataColumn("supp_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_MakeOutDate)
            Me.columnsupp_OriginalMakeOutDate = New Global.System.Data.DataColumn("supp_OriginalMakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalMakeOutDate)
            Me.columnsupp_FulFilmentDate = New Global.System.Data.DataColumn("supp_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_FulFilmentDate)
            Me.columnsupp_DeadlineDate = New Global.System.Data.DataColumn("supp_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_DeadlineDate)
            Me.columnsupp_PaymentDate = New Global.System.Data.DataColumn("supp_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PaymentDate)
            Me.columnsupp_TripDateFrom = New Global.System.Data.DataColumn("supp_TripDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_TripDateFrom)
            Me.columnsupp_TripDateTo = New Global.System.Data.DataColumn("supp_TripDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_TripDateTo)
            ' Decimal is used for the money and rate columns such as supp_Price, supp_PriceHUF and
            ' the two supp_CurrRate columns. It keeps base-10 fractions exact: 0.1 plus 0.2 stays
            ' 0.3, which Double would not guarantee.
            Me.columnsupp_Price = New Global.System.Data.DataColumn("supp_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Price)
            ' supp_PriceHUF is a separately stored Decimal, not an expression over supp_Price and
            ' the rate columns, so it changes only when it is written directly.
            Me.columnsupp_PriceHUF = New Global.System.Data.DataColumn("supp_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PriceHUF)
            Me.columnsupp_CurrRateFulFill = New Global.System.Data.DataColumn("supp_CurrRateFulFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CurrRateFulFill)
            Me.columnsupp_CurrRatePayment = New Global.System.Data.DataColumn("supp_CurrRatePayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CurrRatePayment)
            Me.columnsupp_CommentHeader = New Global.System.Data.DataColumn("supp_CommentHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CommentHeader)
            Me.columnsupp_OriginalInvoicePdfFileName = New Global.System.Data.DataColumn("supp_OriginalInvoicePdfFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalInvoicePdfFileName)
            Me.columnsupp_Package = New Global.System.Data.DataColumn("supp_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Package)
            Me.columnsupp_StornoDate = New Global.System.Data.DataColumn("supp_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_StornoDate)
            Me.columnsupp_Delivered = New Global.System.Data.DataColumn("supp_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Delivered)
            Me.columnsupp_DeliveredDate = New Global.System.Data.DataColumn("supp_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_DeliveredDate)
            Me.columnsupp_PositionNumber = New Global.System.Data.DataColumn("supp_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PositionNumber)
            Me.columnsupp_Generated = New Global.System.Data.DataColumn("supp_Generated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Generated)
            Me.columnsupp_Premium = New Global.System.Data.DataColumn("supp_Premium", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Premium)
            Me.columnsupp_VATClosed = New Global.System.Data.DataColumn("supp_VATClosed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATClosed)
            Me.columnsupp_VATDate = New Global.System.Data.DataColumn("supp_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATDate)
            Me.columnsupp_office_TechId_Cost = New Global.System.Data.DataColumn("supp_office_TechId_Cost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_office_TechId_Cost)
            Me.columnsupp_Verified = New Global.System.Data.DataColumn("supp_Verified", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Verified)
            Me.columnsupp_pretence_UniId = New Global.System.Data.DataColumn("supp_pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_pretence_UniId)
            Me.columnsupp_Detailed = New Global.System.Data.DataColumn("supp_Detailed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Detailed)
            Me.columnsupp_VAT_UniId = New Global.System.Data.DataColumn("supp_VAT_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VAT_UniId)
            Me.columnsupp_NetPrice = New Global.System.Data.DataColumn("supp_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_NetPrice)
            Me.columnsupp_VATPrice = New Global.System.Data.DataColumn("supp_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATPrice)
            Me.columnsupp_PremiumPrice = New Global.System.Data.DataColumn("supp_PremiumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PremiumPrice)
            Me.columnsupp_confirmed_user_TechId = New Global.System.Data.DataColumn("supp_confirmed_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_confirmed_user_TechId)
            Me.columnsupp_ConfirmedDate = New Global.System.Data.DataColumn("supp_ConfirmedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_ConfirmedDate)
            ' Szamlaszam, Partner, SzamlaKelte, TeljesitesDatuma and Foglalasszam have no prefix,
            ' like Szallito, Valuta and Iroda at the start. They sit between the supp_ and
            ' paymode_ groups, so their ordinals follow directly after supp_ConfirmedDate.
            Me.columnSzamlaszam = New Global.System.Data.DataColumn("Szamlaszam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaszam)
            Me.columnPartner = New Global.System.Data.DataColumn("Partner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartner)
            Me.columnSzamlaKelte = New Global.System.Data.DataColumn("SzamlaKelte", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaKelte)
            Me.columnTeljesitesDatuma = New Global.System.Data.DataColumn("TeljesitesDatuma", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeljesitesDatuma)
            Me.columnFoglalasszam = New Global.System.Data.DataColumn("Foglalasszam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoglalasszam)
            ' This starts the paymode_ group. paymode_UniId gets auto-increment and non-null rules
            ' below. The four paymode_Name columns are separate String columns, each of which can
            ' be DBNull on its own.
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_SysActive = New Global.System.Data.DataColumn("paymode_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_SysActive)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
            Me.columnpaymode_NameEng = New Global.System.Data.DataColumn("paymode_NameEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameEng)
            Me.columnpaymode_NameGer = New Global.System.Data.DataColumn("paymode_NameGer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameGer)
            Me.columnpaymode_NameFr = New Global.System.Data.DataColumn("paymode_NameFr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameFr)
            ' This starts the curr_ group. curr_Cent is typed String, not a number, so any
            ' arithmetic on it needs an explicit conversion first.
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_SysActive = New Global.System.Data.DataColumn("curr_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_SysActive)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New Global.System.Data.DataColumn("curr_LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
            Me.columncurr_Cent = New Global.System.Data.DataColumn("curr_Cent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Cent)
            ' This starts the res_ group, the longest run of columns. res_UniId is made
            ' auto-increment and read-only below, but unlike the other four key columns it keeps
            ' AllowDBNull at True.
            Me.columnres_UniId = New Global.System.Data.DataColumn("res_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_UniId)
            Me.columnres_TechId = New Global.System.Data.DataColumn("res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TechId)
            Me.columnres_SysActive = New Global.System.Data.DataColumn("res_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_SysActive)
            Me.columnres_client_TechId_TourOperator = New Global.System.Data.DataColumn("res_client_TechId_TourOperator", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId_TourOperator)
            Me.columnres_client_TechId_Sales = New Global.System.Data.DataColumn("res_client_TechId_Sales", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId_Sales)
            Me.columnres_user_TechId = New Global.System.Data.DataColumn("res_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_user_TechId)
            Me.columnres_office_TechId = New Global.System.Data.DataColumn("res_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_office_TechId)
            Me.columnres_curr_UniId = New Global.System.Data.DataColumn("res_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_curr_UniId)
            Me.columnres_client_TechId = New Global.System.Data.DataColumn("res_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId)
            Me.columnres_resstat_UniId = New Global.System.Data.DataColumn("res_resstat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_resstat_UniId)
            Me.columnres_restype_UniId = New Global.System.Data.DataColumn("res_restype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_restype_UniId)
            Me.columnres_program_UniId = New Global.System.Data.DataColumn("res_program_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_program_UniId)
            Me.columnres_catalog_UniId = New Global.System.Data.DataColumn("res_catalog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_catalog_UniId)
            Me.columnres_transtype_UniId = New Global.System.Data.DataColumn("res_transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_transtype_UniId)
            Me.columnres_media_UniId = New Global.System.Data.DataColumn("res_media_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_media_UniId)
            ' res_Number, res_NumberSales and res_PositionNumber are String columns, so sorting on
            ' them orders the values as text: "10" sorts before "9".
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_NumberSales = New Global.System.Data.DataColumn("res_NumberSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_NumberSales)
            Me.columnres_PositionNumber = New Global.System.Data.DataColumn("res_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_PositionNumber)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnres_BookingDate = New Global.System.Data.DataColumn("res_BookingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_BookingDate)
            Me.columnres_ConditionalDate = New Global.System.Data.DataColumn("res_ConditionalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ConditionalDate)
            Me.columnres_DeadlineDate = New Global.System.Data.DataColumn("res_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DeadlineDate)
            ' res_Adult, res_Child and res_Infant are Byte, so each holds 0 to 255. Storing 256 or
            ' -1 fails instead of wrapping around.
            Me.columnres_Adult = New Global.System.Data.DataColumn("res_Adult", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New Global.System.Data.DataColumn("res_Child", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New Global.System.Data.DataColumn("res_Infant", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Infant)
            Me.columnres_Comment = New Global.System.Data.DataColumn("res_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Comment)
            Me.columnres_Price = New Global.System.Data.DataColumn("res_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Price)
            Me.columnres_Margin = New Global.System.Data.DataColumn("res_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Margin)
            Me.columnres_Brokerage = New Global.System.Data.DataColumn("res_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Brokerage)
            Me.columnres_Discount = New Global.System.Data.DataColumn("res_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Discount)
            ' The res_ Printed flags are separate Boolean columns. No DefaultValue is set, so each
            ' starts as DBNull on a new row rather than False.
            Me.columnres_ContractPrinted = New Global.System.Data.DataColumn("res_ContractPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ContractPrinted)
            Me.columnres_VoucherPrinted = New Global.System.Data.DataColumn("res_VoucherPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_VoucherPrinted)
            Me.columnres_OrderFormPrinted = New Global.System.Data.DataColumn("res_OrderFormPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_OrderFormPrinted)
            Me.columnres_TravCondPrinted = New Global.System.Data.DataColumn("res_TravCondPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TravCondPrinted)
            Me.columnres_TravelTicketPrinted = New Global.System.Data.DataColumn("res_TravelTicketPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TravelTicketPrinted)
            ' Among the res_Client columns only res_ClientCountry_UniId is Integer. The rest are
            ' String, so postcodes and phone numbers keep leading zeros and formatting exactly as
            ' stored.
            Me.columnres_ClientName = New Global.System.Data.DataColumn("res_ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientName)
            Me.columnres_ClientPostCode = New Global.System.Data.DataColumn("res_ClientPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientPostCode)
            Me.columnres_ClientCity = New Global.System.Data.DataColumn("res_ClientCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientCity)
            Me.columnres_ClientAddress = New Global.System.Data.DataColumn("res_ClientAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientAddress)
            Me.columnres_ClientCountry_UniId = New Global.System.Data.DataColumn("res_ClientCountry_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientCountry_UniId)
            Me.columnres_ClientPhone = New Global.System.Data.DataColumn("res_ClientPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientPhone)
            Me.columnres_ClientMobile = New Global.System.Data.DataColumn("res_ClientMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientMobile)
            Me.columnres_ClientFax = New Global.System.Data.DataColumn("res_ClientFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientFax)
            Me.columnres_ClientMail = New Global.System.Data.DataColumn("res_ClientMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientMail)
            Me.columnres_Program = New Global.System.Data.DataColumn("res_Program", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Program)
            Me.columnres_ConfirmationPrinted = New Global.System.Data.DataColumn("res_ConfirmationPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ConfirmationPrinted)
            Me.columnres_SubNumber = New Global.System.Data.DataColumn("res_SubNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_SubNumber)
            Me.columnres_admin_TechId = New Global.System.Data.DataColumn("res_admin_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_admin_TechId)
            Me.columnres_orgstatus_UniId = New Global.System.Data.DataColumn("res_orgstatus_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_orgstatus_UniId)
            Me.columnres_Several = New Global.System.Data.DataColumn("res_Several", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Several)
            Me.columnres_Accomodation = New Global.System.Data.DataColumn("res_Accomodation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Accomodation)
            Me.columnres_ResellerAgent = New Global.System.Data.DataColumn("res_ResellerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ResellerAgent)
            Me.columnres_ResellerConsignee = New Global.System.Data.DataColumn("res_ResellerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ResellerConsignee)
            ' OsszBe, OsszKi and Fizetve close the column list. They have no expression, so the
            ' read-only flag set below does not make them computed. It only blocks changing their
            ' value once a row is in the table.
            Me.columnOsszBe = New Global.System.Data.DataColumn("OsszBe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsszBe)
            Me.columnOsszKi = New Global.System.Data.DataColumn("OsszKi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsszKi)
            Me.columnFizetve = New Global.System.Data.DataColumn("Fizetve", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetve)
            ' AutoIncrement with the default seed 0 and step 1 numbers new rows 0, 1, 2 and so on
            ' when no value is supplied. Each of the five auto-increment columns keeps its own
            ' counter, so office_UniId and supp_UniId advance separately.
            Me.columnoffice_UniId.AutoIncrement = True
            ' AllowDBNull False makes the table reject a row whose office_UniId is DBNull. Because
            ' auto-increment already fills new rows, this mainly guards rows whose values are set
            ' or loaded explicitly.
            Me.columnoffice_UniId.AllowDBNull = False
            ' ReadOnly means office_UniId cannot be changed on an isvSupplierRow that has already
            ' been added to the table; such an attempt throws. Any key value has to be settled
            ' before the row is added.
            Me.columnoffice_UniId.ReadOnly = True
            ' The same three rules repeat for supp_UniId, paymode_UniId and curr_UniId. Together
            ' with office_UniId, that gives four columns that are auto-numbered, never DBNull, and
            ' fixed once the row is in the table.
            Me.columnsupp_UniId.AutoIncrement = True
            Me.columnsupp_UniId.AllowDBNull = False
            Me.columnsupp_UniId.ReadOnly = True
            Me.columnpaymode_UniId.AutoIncrement = True
            Me.columnpaymode_UniId.AllowDBNull = False
            Me.columnpaymode_UniId.ReadOnly = True
            Me.columncurr_UniId.AutoIncrement = True
            Me.columncurr_UniId.AllowDBNull = False
            Me.columncurr_UniId.ReadOnly = True
            ' res_UniId gets only auto-increment and read-only, with no AllowDBNull line, so a row
            ' may hold DBNull here. Code reading it must check for DBNull before converting it to
            ' Integer.
            Me.columnres_UniId.AutoIncrement = True
            Me.columnres_UniId.ReadOnly = True
            ' These three totals are the only non-key columns marked read-only. Setting them on a
            ' row already in the table throws, so their values must be present when the row is
            ' filled or before it is added.
            Me.columnOsszBe.ReadOnly = True
            Me.columnOsszKi.ReadOnly = True
            Me.columnFizetve.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's full column layout. It is not part of Rows
        ''' until it is added, so the table's constraints and row events are not applied to it yet.
        ''' </summary>
        Public Function NewisvSupplierRow() As isvSupplierRow
            ' The CType cannot fail here, because NewRow gets its row from NewRowFromBuilder
            ' below, which always builds an isvSupplierRow.
            Return CType(Me.NewRow, isvSupplierRow)
        End Function

        ''' <summary>
        ''' This override makes every row the table creates an isvSupplierRow instead of a plain
        ''' DataRow, including rows created while data is loaded. The builder must be passed to the
        ''' row constructor unchanged.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvSupplierRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable for use when it builds typed row arrays. It
        ''' must name the same class that NewRowFromBuilder creates, or the returned rows would not
        ''' fit such arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvSupplierRow)
        End Function

        ''' <summary>
        ''' Runs after a row change has been accepted into the table, for actions such as Add,
        ''' Change, Commit or Rollback.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first raises the generic RowChanged event, so generic handlers run
            ' before the typed handlers below. Skipping this call would stop RowChanged from
            ' reaching any listener.
            MyBase.OnRowChanged(e)
            ' Passes the same row, cast to isvSupplierRow, and the same DataRowAction into the
            ' typed event argument, so typed handlers see exactly what the generic ones saw.
            RaiseEvent isvSupplierRowChanged(Me, New isvSupplierRowChangeEvent(CType(e.Row, isvSupplierRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before a change is applied. An exception thrown by either the generic handler or
        ''' the typed one propagates out of the operation that caused the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The typed event is raised only after MyBase.OnRowChanging returns. If a generic
            ' RowChanging handler throws, isvSupplierRowChanging is never raised for that change.
            RaiseEvent isvSupplierRowChanging(Me, New isvSupplierRowChangeEvent(CType(e.Row, isvSupplierRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs after a row has been deleted, when the row is in the Deleted state. Handlers
        ''' reading its column values must ask for DataRowVersion.Original, because reading the
        ''' current version throws DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The cast still succeeds on a deleted row, because deletion changes the row's state,
            ' not its class, and the typed event again carries the original action.
            RaiseEvent isvSupplierRowDeleted(Me, New isvSupplierRowChangeEvent(CType(e.Row, isvSupplierRow), e.Action))
        End Sub

    End Class

End Class
