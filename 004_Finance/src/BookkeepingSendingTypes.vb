Partial Public MustInherit Class BookkeepingSending

#Region " Fields of the document being sent "

    ' Supplier invoices (SaveSupplierDS)
    Protected nSupp_UniId As Integer
    Protected nev As String
    Protected kiEgysegAr, kiAfaAr, kiNetAr, kiArHUF, VATPriceField As Decimal
    Protected VegKiSzamlaAFA, FizetesiHatarido, TeljesitesDatuma, SzamlaSzamElmaradasaDatuma As Date
    Protected lBizChage, lire, KiSzamlaAFA, sActualPosition, sActualReservation, sComment As String
    Protected fizmod As Integer
    Protected Partnerszamla, EMegjegyzes, ceCalsaroAfaKod, StCell As String
    Protected Storno As Boolean
    Protected FtPositionNumber As String

    ' Customer invoices (SaveInvoiceDS)
    Protected inv_UniId, invdet_UniId, inv_res_UniId, inv_paymode_UniId As Integer
    Protected Reservationszam, InvoicePositionNumber As String
    Protected Hataridm_dt, FelszolgaltatasiDatum As Date
    Protected SzolgaltatasNev, VAT, XmlAdoEllenorzesNev As String
    Protected FizetendoOsszeg, FizetendoOsszegEuroAtszamitva As Decimal

    ' Clients and realized services (SaveClient, HandleTaxAndRegFee, SaveInvoiceVat)
    Protected ClientName, ClientData, Ledgernum_ServiceFee As String
    Protected RealizeServiceIsTax, RealizeServiceIsRegFee As Boolean
    Protected nettoKarton, bruttoKarton, DebitCreditSign, LastPriceVatvalue, LastPriceExVatvalue As Decimal

    ' Insurance invoices and insurances (SaveInsuranceInvoiceDS, SaveInsurance)
    Protected kod, teteldarab As Decimal
    Protected feltolto, ugyfelirszam, ugyfelvaros, ugyfelcim As String
    Protected kiegeszites, emeltszamlaszoveg As String
    Protected elungedelmezett, bank_nev As String
    Protected eseddat As Date
    Protected attetnetosszeg As Decimal
    Protected nemetfizetett_netosszeg, ossz_kedvezmeny_egysegarban, netto_alapdij_devizaban, netto_ugy_kezelesi_koltseg As Decimal
    Protected bsp_md, bsp_storno_md As Boolean

    ' The dates GetDate hands out per type
    Protected advdate, invdate As Date

    ' The Kontir record (BookkeepingSendingKontir)
    Protected KulcsAfaEgyediAzonosito As String
    Protected SzamlaLeiras_General As String

#End Region

#Region " The same fields under the names of the checks and the document routines "

    ' CheckErrors and the Likvid fields (Partnernev, Sorszam...), the supplier routine (sPartnerName, lHID...) and the
    ' invoice routine (EloadoNev, forrasazonosito, PenznemNeve, LedgerNumber1...) and the Kontir record (Bizonylat_PartnerNev...) name the columns that the cash receipt routine and the
    ' export files hold as a, b, c, k, w, p, q and s: each name is that column.

    Protected Property Partnernev() As String
        Get
            Return a
        End Get
        Set(ByVal value As String)
            a = value
        End Set
    End Property

    Protected Property sPartnerName() As String
        Get
            Return a
        End Get
        Set(ByVal value As String)
            a = value
        End Set
    End Property

    Protected Property EloadoNev() As String
        Get
            Return a
        End Get
        Set(ByVal value As String)
            a = value
        End Set
    End Property

    Protected Property Sorszam() As String
        Get
            Return b
        End Get
        Set(ByVal value As String)
            b = value
        End Set
    End Property

    Protected Property lHID() As String
        Get
            Return b
        End Get
        Set(ByVal value As String)
            b = value
        End Set
    End Property

    Protected Property forrasazonosito() As String
        Get
            Return b
        End Get
        Set(ByVal value As String)
            b = value
        End Set
    End Property

    Protected Property Osszeg() As Decimal
        Get
            Return c
        End Get
        Set(ByVal value As Decimal)
            c = value
        End Set
    End Property

    Protected Property lNetto() As Decimal
        Get
            Return c
        End Get
        Set(ByVal value As Decimal)
            c = value
        End Set
    End Property

    Protected Property osszegvat() As Decimal
        Get
            Return c
        End Get
        Set(ByVal value As Decimal)
            c = value
        End Set
    End Property

    Protected Property FokonyviSzam() As String
        Get
            Return k
        End Get
        Set(ByVal value As String)
            k = value
        End Set
    End Property

    Protected Property lLedgerNum() As String
        Get
            Return k
        End Get
        Set(ByVal value As String)
            k = value
        End Set
    End Property

    Protected Property LedgerNumber1() As String
        Get
            Return k
        End Get
        Set(ByVal value As String)
            k = value
        End Set
    End Property

    Protected Property FokonyviSzam2() As String
        Get
            Return w
        End Get
        Set(ByVal value As String)
            w = value
        End Set
    End Property

    Protected Property ErrorOccurance() As String
        Get
            Return w
        End Get
        Set(ByVal value As String)
            w = value
        End Set
    End Property

    Protected Property Jogcim() As String
        Get
            Return w
        End Get
        Set(ByVal value As String)
            w = value
        End Set
    End Property

    Protected Property Valutanem() As String
        Get
            Return p
        End Get
        Set(ByVal value As String)
            p = value
        End Set
    End Property

    Protected Property kiPenznem() As String
        Get
            Return p
        End Get
        Set(ByVal value As String)
            p = value
        End Set
    End Property

    Protected Property PenznemNeve() As String
        Get
            Return p
        End Get
        Set(ByVal value As String)
            p = value
        End Set
    End Property

    Protected Property Arfolyam() As Decimal
        Get
            Return q
        End Get
        Set(ByVal value As Decimal)
            q = value
        End Set
    End Property

    Protected Property kiAFA() As Decimal
        Get
            Return q
        End Get
        Set(ByVal value As Decimal)
            q = value
        End Set
    End Property

    Protected Property fizetett_arfolyam() As Decimal
        Get
            Return q
        End Get
        Set(ByVal value As Decimal)
            q = value
        End Set
    End Property

    Protected Property PartnerAzonosito() As String
        Get
            Return s
        End Get
        Set(ByVal value As String)
            s = value
        End Set
    End Property

    Protected Property sPartnerKod() As String
        Get
            Return s
        End Get
        Set(ByVal value As String)
            s = value
        End Set
    End Property

    Protected Property PartnerKod() As String
        Get
            Return s
        End Get
        Set(ByVal value As String)
            s = value
        End Set
    End Property

    Protected Property Bizonylat_PartnerNev() As String
        Get
            Return a
        End Get
        Set(ByVal value As String)
            a = value
        End Set
    End Property

    Protected Property Fokonyviszam_Afasszamla_Jele_Bizonylatszam() As String
        Get
            Return b
        End Get
        Set(ByVal value As String)
            b = value
        End Set
    End Property

    Protected Property SzamlaOsszeg_BruttoAfaval() As Decimal
        Get
            Return c
        End Get
        Set(ByVal value As Decimal)
            c = value
        End Set
    End Property

    Protected Property TeljesitesKti_Szamlatukorfokonyviszam() As String
        Get
            Return k
        End Get
        Set(ByVal value As String)
            k = value
        End Set
    End Property

    Protected Property TeljesitesNagyKonyv_Szamlatukorfokonyviszam() As String
        Get
            Return w
        End Get
        Set(ByVal value As String)
            w = value
        End Set
    End Property

    ' The Likvid and DradeBex writers read the supplier's and the invoice's item and dates as the columns that the cash
    ' receipt routine fills: net j, VAT m, VAT ledger l, what is invoiced r, VAT code ae, booking f, position g,
    ' comment v, plant code t, fulfilment date h, make-out date i.

    Protected Property NetPrice() As Decimal
        Get
            Return j
        End Get
        Set(ByVal value As Decimal)
            j = value
        End Set
    End Property

    Protected Property VATPrice() As Decimal
        Get
            Return m
        End Get
        Set(ByVal value As Decimal)
            m = value
        End Set
    End Property

    Protected Property lAfaKonto() As String
        Get
            Return l
        End Get
        Set(ByVal value As String)
            l = value
        End Set
    End Property

    Protected Property ItemDescription() As String
        Get
            Return r
        End Get
        Set(ByVal value As String)
            r = value
        End Set
    End Property

    Protected Property AFAKod() As String
        Get
            Return ae
        End Get
        Set(ByVal value As String)
            ae = value
        End Set
    End Property

    Protected Property d1() As Date
        Get
            Return h
        End Get
        Set(ByVal value As Date)
            h = value
        End Set
    End Property

    Protected Property TeljesitesiIdoszakTol() As Date
        Get
            Return h
        End Get
        Set(ByVal value As Date)
            h = value
        End Set
    End Property

    Protected Property Teljesites() As DateTime
        Get
            Return h
        End Get
        Set(ByVal value As DateTime)
            h = value
        End Set
    End Property

    Protected Property d2() As Date
        Get
            Return i
        End Get
        Set(ByVal value As Date)
            i = value
        End Set
    End Property

    Protected Property lBooking() As String
        Get
            Return f
        End Get
        Set(ByVal value As String)
            f = value
        End Set
    End Property

    Protected Property lPosition() As String
        Get
            Return g
        End Get
        Set(ByVal value As String)
            g = value
        End Set
    End Property

    Protected Property sMegjegyzes() As String
        Get
            Return v
        End Get
        Set(ByVal value As String)
            v = value
        End Set
    End Property

    Protected Property sPlantCode() As String
        Get
            Return t
        End Get
        Set(ByVal value As String)
            t = value
        End Set
    End Property

    Protected Property makeoutdate() As String
        Get
            Return i.ToShortDateString
        End Get
        Set(ByVal value As String)
            i = CDate(value)
        End Set
    End Property

    ' The insurance invoice routine's partner, number, amount, booking, position, dates, ledger numbers, currency, rate,
    ' item and payment kind are the same columns.

    Protected Property elvhelynev() As String
        Get
            Return a
        End Get
        Set(ByVal value As String)
            a = value
        End Set
    End Property

    Protected Property bizonylatszam() As String
        Get
            Return b
        End Get
        Set(ByVal value As String)
            b = value
        End Set
    End Property

    Protected Property bookkeeping_customer_price() As Decimal
        Get
            Return c
        End Get
        Set(ByVal value As Decimal)
            c = value
        End Set
    End Property

    Protected Property foglalasszam() As String
        Get
            Return f
        End Get
        Set(ByVal value As String)
            f = value
        End Set
    End Property

    Protected Property rendelesszam() As String
        Get
            Return g
        End Get
        Set(ByVal value As String)
            g = value
        End Set
    End Property

    Protected Property teljesitesidatumtol() As Date
        Get
            Return h
        End Get
        Set(ByVal value As Date)
            h = value
        End Set
    End Property

    Protected Property bizonylatkeszites() As Date
        Get
            Return i
        End Get
        Set(ByVal value As Date)
            i = value
        End Set
    End Property

    Protected Property bizonylatsorszamtomb() As String
        Get
            Return k
        End Get
        Set(ByVal value As String)
            k = value
        End Set
    End Property

    Protected Property penznem() As String
        Get
            Return p
        End Get
        Set(ByVal value As String)
            p = value
        End Set
    End Property

    Protected Property dev_szorzo() As Decimal
        Get
            Return q
        End Get
        Set(ByVal value As Decimal)
            q = value
        End Set
    End Property

    Protected Property tetelnev() As String
        Get
            Return r
        End Get
        Set(ByVal value As String)
            r = value
        End Set
    End Property

    Protected Property bizonylattipus() As String
        Get
            Return s
        End Get
        Set(ByVal value As String)
            s = value
        End Set
    End Property

    Protected Property vevobizonylatszam() As String
        Get
            Return w
        End Get
        Set(ByVal value As String)
            w = value
        End Set
    End Property

    ' The Kontir record's net, VAT, VAT rate, VAT ledger and description are the item's values that the
    ' supplier routine (NetPrice, VATPrice, VATPriceField, lAfaKonto) and the invoice routine (netaosszeg,
    ' afaosszeg, ATC, LedgerNumber2, ItemDescription) set; its reference is the one the other formats write,
    ' its VAT date the supplier's VAT date or the invoice's (inv_VATDate).

    Protected Property netaosszeg() As Decimal
        Get
            Return NetPrice
        End Get
        Set(ByVal value As Decimal)
            NetPrice = value
        End Set
    End Property

    ' The item amount that the checks add up to the document's total and the Likvid item rows write (netosszeg) is the
    ' item's gross that the invoice routine sets (FizetendoOsszeg) and the insurance routine sets under this name.
    Protected Property netosszeg() As Decimal
        Get
            Return FizetendoOsszeg
        End Get
        Set(ByVal value As Decimal)
            FizetendoOsszeg = value
        End Set
    End Property

    ' The document amount and the item's net and VAT that the checks add up (bsp_netosszeg for a receipt,
    ' nettobiztositas + penzugylogo for a supplier invoice's item) are the receipt's amount (c) and the item's net and
    ' VAT that the supplier routine sets (NetPrice, VATPrice); the insurance routines set them under these names.
    Protected Property bsp_netosszeg() As Decimal
        Get
            Return c
        End Get
        Set(ByVal value As Decimal)
            c = value
        End Set
    End Property

    Protected Property nettobiztositas() As Decimal
        Get
            Return NetPrice
        End Get
        Set(ByVal value As Decimal)
            NetPrice = value
        End Set
    End Property

    Protected Property penzugylogo() As Decimal
        Get
            Return VATPrice
        End Get
        Set(ByVal value As Decimal)
            VATPrice = value
        End Set
    End Property

    Protected Property SzamlaOsszeg_Netto() As Decimal
        Get
            Return NetPrice
        End Get
        Set(ByVal value As Decimal)
            NetPrice = value
        End Set
    End Property

    Protected Property afaosszeg() As Decimal
        Get
            Return VATPrice
        End Get
        Set(ByVal value As Decimal)
            VATPrice = value
        End Set
    End Property

    Protected Property TeljesitesAfasszamlaAfaja() As Decimal
        Get
            Return VATPrice
        End Get
        Set(ByVal value As Decimal)
            VATPrice = value
        End Set
    End Property

    Protected Property ATC() As Decimal
        Get
            Return VATPriceField
        End Get
        Set(ByVal value As Decimal)
            VATPriceField = value
        End Set
    End Property

    Protected Property SzamlaAfakulcs() As Decimal
        Get
            Return VATPriceField
        End Get
        Set(ByVal value As Decimal)
            VATPriceField = value
        End Set
    End Property

    Protected Property LedgerNumber2() As String
        Get
            Return lAfaKonto
        End Get
        Set(ByVal value As String)
            lAfaKonto = value
        End Set
    End Property

    Protected Property TeljesitesAfasszamlaFokonyviSzam() As String
        Get
            Return lAfaKonto
        End Get
        Set(ByVal value As String)
            lAfaKonto = value
        End Set
    End Property

    Protected Property Szamlaleiras() As String
        Get
            Return ItemDescription
        End Get
        Set(ByVal value As String)
            ItemDescription = value
        End Set
    End Property

    Protected ReadOnly Property Hivatkozasiszam() As String
        Get
            Return GetHivatkozasiszam(type)
        End Get
    End Property

    Protected Property ADOVizsgalatElokeszitesehezAdatok() As String
        Get
            Return AfaKonyv_Denatum
        End Get
        Set(ByVal value As String)
            VegKiSzamlaAFA = CDate(value)
        End Set
    End Property

    Protected ReadOnly Property AfaKonyv_Denatum() As String
        Get
            If VegKiSzamlaAFA = Nothing Then Return Nothing
            Return VegKiSzamlaAFA.ToShortDateString
        End Get
    End Property

#End Region


    ''' <summary>
    ''' The kinds of documents sent, numbered as the type numbers the models switch on
    ''' (BookkeepingSending.ElolegSzamla = 0 ... PenzugyiElszamolasKulfoldi = 14).
    ''' </summary>
    Protected Enum BookkeepingType
        Advance_Interior = 0
        Advance_Exterior = 1
        Supplier_Interior = 2
        Supplier_Exterior = 3
        Customer_Interior = 4
        Customer_Exterior = 5
        CashReceipt_Incomes = 6
        CashReceipt_Outgoing = 7
        CashReceipt_Bank = 8
        CashReceipt_Credit = 9
        CashReceipt_QUALARACredit = 10
        CashReceipt_FAPCredit = 11
        InsuranceInvoice = 12
        SettlementInterior = 13
        SettlementExterior = 14
    End Enum

    ''' <summary>
    ''' The steps of sending and closing, in the type numbers above; AdvanceInvoice and
    ''' AnnualInvoice are InvoiceType.ElolegVisszavetel and FoglalasonSzereploBiztositas.
    ''' </summary>
    Protected Enum BookConst
        ProviderInvoice = 0
        ProviderCorrection = 1
        SupplierInvoice = 2
        SupplierCorrection = 3
        CustomerInvoice = 4
        CustomerCorrection = 5
        Cash = 6
        Giro = 7
        CreditCard = 8
        TravelCheck = 9
        Insurance = 12
        SupplierBonus = 13
        SupplierBonusModify = 14
        AdvanceInvoice = 15
        AnnualInvoice = 16
    End Enum

    ''' <summary>The Kontir record kinds, in the type numbers above.</summary>
    Protected Enum BookkeepingSendingType
        Bejovo_Szamla_Szallito_Kovetkeles = 2
        Bejovo_Szamla_Vevo_Tartozas = 3
        Kimeno_Szamla_Eladoi_Kovetkeles = 4
        Kimeno_Szamla_Eladoi_Tartozas = 5
        Elemi_Szoveges_Bizonylat = 6
        Ervenyesites = 7
        Targyi_Eszkoz_Bizonylat = 8
    End Enum

End Class

''' <summary>A document misses fields the export needs: its type, element id and the missing field names.</summary>
Public Class BKSEmptyFieldException
    Inherits Exception

    Public ReadOnly Type As Integer
    Public ReadOnly ElementId As Integer
    Public ReadOnly Fields As ArrayList

    Public Sub New(ByVal Type As Integer, ByVal ElementId As Integer, ByVal Fields As ArrayList)
        MyBase.New("Hiányzó mezők: " & String.Join(", ", Fields.ToArray()))
        Me.Type = Type
        Me.ElementId = ElementId
        Me.Fields = Fields
    End Sub
End Class

''' <summary>A Likvid record could not be written in its fixed layout.</summary>
Public Class BKSLikvidException
    Inherits Exception

    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
