' Rebinds the column fields of the nested isvSupplierDataTable to the DataColumn objects held in
' its base Columns collection, looking each one up by its string name. PrintViewDS derives from
' DataSet and the nested table derives from DataTable, so every lookup goes through the standard
' DataColumnCollection name indexer. DataColumn is a class, so each field holds a reference to the
' column object the table owns rather than a copy, and any code reading these fields reaches the
' same column that the rows store their values in. InitVars creates no columns. It only yields
' usable fields once the collection already holds columns with these names.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Runs 151 independent name lookups, one per column field. No assignment reads another
        ''' field, so their order does not matter, and calling the method again simply refreshes
        ''' every field from the current collection. When the collection lacks a name, the
        ''' DataColumnCollection string indexer returns Nothing rather than throwing. A renamed or
        ''' absent column therefore leaves its field Nothing, with no error raised until something
        ''' reads through that field.
        ''' </summary>
        Friend Sub InitVars()
            ' Each field name is the word column followed by the exact key string. For example,
            ' the key Valuta fills columnValuta. The key string, not the field name, decides which
            ' DataColumn is found, so the two spellings have to stay in step whenever a column is
            ' renamed.
            Me.columnSzallito = MyBase.Columns("Szallito")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnIroda = MyBase.Columns("Iroda")
            ' From here down to office_SmtpTo, every key carries the office_ prefix. The lookups
            ' are by name, so the columns' positions in the collection need not follow the order
            ' written here.
            Me.columnoffice_UniId = MyBase.Columns("office_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_SysActive = MyBase.Columns("office_SysActive")
            Me.columnoffice_center_TechId = MyBase.Columns("office_center_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_Telephone = MyBase.Columns("office_Telephone")
            Me.columnoffice_Fax = MyBase.Columns("office_Fax")
            Me.columnoffice_Email = MyBase.Columns("office_Email")
            Me.columnoffice_Contact = MyBase.Columns("office_Contact")
            Me.columnoffice_NUCode = MyBase.Columns("office_NUCode")
            Me.columnoffice_IATA = MyBase.Columns("office_IATA")
            Me.columnoffice_Active = MyBase.Columns("office_Active")
            Me.columnoffice_QUALARA_UniId = MyBase.Columns("office_QUALARA_UniId")
            Me.columnoffice_trag_UniId = MyBase.Columns("office_trag_UniId")
            Me.columnoffice_PCC = MyBase.Columns("office_PCC")
            Me.columnoffice_FilterFlightTickets = MyBase.Columns("office_FilterFlightTickets")
            Me.columnoffice_DefaultDiscountPercent = MyBase.Columns("office_DefaultDiscountPercent")
            Me.columnoffice_DiscountModifiable = MyBase.Columns("office_DiscountModifiable")
            Me.columnoffice_SmtpHost = MyBase.Columns("office_SmtpHost")
            Me.columnoffice_SmtpPort = MyBase.Columns("office_SmtpPort")
            Me.columnoffice_SmtpLogin = MyBase.Columns("office_SmtpLogin")
            Me.columnoffice_SmtpPassword = MyBase.Columns("office_SmtpPassword")
            Me.columnoffice_SmtpSubject = MyBase.Columns("office_SmtpSubject")
            Me.columnoffice_SmtpTo = MyBase.Columns("office_SmtpTo")
            ' The supp_ block runs down to supp_ConfirmedDate. Several keys differ only by a
            ' suffix, such as supp_MakeOutDate and supp_OriginalMakeOutDate, or supp_Price and
            ' supp_PriceHUF. Each string must match its column name exactly, or a field ends up
            ' bound to the wrong column or to Nothing.
            Me.columnsupp_UniId = MyBase.Columns("supp_UniId")
            Me.columnsupp_supptype_UniId = MyBase.Columns("supp_supptype_UniId")
            Me.columnsupp_paymode_UniId = MyBase.Columns("supp_paymode_UniId")
            Me.columnsupp_curr_UniId = MyBase.Columns("supp_curr_UniId")
            Me.columnsupp_office_UniId = MyBase.Columns("supp_office_UniId")
            Me.columnsupp_user_UniId = MyBase.Columns("supp_user_UniId")
            Me.columnsupp_client_UniId = MyBase.Columns("supp_client_UniId")
            Me.columnsupp_res_TechId = MyBase.Columns("supp_res_TechId")
            Me.columnsupp_supp_UniId_Storno = MyBase.Columns("supp_supp_UniId_Storno")
            Me.columnsupp_Number = MyBase.Columns("supp_Number")
            Me.columnsupp_OriginalNumber = MyBase.Columns("supp_OriginalNumber")
            Me.columnsupp_Name = MyBase.Columns("supp_Name")
            Me.columnsupp_PostCode = MyBase.Columns("supp_PostCode")
            Me.columnsupp_City = MyBase.Columns("supp_City")
            Me.columnsupp_Address = MyBase.Columns("supp_Address")
            Me.columnsupp_country_UniId = MyBase.Columns("supp_country_UniId")
            Me.columnsupp_MakeOutDate = MyBase.Columns("supp_MakeOutDate")
            Me.columnsupp_OriginalMakeOutDate = MyBase.Columns("supp_OriginalMakeOutDate")
            Me.columnsupp_FulFilmentDate = MyBase.Columns("supp_FulFilmentDate")
            Me.columnsupp_DeadlineDate = MyBase.Columns("supp_DeadlineDate")
            Me.columnsupp_PaymentDate = MyBase.Columns("supp_PaymentDate")
            Me.columnsupp_TripDateFrom = MyBase.Columns("supp_TripDateFrom")
            Me.columnsupp_TripDateTo = MyBase.Columns("supp_TripDateTo")
            Me.columnsupp_Price = MyBase.Columns("supp_Price")
            Me.columnsupp_PriceHUF = MyBase.Columns("supp_PriceHUF")
            Me.columnsupp_CurrRateFulFill = MyBase.Columns("supp_CurrRateFulFill")
            Me.columnsupp_CurrRatePayment = MyBase.Columns("supp_CurrRatePayment")
            Me.columnsupp_CommentHeader = MyBase.Columns("supp_CommentHeader")
            Me.columnsupp_OriginalInvoicePdfFileName = MyBase.Columns("supp_OriginalInvoicePdfFileName")
            Me.columnsupp_Package = MyBase.Columns("supp_Package")
            Me.columnsupp_StornoDate = MyBase.Columns("supp_StornoDate")
            Me.columnsupp_Delivered = MyBase.Columns("supp_Delivered")
            Me.columnsupp_DeliveredDate = MyBase.Columns("supp_DeliveredDate")
            Me.columnsupp_PositionNumber = MyBase.Columns("supp_PositionNumber")
            Me.columnsupp_Generated = MyBase.Columns("supp_Generated")
            Me.columnsupp_Premium = MyBase.Columns("supp_Premium")
            Me.columnsupp_VATClosed = MyBase.Columns("supp_VATClosed")
            Me.columnsupp_VATDate = MyBase.Columns("supp_VATDate")
            Me.columnsupp_office_TechId_Cost = MyBase.Columns("supp_office_TechId_Cost")
            Me.columnsupp_Verified = MyBase.Columns("supp_Verified")
            Me.columnsupp_pretence_UniId = MyBase.Columns("supp_pretence_UniId")
            Me.columnsupp_Detailed = MyBase.Columns("supp_Detailed")
            Me.columnsupp_VAT_UniId = MyBase.Columns("supp_VAT_UniId")
            Me.columnsupp_NetPrice = MyBase.Columns("supp_NetPrice")
            Me.columnsupp_VATPrice = MyBase.Columns("supp_VATPrice")
            Me.columnsupp_PremiumPrice = MyBase.Columns("supp_PremiumPrice")
            Me.columnsupp_confirmed_user_TechId = MyBase.Columns("supp_confirmed_user_TechId")
            Me.columnsupp_ConfirmedDate = MyBase.Columns("supp_ConfirmedDate")
            ' Five more unprefixed keys, Szamlaszam through Foglalasszam, sit between the supp_
            ' and paymode_ groups. They follow the same rule of one lookup per field.
            Me.columnSzamlaszam = MyBase.Columns("Szamlaszam")
            Me.columnPartner = MyBase.Columns("Partner")
            Me.columnSzamlaKelte = MyBase.Columns("SzamlaKelte")
            Me.columnTeljesitesDatuma = MyBase.Columns("TeljesitesDatuma")
            Me.columnFoglalasszam = MyBase.Columns("Foglalasszam")
            ' The paymode_ group holds six keys, and the curr_ group that follows holds five. Both
            ' use the same name-to-field pattern as the larger blocks.
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_SysActive = MyBase.Columns("paymode_SysActive")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
            Me.columnpaymode_NameEng = MyBase.Columns("paymode_NameEng")
            Me.columnpaymode_NameGer = MyBase.Columns("paymode_NameGer")
            Me.columnpaymode_NameFr = MyBase.Columns("paymode_NameFr")
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            ' This is the largest block, 54 res_ keys running down to res_ResellerConsignee. Keys
            ' such as supp_res_TechId above and res_TechId here are distinct strings, each bound
            ' to its own field, so a value for one never lands in the other. Likewise, res_Program
            ' and res_program_UniId are separate keys with separate fields.
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_SysActive = MyBase.Columns("res_SysActive")
            Me.columnres_client_TechId_TourOperator = MyBase.Columns("res_client_TechId_TourOperator")
            Me.columnres_client_TechId_Sales = MyBase.Columns("res_client_TechId_Sales")
            Me.columnres_user_TechId = MyBase.Columns("res_user_TechId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_curr_UniId = MyBase.Columns("res_curr_UniId")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
            Me.columnres_restype_UniId = MyBase.Columns("res_restype_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_transtype_UniId = MyBase.Columns("res_transtype_UniId")
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_NumberSales = MyBase.Columns("res_NumberSales")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_ConditionalDate = MyBase.Columns("res_ConditionalDate")
            Me.columnres_DeadlineDate = MyBase.Columns("res_DeadlineDate")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Comment = MyBase.Columns("res_Comment")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Margin = MyBase.Columns("res_Margin")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_ContractPrinted = MyBase.Columns("res_ContractPrinted")
            Me.columnres_VoucherPrinted = MyBase.Columns("res_VoucherPrinted")
            Me.columnres_OrderFormPrinted = MyBase.Columns("res_OrderFormPrinted")
            Me.columnres_TravCondPrinted = MyBase.Columns("res_TravCondPrinted")
            Me.columnres_TravelTicketPrinted = MyBase.Columns("res_TravelTicketPrinted")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_ClientPostCode = MyBase.Columns("res_ClientPostCode")
            Me.columnres_ClientCity = MyBase.Columns("res_ClientCity")
            Me.columnres_ClientAddress = MyBase.Columns("res_ClientAddress")
            Me.columnres_ClientCountry_UniId = MyBase.Columns("res_ClientCountry_UniId")
            Me.columnres_ClientPhone = MyBase.Columns("res_ClientPhone")
            Me.columnres_ClientMobile = MyBase.Columns("res_ClientMobile")
            Me.columnres_ClientFax = MyBase.Columns("res_ClientFax")
            Me.columnres_ClientMail = MyBase.Columns("res_ClientMail")
            Me.columnres_Program = MyBase.Columns("res_Program")
            Me.columnres_ConfirmationPrinted = MyBase.Columns("res_ConfirmationPrinted")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
            Me.columnres_orgstatus_UniId = MyBase.Columns("res_orgstatus_UniId")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
            Me.columnres_ResellerAgent = MyBase.Columns("res_ResellerAgent")
            Me.columnres_ResellerConsignee = MyBase.Columns("res_ResellerConsignee")
            ' The final three keys, OsszBe, OsszKi and Fizetve, are unprefixed like the opening
            ' ones. After this line, every column field assigned in this method has been refreshed
            ' from the collection.
            Me.columnOsszBe = MyBase.Columns("OsszBe")
            Me.columnOsszKi = MyBase.Columns("OsszKi")
            Me.columnFizetve = MyBase.Columns("Fizetve")
        End Sub
        
    End Class
    
End Class
