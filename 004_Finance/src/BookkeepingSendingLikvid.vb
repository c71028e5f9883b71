' Builds a fixed-width text export (likvid.txt) of bookkeeping documents in four record kinds:
' PU_BIZ document headers, PU_BTET document items, FK_TETEL ledger lines and PU_ESED due-date
' lines. BeforeSending zeroes every counter, creates the lists and opens the file. AfterSaving
' then turns the current field values into the lines for one item, each tagged with the current
' PU_BIZ_ID. AfterSending writes the sections grouped under their PU_BIZ headers, checking each
' line's length, after a header whose record count is only known once the PU_BIZ section is built.
' The Create methods read instance fields rather than parameters, so extra tax and service lines
' are made by swapping those fields and restoring them.
Imports CaltaVik.Globals

Public Class BookkeepingSendingLikvid

    Inherits BookkeepingSending

#Region " Properties file parameters "

    ''' <summary>
    ''' Keys looked up in Props by WriteHeader for the company name, sending-system and version
    ''' lines of the header.
    ''' </summary>
    Const PropCegnev As String = "cegnev"
    Const PropFeladoRendszer As String = "feladorendszer"
    Const Verzio As String = "verzio"

#End Region

#Region " Errors "

    Const ErrorToLongLine As String = " sor hossza nem megfelelő!"

#End Region

#Region " VAriables "

    ''' <summary>
    ''' Each list holds two-element ArrayLists: item 0 is the finished fixed-width line and item 1
    ''' the PU_BIZ_ID of the document it belongs to, which the Write methods match to group lines
    ''' under their header.
    ''' </summary>
    Dim PU_BIZ As ArrayList
    Dim PU_BTET As ArrayList
    Dim FK_TETEL As ArrayList
    Dim PU_ESED As ArrayList

    ''' <summary>
    ''' Running IDs, zeroed in BeforeSending. PU_BIZ_ID moves only when a new document starts and
    ''' PU_BTET_ID on every AddPU_BTET. FK_TETEL_ID moves once per ledger line that is kept, because
    ''' it is stepped back whenever a Create call returns Nothing.
    ''' </summary>
    Dim PU_BIZ_ID As Integer
    Dim PU_BTET_ID As Integer
    Dim FK_TETEL_ID As Integer

    ''' <summary>
    ''' FileContent buffers every section line so that the header, which needs Count, can be written
    ''' first; Count ends up as the number of PU_BIZ lines.
    ''' </summary>
    Dim FileContent As ArrayList
    Dim Count As Integer
    ''' <summary>
    ''' PU_BTET_Sorszam restarts at 1 for each new document. The FK_TETEL Afa and Alap numbers run
    ''' separately and restart after each AddFK_TETEL batch, and PU_BTET_Old_Id holds the PU_BTET_ID
    ''' seen at the end of the previous batch.
    ''' </summary>
    Dim PU_BTET_Sorszam As Integer
    Dim FK_TETEL_Alap_Sorszam As Integer
    Dim FK_TETEL_Afa_Sorszam As Integer
    Dim PU_BTET_Old_Id As Integer

    ' The fields of the record being written.
    Dim Id As Integer
    ''' <summary>
    ''' The Create methods take only the type, so every value they write comes from these fields or
    ''' the base class; to write a variant line a caller sets a field, builds the line, then
    ''' restores the field.
    ''' </summary>
    Dim inverse_flag As Boolean
    Dim szlaszamdat, teljdat, fizhatido, kiegdat, esed As Date
    Dim szamlaszam, valnem, biz_megnev, megjegyz, postabankszamla, Megjelolt, megbizo_nev, kiegnyelv_G As String
    Dim fizazon, befizazon, kifizazon, fiz_megnev, megnev, tetel_megnev, afa_szazalek, afakulcs, afakod_logist, loc_afakod As String
    ''' <summary>
    ''' Starts as an empty string so the IndexOf("REP") checks on it always have an instance to
    ''' search.
    ''' </summary>
    Dim megb As String = ""
    Dim Afaert, afaert_Alap, Beszerzesier, osszerteke, postabankosszeg As Decimal

#End Region

    ''' <summary>
    ''' The document kinds in the type numbers of BookkeepingSending: advance (kf), customer (ks)
    ''' and supplier (as) invoices, cash receipts and settlements.
    ''' </summary>
    Private Enum RealizeType
        kfreal = 0
        kfsup = 1
        asreal = 2
        asadv = 3
        ksreal = 4
        kssup = 5
        PaymentSup = 6
        PaymentCust = 7
        ''' <summary>
        ''' kate (8) is matched by its number in several Select statements below, as are 6 to 11 in
        ''' GetIktatokonyv.
        ''' </summary>
        kate = 8
        kete = 9
        ladv = 10
        lrec = 11
        KH_Realize = 12
    End Enum

    ''' <summary>
    ''' Path.Combine drops the earlier parts when DirName is rooted, so an absolute DirName is used
    ''' as given; otherwise the file lands under the process's current directory.
    ''' </summary>
    Public Sub New(ByVal DirName As String, ByRef Connection As SqlClient.SqlConnection, ByRef DS As BookkeepingDS, ByVal DateFrom As Date, ByVal DateTo As Date)
        MyBase.New(DirName, Connection, DS, DateFrom, DateTo)
        FileName = IO.Path.Combine(IO.Directory.GetCurrentDirectory, DirName, "likvid.txt")
    End Sub

    ''' <summary>
    ''' Strips percent signs from afa_szazalek: "27%" becomes "27 " and then "27" after Trim. VB
    ''' compares an empty string equal to Nothing, so both Nothing and "" give "".
    ''' </summary>
    Private Function GetAfaKey() As String
        If Me.afa_szazalek <> Nothing Then
            Dim tmp As String
            tmp = Me.afa_szazalek.Replace("%", " ")
            Return tmp.Trim
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Picks the V or S flag written twice into the PU_BIZ line. kf and ks types map straight to V
    ''' and as types to S. For payments the first identifier found wins: fizazon or kifizazon give V
    ''' and befizazon gives S; with none set, PaymentSup gives V and PaymentCust gives S. Type 8
    ''' falls back to the sign of osszeg, so osszeg -50 with no identifiers gives S. Every other
    ''' case, including type 8 with osszeg 0, drops out to the padded blank.
    ''' </summary>
    Private Function IsSupplierOrCustomer(ByVal Type As Integer) As Char

        Select Case Type
            Case RealizeType.kfreal, RealizeType.kfsup, RealizeType.ksreal, RealizeType.kssup
                Return "V"c
            Case RealizeType.asreal, RealizeType.asadv
                Return "S"c
            Case RealizeType.PaymentSup, RealizeType.PaymentCust
                ' A blank identifier counts as missing here, since an empty string compares equal
                ' to Nothing.
                If Me.fizazon <> Nothing Then
                    Return "V"c
                End If
                If Me.kifizazon <> Nothing Then
                    Return "V"c
                End If
                If Me.befizazon <> Nothing Then
                    Return "S"c
                Else
                    Select Case Type
                        Case RealizeType.PaymentSup
                            Return "V"c
                        Case RealizeType.PaymentCust
                            Return "S"c
                    End Select
                End If
            Case 8
                If Me.fizazon <> Nothing Then
                    Return "V"c
                End If
                If Me.kifizazon <> Nothing Then
                    Return "V"c
                End If
                If Me.befizazon <> Nothing Then
                    Return "S"c
                End If
                If Me.osszeg > 0 Then
                    Return "V"c
                End If
                If Me.osszeg < 0 Then
                    Return "S"c
                End If
        End Select

        Return FillRemainders("", 1)

    End Function

    ''' <summary>
    ''' Builds the register code: prefix V for ks, S for as and P for types 6 to 11, and none for kf
    ''' types and 12, followed by iktatokonyv. The field itself is reassigned, so a value longer
    ''' than three characters loses its first character on each call until it is three long. For
    ''' example, "ABCD" becomes "BCD" on the first call and then stays that way, so a ks type gets
    ''' "VBCD".
    ''' </summary>
    Private Function GetIktatokonyv(ByVal Type As Integer) As String
        Dim retStr As String = ""

        Select Case Type
            Case RealizeType.ksreal, RealizeType.kssup
                retStr = "V"
            Case RealizeType.asreal, RealizeType.asadv
                retStr = "S"
            Case 6, 7, 8, 9, 10, 11
                retStr = "P"
        End Select

        If iktatokonyv.Length > 3 Then
            iktatokonyv = iktatokonyv.Substring(1)
            Return retStr & iktatokonyv
        Else
            Return retStr & iktatokonyv
        End If

    End Function

    ''' <summary>
    ''' Two-letter entry code: ks gives VB, or VJ when inverse_flag is set; as gives SS, or SR when
    ''' inverse_flag is set; PaymentSup gives PB and PaymentCust PK. For type 8 the checks run in
    ''' order on befizazon, then kifizazon, then osszeg: with no identifiers, a positive osszeg
    ''' gives VB and zero or negative gives ST. kf types and the rest get two blanks.
    ''' </summary>
    Private Function GetJogcim(ByVal type As Integer) As String

        Select Case type
            Case RealizeType.ksreal, RealizeType.kssup
                If Me.inverse_flag Then
                    Return "VJ"
                Else
                    Return "VB"
                End If
            Case RealizeType.asreal, RealizeType.asadv
                If Me.inverse_flag Then
                    Return "SR"
                Else
                    Return "SS"
                End If
            Case RealizeType.PaymentSup
                Return "PB"
            Case RealizeType.PaymentCust
                Return "PK"
            Case 8

                If Me.befizazon <> Nothing AndAlso Not Me.inverse_flag Then
                    Return "ST"
                ElseIf Me.befizazon <> Nothing AndAlso Me.inverse_flag Then
                    Return "SJ"
                ElseIf Me.kifizazon <> Nothing AndAlso Not Me.inverse_flag Then
                    Return "VB"
                ElseIf Me.kifizazon <> Nothing AndAlso Me.inverse_flag Then
                    Return "VJ"
                ElseIf Me.osszeg > 0 Then
                    Return "VB"

                Else
                    Return "ST"
                End If
            Case Else
                Return FillRemainders("", 2)
        End Select

    End Function

    ''' <summary>
    ''' Maps the fizmod code to one character: 1 gives "3", 6 gives "2" and 0 gives a blank. Any
    ''' code not listed, such as 3, 5 or 8, gives "9". The result depends only on fizmod.
    ''' </summary>
    Private Function GetFizetesiMod(ByVal type As Integer) As Char

        Select Case Me.fizmod
            Case 0
                Return " "
            Case 1
                Return "3"
            Case 2
                Return "4"
            Case 6
                Return "2"
            Case 7
                Return "A"
            Case 4
                Return "X"
            Case Else
                Return "9"
        End Select

    End Function

    'this method insert data into the string builder
    'if the data length smaller than given length in the end fill it with ' '
    'returns True if the inserted data was empty
    Private Function InsertData(ByRef sb As System.Text.StringBuilder, ByVal data As Object, ByVal length As Integer) As Boolean
        ' Nothing and an empty string both count as empty and are written as blanks of full width.
        ' Other values go through ToString, so Integers, Decimals and Dates appear in the current
        ' culture's default text. A Char or a number never has empty text, so it always turns the
        ' caller's RetValue False.
        If data Is Nothing Then
            sb.Append(FillRemainders("", length))
            Return True
        End If
        sb.Append(FillRemainders(data.ToString, length))
        If data.ToString = String.Empty Then
            Return True
        End If
        Return False
    End Function

    Private Function CreatePU_BIZ(ByVal Type As Integer) As String

        Dim sError As New System.Text.StringBuilder
        ' RetValue is combined with And, which in VB evaluates both sides of a Boolean, so every
        ' field is appended even once RetValue is False; short-circuiting would skip appends and
        ' shift the fixed layout. The line comes back as Nothing only when every tracked field was
        ' empty, and the untracked fields (IDs, constants, blanks) don't count.
        Dim RetValue As Boolean

        RetValue = True

        Dim strszamladatum As String
        ' A Date equals Nothing only at its default value, in which case the three date fields
        ' that share this text are left blank.
        If Me.szlaszamdat <> Nothing Then
            strszamladatum = Me.szlaszamdat.ToShortDateString
        Else
            strszamladatum = Nothing
        End If

        'PU_BIZ
        InsertData(sError, PU_BIZ_ID, 14)
        'bankszamlaszam
        RetValue = RetValue And InsertData(sError, PartnerBankszamszam, 34)
        'vevo adoszama
        InsertData(sError, "", 20)
        'V/S
        RetValue = RetValue And InsertData(sError, IsSupplierOrCustomer(Type), 1)
        'iktatokonyv
        RetValue = RetValue And InsertData(sError, GetIktatokonyv(Type), 4)
        'konys_datum
        RetValue = RetValue And InsertData(sError, RemoveSeparatorsFromDate(Me.szlaszamdat), 14)
        InsertData(sError, "I", 1)
        InsertData(sError, "F", 1)

        RetValue = RetValue And InsertData(sError, GetJogcim(Type), 2)
        'v/s es az adoszam
        RetValue = RetValue And InsertData(sError, IsSupplierOrCustomer(Type), 1)
        RetValue = RetValue And InsertData(sError, GetHivatkozasiszam(Type), 20)
        RetValue = RetValue And InsertData(sError, Me.szamlaszam, 20)
        RetValue = RetValue And InsertData(sError, strszamladatum, 10)
        RetValue = RetValue And InsertData(sError, strszamladatum, 10)
        'teljesites datum
        RetValue = RetValue And InsertData(sError, Me.teljdat, 10)
        'fiz hatarido(esedekes datum)
        RetValue = RetValue And InsertData(sError, Me.fizhatido, 10)
        'konyvelesi datum
        RetValue = RetValue And InsertData(sError, strszamladatum, 10)
        RetValue = RetValue And InsertData(sError, Me.kiegdat, 10)
        'nyito datum(ures datum)
        InsertData(sError, EmptyDate, 10)
        InsertData(sError, EmptyDate, 10)
        RetValue = RetValue And InsertData(sError, Nothing, 11)
        'fizetes modja
        RetValue = RetValue And InsertData(sError, GetFizetesiMod(Type), 1)
        RetValue = RetValue And InsertData(sError, Me.teljesites, 15)
        'deviza (ha ures akkor huf)
        RetValue = RetValue And InsertData(sError, Me.valnem, 3)
        ' A foreign amount is written only when valnem is set and, upper-cased, is not HUF; an
        ' empty valnem compares equal to Nothing, so HUF and blank both get a blank field.
        If Me.valnem <> Nothing AndAlso Me.valnem.ToUpper <> "HUF" Then
            'deviza osszeg
            RetValue = RetValue And InsertData(sError, Me.osszeg, 15)
        Else
            RetValue = RetValue And InsertData(sError, Nothing, 15)
        End If
        InsertData(sError, Nothing, 18)
        InsertData(sError, "N", 1)
        InsertData(sError, Nothing, 9)
        RetValue = RetValue And InsertData(sError, Me.biz_megnev, 20)
        RetValue = RetValue And InsertData(sError, Nothing, 8)
        InsertData(sError, Nothing, 190)
        RetValue = RetValue And InsertData(sError, Me.megjegyz, 12)
        RetValue = RetValue And InsertData(sError, Me.postabankosszeg, 10)
        RetValue = RetValue And InsertData(sError, Me.postabankszamla, 100)
        InsertData(sError, Nothing, 110)
        RetValue = RetValue And InsertData(sError, Me.Megjelolt, 70)
        RetValue = RetValue And InsertData(sError, Me.megbizo_nev, 30)
        InsertData(sError, Nothing, 12)
        RetValue = RetValue And InsertData(sError, Me.kiegnyelv_G, 2)

        If RetValue Then
            Return Nothing
        Else
            Return RemoveEnterAndTab(sError.ToString)
        End If

    End Function

    Private Function CreatePU_BTET(ByVal Type As Integer) As String

        Dim sError As New System.Text.StringBuilder
        Dim RetValue As Boolean

        RetValue = True

        ' Widths total 93, the length WritePU_BTET checks. The first field is an Integer whose
        ' text is never empty, so RetValue is False from the start and the line is always
        ' returned.
        RetValue = RetValue And InsertData(sError, PU_BTET_ID, 14)
        RetValue = RetValue And InsertData(sError, PU_BIZ_ID, 14)
        RetValue = RetValue And InsertData(sError, PU_BTET_Sorszam, 14)

        ' Detailed as-invoices write afaert_Alap and Beszerzesier. Every other invoice type and
        ' KH_Realize write osszerteke and afaosszeg, and the payment-like types write only osszeg
        ' with a zero VAT code.
        If (Type = RealizeType.asreal Or Type = RealizeType.asadv) And Detailed Then
            RetValue = RetValue And InsertData(sError, "L", 1)
            RetValue = RetValue And InsertData(sError, Me.afakod, 5)
            RetValue = RetValue And InsertData(sError, Me.afaert_Alap, 15)
            RetValue = RetValue And InsertData(sError, Me.Beszerzesier, 15)
            RetValue = RetValue And InsertData(sError, 0, 15)
        ElseIf Type = RealizeType.kfreal Or Type = RealizeType.kfsup Or Type = RealizeType.ksreal Or Type = RealizeType.kssup Or Type = RealizeType.asreal Or Type = RealizeType.asadv Or Type = RealizeType.KH_Realize Then
            RetValue = RetValue And InsertData(sError, "L", 1)
            RetValue = RetValue And InsertData(sError, Me.afakod, 5)
            RetValue = RetValue And InsertData(sError, Me.osszerteke, 15)
            RetValue = RetValue And InsertData(sError, Me.afaosszeg, 15)
            RetValue = RetValue And InsertData(sError, 0, 15)
        ElseIf Type = RealizeType.PaymentSup Or Type = RealizeType.PaymentCust Or Type = RealizeType.kate Or Type = RealizeType.kete Or Type = RealizeType.ladv Or Type = RealizeType.lrec Then
            RetValue = RetValue And InsertData(sError, "L", 1)
            RetValue = RetValue And InsertData(sError, 0, 5)
            RetValue = RetValue And InsertData(sError, Me.osszeg, 15)
            RetValue = RetValue And InsertData(sError, 0, 15)
            RetValue = RetValue And InsertData(sError, 0, 15)
        ElseIf Type = RealizeType.KH_Realize Then
            RetValue = RetValue And InsertData(sError, "L", 1)
            RetValue = RetValue And InsertData(sError, 0, 5)
            RetValue = RetValue And InsertData(sError, Me.osszerteke, 15)
            RetValue = RetValue And InsertData(sError, 0, 15)
            RetValue = RetValue And InsertData(sError, 0, 15)
        End If

        If RetValue Then
            Return Nothing
        Else
            Return RemoveEnterAndTab(sError.ToString)
        End If

    End Function

    'Type: type, FK_TETEL_Type: alap v afa
    Private Function CreateFK_TETEL(ByVal Type As Integer, ByVal FK_TETEL_Type As FK_TETELType) As String
        Dim sError As New System.Text.StringBuilder
        Dim RetValue As Boolean

        RetValue = True


        ' The ID is untracked. A branch that writes nothing else leaves RetValue True, so the
        ' method returns Nothing and AddFK_TETEL rolls the counters back; an example is the Afa
        ' call for a payment type, which has no Afa case.
        InsertData(sError, FK_TETEL_ID, 14)

        ' Detailed as-invoices take tetel_megnev, Beszerzesier, afaert_Alap and EAFAAzon; the next
        ' branch writes the same layout from megnev, afaosszeg, osszerteke and afakod.
        If (Type = RealizeType.asreal Or Type = RealizeType.asadv) And Detailed Then

            Select Case FK_TETEL_Type
                Case FK_TETELType.Afa
                    RetValue = RetValue And InsertData(sError, RemoveSeparatorsFromDate(Me.szlaszamdat), 14)
                    InsertData(sError, "0", 1)
                    InsertData(sError, "", 13)
                    InsertData(sError, "T", 1)

                    RetValue = RetValue And InsertData(sError, Nothing, 10)
                    RetValue = RetValue And InsertData(sError, Me.szamlaszam, 20)
                    RetValue = RetValue And InsertData(sError, Me.tetel_megnev, 40)

                    RetValue = RetValue And InsertData(sError, Me.afakod_logist, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Me.mennyiseg, 12)
                    RetValue = RetValue And InsertData(sError, Me.afakulcs, 9)
                    InsertData(sError, Nothing, 33)

                    ' The amount goes into the first column when inverse_flag is off and into the
                    ' second when it is on, and the other column gets 0. IIf returns a boxed value
                    ' whose text is never empty, so RetValue is False after this.
                    RetValue = RetValue And InsertData(sError, IIf(Not Me.inverse_flag, Me.Beszerzesier, 0), 15)
                    RetValue = RetValue And InsertData(sError, IIf((Me.inverse_flag), Me.Beszerzesier, 0), 15)
                    InsertData(sError, Nothing, 21)
                    RetValue = RetValue And InsertData(sError, Me.Afaert, 15)
                    InsertData(sError, "AF", 2)
                    RetValue = RetValue And InsertData(sError, Me.EAFAAzon, 4)
                    InsertData(sError, Nothing, 50)
                    InsertData(sError, "PU", 2)
                    InsertData(sError, PU_BTET_ID, 14)
                    InsertData(sError, Nothing, 30)
                    InsertData(sError, FK_TETEL_Afa_Sorszam, 14)
                    InsertData(sError, "D", 1)

                    ' Overrides the tracking: when Beszerzesier is 0 or afakulcs is blank,
                    ' RetValue is forced True and no VAT line is emitted. For example,
                    ' Beszerzesier 0 with afakulcs "27" drops the Afa line while the Alap line is
                    ' still produced.
                    If (Me.Beszerzesier <> 0 AndAlso Me.afakulcs <> Nothing) = False Then
                        RetValue = True
                    End If
                Case FK_TETELType.Alap

                    RetValue = RetValue And InsertData(sError, RemoveSeparatorsFromDate(Me.szlaszamdat), 14)
                    InsertData(sError, "0", 1)
                    InsertData(sError, "", 13)
                    InsertData(sError, "T", 1)
                    RetValue = RetValue And InsertData(sError, Nothing, 10)
                    RetValue = RetValue And InsertData(sError, Me.szamlaszam, 20)
                    RetValue = RetValue And InsertData(sError, Me.tetel_megnev, 40)

                    RetValue = RetValue And InsertData(sError, Me.afakod_logist, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Me.mennyiseg, 12)
                    RetValue = RetValue And InsertData(sError, Me.loc_afakod, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, IIf(Not Me.inverse_flag, Me.afaert_Alap, 0), 15)
                    RetValue = RetValue And InsertData(sError, IIf(Me.inverse_flag, Me.afaert_Alap, 0), 15)

                    ' These 92 blanks cover the span where the Afa layout holds its VAT value,
                    ' code and filler (21+15+2+4+50), so both layouts stay at 380 characters and
                    ' end with the PU_BTET_ID and sequence number.
                    InsertData(sError, Nothing, 92)
                    InsertData(sError, "PU", 2)
                    InsertData(sError, PU_BTET_ID, 14)
                    InsertData(sError, Nothing, 30)
                    InsertData(sError, FK_TETEL_Alap_Sorszam, 14)
                    InsertData(sError, "A", 1)

            End Select

        ElseIf Type = RealizeType.kfreal Or Type = RealizeType.kfsup Or Type = RealizeType.ksreal Or Type = RealizeType.kssup Or Type = RealizeType.asreal Or Type = RealizeType.asadv Or Type = RealizeType.KH_Realize Then

            Select Case FK_TETEL_Type
                Case FK_TETELType.Afa
                    RetValue = RetValue And InsertData(sError, RemoveSeparatorsFromDate(Me.szlaszamdat), 14)
                    InsertData(sError, "0", 1)
                    InsertData(sError, "", 13)
                    InsertData(sError, "T", 1)

                    RetValue = RetValue And InsertData(sError, Nothing, 10)
                    RetValue = RetValue And InsertData(sError, Me.szamlaszam, 20)
                    RetValue = RetValue And InsertData(sError, Me.megnev, 40)

                    RetValue = RetValue And InsertData(sError, Me.afakod_logist, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Me.mennyiseg, 12)
                    RetValue = RetValue And InsertData(sError, Me.afakulcs, 9)
                    InsertData(sError, Nothing, 33)

                    RetValue = RetValue And InsertData(sError, IIf(Not Me.inverse_flag, Me.Afaosszeg, 0), 15)
                    RetValue = RetValue And InsertData(sError, IIf((Me.inverse_flag), Me.Afaosszeg, 0), 15)
                    InsertData(sError, Nothing, 21)
                    RetValue = RetValue And InsertData(sError, Me.Afaert, 15)
                    InsertData(sError, "AF", 2)
                    RetValue = RetValue And InsertData(sError, Me.afakod, 4)
                    InsertData(sError, Nothing, 50)
                    InsertData(sError, "PU", 2)
                    InsertData(sError, PU_BTET_ID, 14)
                    InsertData(sError, Nothing, 30)
                    InsertData(sError, FK_TETEL_Afa_Sorszam, 14)
                    InsertData(sError, "D", 1)

                    ' Same rule with afaosszeg: a zero VAT amount or a blank afakulcs means no Afa
                    ' line for this item.
                    If (Me.afaosszeg <> 0 AndAlso Me.afakulcs <> Nothing) = False Then
                        RetValue = True
                    End If
                Case FK_TETELType.Alap

                    RetValue = RetValue And InsertData(sError, RemoveSeparatorsFromDate(Me.szlaszamdat), 14)
                    InsertData(sError, "0", 1)
                    InsertData(sError, "", 13)
                    InsertData(sError, "T", 1)
                    RetValue = RetValue And InsertData(sError, Nothing, 10)
                    RetValue = RetValue And InsertData(sError, Me.szamlaszam, 20)
                    RetValue = RetValue And InsertData(sError, Me.megnev, 40)

                    RetValue = RetValue And InsertData(sError, Me.afakod_logist, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Me.mennyiseg, 12)
                    RetValue = RetValue And InsertData(sError, Me.loc_afakod, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, IIf(Not Me.inverse_flag, Me.osszerteke, 0), 15)
                    RetValue = RetValue And InsertData(sError, IIf(Me.inverse_flag, Me.osszerteke, 0), 15)

                    InsertData(sError, Nothing, 92)
                    InsertData(sError, "PU", 2)
                    InsertData(sError, PU_BTET_ID, 14)
                    InsertData(sError, Nothing, 30)
                    InsertData(sError, FK_TETEL_Alap_Sorszam, 14)
                    InsertData(sError, "A", 1)

            End Select
            'Arfolyamkulonbozet
        ElseIf Type = RealizeType.PaymentSup Or Type = RealizeType.PaymentCust Or Type = RealizeType.kate Or Type = RealizeType.kete Or Type = RealizeType.ladv Or Type = RealizeType.lrec Then

            Select Case FK_TETEL_Type
                Case FK_TETELType.Alap

                    RetValue = RetValue And InsertData(sError, RemoveSeparatorsFromDate(Me.szlaszamdat), 14)
                    InsertData(sError, "0", 1)
                    InsertData(sError, "", 13)
                    InsertData(sError, "T", 1)
                    RetValue = RetValue And InsertData(sError, Nothing, 10)
                    RetValue = RetValue And InsertData(sError, Me.szamlaszam, 20)
                    RetValue = RetValue And InsertData(sError, Me.fiz_megnev, 40)

                    RetValue = RetValue And InsertData(sError, Me.afakod_logist, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Me.mennyiseg, 12)
                    RetValue = RetValue And InsertData(sError, Me.loc_afakod, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, IIf(Not Me.inverse_flag, Me.osszeg, 0), 15)
                    RetValue = RetValue And InsertData(sError, IIf(Me.inverse_flag, Me.osszeg, 0), 15)
                    InsertData(sError, Nothing, 92)
                    InsertData(sError, "PU", 2)
                    InsertData(sError, PU_BTET_ID, 14)
                    InsertData(sError, Nothing, 30)
                    InsertData(sError, FK_TETEL_Alap_Sorszam, 14)
                    InsertData(sError, "A", 1)
            End Select
        ElseIf Type = RealizeType.KH_Realize Then


            Select Case FK_TETEL_Type
                Case FK_TETELType.Alap

                    RetValue = RetValue And InsertData(sError, RemoveSeparatorsFromDate(Me.szlaszamdat), 14)
                    InsertData(sError, "0", 1)
                    InsertData(sError, "", 13)
                    InsertData(sError, "T", 1)
                    RetValue = RetValue And InsertData(sError, Nothing, 10)
                    RetValue = RetValue And InsertData(sError, Me.szamlaszam, 20)
                    RetValue = RetValue And InsertData(sError, Me.megnev, 40)

                    RetValue = RetValue And InsertData(sError, Me.afakod_logist, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Me.mennyiseg, 12)
                    RetValue = RetValue And InsertData(sError, Me.loc_afakod, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 9)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, Nothing, 12)
                    RetValue = RetValue And InsertData(sError, IIf(Not Me.inverse_flag, Me.osszerteke, 0), 15)
                    RetValue = RetValue And InsertData(sError, IIf(Me.inverse_flag, Me.osszerteke, 0), 15)
                    InsertData(sError, Nothing, 92)
                    InsertData(sError, "PU", 2)
                    InsertData(sError, PU_BTET_ID, 14)
                    InsertData(sError, Nothing, 30)
                    InsertData(sError, FK_TETEL_Alap_Sorszam, 14)
                    InsertData(sError, "A", 1)
            End Select
        End If
        If RetValue Then
            Return Nothing
        Else
            Return RemoveEnterAndTab(sError.ToString)
        End If

    End Function

    Private Function CreatePU_ESED(ByVal Type As Integer) As String

        Dim sError As New System.Text.StringBuilder
        Dim RetValue As Boolean

        RetValue = True

        ' Each call assigns RetValue instead of combining it, so only the osszeg field decides and
        ' the line is returned unless its text is empty. Widths total 53, as WritePU_ESED checks.
        RetValue = InsertData(sError, PU_BIZ_ID.ToString, 14)
        RetValue = InsertData(sError, "1", 1)
        RetValue = InsertData(sError, "", 13)
        RetValue = InsertData(sError, Me.esed, 10)
        RetValue = InsertData(sError, Me.osszeg, 15)

        If RetValue Then
            Return Nothing
        Else
            Return RemoveEnterAndTab(sError.ToString)
        End If

    End Function

    Private Sub WritePU_BIZ()
        Dim temp As ArrayList
        ' Only PU_BIZ lines are counted, and WriteHeader writes Count as the record count. The
        ' lines keep the order in which they were added.
        For Each temp In PU_BIZ
            If temp(0).length <> 849 Then
                Throw New BKSLikvidException("A PU_BIZ sor hossza nem megfelelő!")
            End If

            FileContent.Add(temp(0))
            Count += 1
        Next
    End Sub

    Private Sub WritePU_BTET()
        Dim temp As ArrayList
        Dim BIZarray As ArrayList
        Dim length, i As Integer

        ' The outer loop runs over headers and the inner loop over all items, so each item is
        ' emitted under its header in the order it was added. An item whose PU_BIZ_ID has no
        ' header line is never written, and the work grows as headers times items.
        For Each temp In PU_BIZ
            i = 0
            For Each BIZarray In PU_BTET

                If temp(1) = BIZarray(1) Then
                    length = CType(BIZarray(0).ToString, String).Length
                    If length <> 93 Then
                        Throw New BKSLikvidException("A PU_BTET sor hossza nem megfelelő!")
                    End If
                    FileContent.Add(BIZarray(0).ToString)
                End If
            Next
        Next
    End Sub

    Private Sub WriteFK_TETEL()
        Dim temp As ArrayList
        Dim BIZarray As ArrayList
        Dim length As Integer

        ' Same grouping as WritePU_BTET, so the ledger lines of a document stay together in header
        ' order.
        For Each temp In PU_BIZ
            For Each BIZarray In FK_TETEL
                If temp(1) = BIZarray(1) Then
                    length = CType(BIZarray(0).ToString, String).Length
                    If length <> 380 Then
                        Throw New BKSLikvidException("Az FK_TETEL sor hossza nem megfelelő!")
                    End If
                    FileContent.Add(BIZarray(0).ToString)
                End If
            Next
        Next
    End Sub

    Private Sub WritePU_ESED()
        Dim temp, BIZarray As ArrayList
        Dim length As Integer
        Dim bizId As String
        ' Same grouping again; one due-date line at most per header, since AddPU_ESED adds only on
        ' a new document.
        For Each temp In PU_BIZ
            For Each BIZarray In PU_ESED
                If temp(1) = BIZarray(1) Then
                    bizId = temp(0).ToString.Substring(0, 14)
                    length = CType(BIZarray(0).ToString, String).Length
                    If length <> 53 Then
                        Throw New BKSLikvidException("A PU_ESED sor hossza nem megfelelő!")
                    End If
                    FileContent.Add(BIZarray(0).ToString)
                End If
            Next
        Next
    End Sub

    Private Sub AddPU_BIZ(ByVal type As Integer)
        ' A new document number is taken only when Id differs from the base field old_Id.
        ' Otherwise no header is added and the following lines attach to the existing PU_BIZ_ID.
        If Me.old_Id <> Me.Id Then
            Me.PU_BIZ_ID += 1
        End If
        Dim str As String = Me.CreatePU_BIZ(type)
        If str <> Nothing Then
            If Me.old_Id <> Me.Id Then
                Dim item As New ArrayList
                item.Add(str)
                item.Add(Me.PU_BIZ_ID)
                Me.PU_BIZ.Add(item)
            End If
        End If
    End Sub

    Private Sub AddPU_BTET(ByVal type As Integer)

        ' PU_BTET_ID moves on every call, while the sequence number restarts only with a new Id:
        ' two saves for one document give items 1 and 2 under the same PU_BIZ_ID. The tax and
        ' service helpers then add items that share this PU_BTET_ID and take the next sequence
        ' numbers.
        Me.PU_BTET_ID += 1
        If old_Id <> Id Then
            PU_BTET_Sorszam = 0
        End If
        PU_BTET_Sorszam += 1
        Dim item As ArrayList
        Dim str As String = Me.CreatePU_BTET(type)
        item = New ArrayList
        item.Add(str)
        item.Add(Me.PU_BIZ_ID)
        Me.PU_BTET.Add(item)

        Me.InsertTaxPU_BTET(type)
        Me.InsertSzervizPU_BTET(type)
    End Sub

    'az fk-tetel alap sorszama es az afa sorszama megy kulon
    Private Sub AddFK_TETEL(ByVal type As Integer)

        ' The Afa line comes first, then the Alap line, each with its own sequence counter. A
        ' Nothing result undoes both of its increments, so the IDs have no gaps.
        Me.FK_TETEL_ID += 1

        Me.FK_TETEL_Afa_Sorszam += 1

        Dim str As String = Me.CreateFK_TETEL(type, BookkeepingSendingLikvid.FK_TETELType.Afa)

        If str <> Nothing Then
            Dim item As New ArrayList
            item.Add(str)
            item.Add(Me.PU_BIZ_ID)
            Me.FK_TETEL.Add(item)
        Else
            FK_TETEL_ID -= 1
            FK_TETEL_Afa_Sorszam -= 1
        End If

        Me.FK_TETEL_ID += 1
        Me.FK_TETEL_Alap_Sorszam += 1

        str = Me.CreateFK_TETEL(type, BookkeepingSendingLikvid.FK_TETELType.Alap)

        If str <> Nothing Then
            Dim item As New ArrayList
            item.Add(str)
            item.Add(Me.PU_BIZ_ID)
            Me.FK_TETEL.Add(item)
        Else
            FK_TETEL_ID -= 1
            FK_TETEL_Alap_Sorszam -= 1
        End If

        Me.InsertTaxFK_TETEL(type)
        Me.InsertSzervizFK_TETEL(type)

        ' When this runs after AddPU_BTET, as AfterSaving does, PU_BTET_ID has always moved since
        ' the previous batch, so both sequence numbers restart after every call. For example, a
        ' ksreal item with Tax, Szerviz and a non-zero VAT amount gets Afa 1, Alap 1, tax Alap 2
        ' and service Alap 3, and then both counters reset.
        If Me.PU_BTET_ID <> Me.PU_BTET_Old_Id Then
            FK_TETEL_Afa_Sorszam = 0
            FK_TETEL_Alap_Sorszam = 0
        End If
        Me.PU_BTET_Old_Id = Me.PU_BTET_ID

    End Sub

    Private Sub AddPU_ESED(ByVal type As Integer)
        ' The due-date line is added only when Id differs from old_Id, the same test AddPU_BIZ
        ' uses, so each header gets at most one.
        Dim str As String = Me.CreatePU_ESED(type)
        If str <> Nothing Then
            If Me.old_Id <> Me.Id Then
                Dim item As New ArrayList
                item.Add(str)
                item.Add(Me.PU_BIZ_ID)
                Me.PU_ESED.Add(item)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Header lines in order: section name, company name padded to 70, sending system padded to 30,
    ''' today's date in the current culture's default text, the PU_BIZ line count, the version, and
    ''' 12 blanks. Count is final only after WritePU_BIZ, so AfterSending calls this last but before
    ''' writing the buffered lines.
    ''' </summary>
    Private Sub WriteHeader()
        File.WriteLine("[INFO]")
        File.WriteLine(FillRemainders(CType(Props.Item(PropCegnev), String), 70)) 'cegnev
        File.WriteLine(FillRemainders(CType(Props.Item(PropFeladoRendszer), String), 30)) 'feladorendszer
        File.WriteLine(System.DateTime.Today.Date.ToString)
        File.WriteLine(Count)
        File.WriteLine(Props.Item(Verzio))
        File.WriteLine(FillRemainders("", 12))
    End Sub

    ''' <summary>
    ''' Adds an extra PU_BTET item for the tax. ks and kf items put Tax in place of osszerteke. as
    ''' items do so only when megb contains REP, and then use GetBspTax in both amount fields
    ''' because the detailed and plain layouts read different ones. The fields are restored
    ''' afterwards so later lines see the original values.
    ''' </summary>
    Private Sub InsertTaxPU_BTET(ByVal type As Integer)
        Select Case type
            Case RealizeType.ksreal, RealizeType.kssup, RealizeType.kfreal, RealizeType.kfsup 'tax
                If Me.Tax <> Nothing Then
                    Me.PU_BTET_Sorszam += 1
                    Dim OsszerteTmp As Decimal = Me.osszerteke
                    Me.osszerteke = Me.Tax
                    Dim str As String = Me.CreatePU_BTET(type)
                    Dim item As New ArrayList
                    item.Add(str)
                    item.Add(Me.PU_BIZ_ID)
                    Me.PU_BTET.Add(item)
                    Me.osszerteke = OsszerteTmp
                End If
            Case RealizeType.asreal, RealizeType.asadv 'bsptax
                If Me.megb.IndexOf("REP") >= 0 Then
                    If Me.GetBspTax() <> Nothing Then
                        Me.PU_BTET_Sorszam += 1
                        ' afaert_Alap is the field the detailed asreal/asadv layout reads and
                        ' osszerteke the one the other layout reads, so both are swapped and then restored.
                        Dim OsszerteTmp As Decimal = Me.afaert_Alap
                        Dim OsszerteKeTmp As Decimal = Me.osszerteke
                        Me.afaert_Alap = Me.GetBspTax()
                        Me.osszerteke = Me.GetBspTax()
                        Dim str As String = Me.CreatePU_BTET(type)
                        Dim item As New ArrayList
                        item.Add(str)
                        item.Add(Me.PU_BIZ_ID)
                        Me.PU_BTET.Add(item)
                        Me.afaert_Alap = OsszerteTmp
                        Me.osszerteke = OsszerteKeTmp
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same as the tax item but for Szerviz, and only for ks and kf types.
    ''' </summary>
    Private Sub InsertSzervizPU_BTET(ByVal type As Integer)
        Select Case type
            Case RealizeType.ksreal, RealizeType.kssup, RealizeType.kfreal, RealizeType.kfsup 'szerviz
                If Me.Szerviz <> Nothing Then
                    Me.PU_BTET_Sorszam += 1
                    Dim OsszerteTmp As Decimal = Me.osszerteke
                    Me.osszerteke = Me.Szerviz
                    Dim str As String = Me.CreatePU_BTET(type)
                    Dim item As New ArrayList
                    item.Add(str)
                    item.Add(Me.PU_BIZ_ID)
                    Me.PU_BTET.Add(item)
                    Me.osszerteke = OsszerteTmp
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Ledger-side counterpart of InsertTaxPU_BTET. It adds one extra Alap line with " Regisztációs
    ''' díj" appended to megnev and its ledger number from GetLedgerNum, keyed by
    ''' client_KeepBookingClientCode for ks and kf and by megjegyz for as. The counters are stepped
    ''' back if no line comes out, and megnev, the amounts and loc_afakod are restored.
    ''' </summary>
    Private Sub InsertTaxFK_TETEL(ByVal type As Integer)
        Select Case type
            Case RealizeType.ksreal, RealizeType.kssup, RealizeType.kfreal, RealizeType.kfsup
                If Me.Tax <> Nothing Then
                    Me.FK_TETEL_ID += 1
                    Me.FK_TETEL_Alap_Sorszam += 1
                    Dim BarTmp As String = Me.megnev
                    Dim OsszerteTmp As Decimal = Me.osszerteke
                    Dim LedgerTmp As String = Me.loc_afakod
                    Me.megnev = Me.megnev & " Regisztációs díj"
                    Me.osszerteke = Me.Tax
                    Me.loc_afakod = GetLedgerNum(Me.client_KeepBookingClientCode, RealizeServiceType.Tax)
                    Dim str As Object = Me.CreateFK_TETEL(type, BookkeepingSendingLikvid.FK_TETELType.Alap)
                    If str <> Nothing Then
                        Dim item As New ArrayList
                        item.Add(str)
                        item.Add(Me.PU_BIZ_ID)
                        Me.FK_TETEL.Add(item)
                    Else
                        FK_TETEL_ID -= 1
                        FK_TETEL_Alap_Sorszam -= 1
                    End If
                    Me.megnev = BarTmp
                    Me.osszerteke = OsszerteTmp
                    Me.loc_afakod = LedgerTmp
                End If
            Case RealizeType.asreal, RealizeType.asadv
                If Me.megb.IndexOf("REP") >= 0 Then
                    If Me.GetBspTax() <> Nothing Then
                        Me.FK_TETEL_ID += 1
                        Me.FK_TETEL_Alap_Sorszam += 1
                        Dim BarTmp As String = Me.megnev
                        Dim OsszerteTmp As Decimal = Me.afaert_Alap
                        Dim OsszerteKeTmp As Decimal = Me.osszerteke
                        Dim LedgerTmp As String = Me.loc_afakod
                        Me.megnev = Me.megnev & " Regisztációs díj"
                        Me.afaert_Alap = Me.GetBspTax()
                        Me.osszerteke = Me.GetBspTax()
                        Me.loc_afakod = GetLedgerNum(Me.megjegyz, RealizeServiceType.Tax)
                        Dim str As Object = Me.CreateFK_TETEL(type, BookkeepingSendingLikvid.FK_TETELType.Alap)
                        If str <> Nothing Then
                            Dim item As New ArrayList
                            item.Add(str)
                            item.Add(Me.PU_BIZ_ID)
                            Me.FK_TETEL.Add(item)
                        Else
                            FK_TETEL_ID -= 1
                            FK_TETEL_Alap_Sorszam -= 1
                        End If
                        Me.megnev = BarTmp
                        Me.afaert_Alap = OsszerteTmp
                        Me.osszerteke = OsszerteKeTmp
                        Me.loc_afakod = LedgerTmp
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Service counterpart of InsertTaxFK_TETEL for ks and kf types, using Szerviz as the amount
    ''' and the RegFee ledger number.
    ''' </summary>
    Private Sub InsertSzervizFK_TETEL(ByVal type As Integer)
        Select Case type
            Case RealizeType.ksreal, RealizeType.kssup, RealizeType.kfreal, RealizeType.kfsup
                If Me.Szerviz <> Nothing Then
                    Me.FK_TETEL_ID += 1
                    Me.FK_TETEL_Alap_Sorszam += 1
                    Dim BarTmp As String = Me.megnev
                    Dim OsszerteTmp As Decimal = Me.osszerteke
                    Dim LedgerTmp As String = Me.loc_afakod
                    Me.megnev = Me.megnev & " Regisztációs díj"
                    Me.osszerteke = Me.Szerviz
                    Me.loc_afakod = GetLedgerNum(Me.client_KeepBookingClientCode, RealizeServiceType.RegFee)
                    Dim str As Object = Me.CreateFK_TETEL(type, BookkeepingSendingLikvid.FK_TETELType.Alap)
                    If str <> Nothing Then
                        Dim item As New ArrayList
                        item.Add(str)
                        item.Add(Me.PU_BIZ_ID)
                        Me.FK_TETEL.Add(item)
                    Else
                        FK_TETEL_ID -= 1
                        FK_TETEL_Alap_Sorszam -= 1
                    End If
                    Me.megnev = BarTmp
                    Me.osszerteke = OsszerteTmp
                    Me.loc_afakod = LedgerTmp
                End If
        End Select
    End Sub

    Protected Overrides Sub BeforeSending()

        ' Must run before any AfterSaving: it creates the lists that AfterSending sets to Nothing
        ' and zeroes every counter.
        Me.ReadPropertiesFile()

        ' False truncates any existing file. Code page 1250 writes Hungarian letters in one byte
        ' each, so the line lengths checked on the strings stay the byte counts.
        File = New System.IO.StreamWriter(Me.FileName, False, System.Text.Encoding.GetEncoding(1250))

        PU_BIZ_ID = 0
        PU_BTET_ID = 0
        FK_TETEL_ID = 0

        PU_BTET_Sorszam = 0
        FK_TETEL_Afa_Sorszam = 0
        FK_TETEL_Alap_Sorszam = 0

        PU_BTET_Old_Id = 0

        FileContent = New ArrayList
        PU_BIZ = New ArrayList
        PU_BTET = New ArrayList
        FK_TETEL = New ArrayList
        PU_ESED = New ArrayList
        Count = 0

    End Sub

    Protected Overrides Sub AfterSaving(ByVal type As Integer)

        ' Order matters. AddPU_BIZ sets the PU_BIZ_ID the other three attach to, and AddPU_BTET
        ' moves PU_BTET_ID before AddFK_TETEL compares it with PU_BTET_Old_Id.
        AddPU_BIZ(type)
        AddPU_BTET(type)
        AddFK_TETEL(type)
        AddPU_ESED(type)

    End Sub

    Protected Overrides Sub AfterSending()

        ' The sections go into FileContent in a fixed order. A length mismatch throws
        ' BKSLikvidException before anything reaches the file, and since the file was truncated on
        ' opening it is then left empty.
        Try
            FileContent.Add("[F_PU_BIZ]")
            WritePU_BIZ()

            FileContent.Add("[F_PU_BTET]")
            WritePU_BTET()

            FileContent.Add("[F_FK_TETEL]")
            WriteFK_TETEL()

            FileContent.Add("[F_PU_ESED]")
            WritePU_ESED()

            WriteHeader()
            Dim s As String
            For Each s In FileContent
                File.WriteLine(s)
            Next
        Finally
            ' Runs on success and failure alike. The lists are released, so another export needs
            ' BeforeSending first.
            Me.File.Close()

            Me.File = Nothing
            Me.PU_BIZ = Nothing
            Me.PU_BTET = Nothing
            Me.FK_TETEL = Nothing
            Me.PU_ESED = Nothing
            Me.FileContent = Nothing
            System.GC.Collect()
        End Try

    End Sub
    ''' <summary>
    ''' VAT saving produces no lines in this format.
    ''' </summary>
    Protected Overrides Sub AfterVatSaving(ByVal type As Integer)

    End Sub

#Region " Inner Classes "

    ''' <summary>
    ''' Afa selects the VAT layout and Alap the base layout in CreateFK_TETEL; each has its own
    ''' sequence counter.
    ''' </summary>
    Public Enum FK_TETELType
        Afa
        Alap
    End Enum

#End Region

End Class
