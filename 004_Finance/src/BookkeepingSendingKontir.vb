' Writes bookkeeping documents into a single text import file, kontir.txt, as lines of
' caret-prefixed keywords. BeforeSending reads the properties, opens the file in the code page
' they name and writes the header. AfterSaving then appends one ^startrecord to ^endrecord block
' per document, taking the current document's values from actualId, kod, the amount fields and the
' account-number fields. AfterSending closes the file. All three share the File writer, so
' BeforeSending must run before any AfterSaving call, and AfterSending must run last.
Imports CaltaVik

Public Class BookkeepingSendingKontir
    Inherits BookkeepingSending

    ''' <summary>
    ''' These are keys into Props, read after ReadPropertiesFile. The header copies their values,
    ''' and the code page also chooses the file's encoding.
    ''' </summary>
    Const PropProgramName As String = "programname"
    Const PropVersion As String = "version"
    Const PropCodepage As String = "codepage"
    Const PropFirmName As String = "firmname"
    Const PropUser As String = "user"

    ''' <summary>
    ''' Each field keyword is padded to 15 characters, so every value starts in the same column of
    ''' its line.
    ''' </summary>
    Const Field_Sorszam As String = "^field sorszam "
    Const Field_Honap As String = "^field s05     "
    Const Field_Nap As String = "^field s10     "
    Const Field_AFA_Fokonyviszam_Jellege As String = "^field s20     "
    Const Field_T_Fokonyviszam As String = "^field s25     "
    Const Field_K_Fokonyviszam As String = "^field s27     "
    Const Field_AFA_Fokonyviszam As String = "^field s30     "
    Const Field_AFA_Teljesites_Datuma As String = "^field afadat  "
    Const Field_Bizonylatszam As String = "^field s35     "
    Const Field_Penztar_Bank_bizonylatszam As String = "^field pbiz    "
    Const Field_Hivatkozasiszam As String = "^field s40     "
    Const Field_Partner_Nev As String = "^field s75     "
    Const Field_Megnevezes As String = "^field s50     "
    Const Field_Megjegyzes As String = "^field s45     "
    Const Field_Brutto_Ertek As String = "^field s60     "
    Const Field_AFA_Egyedi_Azonosito As String = "^field afakey  "
    Const Field_AFA_Kulcs As String = "^field s55     "
    Const Field_Netto_Ertek As String = "^field s65     "
    Const Field_AFA As String = "^field s70     "
    Const Field_Esedekesseg_Kelte As String = "^field s85     "
    Const Field_Deviza_Tipusa As String = "^field devtip  "
    Const Field_Bank_Neve As String = "^field devbank "
    Const Field_Arfolyam_Tipusa As String = "^field devarf  "
    Const Field_Deviza_Arfolyama As String = "^field arfolyam"
    Const Field_Deviza_Erteke As String = "^field devertek"
    Const Field_Befektetett_Eszkoz_Azonosito As String = "^field s90     "
    Const Field_Befektetett_Eszkoz_Mozgasa As String = "^field s95     "

    ''' <summary>
    ''' This character goes into the s20 field. Only GetTypeNumber sets it.
    ''' </summary>
    Private Fokonyviszam_Jellege As Char
    ' The document whose record was written last: its type, id and insurance item (kod).
    Private WrittenType, WrittenId As Integer
    Private WrittenKod As Decimal

    Public Sub New(ByVal DirName As String, ByRef Connection As SqlClient.SqlConnection, ByRef DS As BookkeepingDS, ByVal DateFrom As Date, ByVal DateTo As Date)
        MyBase.New(DirName, Connection, DS, DateFrom, DateTo)
        ' One import file in the folder, relative to the current directory as the other models do.
        FileName = IO.Path.Combine(IO.Directory.GetCurrentDirectory, DirName, "kontir.txt")
    End Sub


    ''' <summary>
    ''' Maps a document type to the record's ^type number, 1 to 4, and sets Fokonyviszam_Jellege to
    ''' "T" for each listed type. Any other type falls through to the function's default return of 0
    ''' and leaves Fokonyviszam_Jellege unchanged.
    ''' </summary>
    Private Function GetTypeNumber(ByVal Type As Integer) As Integer
        Select Case Type
            Case BookkeepingSendingType. _
                Elemi_Szoveges_Bizonylat, _
                BookkeepingSendingType. _
                Ervenyesites
                Fokonyviszam_Jellege = "T"
                Return 1
            Case BookkeepingSendingType. _
                Targyi_Eszkoz_Bizonylat
                Fokonyviszam_Jellege = "T"
                Return 2
            Case BookkeepingSendingType. _
                Bejovo_Szamla_Vevo_Tartozas, _
                BookkeepingSendingType. _
                Kimeno_Szamla_Eladoi_Kovetkeles
                Fokonyviszam_Jellege = "T"
                Return 3
            Case BookkeepingSendingType. _
                Bejovo_Szamla_Szallito_Kovetkeles, _
                BookkeepingSendingType. _
                Kimeno_Szamla_Eladoi_Tartozas
                Fokonyviszam_Jellege = "T"
                Return 4
        End Select
    End Function

    ''' <summary>
    ''' Looks up the VAT identifier in the properties: an identifier of " 27 " reads afakod_27. The
    ''' vbNullString comparison is true for both Nothing and an empty string, so a missing or blank
    ''' entry falls back to afakod_default.
    ''' </summary>
    Private Function GetAfaKey() As String
        Dim Result As String = Props("afakod_" & KulcsAfaEgyediAzonosito.Trim(" "c))
        If Result = vbNullString Then
            Result = Props("afakod_default")
        End If
        Return Result
    End Function

    ''' <summary>
    ''' The properties must be read first, because the encoding and every header value come from
    ''' them. A code page that is not a number, or that the platform does not know, makes creating
    ''' the writer throw.
    ''' </summary>
    Protected Overrides Sub BeforeSending()
        ReadPropertiesFile()
        ' The file is created or overwritten here and stays open until AfterSending, in the code page its header names.
        File = New IO.StreamWriter(FileName, False, System.Text.Encoding.GetEncoding(CInt(Props(PropCodepage))))
        File.WriteLine("^programname  " & Props(PropProgramName))
        File.WriteLine("^version      " & Props(PropVersion))
        File.WriteLine("^codepage     " & Props(PropCodepage))
        ' The date and time come from the server and use the current culture's short patterns.
        File.WriteLine("^date         " & Me.GetServerDate.ToShortDateString)
        File.WriteLine("^time         " & Me.GetServerDate.ToShortTimeString)
        File.WriteLine("^firmname     " & Props(PropFirmName))
        File.WriteLine("^user         " & Props(PropUser))
    End Sub

    Protected Overrides Sub AfterSaving(ByVal Type As Integer)
        ' One record per document, at its first item, as the other formats write their document row (an insurance item
        ' that the reservation adds to an invoice is a record of its own). It holds the document's net and VAT: an
        ' invoice's VAT summed over its items (SumOfVat) and the rest of its gross, a supplier invoice's from its header;
        ' the item's own net and VAT stay for the check that adds up the items.
        If Type = WrittenType AndAlso actualId = WrittenId AndAlso kod = WrittenKod Then Exit Sub
        WrittenType = Type
        WrittenId = actualId
        WrittenKod = kod
        ' Types outside both lists below keep the header net and VAT unchanged.
        Dim Netto As Decimal = SzamlaOsszeg_Netto, Afa As Decimal = TeljesitesAfasszamlaAfaja
        Select Case Type
            Case 0, 1, 4, 5
                ' The VAT takes the sign of the gross and the magnitude of the summed item VAT,
                ' and the net is the rest of the gross. For example, a gross of -1270 with
                ' SumOfVat 270 gives Afa -270 and Netto -1000. A zero net keeps the header VAT and
                ' writes no net field.
                If Netto <> 0 Then
                    Afa = Math.Sign(SzamlaOsszeg_BruttoAfaval) * Math.Abs(SumOfVat(inv_UniId))
                    Netto = SzamlaOsszeg_BruttoAfaval - Afa
                End If
            Case 2, 3, 13, 14
                Afa = kiAfaAr
                Netto = kiEgysegAr
        End Select
        File.WriteLine("^startrecord")
        ' This call must come before the s20 line below, because that line writes the character it
        ' sets.
        File.WriteLine("^type  " & GetTypeNumber(Type))
        ' The month and day are taken from the server's current date, not from the document.
        File.WriteLine(Field_Honap & Globals.FillNumberWithZero(Me.GetServerDate.Month, 2))
        File.WriteLine(Field_Nap & Globals.FillNumberWithZero(Me.GetServerDate.Day, 2))
        File.WriteLine(Field_AFA_Fokonyviszam_Jellege & Fokonyviszam_Jellege)
        Select Case Type
            Case BookkeepingSendingType.Bejovo_Szamla_Vevo_Tartozas, _
                BookkeepingSendingType.Bejovo_Szamla_Szallito_Kovetkeles, _
                BookkeepingSendingType.Elemi_Szoveges_Bizonylat, _
                BookkeepingSendingType.Kimeno_Szamla_Eladoi_Tartozas, _
                BookkeepingSendingType.Kimeno_Szamla_Eladoi_Kovetkeles, _
                BookkeepingSendingType.Targyi_Eszkoz_Bizonylat
                'ilyenkor az átfordító mező kitöltése.
                If TeljesitesKti_Szamlatukorfokonyviszam <> vbNullString Then File.WriteLine(Field_T_Fokonyviszam & TeljesitesKti_Szamlatukorfokonyviszam)
                If TeljesitesNagyKonyv_Szamlatukorfokonyviszam <> vbNullString Then File.WriteLine(Field_K_Fokonyviszam & TeljesitesNagyKonyv_Szamlatukorfokonyviszam)
            Case BookkeepingSendingType.Ervenyesites
                'az átfordító mező kitöltése van csak. T mezőt kiírjuk elsőként
                If TeljesitesNagyKonyv_Szamlatukorfokonyviszam <> vbNullString Then File.WriteLine(Field_T_Fokonyviszam & TeljesitesNagyKonyv_Szamlatukorfokonyviszam)
                If TeljesitesKti_Szamlatukorfokonyviszam <> vbNullString Then File.WriteLine(Field_K_Fokonyviszam & TeljesitesKti_Szamlatukorfokonyviszam)
        End Select
        ' Optional fields are written only when set: strings are skipped when Nothing or empty,
        ' and numbers are skipped at zero. Numbers are converted to text in the current culture's
        ' format.
        If Fokonyviszam_Afasszamla_Jele_Bizonylatszam <> vbNullString Then File.WriteLine(Field_Bizonylatszam & Fokonyviszam_Afasszamla_Jele_Bizonylatszam)
        If TeljesitesAfasszamlaFokonyviSzam <> vbNullString Then File.WriteLine(Field_AFA_Fokonyviszam & TeljesitesAfasszamlaFokonyviSzam)
        If AfaKonyv_Denatum <> vbNullString Then File.WriteLine(Field_AFA_Teljesites_Datuma & AfaKonyv_Denatum)
        If Hivatkozasiszam <> vbNullString Then File.WriteLine(Field_Hivatkozasiszam & Hivatkozasiszam)
        If Megjegyzes <> vbNullString Then File.WriteLine(Field_Megjegyzes & Megjegyzes)
        ' Szamlaleiras and SzamlaLeiras_General both go under the s50 field, so a record can
        ' contain that field twice.
        If Szamlaleiras <> vbNullString Then File.WriteLine(Field_Megnevezes & Szamlaleiras)
        If SzamlaAfakulcs <> 0 Then File.WriteLine(Field_AFA_Kulcs & SzamlaAfakulcs)
        ' The identifier itself is not written. GetAfaKey replaces it with the code configured for
        ' it.
        If KulcsAfaEgyediAzonosito <> vbNullString Then File.WriteLine(Field_AFA_Egyedi_Azonosito & GetAfaKey())
        If SzamlaLeiras_General <> vbNullString Then File.WriteLine(Field_Megnevezes & SzamlaLeiras_General)
        If SzamlaOsszeg_BruttoAfaval <> 0 Then File.WriteLine(Field_Brutto_Ertek & SzamlaOsszeg_BruttoAfaval)
        If Netto <> 0 Then File.WriteLine(Field_Netto_Ertek & Netto)
        If Afa <> 0 Then File.WriteLine(Field_AFA & Afa)
        If Bizonylat_PartnerNev <> vbNullString Then File.WriteLine(Field_Partner_Nev & Bizonylat_PartnerNev)
        ' The due date is left out for text, validation and fixed-asset documents and for types 9,
        ' 10 and 11. It is also left out whenever it equals Nothing, the type's default value.
        If FizetesiHatarido <> Nothing AndAlso _
            (Type <> BookkeepingSendingType.Elemi_Szoveges_Bizonylat And _
            Type <> BookkeepingSendingType.Ervenyesites And _
            Type <> BookkeepingSendingType.Targyi_Eszkoz_Bizonylat And _
            Type <> 9 And _
            Type <> 10 And _
            Type <> 11) Then _
            File.WriteLine(Field_Esedekesseg_Kelte & FizetesiHatarido)
        File.WriteLine("^endrecord")
    End Sub

    Protected Overrides Sub AfterSending()
        ' Closing flushes and releases the writer opened in BeforeSending, so no record can be
        ' written after this call.
        File.Close()
    End Sub

End Class
