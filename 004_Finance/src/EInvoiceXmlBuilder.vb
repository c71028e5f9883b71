''' <summary>
''' Turns one invoice held in an InvoiceDS into an XML document rooted at "szamla", by looking up
''' related rows through filtered DataViews. Build picks the invoice row, creates the root and
''' declaration, then appends the header ("fejlec"), the item list ("tetelek") and the summary
''' ("osszesites") in that order, and the output keeps that order. The item list is written by
''' EInvoiceDetailXmlBuilder, which shares this builder's XmlDocument rather than making its own.
''' Each lookup reads the first matching row, so a missing related row makes the build throw partway
''' through.
''' </summary>
Public Class EInvoiceXmlBuilder
    ''' <summary>
    ''' Gives a four-digit year, two-digit month and two-digit day joined by hyphens; every date
    ''' element in the header uses it.
    ''' </summary>
    Public Const DATE_FORMAT As String = "yyyy-MM-dd"

    Protected invoiceDS As InvoiceDS
    ''' <summary>
    ''' Created in Build and reused by every Build* method; the derived item builder replaces it
    ''' with the caller's document so all nodes belong to one XmlDocument.
    ''' </summary>
    Protected doc As Xml.XmlDocument
    ''' <summary>
    ''' Key of the invoice to export; used in every RowFilter that selects this invoice's own rows.
    ''' </summary>
    Protected inv_UniId As Integer
    ''' <summary>
    ''' Set only in Build, so the header and summary methods depend on Build having run first.
    ''' </summary>
    Private invoiceRow As InvoiceDS.istInvoiceRow

    Public Sub New(ByVal invoiceDS As InvoiceDS, ByVal inv_UniId As Integer)
        Me.invoiceDS = invoiceDS
        Me.inv_UniId = inv_UniId
    End Sub

    ''' <summary>
    ''' Returns the finished document; calling it again makes a new document and does not reuse the
    ''' earlier one.
    ''' </summary>
    Public Function Build() As Xml.XmlDocument
        Dim dv As New DataView(invoiceDS.istInvoice)
        ' For key 5 the filter reads "inv_UniId=5"; if no row matches, dv(0) throws and nothing is
        ' returned.
        dv.RowFilter = "inv_UniId=" & inv_UniId
        invoiceRow = dv(0).Row
        doc = New Xml.XmlDocument
        ' A Nothing reference child makes InsertBefore append, so the root becomes the document's
        ' only element.
        doc.InsertBefore(doc.CreateNode(Xml.XmlNodeType.Element, "szamla", Nothing), Nothing)
        ' The namespace is written as a plain attribute value, so the child elements created with
        ' no namespace still serialize without prefixes.
        doc.DocumentElement.Attributes.Append(doc.CreateAttribute("xmlns"))
        doc.DocumentElement.Attributes("xmlns").Value = "http://www.apeh.hu/2005/szamla"
        doc.DocumentElement.Attributes.Append(doc.CreateAttribute("xmlns:xsi"))
        doc.DocumentElement.Attributes("xmlns:xsi").Value = "http://www.w3.org/2001/XMLSchema-instance"
        ' Inserting before the document element puts the XML declaration first, even though the
        ' root was created earlier.
        doc.InsertBefore(doc.CreateXmlDeclaration("1.0", "UTF-8", Nothing), doc.DocumentElement)
        BuildHeader()
        ' The item list has to be appended after the header and before the summary; moving these
        ' calls changes the element order in the output.
        Dim detailBuilder As New EInvoiceDetailXmlBuilder(doc, invoiceDS, inv_UniId)
        detailBuilder.Build()
        BuildInvoiceSummary()
        Build = doc
    End Function

    ''' <summary>
    ''' Creates the single "fejlec" element that the three following methods find again by name, and
    ''' appends the seller, customer and invoice-info parts in that order.
    ''' </summary>
    Private Sub BuildHeader()
        Dim headerNode As Xml.XmlNode = doc.CreateNode(Xml.XmlNodeType.Element, "fejlec", Nothing)
        doc.DocumentElement.AppendChild(headerNode)
        BuildSeller()
        BuildCustomer()
        BuildInvoiceInfo()
    End Sub

    Private Sub BuildSeller()
        ' Takes the first center row with center_SysActive=1 as the seller; if several are active,
        ' only the first in view order is used.
        Dim dv As New DataView(invoiceDS.istCenter)
        dv.RowFilter = "center_SysActive=1"
        Dim centerRow As InvoiceDS.istCenterRow = dv(0).Row
        ' Each path like DocumentElement("fejlec")("elado") finds the first child with that name,
        ' so these lookups assume the element was created just once.
        doc.DocumentElement("fejlec").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "elado", Nothing))
        doc.DocumentElement("fejlec")("elado").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "nev", Nothing))
        doc.DocumentElement("fejlec")("elado")("nev").InnerText = centerRow.center_Name
        doc.DocumentElement("fejlec")("elado").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "adoszam", Nothing))
        doc.DocumentElement("fejlec")("elado")("adoszam").InnerText = centerRow.center_TaxNumber
        doc.DocumentElement("fejlec")("elado").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "cim", Nothing))
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "orszag", Nothing))
        doc.DocumentElement("fejlec")("elado")("cim")("orszag").InnerText = centerRow.center_Country
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "telepules", Nothing))
        doc.DocumentElement("fejlec")("elado")("cim")("telepules").InnerText = centerRow.center_City
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "irszam", Nothing))
        doc.DocumentElement("fejlec")("elado")("cim")("irszam").InnerText = centerRow.center_PostCode
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "kozternev", Nothing))
        ' The street text in the database is a single field. CaltaVik.Address supplies the
        ' street name and the street type as separate parts.
        Dim address As New CaltaVik.Address(centerRow.center_Address)
        doc.DocumentElement("fejlec")("elado")("cim")("kozternev").InnerText = address.Address
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "kozterjell", Nothing))
        doc.DocumentElement("fejlec")("elado")("cim")("kozterjell").InnerText = address.AddressType
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "hazszam", Nothing))
        ' House number, building, staircase and floor get a fixed "0" and the door an empty
        ' string, so the whole street text ends up in the name and type parts.
        doc.DocumentElement("fejlec")("elado")("cim")("hazszam").InnerText = "0"
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "epulet", Nothing))
        doc.DocumentElement("fejlec")("elado")("cim")("epulet").InnerText = "0"
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "lepcsohaz", Nothing))
        doc.DocumentElement("fejlec")("elado")("cim")("lepcsohaz").InnerText = "0"
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "emelet", Nothing))
        doc.DocumentElement("fejlec")("elado")("cim")("emelet").InnerText = "0"
        doc.DocumentElement("fejlec")("elado")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "ajto", Nothing))
        doc.DocumentElement("fejlec")("elado")("cim")("ajto").InnerText = ""
    End Sub

    ''' <summary>
    ''' Builds the buyer from three sources: the name, city, post code and street come from the
    ''' invoice row, the tax number from the client row, and the country name from the country row.
    ''' </summary>
    Private Sub BuildCustomer()
        Dim dvClient As New DataView(invoiceDS.istClient)
        ' Both filters use keys stored on the invoice row; if either referenced row is missing,
        ' the (0) index throws.
        dvClient.RowFilter = "client_UniId=" & invoiceRow.inv_client_UniId
        Dim clientRow As InvoiceDS.istClientRow = dvClient(0).Row
        Dim dvCountry As New DataView(invoiceDS.istCountry)
        dvCountry.RowFilter = "country_UniId=" & invoiceRow.inv_country_UniId
        Dim countryRow As InvoiceDS.istCountryRow = dvCountry(0).Row
        doc.DocumentElement("fejlec").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "vevo", Nothing))
        doc.DocumentElement("fejlec")("vevo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "nev", Nothing))
        ' The name is the one stored on the invoice, not the client table's, so it shows what was
        ' printed on the invoice.
        doc.DocumentElement("fejlec")("vevo")("nev").InnerText = invoiceRow.inv_Name
        doc.DocumentElement("fejlec")("vevo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "adoszam", Nothing))
        doc.DocumentElement("fejlec")("vevo")("adoszam").InnerText = clientRow.client_TAXNumber
        doc.DocumentElement("fejlec")("vevo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "cim", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "orszag", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim")("orszag").InnerText = countryRow.country_NameHun
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "telepules", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim")("telepules").InnerText = invoiceRow.inv_City
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "irszam", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim")("irszam").InnerText = invoiceRow.inv_PostCode
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "kozternev", Nothing))
        ' Parsed the same way as the seller's address, so both addresses use the same split into
        ' street name and street type.
        Dim address As New CaltaVik.Address(invoiceRow.inv_Address)
        doc.DocumentElement("fejlec")("vevo")("cim")("kozternev").InnerText = address.Address
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "kozterjell", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim")("kozterjell").InnerText = address.AddressType
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "hazszam", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim")("hazszam").InnerText = "0"
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "epulet", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim")("epulet").InnerText = "0"
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "lepcsohaz", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim")("lepcsohaz").InnerText = "0"
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "emelet", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim")("emelet").InnerText = "0"
        doc.DocumentElement("fejlec")("vevo")("cim").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "ajto", Nothing))
        doc.DocumentElement("fejlec")("vevo")("cim")("ajto").InnerText = ""
    End Sub

    ''' <summary>
    ''' Looks up the payment mode and currency rows by keys on the invoice, then writes number,
    ''' dates, payment mode, invoice type and currency name into "szamlainfo".
    ''' </summary>
    Private Sub BuildInvoiceInfo()
        Dim dvPaymode As New DataView(invoiceDS.istPaymentMode)
        dvPaymode.RowFilter = "paymode_UniId=" & invoiceRow.inv_paymode_UniId
        Dim paymodeRow As InvoiceDS.istPaymentModeRow = dvPaymode(0).Row

        Dim dvCurrency As New DataView(invoiceDS.istCurrency)
        dvCurrency.RowFilter = "curr_UniId=" & invoiceRow.inv_curr_UniId
        Dim currencyRow As InvoiceDS.istCurrencyRow = dvCurrency(0).Row

        doc.DocumentElement("fejlec").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "szamlainfo", Nothing))
        doc.DocumentElement("fejlec")("szamlainfo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "sorszam", Nothing))
        doc.DocumentElement("fejlec")("szamlainfo")("sorszam").InnerText = invoiceRow.inv_Number
        doc.DocumentElement("fejlec")("szamlainfo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "kuladohiv", Nothing))
        ' Always written as "0"; nothing in this class sets any other value.
        doc.DocumentElement("fejlec")("szamlainfo")("kuladohiv").InnerText = "0"
        doc.DocumentElement("fejlec")("szamlainfo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "kialldatum", Nothing))
        doc.DocumentElement("fejlec")("szamlainfo")("kialldatum").InnerText = invoiceRow.inv_MakeOutDate.ToString(DATE_FORMAT)
        doc.DocumentElement("fejlec")("szamlainfo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "teljdatum", Nothing))
        doc.DocumentElement("fejlec")("szamlainfo")("teljdatum").InnerText = invoiceRow.inv_FulFilmentDate.ToString(DATE_FORMAT)
        doc.DocumentElement("fejlec")("szamlainfo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "fizhatarido", Nothing))
        ' Reads the same column as the fulfilment date, so the two elements always hold equal
        ' text.
        doc.DocumentElement("fejlec")("szamlainfo")("fizhatarido").InnerText = invoiceRow.inv_FulFilmentDate.ToString(DATE_FORMAT)
        doc.DocumentElement("fejlec")("szamlainfo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "fizmod", Nothing))
        doc.DocumentElement("fejlec")("szamlainfo")("fizmod").InnerText = paymodeRow.paymode_NameHun
        doc.DocumentElement("fejlec")("szamlainfo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "szamlatipusa", Nothing))
        ' The type text comes from the storno and correction keys; see GetInvoiceType.
        doc.DocumentElement("fejlec")("szamlainfo")("szamlatipusa").InnerText = GetInvoiceType()
        doc.DocumentElement("fejlec")("szamlainfo").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "penznem", Nothing))
        doc.DocumentElement("fejlec")("szamlainfo")("penznem").InnerText = currencyRow.curr_Name
    End Sub

    ''' <summary>
    ''' Writes one VAT block with id "1" and an empty body, then the totals; the gross total is the
    ''' stored invoice price and the net total is found by subtracting.
    ''' </summary>
    Private Sub BuildInvoiceSummary()
        doc.DocumentElement.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "osszesites", Nothing))
        doc.DocumentElement("osszesites").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "afarovat", Nothing))
        doc.DocumentElement("osszesites")("afarovat").Attributes.Append(doc.CreateAttribute("id"))
        doc.DocumentElement("osszesites")("afarovat").Attributes("id").Value = "1"

        doc.DocumentElement("osszesites").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "vegosszeg", Nothing))
        doc.DocumentElement("osszesites")("vegosszeg").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "nettoarossz", Nothing))
        ' Net is gross minus the summed VAT of the invoice: with inv_Price 12700 and VAT rows
        ' totalling 2700 it writes 10000. The value goes through Double, so its text form follows
        ' the current culture's decimal separator.
        doc.DocumentElement("osszesites")("vegosszeg")("nettoarossz").InnerText = (CDbl(invoiceRow.inv_Price) - CDbl(GetVatPriceSum())).ToString
        doc.DocumentElement("osszesites")("vegosszeg").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "afaertekossz", Nothing))
        ' GetVatPriceSum runs again here and filters the VAT table a second time; both calls see
        ' the same rows, so net plus VAT equals gross.
        doc.DocumentElement("osszesites")("vegosszeg")("afaertekossz").InnerText = GetVatPriceSum().ToString
        doc.DocumentElement("osszesites")("vegosszeg").AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "bruttoarossz", Nothing))
        doc.DocumentElement("osszesites")("vegosszeg")("bruttoarossz").InnerText = invoiceRow.inv_Price.ToString
    End Sub

    ''' <summary>
    ''' Storno is checked first, so an invoice whose storno and correction keys are both positive is
    ''' reported as storno; a zero key means the link is not set.
    ''' </summary>
    Private Function GetInvoiceType() As String
        If invoiceRow.inv_inv_UniId_Storno > 0 Then
            Return "sztornó"
        ElseIf invoiceRow.inv_inv_UniId_Correction > 0 Then
            Return "helyesbítő"
        Else
            Return "normál"
        End If
    End Function

    ''' <summary>
    ''' Adds invvat_VATPrice over all of this invoice's VAT rows in Decimal; with no rows the result
    ''' is 0, and the net total then equals the gross.
    ''' </summary>
    Private Function GetVatPriceSum() As Decimal
        Dim dvVat As New DataView(invoiceDS.istInvoiceVAT)
        dvVat.RowFilter = "invvat_inv_UniId=" & inv_UniId
        Dim rowView As DataRowView
        Dim vatRow As InvoiceDS.istInvoiceVATRow
        Dim sumVatPrice As Decimal = 0
        For Each rowView In dvVat
            vatRow = rowView.Row
            sumVatPrice += vatRow.invvat_VATPrice
        Next
        Return sumVatPrice
    End Function
End Class

''' <summary>
''' Appends one "tetel" per detail row of the invoice into the document the parent builder created;
''' it inherits the parent only to reuse its data set, key and document fields.
''' </summary>
Public Class EInvoiceDetailXmlBuilder
    Inherits EInvoiceXmlBuilder

    Public Sub New(ByVal invoiceDoc As Xml.XmlDocument, ByVal invoiceDS As InvoiceDS, ByVal inv_UniId As Integer)
        MyBase.New(invoiceDS, inv_UniId)
        ' Replaces the document set by the base constructor path with the caller's one; nodes made
        ' by another XmlDocument could not be appended to it.
        doc = invoiceDoc
    End Sub

    ''' <summary>
    ''' Hides the parent's Build function and returns nothing; it only adds to the shared document,
    ''' which must already have its root element.
    ''' </summary>
    Public Sub Build()
        Dim dvDetail As New DataView(invoiceDS.istInvoiceDetail)
        dvDetail.RowFilter = "invdet_inv_UniId=" & inv_UniId
        Dim detailRow As InvoiceDS.istInvoiceDetailRow
        Dim itemIndex As Integer = 0
        ' The "tetelek" element is created even when the invoice has no detail rows, leaving it
        ' empty.
        doc.DocumentElement.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "tetelek", Nothing))
        For Each rowView As DataRowView In dvDetail
            detailRow = rowView.Row
            Dim dvVat As New DataView(invoiceDS.istVAT)
            ' Each item's VAT rate is read by the key on its detail row; a missing VAT row makes
            ' dv(0) throw and stops the build with the list half written.
            dvVat.RowFilter = "vat_UniId=" & detailRow.invdet_vat_UniId
            Dim vatRow As InvoiceDS.istVATRow = dvVat(0).Row
            ' Ids start at 1 and follow the view's row order: three detail rows give ids 1, 2 and
            ' 3.
            itemIndex += 1
            Dim itemNode As Xml.XmlNode = doc.CreateNode(Xml.XmlNodeType.Element, "tetel", Nothing)
            doc.DocumentElement("tetelek").AppendChild(itemNode)
            itemNode.Attributes.Append(doc.CreateAttribute("id"))
            itemNode.Attributes("id").Value = itemIndex.ToString
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "termeknev", Nothing))
            itemNode("termeknev").InnerText = detailRow.invdet_Name
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "besorszam", Nothing))
            ' The classification number is always written empty.
            itemNode("besorszam").InnerText = ""
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "mennyegys", Nothing))
            itemNode("mennyegys").InnerText = detailRow.realserv_Sign
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "menny", Nothing))
            itemNode("menny").InnerText = detailRow.invdet_Amount.ToString
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "nettoegysegar", Nothing))
            itemNode("nettoegysegar").InnerText = detailRow.invdet_NetPrice.ToString
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "bruttoegysegar", Nothing))
            ' vat_Multiply holds the rate as a fraction. For example, 1000 × (1 + 0.27) gives
            ' 1270.
            itemNode("bruttoegysegar").InnerText = (detailRow.invdet_NetPrice * (1 + vatRow.vat_Multiply)).ToString
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "nettoar", Nothing))
            ' Line net is unit net times quantity: 1000 × 3 gives 3000. The VAT amount and the
            ' line gross below are read from stored columns rather than worked out from these
            ' values.
            itemNode("nettoar").InnerText = (detailRow.invdet_NetPrice * detailRow.invdet_Amount).ToString
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "afakulcs", Nothing))
            ' The rate in percent: 0.27 gives 27.
            itemNode("afakulcs").InnerText = (vatRow.vat_Multiply * 100).ToString
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "afaertek", Nothing))
            ' VATSum is read from the detail row as stored; this builder does not check it against
            ' nettoar and afakulcs.
            itemNode("afaertek").InnerText = detailRow.VATSum.ToString
            itemNode.AppendChild(doc.CreateNode(Xml.XmlNodeType.Element, "bruttoar", Nothing))
            ' The stored gross line price is written as is, so a rounding difference from net plus
            ' VAT is passed through unchanged.
            itemNode("bruttoar").InnerText = detailRow.invdet_GrossPrice.ToString
        Next
    End Sub
End Class
