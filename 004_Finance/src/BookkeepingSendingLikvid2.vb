' Builds a fixed-width export file named likvid.txt, holding each record type as formatted lines
' in memory and writing them all out at the end. The overridden events drive it: BeforeSending
' opens the writer and resets the counters, AfterDetailSaving adds one PU_BTET line and up to two
' FK_TETEL lines, AfterSaving adds the PU_BIZ and PU_ESED lines, and AfterSending writes a header
' and the four sections. The running ID fields link the lines: item and ledger lines carry the
' PU_BIZ_ID and PU_BTET_ID that are current when they are built. PU_BIZ, FK_TETEL and PU_ESED
' lines whose tracked fields all come out empty are left out. Every written line must have its
' section's exact length, or a BKSLikvidException stops the writing.
Imports System.Text

Public Class BookkeepingSendingLikvid2
    Inherits BookkeepingSending2

    ''' <summary>
    ''' These are keys into the inherited Props collection that ReadPropertiesFile fills;
    ''' WriteHeader reads them.
    ''' </summary>
    Private Const PropCegnev As String = "cegnev"
    Private Const PropFeladoRendszer As String = "feladorendszer"
    Private Const Verzio As String = "verzio"
    ''' <summary>
    ''' This text is appended to the section name in the BKSLikvidException thrown when a line's
    ''' length does not match.
    ''' </summary>
    Private Const ErrorToLongLine As String = " sor hossza nem megfelelő!"

    Public Sub New(ByVal DirName As String, ByRef Connection As SqlClient.SqlConnection, ByRef DS As BookkeepingDS, ByVal DateFrom As Date, ByVal DateTo As Date)
        MyBase.New(DirName, Connection, DS, DateFrom, DateTo)
        ' The file goes into the DirName folder under the process's current directory, not under a
        ' fixed path, so the result depends on where the program was started.
        FileName = IO.Path.Combine(IO.Directory.GetCurrentDirectory, DirName, "likvid.txt")
    End Sub

    ''' <summary>
    ''' This chooses which of the two ledger lines CreateFK_TETEL builds for an item: the VAT line
    ''' (Afa) or the base line (Alap).
    ''' </summary>
    Public Enum FK_TETELType
        Afa
        Alap
    End Enum

    'Tábla rekordai
    Private PU_BIZ As ArrayList
    ''' <summary>
    ''' Each list holds finished fixed-width lines for one output section. BeforeSending creates the
    ''' lists and AfterSending sets them to Nothing, so the Add methods work only between those two
    ''' events.
    ''' </summary>
    Private PU_BTET As ArrayList
    Private FK_TETEL As ArrayList
    Private PU_ESED As ArrayList

    'Aktuális PU_BIZ azonosítója (növekményes érték)
    Private PU_BIZ_ID As Integer

    'Aktuális PU_BTET azonosítója (növekményes érték)
    Private PU_BTET_ID As Integer

    'Aktuális FK_TETEL azonosítója (növekményes érték)
    Private FK_TETEL_ID As Integer

    'Aktuális PU_BTET bizonylattételszáma
    Private PU_BTET_Sorszam As Integer

    'Aktuális ÁFA FK_TETEL tételsorszáma 
    Private FK_TETEL_Afa_Sorszam As Integer

    'Aktuális ALAP FK_TETEL tételsorszáma 
    Private FK_TETEL_Alap_Sorszam As Integer


#Region "Property functions"

    ''' <summary>
    ''' Általános AFA tartalom kialakítása.
    ''' Amelyben a '%' karakter helye szóköz, és levágja az elejéről,végeéből
    ''' a szóközöket.
    ''' </summary>
    ''' <returns></returns>
    Private Function GetAfaKey() As String
        Dim s As String

        ' A missing VAT rate name gives an empty key. Otherwise the percent sign becomes a space
        ' and the result is trimmed, so "27%" becomes "27 " and then "27".
        If Me.AfaKulcsNev <> vbNullString Then
            s = Me.AfaKulcsNev.Replace("%", " ")
            Return (s.Trim())
        Else
            Return ("")
        End If
    End Function

    ''' <summary>
    ''' This gives the customer (V) or supplier (S) mark for an operation type. Types 6 to 8 decide
    ''' from the reference numbers first, in the order booking number, customer invoice, supplier
    ''' invoice.
    ''' </summary>
    Private Function IsSupplierOrCustomer(ByVal Type As Integer) As Char

        Select Case Type
            Case 0, 1, 4, 5
                ' Vevők
                Return ("V")
            Case 2, 3
                ' Szállítók
                Return ("S")
            Case 6, 7
                If Me.Foglalasszam <> vbNullString Then
                    Return ("V")
                ElseIf Me.VevoiSzamlaSorszama <> vbNullString Then
                    Return ("V")
                ElseIf Me.SzallitoiSzamlaSorszama <> vbNullString Then
                    Return ("S")
                Else

                    ' With no reference number at all, the type itself decides: 6 is customer-side
                    ' and 7 is supplier-side.
                    Select Case Type

                        Case 6
                            Return ("V")

                        Case 7
                            Return ("S")

                        Case Else

                    End Select

                End If
            Case 8
                If Me.Foglalasszam <> vbNullString Then
                    Return ("V")
                ElseIf Me.VevoiSzamlaSorszama <> vbNullString Then
                    Return ("V")
                ElseIf Me.SzallitoiSzamlaSorszama <> vbNullString Then
                    Return ("S")
                ElseIf Me.Osszeg > 0 Then
                    Return ("V")
                ElseIf Me.Osszeg < 0 Then
                    Return ("S")
                End If

            Case Else

        End Select

        ' Reached for unlisted types, and for type 8 when Osszeg is zero and no reference number
        ' is set. The same one-wide filler used for empty fields is returned.
        Return CaltaVik.Globals.FillRemainders("", 1)

    End Function

    ''' <summary>
    ''' This gives the register code. Types 0 and 1, which IsSupplierOrCustomer marks "V", get an
    ''' empty value here, because only 4 and 5 map to "V".
    ''' </summary>
    Private Function GetIktatokonyv(ByVal Type As Integer) As String

        Dim value As String = ""

        Select Case Type

            Case 4, 5
                ' Vevők
                value = "V"

            Case 2, 3
                ' Szállítók
                value = "S"

            Case 6, 7, 8, 9, 10, 11
                value = "P"

            Case Else

        End Select

        Return value

    End Function

    ''' <summary>
    ''' The title code depends on the type and on whether the invoice is a reversal (SzamlaStorno).
    ''' Unlisted types get a two-wide filler.
    ''' </summary>
    Private Function GetJogcim(ByVal type As Integer) As String

        Select Case type

            Case 4, 5
                If Me.SzamlaStorno = True Then
                    Return ("VJ")
                Else
                    Return ("VB")
                End If

            Case 2, 3
                If Me.SzamlaStorno Then
                    Return ("SR")
                Else
                    Return ("SS")
                End If

            Case 6
                Return ("PB")

            Case 7
                Return ("PK")

            ' A supplier invoice number wins over a customer one. With neither, the sign of Osszeg
            ' decides, and zero falls to "ST".
            Case 8

                If Me.SzallitoiSzamlaSorszama <> vbNullString Then
                    If Me.SzamlaStorno = False Then
                        Return "ST"
                    Else
                        Return "SJ"
                    End If
                ElseIf Me.VevoiSzamlaSorszama <> vbNullString Then
                    If Me.SzamlaStorno = False Then
                        Return "VB"
                    Else
                        Return "VJ"
                    End If
                Else
                    If Me.Osszeg > 0 Then
                        Return "VB"
                    Else
                        Return "ST"
                    End If
                End If

            Case Else

                Return CaltaVik.Globals.FillRemainders("", 2)

        End Select

    End Function

    ''' <summary>
    ''' The reference number is the first non-empty value among the booking number, the customer
    ''' invoice number and Sorszam. For a reversal, Sorszam is replaced by the original invoice
    ''' number.
    ''' </summary>
    Private Function GetHivatkozasiszam(ByVal type As Integer) As String

        If Me.Foglalasszam <> vbNullString Then
            Return Me.Foglalasszam
        End If

        If Me.VevoiSzamlaSorszama <> vbNullString Then
            Return Me.VevoiSzamlaSorszama
        End If

        If Me.Sorszam <> vbNullString Then
            If SzamlaStorno Then
                Return Me.EredetiSzamlaszam
            Else
                Return Me.Sorszam
            End If
        End If

        ' This is reached only when Sorszam is empty, because the check above returns otherwise.
        ' So only the reversal branch can yield a non-empty value here.
        If type = 2 Or type = 3 Then
            If Not SzamlaStorno Then
                Return Me.Sorszam
            Else
                Return Me.EredetiSzamlaszam
            End If
        End If

        ' Nothing makes InsertData write a blank field.
        Return Nothing

    End Function

    Private Function GetFizetesiMod(ByVal type As Integer) As Char

        ' Zero means no payment method and gives a blank. Known codes map to the export's
        ' one-character codes, and any other non-zero code gives "9".
        If Me.FizetesiMod <> 0 Then

            Select Case Me.FizetesiMod

                Case 1 ' Számla esetén Csoportos
                    Return ("3")

                Case 2 ' Számla esetén Elszámolási számla
                    Return ("4")

                Case 6 ' Számla esetén Átutalás
                    Return ("2")

                Case 7 ' Számla esetén Kimenő átutalás
                    Return ("A")

                Case 4 ' Számla esetén Forex
                    Return ("X")

                Case Else
                    Return ("9")

            End Select

        Else

            Return (" ")

        End If

    End Function

#End Region

#Region "C/S1 sorainak összeállítása"

    ''' <summary>
    ''' This appends data formatted by FillRemainders to the given width. It returns True when data
    ''' is Nothing or prints as an empty string, and False otherwise. Callers AND these results
    ''' together, so their flag stays True only while every tracked field is empty.
    ''' </summary>
    Private Function InsertData(ByRef sb As StringBuilder, ByVal data As Object, ByVal length As Integer) As Boolean

        If data Is Nothing Then
            sb.Append(CaltaVik.Globals.FillRemainders("", length))
            Return True
        End If

        sb.Append(CaltaVik.Globals.FillRemainders(data.ToString(), length))

        If data.ToString() = "" Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' The field widths here add up to 849, the length WritePU_BIZ requires. Fields added without
    ''' updating result, such as the ID and the fixed flags, do not count when deciding whether the
    ''' line is empty.
    ''' </summary>
    Private Function CreatePU_BIZ(ByVal Type As Integer) As String

        Dim sb As New StringBuilder, result As Boolean
        Dim TeljesitesDatumaS As String
        Dim KKSzamDatumS As String

        result = True

        ' A Date compared with Nothing tests for the type's default value. An unset completion
        ' date leaves TeljesitesDatumaS as Nothing, so the date fields that use it come out blank.
        If Me.TeljesitesDatuma <> Nothing Then
            TeljesitesDatumaS = Me.TeljesitesDatuma.ToShortDateString
        End If

        If Me.KesedelmiKamatszamitasDatuma <> Nothing Then
            KKSzamDatumS = Me.KesedelmiKamatszamitasDatuma.ToShortDateString
        Else
            ' Unlike the completion date, a missing late-interest date is written as the inherited
            ' EmptyDate value.
            KKSzamDatumS = EmptyDate
        End If

        'Eddig sorszám
        InsertData(sb, Me.PU_BIZ_ID, 14)

        'Bankszámlaszám
        result = result And InsertData(sb, Me.PartnerBankszamszam, 34)

        'Partnerszámlaszám
        InsertData(sb, "", 20)

        'Vevi/szalli jel
        result = result And InsertData(sb, Me.IsSupplierOrCustomer(Type), 1)

        'Iktatókönyv
        result = result And InsertData(sb, Me.GetIktatokonyv(Type), 4)

        'Teljesítésdátuma
        result = result And InsertData(sb, CaltaVik.Globals.RemoveSeparatorsFromDate(Me.TeljesitesDatuma), 14)


        InsertData(sb, "I", 1)

        'Automatabankjele
        InsertData(sb, "F", 1)

        'Jogcímkód
        result = result And InsertData(sb, Me.GetJogcim(Type), 2)

        'Bizonylattípusa
        result = result And InsertData(sb, Me.IsSupplierOrCustomer(Type), 1)

        'Hivatkozásiszám
        result = result And InsertData(sb, Me.GetHivatkozasiszam(Type), 20)

        'Bizonylatszám
        result = result And InsertData(sb, Me.Bizonylatszam, 20)

        'Bizonylat kelte
        result = result And InsertData(sb, TeljesitesDatumaS, 10)

        'Teljesités dátuma
        result = result And InsertData(sb, TeljesitesDatumaS, 10)

        'Kiállítás dátuma
        result = result And InsertData(sb, Me.KiallitasDatuma, 10)

        'Beérkezés dátuma
        result = result And InsertData(sb, Me.BeerkezesDatuma, 10)

        'Pénzügyi teljesítés dátuma
        result = result And InsertData(sb, TeljesitesDatumaS, 10)

        'Esedékesség
        result = result And InsertData(sb, KKSzamDatumS, 10)

        'Lejárati dátum
        InsertData(sb, EmptyDate, 10)

        'Kamatszámítási kezdődátuma
        InsertData(sb, EmptyDate, 10)

        'Bizonylat kiegsz.
        result = result And InsertData(sb, "", 11)

        'Fizetési mód
        result = result And InsertData(sb, Me.GetFizetesiMod(Type), 1)

        'HUF összeg
        result = result And InsertData(sb, Me.OsszegHUF, 15)

        'Valutanem
        result = result And InsertData(sb, Me.Valutanem, 3)

        ' A foreign amount is written only for a non-HUF currency. The comparison ignores case, so
        ' "huf" also leaves the field blank, while "EUR" writes Osszeg.
        If Me.Valutanem <> vbNullString AndAlso Me.Valutanem.ToUpper <> "HUF" Then
            'Valutaösszeg
            result = result And InsertData(sb, Me.Osszeg, 15)
        Else
            'Valutaösszeg
            result = result And InsertData(sb, "", 15)
        End If

        'Árfolyam
        InsertData(sb, "", 18)

        'Áthárított
        InsertData(sb, "N", 1)

        'Referenciaszám
        InsertData(sb, "", 9)

        'Pozícióazonosító
        result = result And InsertData(sb, Me.Pozicioszam, 20)

        result = result And InsertData(sb, "", 8)

        'Megjegyzés
        InsertData(sb, "", 190)

        result = result And InsertData(sb, PartnerAzonosito, 12)
        result = result And InsertData(sb, PartnerIranyitoszam, 10)
        result = result And InsertData(sb, PartnerUtca, 100)

        'Üzletköt.szám
        InsertData(sb, "", 110)

        result = result And InsertData(sb, PartnerNev, 70)
        result = result And InsertData(sb, PartnerVaros, 30)

        'Kötésazonosítószám
        InsertData(sb, "", 12)

        result = result And InsertData(sb, PartnerOrszagkod, 2)

        ' A line with every tracked field empty is returned as Nothing, so AddPU_BIZ skips it.
        If result Then Return Nothing
        Return sb.ToString

    End Function


    ''' <summary>
    ''' This builds one item line of 14+14+14+1+5+15+15+15 = 93 characters, the length WritePU_BTET
    ''' checks. It links to its document through the current PU_BIZ_ID.
    ''' </summary>
    Private Function CreatePU_BTET(ByVal Type As Integer) As String

        Dim result As Boolean

        Dim sb As New StringBuilder

        result = True

        'Bizonylat azonosító
        result = result And InsertData(sb, Me.PU_BTET_ID, 14)

        'Azonosító
        result = result And InsertData(sb, Me.PU_BIZ_ID, 14)

        'Bizonylattételszám
        result = result And InsertData(sb, Me.PU_BTET_Sorszam, 14)

        'Utolsó
        result = result And InsertData(sb, "L", 1)

        'ÁFAkulcskód
        result = result And InsertData(sb, Me.GetAfaKey, 5)

        'ÁFAalap 
        result = result And InsertData(sb, Me.NettoOsszeg, 15)

        'ÁFAösszeg
        result = result And InsertData(sb, Me.AFA, 15)

        ' A zero constant prints as "0", not as an empty string, so this call always keeps result
        ' False, and a PU_BTET line is never returned as Nothing.
        result = result And InsertData(sb, 0, 15)

        If result Then Return Nothing
        Return sb.ToString
    End Function


    ''' <summary>
    ''' A C/S4-es file sorainak összeállítása
    ''' </summary>
    ''' <param name="type"></param>
    ''' <param name="FK_TETEL_Type"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateFK_TETEL(ByVal Type As Integer, ByVal FK_TETEL_Type As FK_TETELType) As String

        ' The VAT and base variants each add up to 380 characters, which WriteFK_TETEL checks.
        ' Both carry PU_BTET_ID in their link field, so they must be built before
        ' AfterDetailSaving increments that ID.
        Dim result As Boolean
        Dim sb As New StringBuilder

        result = True

        Select Case FK_TETEL_Type

            ' The ID is appended directly rather than through InsertData, so it never affects the
            ' empty-line test.
            Case FK_TETELType.Afa

                'Ügylet azonosító
                sb.Append(CaltaVik.Globals.FillRemainders(Me.FK_TETEL_ID, 14))

                'Teljesítés dátuma
                result = result And InsertData(sb, CaltaVik.Globals.RemoveSeparatorsFromDate(Me.TeljesitesDatuma), 14)

                'Hóhelyesség 
                InsertData(sb, "0", 1)

                'Fizetési részletszám 
                InsertData(sb, "", 13)

                'Tétel típusa
                InsertData(sb, "T", 1)

                'Lejárati dátum
                result = result And InsertData(sb, EmptyDate, 10)

                'Hivatkozási szám
                result = result And InsertData(sb, Me.Bizonylatszam, 20)

                'Megjegyzés
                result = result And InsertData(sb, Me.Szoveg, 40)

                'Partner ügyletkód
                result = result And InsertData(sb, Me.Fokonyviszam2, 9)

                'Tevékenység
                result = result And InsertData(sb, "", 9)

                'Műszak
                result = result And InsertData(sb, "", 12)

                'Pénzügyi tevékenység
                result = result And InsertData(sb, Me.Uzemkod, 12)

                'Fókönyvi szám
                result = result And InsertData(sb, Me.AFAFokonyviszam, 9)

                InsertData(sb, "", 33)

                'AFA összeg
                result = result And InsertData(sb, Me.AFA, 15)

                'Bruttó összeg
                result = result And InsertData(sb, "0", 15)
                InsertData(sb, "", 21)

                'Mennyiség 
                result = result And InsertData(sb, Me.Mennyiseg, 15)

                'Mennyiségi egység, 2. mezője kötelező kitölteni. terjedelme 2.
                InsertData(sb, "AF", 2)

                'AFAKulcs - terjedelme 4
                result = result And InsertData(sb, Me.GetAfaKey, 4)

                'Vissza
                InsertData(sb, "", 50)

                'Összekapcsoló tábla azonosítója - terjedelme 2
                InsertData(sb, "PU", 2)

                'Összekapcsoló értéke  14
                InsertData(sb, PU_BTET_ID, 14)

                'Vissza
                InsertData(sb, "", 30)

                'Tételsorszám 14
                InsertData(sb, FK_TETEL_Afa_Sorszam, 14)

                'Tétel ? D
                InsertData(sb, "D", 1)

                ' A zero VAT amount forces result to True, so CreateFK_TETEL returns Nothing.
                ' AddFK_TETEL then writes no VAT line and advances neither FK_TETEL_ID nor the VAT
                ' item counter.
                If Me.AFA = 0 OrElse Me.AFA = 0 Then
                    result = True
                End If


            ' The base line swaps the two account fields compared with the VAT line. It carries
            ' the net amount, and it ends with the "A" marker instead of "D".
            Case FK_TETELType.Alap

                'Ügylet azonosító
                sb.Append(CaltaVik.Globals.FillRemainders(Me.FK_TETEL_ID, 14))

                'Teljesítés dátuma
                result = result And InsertData(sb, CaltaVik.Globals.RemoveSeparatorsFromDate(Me.TeljesitesDatuma), 14)


                'Hóhelyesség 
                InsertData(sb, "0", 1)


                'Fizetési részletszám 
                InsertData(sb, "", 13)


                'Tétel típusa
                InsertData(sb, "T", 1)


                'Lejárati dátum
                result = result And InsertData(sb, EmptyDate, 10)


                'Hivatkozási szám
                result = result And InsertData(sb, Me.Bizonylatszam, 20)


                'Megjegyzés
                result = result And InsertData(sb, Me.Szoveg, 40)

                'Partner ügyletkód
                result = result And InsertData(sb, Me.AFAFokonyviszam, 9)


                'Tevékenység
                result = result And InsertData(sb, "", 9)

                'Műszak
                result = result And InsertData(sb, "", 12)

                'Pénzügyi tevékenység
                result = result And InsertData(sb, Me.Uzemkod, 12)

                'Fókönyvi szám
                result = result And InsertData(sb, Me.Fokonyviszam, 9)

                'Stat. kielégítése (a főkönyvi számlát egyezően kell kitölteni)  - terjedelme 9
                result = result And InsertData(sb, Me.Fokonyviszam2, 9)

                'Valfiz kommentár 42
                result = result And InsertData(sb, "", 12)

                'Áfa kategória megadása.
                result = result And InsertData(sb, "", 12)

                'Nettóösszeg
                result = result And InsertData(sb, Me.NettoOsszeg, 15)

                'Bruttó összeg
                result = result And InsertData(sb, "0", 15)

                InsertData(sb, "", 92)

                'Összekapcsoló tábla azonosítója  - terjedelme 2
                InsertData(sb, "PU", 2)

                'Összekapcsoló értéke  14 - tartalmaz PU=003
                InsertData(sb, Me.PU_BTET_ID, 14)

                'Vissza
                InsertData(sb, "", 30)

                'Tételsorszám 14
                InsertData(sb, Me.FK_TETEL_Alap_Sorszam, 14)

                'Tétel ? A
                InsertData(sb, "A", 1)

        End Select

        If result Then Return Nothing
        Return sb.ToString

    End Function


    ''' <summary>
    ''' This builds the 53-character due-date line (14+1+13+10+15) for the current document.
    ''' </summary>
    Private Function CreatePU_ESED(ByVal Type As Integer) As String

        Dim result As Boolean
        Dim sb As New StringBuilder

        result = True

        InsertData(sb, Me.PU_BIZ_ID, 14)
        ' Each call here overwrites result instead of ANDing it in. So only the last call, for
        ' Osszeg, decides whether the line is returned as Nothing.
        result = InsertData(sb, "1", 1) ' Részletsorszám
        result = InsertData(sb, "", 13)
        result = InsertData(sb, Me.Esedekesseg, 10) 'Esedékesség
        result = InsertData(sb, Me.Osszeg, 15)

        If result Then Return Nothing
        Return sb.ToString

    End Function

#End Region

#Region "Írás memóriából a fájlba"

    ''' <summary>
    ''' The four Write methods check each line's exact length before writing it. The first wrong
    ''' line throws, and the lines after it are not written.
    ''' </summary>
    Private Sub WritePU_BIZ()

        Dim line As String

        For Each line In Me.PU_BIZ
            If line.Length <> 849 Then Throw New BKSLikvidException("A PU_BIZ" & ErrorToLongLine)
            ' CRLF is two characters and is replaced by two spaces, so an embedded line break
            ' cannot split a record, and the line keeps its length.
            line = line.Replace(vbCrLf, "  ")
            File.WriteLine(line)
        Next

    End Sub

    Private Sub WritePU_BTET()

        Dim line As String

        For Each line In Me.PU_BTET
            If line.Length <> 93 Then Throw New BKSLikvidException("A PU_BTET" & ErrorToLongLine)
            line = line.Replace(vbCrLf, "  ")
            File.WriteLine(line)
        Next

    End Sub

    Private Sub WriteFK_TETEL()

        Dim line As String

        For Each line In Me.FK_TETEL
            If line.Length <> 380 Then Throw New BKSLikvidException("Az FK_TETEL" & ErrorToLongLine)
            line = line.Replace(vbCrLf, "  ")
            File.WriteLine(line)
        Next

    End Sub

    Private Sub WritePU_ESED()

        Dim line As String

        For Each line In Me.PU_ESED
            If line.Length <> 53 Then Throw New BKSLikvidException("A PU_ESED" & ErrorToLongLine)
            line = line.Replace(vbCrLf, "  ")
            File.WriteLine(line)
        Next

    End Sub

#End Region

#Region "Adatok hozzáadása a memóriához"

    ''' <summary>
    ''' PU_BIZ tábla bejegyzéseinek feltöltése
    ''' </summary>
    ''' <param name="type">A bejegyzést végző programpont, művelet</param>
    ''' <remarks></remarks>
    Private Sub AddPU_BIZ(ByVal type As Integer)

        Dim result As String

        ' Nothing from CreatePU_BIZ means every tracked field was empty, and such a document line
        ' is not kept.
        result = Me.CreatePU_BIZ(type)
        If result <> vbNullString Then
            Me.PU_BIZ.Add(result)
        End If

    End Sub

    ''' <summary>
    ''' The result is added without checking for Nothing.
    ''' </summary>
    Private Sub AddPU_BTET(ByVal type As Integer)

        Dim result As String

        result = Me.CreatePU_BTET(type)
        Me.PU_BTET.Add(result)

    End Sub

    ''' <summary>
    ''' The VAT line is built before the base line. FK_TETEL_ID is shared by both and rises only for
    ''' lines actually added, while each line type keeps its own item counter.
    ''' </summary>
    Private Sub AddFK_TETEL(ByVal type As Integer)

        Dim result As String

        result = Me.CreateFK_TETEL(type, FK_TETELType.Afa)
        If result <> vbNullString Then
            Me.FK_TETEL.Add(result)
            Me.FK_TETEL_ID += 1
            Me.FK_TETEL_Afa_Sorszam += 1
        End If

        result = Me.CreateFK_TETEL(type, FK_TETELType.Alap)
        If result <> vbNullString Then
            Me.FK_TETEL.Add(result)
            Me.FK_TETEL_ID += 1
            Me.FK_TETEL_Alap_Sorszam += 1
        End If

    End Sub


    ''' <summary>
    ''' PU_ESED tábla bejegyzéseinek feltöltése
    ''' </summary>
    ''' <param name="type">A bejegyzést végző programpont, művelet</param>
    ''' <remarks></remarks>
    Private Sub AddPU_ESED(ByVal type As Integer)

        ' A PU_ESED line is kept only when CreatePU_ESED returns a non-empty result.
        Dim result As String, created As Boolean

        result = Me.CreatePU_ESED(type)
        created = False
        If result <> vbNullString Then
            Me.PU_ESED.Add(result)
        End If

    End Sub

#End Region

#Region "Output"

    ''' <summary>
    ''' The header writes the [INFO] marker, the company name padded to 70, the sending system
    ''' padded to 30, today's date, the document count, the version and a 12-wide blank. Each goes
    ''' on its own line.
    ''' </summary>
    Private Sub WriteHeader()

        Me.File.WriteLine("[INFO]")

        Me.File.WriteLine(CaltaVik.Globals.FillRemainders(CType(Me.Props(PropCegnev), String), 70))

        Me.File.WriteLine(CaltaVik.Globals.FillRemainders(CType(Me.Props(PropFeladoRendszer), String), 30))

        Me.File.WriteLine(Today.Date.ToString)
        ' This counts the PU_BIZ lines actually kept, not the documents processed, so documents
        ' dropped as empty are not included.
        Me.File.WriteLine(Me.PU_BIZ.Count)

        Me.File.WriteLine(Me.Props(Verzio))

        Me.File.WriteLine(CaltaVik.Globals.FillRemainders("", 12))

    End Sub

#End Region

#Region "Overridden Events"

    ''' <summary>
    ''' The properties are read before anything else, because WriteHeader later takes the company,
    ''' sender and version from Props.
    ''' </summary>
    Protected Overrides Sub BeforeSending()

        Me.ReadPropertiesFile()

        ' Code page 1250, as Hungarian Windows programs read it, writes accented letters as they are.
        Me.File = New System.IO.StreamWriter(Me.FileName, False, System.Text.Encoding.GetEncoding(1250))

        ' All IDs and counters start at 1 for each run, so numbering in the file restarts every
        ' time a file is produced.
        Me.PU_BIZ_ID = 1
        Me.PU_BTET_ID = 1
        Me.FK_TETEL_ID = 1

        Me.PU_BTET_Sorszam = 1
        Me.FK_TETEL_Afa_Sorszam = 1
        Me.FK_TETEL_Alap_Sorszam = 1

        Me.PU_BIZ = New ArrayList
        Me.PU_BTET = New ArrayList
        Me.FK_TETEL = New ArrayList
        Me.PU_ESED = New ArrayList

    End Sub

    ''' <summary>
    ''' Only the per-document item counters are reset here. PU_BTET_ID and FK_TETEL_ID keep rising
    ''' across documents, so they stay unique within the file.
    ''' </summary>
    Protected Overrides Sub BeforeSaving(ByVal type As Integer)
        Me.PU_BTET_Sorszam = 1
        Me.FK_TETEL_Afa_Sorszam = 1
        Me.FK_TETEL_Alap_Sorszam = 1
    End Sub

    ''' <summary>
    ''' The document and due-date lines both use the current PU_BIZ_ID, which matches the one the
    ''' item lines of the same document already carry.
    ''' </summary>
    Protected Overrides Sub AfterSaving(ByVal type As Integer)

        Me.AddPU_BIZ(type)
        Me.AddPU_ESED(type)

        ' The ID advances even when the document line was dropped as empty, so PU_BIZ IDs in the
        ' file can skip a number.
        Me.PU_BIZ_ID += 1

    End Sub

    ''' <summary>
    ''' The sections are written in a fixed order, each after its bracketed marker: header, PU_BIZ,
    ''' PU_BTET, FK_TETEL, PU_ESED.
    ''' </summary>
    Protected Overrides Sub AfterSending()

        Try

            Me.WriteHeader()

            Me.File.WriteLine("[F_PU_BIZ]")
            Me.WritePU_BIZ()

            Me.File.WriteLine("[F_PU_BTET]")
            Me.WritePU_BTET()

            Me.File.WriteLine("[F_FK_TETEL]")
            Me.WriteFK_TETEL()

            Me.File.WriteLine("[F_PU_ESED]")
            Me.WritePU_ESED()

        Finally

            ' This runs even when a length check throws. The file is then closed with the sections
            ' written so far, and the buffered lines are released.
            File.Close()
            Me.File = Nothing

            Me.PU_BIZ = Nothing
            Me.PU_BTET = Nothing
            Me.FK_TETEL = Nothing
            Me.PU_ESED = Nothing

            GC.Collect()

        End Try

    End Sub

    ''' <summary>
    ''' Nothing is recorded at this step. VAT values reach the file through the item and ledger
    ''' lines built in AfterDetailSaving.
    ''' </summary>
    Protected Overrides Sub AfterVatSaving(ByVal type As Integer)

    End Sub

    ''' <summary>
    ''' Each item adds its PU_BTET line and its ledger lines under the same PU_BTET_ID before the
    ''' IDs move on.
    ''' </summary>
    Protected Overrides Sub AfterDetailSaving(ByVal type As Integer)

        Me.AddPU_BTET(type)
        Me.AddFK_TETEL(type)

        ' Both values rise only after the ledger lines have read them. Moving these increments
        ' earlier would point the FK_TETEL link fields at the next item.
        Me.PU_BTET_ID += 1
        Me.PU_BTET_Sorszam += 1

    End Sub

#End Region

End Class
