' Builds the column schema and typed-row plumbing for one DataTable nested in the PrintViewDS
' DataSet. InitClass creates 156 typed columns in a fixed order and then marks seven of them as
' non-nullable. NewisvSupplierMediaRow, NewRowFromBuilder and GetRowType make every row this table
' creates an isvSupplierMediaRow. The OnRowChanging and OnRowChanged overrides pass the base
' DataTable notifications on to typed events. Column ordinals and null rules all come from
' InitClass, so every row shares that layout. Option Strict Off allows implicit narrowing
' conversions and late binding in this file, while Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On


Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierMediaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the whole schema in one pass. Each DataColumn is created with a name, a CLR type,
        ''' no expression and MappingType.Element, kept in its Me.column field and appended to
        ''' MyBase.Columns. Order matters because Add assigns ordinals in sequence: Szallito is 0,
        ''' office_UniId is 3, supp_UniId is 30 and Media, the last, is 155, giving 156 columns.
        ''' Null rules are set only after every column exists. No key, unique or relation constraint
        ''' is added here.
        ''' </summary>
        Private Sub InitClass()
            ' Passing Nothing as the expression makes this a plain stored column, not a computed
            ' one. MappingType.Element makes WriteXml write the value as a child element named
            ' after the column, and it leaves that element out for a row holding DBNull.
            ' Columns.Add throws DuplicateNameException if the name is already present, so every
            ' name in this method must stay distinct.
            Me.columnSzallito = New Global.System.Data.DataColumn("Szallito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzallito)
            ' Valuta and Iroda are Int32 columns with no DefaultValue, so a new row holds DBNull
            ' in them until they are set. Unlike office_UniId, they still accept DBNull when the
            ' row is added.
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columnIroda = New Global.System.Data.DataColumn("Iroda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroda)
            ' office_UniId, at ordinal 3, is created like the others and gets its non-null rule
            ' only at the end of InitClass, once the whole column set exists.
            Me.columnoffice_UniId = New Global.System.Data.DataColumn("office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_UniId)
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            ' Boolean columns such as office_SysActive stay nullable, so a row can hold True,
            ' False or DBNull. Code that reads them has to test for DBNull first, because
            ' converting DBNull.Value to Boolean throws InvalidCastException.
            Me.columnoffice_SysActive = New Global.System.Data.DataColumn("office_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SysActive)
            Me.columnoffice_center_TechId = New Global.System.Data.DataColumn("office_center_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_center_TechId)
            ' String columns get no MaxLength, so they keep the DataColumn default of -1 and
            ' accept values of any length. Every office_ text column that follows works the same
            ' way.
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
            Me.columnoffice_QUALARA_UniId = New Global.System.Data.DataColumn("office_QUALARA_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_QUALARA_UniId)
            Me.columnoffice_trag_UniId = New Global.System.Data.DataColumn("office_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_trag_UniId)
            Me.columnoffice_PCC = New Global.System.Data.DataColumn("office_PCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PCC)
            Me.columnoffice_FilterFlightTickets = New Global.System.Data.DataColumn("office_FilterFlightTickets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_FilterFlightTickets)
            ' office_DefaultDiscountPercent is stored as Int32, so it holds whole numbers only. A
            ' fractional value such as 12.5 cannot be kept as a fraction in this column.
            Me.columnoffice_DefaultDiscountPercent = New Global.System.Data.DataColumn("office_DefaultDiscountPercent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DefaultDiscountPercent)
            Me.columnoffice_DiscountModifiable = New Global.System.Data.DataColumn("office_DiscountModifiable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DiscountModifiable)
            ' The office_Smtp columns at ordinals 24 to 29 are all String except office_SmtpPort
            ' at ordinal 25, which is Int32. All six may be DBNull.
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
            ' supp_UniId starts the supp_ group at ordinal 30. It is one of the seven columns
            ' later made non-nullable, while every other supp_ column stays optional.
            Me.columnsupp_UniId = New Global.System.Data.DataColumn("supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_UniId)
            ' Nothing in this table links supp_office_UniId to office_UniId, supp_res_TechId to
            ' res_TechId, or supp_curr_UniId to curr_UniId. Any agreement between such pairs is
            ' left to whoever fills the rows.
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
            ' supp_Number, supp_OriginalNumber and the supp_ address columns are free text.
            ' Nothing makes them unique, so two rows may carry the same supp_Number.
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
            ' Date maps to System.DateTime. With the DataColumn default DateTimeMode of
            ' UnspecifiedLocal, XML output carries a local offset, so a row written in one time
            ' zone and read in another can show a shifted clock time.
            Me.columnsupp_MakeOutDate = New Global.System.Data.DataColumn("supp_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_MakeOutDate)
            Me.columnsupp_OriginalMakeOutDate = New Global.System.Data.DataColumn("supp_OriginalMakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalMakeOutDate)
            ' supp_FulFilmentDate, supp_DeadlineDate, supp_PaymentDate and the two trip dates are
            ' independent Date columns. No rule here orders them, so supp_TripDateTo may hold a
            ' date earlier than supp_TripDateFrom.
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
            ' Decimal columns keep base-ten values exactly, so 0.1 plus 0.2 stored here gives
            ' exactly 0.3, unlike Double. supp_Price and supp_PriceHUF are separate stored values,
            ' and nothing in this table derives one from the other.
            Me.columnsupp_Price = New Global.System.Data.DataColumn("supp_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Price)
            Me.columnsupp_PriceHUF = New Global.System.Data.DataColumn("supp_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PriceHUF)
            ' supp_CurrRateFulFill and supp_CurrRatePayment are plain Decimal columns with no
            ' expression, so any product of a rate and a price has to be worked out outside this
            ' table. Either rate may also be DBNull.
            Me.columnsupp_CurrRateFulFill = New Global.System.Data.DataColumn("supp_CurrRateFulFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CurrRateFulFill)
            Me.columnsupp_CurrRatePayment = New Global.System.Data.DataColumn("supp_CurrRatePayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CurrRatePayment)
            Me.columnsupp_CommentHeader = New Global.System.Data.DataColumn("supp_CommentHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_CommentHeader)
            Me.columnsupp_OriginalInvoicePdfFileName = New Global.System.Data.DataColumn("supp_OriginalInvoicePdfFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_OriginalInvoicePdfFileName)
            ' supp_Package, supp_Delivered, supp_Generated, supp_Premium, supp_VATClosed,
            ' supp_Verified and supp_Detailed are nullable Booleans. Each one can be DBNull as
            ' well as True or False.
            Me.columnsupp_Package = New Global.System.Data.DataColumn("supp_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Package)
            ' supp_StornoDate is a separate Date column from the Int32 supp_supp_UniId_Storno, and
            ' nothing ties them together. Either one can be set while the other is DBNull.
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
            ' supp_NetPrice, supp_VATPrice and supp_PremiumPrice carry no expression. Storing a
            ' net of 100 and a VAT amount of 27 therefore leaves supp_Price at whatever value it
            ' was given, not 127.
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
            ' Szamlaszam through Foglalasszam, at ordinals 78 to 82, have no prefix. They mix
            ' String and Date types, and like most columns they are nullable.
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
            ' paymode_UniId, at ordinal 83, becomes non-nullable, while supp_paymode_UniId at
            ' ordinal 32 stays optional. A row therefore has to carry paymode_UniId even when
            ' supp_paymode_UniId is DBNull.
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_SysActive = New Global.System.Data.DataColumn("paymode_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_SysActive)
            ' The four paymode_Name columns are independent String columns, and any of them may be
            ' DBNull while the others hold text.
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
            Me.columnpaymode_NameEng = New Global.System.Data.DataColumn("paymode_NameEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameEng)
            Me.columnpaymode_NameGer = New Global.System.Data.DataColumn("paymode_NameGer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameGer)
            Me.columnpaymode_NameFr = New Global.System.Data.DataColumn("paymode_NameFr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameFr)
            ' curr_UniId, at ordinal 89, is required, while res_curr_UniId and supp_curr_UniId
            ' accept DBNull.
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_SysActive = New Global.System.Data.DataColumn("curr_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_SysActive)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New Global.System.Data.DataColumn("curr_LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
            ' curr_Cent is a String column, not a number. Sorting or comparing it is text-based,
            ' so "10" orders before "9".
            Me.columncurr_Cent = New Global.System.Data.DataColumn("curr_Cent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Cent)
            ' The res_ group runs from ordinal 94 to 147. res_UniId and res_TechId are both
            ' nullable here, so a row can exist with neither one set.
            Me.columnres_UniId = New Global.System.Data.DataColumn("res_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_UniId)
            Me.columnres_TechId = New Global.System.Data.DataColumn("res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TechId)
            Me.columnres_SysActive = New Global.System.Data.DataColumn("res_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_SysActive)
            ' The res_client_TechId columns are separate Int32 values with no relation between
            ' them. Any of them may match another or be DBNull.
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
            ' res_Number, res_NumberSales, res_PositionNumber and res_SubNumber are text and
            ' independent of supp_Number and supp_PositionNumber.
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_NumberSales = New Global.System.Data.DataColumn("res_NumberSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_NumberSales)
            Me.columnres_PositionNumber = New Global.System.Data.DataColumn("res_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_PositionNumber)
            ' res_DateFrom and res_DateTo are stored without any rule between them, and the same
            ' holds for res_BookingDate, res_ConditionalDate and res_DeadlineDate.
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
            ' res_Adult, res_Child and res_Infant are Byte columns, so each holds 0 to 255.
            ' Storing 300 or -1 raises an exception rather than clipping the value.
            Me.columnres_Adult = New Global.System.Data.DataColumn("res_Adult", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New Global.System.Data.DataColumn("res_Child", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New Global.System.Data.DataColumn("res_Infant", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Infant)
            Me.columnres_Comment = New Global.System.Data.DataColumn("res_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Comment)
            ' res_Price, res_Margin, res_Brokerage and res_Discount are stored Decimals. No
            ' expression ties them to each other or to the supp_ prices.
            Me.columnres_Price = New Global.System.Data.DataColumn("res_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Price)
            Me.columnres_Margin = New Global.System.Data.DataColumn("res_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Margin)
            Me.columnres_Brokerage = New Global.System.Data.DataColumn("res_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Brokerage)
            Me.columnres_Discount = New Global.System.Data.DataColumn("res_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Discount)
            ' The res_ Printed columns are nullable Booleans, so a row whose flag has never been
            ' set reads as DBNull, not False.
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
            ' The res_Client contact columns are free-text strings, and each one may be DBNull on
            ' its own.
            Me.columnres_ClientName = New Global.System.Data.DataColumn("res_ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientName)
            Me.columnres_ClientPostCode = New Global.System.Data.DataColumn("res_ClientPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientPostCode)
            Me.columnres_ClientCity = New Global.System.Data.DataColumn("res_ClientCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientCity)
            Me.columnres_ClientAddress = New Global.System.Data.DataColumn("res_ClientAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientAddress)
            ' res_ClientCountry_UniId is the only Int32 column among these client text columns. It
            ' is separate from supp_country_UniId.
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
            ' res_admin_TechId and res_orgstatus_UniId are nullable Int32 columns.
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
            ' OsszBe and OsszKi, at ordinals 148 and 149, are Decimal columns that become
            ' non-nullable below. A row needs both set before Rows.Add, and a total of zero must
            ' be stored as 0 rather than left as DBNull.
            Me.columnOsszBe = New Global.System.Data.DataColumn("OsszBe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsszBe)
            Me.columnOsszKi = New Global.System.Data.DataColumn("OsszKi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsszKi)
            ' media_UniId, media_SysActive and media_Name take ordinals 150 to 152. They are
            ' separate from res_media_UniId at ordinal 108.
            Me.columnmedia_UniId = New Global.System.Data.DataColumn("media_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedia_UniId)
            Me.columnmedia_SysActive = New Global.System.Data.DataColumn("media_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedia_SysActive)
            Me.columnmedia_Name = New Global.System.Data.DataColumn("media_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedia_Name)
            ' Fizetve is a Decimal column like OsszBe and OsszKi but stays nullable, so it may be
            ' DBNull where they may not.
            Me.columnFizetve = New Global.System.Data.DataColumn("Fizetve", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetve)
            ' Azonosito, at ordinal 154, is an Int32 column that becomes non-nullable below.
            Me.columnAzonosito = New Global.System.Data.DataColumn("Azonosito", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzonosito)
            ' Media is a String column distinct from media_Name. The two names differ, so
            ' Columns.Add accepts both.
            Me.columnMedia = New Global.System.Data.DataColumn("Media", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedia)
            ' Null rules are set after every column is added and while the table is still empty.
            ' Setting AllowDBNull to False on a column that already held DBNull in some row would
            ' throw, so this step has to stay before any row exists.
            Me.columnoffice_UniId.AllowDBNull = false
            ' None of the seven required columns gets a DefaultValue, so a new row holds DBNull in
            ' each. Adding it to Rows before assigning, for example, supp_UniId raises
            ' NoNullAllowedException.
            Me.columnsupp_UniId.AllowDBNull = false
            ' paymode_UniId and curr_UniId are required here, while their supp_ counterparts
            ' remain optional.
            Me.columnpaymode_UniId.AllowDBNull = false
            Me.columncurr_UniId.AllowDBNull = false
            ' OsszBe and OsszKi must both hold a value whenever a row is added or an edit ends.
            Me.columnOsszBe.AllowDBNull = false
            Me.columnOsszKi.AllowDBNull = false
            ' Azonosito is the last of the seven required columns: office_UniId, supp_UniId,
            ' paymode_UniId, curr_UniId, OsszBe, OsszKi and Azonosito.
            Me.columnAzonosito.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that is not in Rows until it is passed to Rows.Add. Its columns
        ''' start at DBNull, so the seven required columns must be filled first.
        ''' </summary>
        Public Function NewisvSupplierMediaRow() As isvSupplierMediaRow
            ' NewRow goes through NewRowFromBuilder below, so the object it returns is already an
            ' isvSupplierMediaRow and this CType succeeds for rows made by this table.
            Return CType(Me.NewRow,isvSupplierMediaRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it makes a row, whether through NewRow, LoadDataRow,
        ''' ImportRow or rows read from XML, so the rows it holds are isvSupplierMediaRow instances.
        ''' The builder is passed straight to the row constructor.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvSupplierMediaRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type when it creates arrays of rows, so it has to name the same
        ''' class that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvSupplierMediaRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change has been applied, with e.Action stating whether it was an add,
        ''' change, delete, commit or another action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first raises the ordinary RowChanged event, so untyped handlers run
            ' before typed ones. Leaving this call out would silence RowChanged for every
            ' listener.
            MyBase.OnRowChanged(e)
            ' The event's backing field is Nothing while no handler is attached. Testing it first
            ' skips building the event-args object and doing the cast when nobody is listening.
            If (Not (Me.isvSupplierMediaRowChangedEvent) Is Nothing) Then
                ' The cast to isvSupplierMediaRow holds because this table's rows come from
                ' NewRowFromBuilder, and e.Action is passed on unchanged.
                RaiseEvent isvSupplierMediaRowChanged(Me, New isvSupplierMediaRowChangeEvent(CType(e.Row,isvSupplierMediaRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. A handler that throws here stops the change, so typed
        ''' RowChanging handlers can block an edit just as untyped ones can.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call raises the ordinary RowChanging event first, so untyped handlers see
            ' the pending change before typed ones do.
            MyBase.OnRowChanging(e)
            ' As in OnRowChanged, the check avoids allocating event arguments when no typed
            ' handler is attached.
            If (Not (Me.isvSupplierMediaRowChangingEvent) Is Nothing) Then
                ' The typed arguments wrap the same row and action as e, so typed and untyped
                ' handlers see an identical change.
                RaiseEvent isvSupplierMediaRowChanging(Me, New isvSupplierMediaRowChangeEvent(CType(e.Row,isvSupplierMediaRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
