' Holds the working state and helper routines for passing one document at a time to bookkeeping,
' with the integer type constants steering each branch. InitFields clears the per-document fields
' and flags. SetStorno and SetCorrection then set flags from the document's row, and
' GetHivatkozasiszam reads those flags when it picks the reference number. SetInvoiceType and
' SetCashReceiptType point the shared data adapters at the query and LIKE prefix for a type, while
' GetRegisterBook maps the same type to a register book. The database helpers put values into SQL
' text by string replacement and run it on the shared Connection, using Transaction where it is
' set.
Imports System.Data.SqlClient

Partial Public MustInherit Class BookkeepingSending
	Inherits CaltaVik.AbstractModel

#Region " Constants "

	' The document types, as the models' AfterSaving and the error list number them.
	Public Const ElolegSzamla As Integer = 0
	''' <summary>
	''' Values run from 0 to 14 without gaps. SetInvoiceType, SetCashReceiptType, SetStorno,
	''' SetCorrection and GetRegisterBook each branch on them, so a new value needs a case in every
	''' one of those that should handle it.
	''' </summary>
	Public Const ElolegSzamlaKulfoldi As Integer = 1
	Public Const SzallitoiSzamla As Integer = 2
	Public Const SzallitoiSzamlaKulfoldi As Integer = 3
	Public Const VevoiSzamla As Integer = 4
	Public Const VevoiSzamlaKulfoldi As Integer = 5
	Public Const PenztarBevetel As Integer = 6
	Public Const PenztarKiadas As Integer = 7
	Public Const Bank As Integer = 8
	Public Const HitelkartyasNormal As Integer = 9
	Public Const HitelkartyasQualara As Integer = 10
	Public Const HitelkartyasFapad As Integer = 11
	Public Const BiztositasSzamla As Integer = 12
	Public Const PenzugyiElszamolasBelfoldi As Integer = 13
	Public Const PenzugyiElszamolasKulfoldi As Integer = 14








#End Region

#Region " Members "

	''' <summary>
	''' InitFields resets every field declared in this region, so the values below never carry over
	''' from one document to the next once it has run.
	''' </summary>
	Protected a As String
	Protected b As String
	Protected c As Decimal
	Protected f As String
	Protected g As String
	Protected h As Date
	Protected i As Date
	Protected j As Decimal

	Protected k As String
	Protected l As String
	Protected m As Decimal
	Protected n As Decimal
	Protected o As Decimal
	Protected p As String
	Protected q As Decimal
	Protected r As String
	Protected s As String
	Protected t As String
	Protected u As String
	Protected v As String
	Protected w As String
	Protected x As String
	Protected y As String
	Protected z As String
	Protected ac As String
	Protected ad As String
	Protected ae As String
	Protected af As String
	Protected ah As String
	Protected ai As Decimal
	Protected aj As Decimal
	Protected ak As Decimal
	Protected am As String
	Protected an As String
	Protected ao As String
	Protected ap As Date
	Protected aq As Date
	Protected ar As String
	Protected at As String
	Protected au As String
	Protected av As String
	Protected aw As Decimal
	Protected ax As String
	Protected ay As Decimal
	Protected az As Date
	Protected ba As String
	Protected bb As String
	Protected bc As String
	''' <summary>
	''' bd and be start False and are set only by SetStorno here; GetHivatkozasiszam reads bd.
	''' </summary>
	Protected bd As Boolean
	Protected be As Boolean
	Protected bf As Decimal
	Protected bg As Decimal
	''' <summary>
	''' bh goes into the BSP tax query as text and into BKSEmptyFieldException as an Int32.
	''' </summary>
	Protected bh As Decimal

	Protected bm As String


#End Region

#Region " Methods "

	''' <summary>
	''' Picks the reference number by document type and throws BKSEmptyFieldException, naming the
	''' field, when none is found. Supplier types always use b, shortened by TruncateSupplierNumber.
	''' Other types take the first filled value of f, bb, shortened bc, BiztositasSzamlaSorszama and
	''' b. For example, a VevoiSzamla with f unset and bb set to "X" returns "X".
	''' </summary>
	Protected Function GetHivatkozasiszam(ByVal type As Integer) As String
		Dim Result As String

		' In VB a string compared with Nothing is compared with "", so an empty field is skipped
		' exactly like an unset one.
		If type <> BookkeepingSending.SzallitoiSzamla And type <> BookkeepingSending.SzallitoiSzamlaKulfoldi Then
			If Me.f <> Nothing Then
				Result = Me.f
			ElseIf Me.bb <> Nothing Then
				Result = Me.bb
			ElseIf Me.bc <> Nothing Then
				Result = Me.TruncateSupplierNumber(Me.bc)
			ElseIf Me.BiztositasSzamlaSorszama <> Nothing Then
				Result = Me.BiztositasSzamlaSorszama
			ElseIf Me.b <> Nothing Then
				' A row flagged by SetStorno (bd) or SetCorrection (szamlaHelyesbito) reports
				' EredetiSorszam instead of its own number b.
				If Me.bd OrElse szamlaHelyesbito Then
					Result = Me.EredetiSorszam
				Else
					Result = Me.b
				End If
			End If
		ElseIf type = BookkeepingSending.SzallitoiSzamla OrElse type = BookkeepingSending.SzallitoiSzamlaKulfoldi Then
			' Here only bd decides, and there is no fallback chain: the chosen value is returned
			' even when it is empty, and then the check below throws.
			If Not Me.bd Then
				Result = Me.TruncateSupplierNumber(Me.b)
			Else
				Result = Me.TruncateSupplierNumber(Me.EredetiSorszam)
			End If
		End If


		' When no branch assigned Result it is still Nothing, which also equals "" here, so an
		' unfilled reference always ends in the exception.
		If Result = "" Then
			Dim al As New ArrayList
			al.Add("Hivatkozási szám")
			Throw New Finance.BKSEmptyFieldException(type, Convert.ToInt32(Me.bh), al)
		Else
			Return Result
		End If

	End Function

	''' <summary>
	''' Builds a new Props object on every call, so settings read earlier are replaced rather than
	''' merged.
	''' </summary>
	Protected Sub ReadPropertiesFile()
		Props = New CaltaVik.Properties
		Props.ReadFromFile("BookkeepingSending.ini")
	End Sub

	''' <summary>
	''' Returns the first matching row, or Nothing when the insurer has no row; GetRegisterBook
	''' turns Nothing into "".
	''' </summary>
	Private Function GetBookkeepingConfigInsurance(ByVal insco_TechId As Integer) As DataRow
		Dim dt As DataTable
		Dim SqlText As String = SqlGetBookkeepingConfigInsurance
		' The id goes into the SQL text by string substitution, so the placeholder has to appear
		' literally in SqlGetBookkeepingConfigInsurance.
		SqlText = SqlText.Replace("@bookcfgins_insco_TechId", CType(insco_TechId, String))
		dt = CaltaVik.Globals.ExecuteReader(SqlText, Connection, Nothing, False, Nothing, -1)

		If dt.Rows.Count > 0 Then
			Return dt.Rows(0)
		Else
			Return Nothing
		End If

	End Function

	''' <summary>
	''' The supplier id in bh is put into the query text, and the single scalar result is converted
	''' to Decimal.
	''' </summary>
	Protected Function GetBspTax() As Decimal
		Dim SqlText As String = SqlGetBSPTax
		SqlText = SqlText.Replace("@bsp_supp_UniId", CType(bh, String))

		Return CDec(CaltaVik.Globals.ExecuteScalar(SqlText, Connection, False))
	End Function

	''' <summary>
	''' Chooses the register book from Me.type, not from an argument. The customer and supplier
	''' types, domestic and foreign, switch to the fixed MALEV books when the client code equals
	''' KeepBookkingClientCode_MALEV. BiztositasSzamla reads the per-insurer configuration. Cash,
	''' bank and card types fall to Case Else and get "". For example, SzallitoiSzamlaKulfoldi with
	''' a MALEV client returns REGISTERBOOK_MALEV_SZALLITO, and otherwise
	''' bookcfg_ExternalSupplierRegisterBook.
	''' </summary>
	Private Function GetRegisterBook(ByVal client_KeepBookingClientCode As String, ByVal insco_TechId As Integer) As String
		' Needs at least one row already loaded in istBookKeepingConfig; with an empty table,
		' Rows(0) throws even for types that never use bookcfg.
		Dim bookcfg As BookkeepingDS.istBookKeepingConfigRow = DirectCast(CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0), BookkeepingDS.istBookKeepingConfigRow)
		Dim drBookkConfigInsurance As DataRow
		Select Case Me.type
			Case BookkeepingSending.ElolegSzamla
				Return bookcfg.bookcfg_AdvanceRegisterBook
			Case BookkeepingSending.ElolegSzamlaKulfoldi
				Return bookcfg.bookcfg_ExternalAdvanceRegisterBook
			Case BookkeepingSending.VevoiSzamla
				If client_KeepBookingClientCode <> Nothing AndAlso client_KeepBookingClientCode = KeepBookkingClientCode_MALEV Then
					Return REGISTERBOOK_MALEV_VEVO
				End If
				Return bookcfg.bookcfg_CustomerRegisterBook

			Case BookkeepingSending.VevoiSzamlaKulfoldi
				If client_KeepBookingClientCode <> Nothing AndAlso client_KeepBookingClientCode = KeepBookkingClientCode_MALEV Then
					Return REGISTERBOOK_MALEV_VEVO
				End If
				Return bookcfg.bookcfg_ExternalCustomerRegisterBook

			Case BookkeepingSending.SzallitoiSzamla
				If client_KeepBookingClientCode <> Nothing AndAlso client_KeepBookingClientCode = KeepBookkingClientCode_MALEV Then
					Return REGISTERBOOK_MALEV_SZALLITO
				End If
				Return bookcfg.bookcfg_SupplierRegisterBook

			Case BookkeepingSending.SzallitoiSzamlaKulfoldi
				If client_KeepBookingClientCode <> Nothing AndAlso client_KeepBookingClientCode = KeepBookkingClientCode_MALEV Then
					Return REGISTERBOOK_MALEV_SZALLITO
				End If
				Return bookcfg.bookcfg_ExternalSupplierRegisterBook

			Case BookkeepingSending.BiztositasSzamla
				drBookkConfigInsurance = GetBookkeepingConfigInsurance(insco_TechId)
				' A missing insurer configuration yields "" rather than an error.
				If drBookkConfigInsurance Is Nothing Then Return ""

				Return CStr(drBookkConfigInsurance("bookcfgins_RegisterBook"))

			Case BookkeepingSending.PenzugyiElszamolasBelfoldi
				Return bookcfg.bookcfg_SettlementInteriorRegisterBook

			Case BookkeepingSending.PenzugyiElszamolasKulfoldi
				Return bookcfg.bookcfg_SettlementExteriorRegisterBook


			Case Else
				Return ""
		End Select

	End Function

	''' <summary>
	''' Passes insurer id 0. Only BiztositasSzamla uses that id, so this overload makes that type
	''' look up insurer 0.
	''' </summary>
	Private Function GetRegisterBook(ByVal client_KeepBookingClientCode As String) As String
		Return GetRegisterBook(client_KeepBookingClientCode, 0)
	End Function

	''' <summary>
	''' Returns the office's bookkeeping code as the query's single scalar, converted with CStr.
	''' </summary>
	Private Function GetPlantcodeByOffice_TechId(ByVal office_TechId As Integer) As String
		Dim SqlText As String = SqlGetOfficeBookkeepingCode
		SqlText = SqlText.Replace("@office_TechId", CType(office_TechId, String))

		Return CStr(CaltaVik.Globals.ExecuteScalar(SqlText, Connection, False))
	End Function

	''' <summary>
	''' Skips id 0. It opens and closes Connection itself, so it expects Connection to be closed on
	''' entry, and the Finally closes it even when the update fails.
	''' </summary>
	Private Sub SetClientDelivered(ByVal client_TechId As Integer)
		If client_TechId <> 0 Then
			Dim cmd As New SqlCommand(SqlSetClientDelivered, Connection)
			cmd.Parameters.Add("@client_TechId", client_TechId)
			cmd.Parameters.Add("@client_Delivered", True)

			Connection.Open()
			Try
				cmd.ExecuteNonQuery()
			Finally
				Connection.Close()
			End Try
		End If
	End Sub

	''' <summary>
	''' Compares with the id stored for Center_fttaxrealserv_TechId; FillCenter loads the center
	''' table.
	''' </summary>
	Private Function IsRealizeServiceTax(ByVal realserv_TechId As Integer) As Boolean
		Return (Me.Center_fttaxrealserv_TechId = realserv_TechId)
	End Function

	Private Function IsRealizeServiceRegFee(ByVal realserv_TechId As Integer) As Boolean
		Return (Me.Center_ftregfeerealserv_TechId = realserv_TechId)
	End Function

	''' <summary>
	''' Clearing before Fill keeps a repeated call from appending a second copy of the center rows.
	''' </summary>
	Private Sub FillCenter()
		Dim Adapter As New SqlDataAdapter(SqlCenter, Connection)
		CType(DS, BookkeepingDS).istCenter.Clear()
		Adapter.Fill(CType(DS, BookkeepingDS).istCenter)
	End Sub

	' Egy adott számla sztornózott-e.
	' Számlát csak egy ciklusban lehet ugyanúgy sztornózni,
	' mint ahogy alatta PÉNZTÁRBIZONYLATOT is csak úgy, hogy a típusától függően az inv_inv_UniId_Storno,
	' vagy a cashrec_cashrec_UniId_Storno kell feltölteni az eredeti bizonylat azonosítójával.
	' Ilyenkor a menetközbeni INSERT-en belül ahhoz, hogy a fájl rekordsorát is generálhasssuk,
	' minden változást azonnal le kell kezelni és végrehajtani ahhoz, hogy a végén a COMMIT commandot ki lehessen adni.
	Private Sub SetStorno(ByVal dr As DataRow, ByVal type As Integer)
		' Compares each row's storno link with the row's own id. A larger link sets be, a smaller
		' one sets bd, and a null, zero or equal link sets neither. For example, inv_UniId 100
		' with inv_inv_UniId_Storno 105 sets be, while inv_UniId 105 with 100 sets bd. Flags are
		' only ever set here, never cleared, so InitFields must run before each document. Card,
		' insurance and settlement types leave both flags unchanged.
		Select Case type
			Case BookkeepingSending.ElolegSzamla, BookkeepingSending.ElolegSzamlaKulfoldi, BookkeepingSending.VevoiSzamla, BookkeepingSending.VevoiSzamlaKulfoldi
				If Not IsDBNull(dr("inv_inv_UniId_Storno")) AndAlso dr("inv_inv_UniId_Storno") > 0 AndAlso dr("inv_inv_UniId_Storno") > dr("inv_UniId") Then
					' ha ez tekerődött sztornózásra
					' akkor a sztornó bizonylatot nem adjuk át a könyvelésnek
					Me.be = True
				ElseIf Not IsDBNull(dr("inv_inv_UniId_Storno")) AndAlso dr("inv_inv_UniId_Storno") > 0 AndAlso dr("inv_inv_UniId_Storno") < dr("inv_UniId") Then
					' ha az eredeti bizonylat került sztornózásra, akkor azt a visszájára kell könyvelni
					Me.bd = True
				End If

			Case BookkeepingSending.SzallitoiSzamla, BookkeepingSending.SzallitoiSzamlaKulfoldi
				If Not IsDBNull(dr("supp_supp_UniId_Storno")) AndAlso dr("supp_supp_UniId_Storno") > 0 AndAlso dr("supp_supp_UniId_Storno") > dr("supp_UniId") Then
					' ha ez tekerődött sztornózásra
					Me.be = True
				ElseIf Not IsDBNull(dr("supp_supp_UniId_Storno")) AndAlso dr("supp_supp_UniId_Storno") > 0 AndAlso dr("supp_supp_UniId_Storno") < dr("supp_UniId") Then
					' ha az eredeti bizonylat került sztornózásra
					Me.bd = True
				End If

			' For cash and bank rows both the inv_ and supp_ pairs are checked in turn, so the row
			' must carry all four columns, and either pair can set either flag.
			Case BookkeepingSending.PenztarBevetel, BookkeepingSending.PenztarKiadas, BookkeepingSending.Bank
				If Not IsDBNull(dr("inv_inv_UniId_Storno")) AndAlso dr("inv_inv_UniId_Storno") > 0 AndAlso dr("inv_inv_UniId_Storno") > dr("inv_UniId") Then
					' ha ez tekerődött sztornózásra
					' akkor a sztornó bizonylatot nem adjuk át a könyvelésnek
					Me.be = True
				ElseIf Not IsDBNull(dr("inv_inv_UniId_Storno")) AndAlso dr("inv_inv_UniId_Storno") > 0 AndAlso dr("inv_inv_UniId_Storno") < dr("inv_UniId") Then
					' ha az eredeti bizonylat került sztornózásra
					Me.bd = True
				End If

				If Not IsDBNull(dr("supp_supp_UniId_Storno")) AndAlso dr("supp_supp_UniId_Storno") > 0 AndAlso dr("supp_supp_UniId_Storno") > dr("supp_UniId") Then
					' ha ez tekerődött sztornózásra
					Me.be = True
				ElseIf Not IsDBNull(dr("supp_supp_UniId_Storno")) AndAlso dr("supp_supp_UniId_Storno") > 0 AndAlso dr("supp_supp_UniId_Storno") < dr("supp_UniId") Then
					' ha az eredeti bizonylat került sztornózásra
					Me.bd = True
				End If

		End Select
	End Sub

	''' <summary>
	''' Follows the same id-ordering rule for advance and customer invoices only. A larger
	''' correction id sets szamlaHelyesbitve, a smaller one sets szamlaHelyesbito, which
	''' GetHivatkozasiszam reads.
	''' </summary>
	Private Sub SetCorrection(ByVal dr As DataRow, ByVal type As Integer)
		Select Case type
			Case BookkeepingSending.ElolegSzamla, BookkeepingSending.ElolegSzamlaKulfoldi, BookkeepingSending.VevoiSzamla, BookkeepingSending.VevoiSzamlaKulfoldi
				If Not IsDBNull(dr("inv_inv_UniId_Correction")) AndAlso dr("inv_inv_UniId_Correction") > 0 AndAlso dr("inv_inv_UniId_Correction") > dr("inv_UniId") Then
					' ha ez tekerődött helyesbitésre
					Me.szamlaHelyesbitve = True
				ElseIf Not IsDBNull(dr("inv_inv_UniId_Correction")) AndAlso dr("inv_inv_UniId_Correction") > 0 AndAlso dr("inv_inv_UniId_Correction") < dr("inv_UniId") Then
					' ha az eredeti bizonylat került helyesbitésre
					Me.szamlaHelyesbito = True
				End If
		End Select
	End Sub

	''' <summary>
	''' Turns the UniId into a TechId with a scalar query and then does the rest through
	''' SaveClientDataByTechId.
	''' </summary>
	Private Sub SaveClientData(ByVal client_UniId As Integer)
		Dim client_TechId As Integer

		Dim SqlText As String

		SqlText = SqlGetClientTechId
		SqlText = SqlText.Replace("@client_UniId", CType(client_UniId, String))

		client_TechId = CInt(CaltaVik.Globals.ExecuteScalar(SqlText, Connection, False))
		SaveClientDataByTechId(client_TechId)
	End Sub

	''' <summary>
	''' Copies address, bank and booking codes from the first client row, taking each column only
	''' when it is not DBNull, so a null column keeps the value InitFields left. When no row comes
	''' back, nothing changes and the client is not marked delivered.
	''' </summary>
	Private Sub SaveClientDataByTechId(ByVal client_TechId As Integer)
		Dim dt As DataTable

		Dim SqlText As String

		SqlText = SqlClient
		SqlText = SqlText.Replace("@client_TechId", CType(client_TechId, String))

		dt = CaltaVik.Globals.ExecuteReader(SqlText, Connection, Nothing, False, Nothing, -1)

		If dt.Rows.Count > 0 Then
			Dim dr_client As DataRow = dt.Rows(0)

			If Not IsDBNull(dr_client("client_Bankname")) Then PartnerBankszamszam = CStr(dr_client("client_Bankname"))

			If Not IsDBNull(dr_client("avail_PostCode")) Then Me.ar = CStr(dr_client("avail_PostCode"))
			If Not IsDBNull(dr_client("avail_Address")) Then Me.at = CStr(dr_client("avail_Address"))
			If Not IsDBNull(dr_client("avail_City")) Then Me.au = CStr(dr_client("avail_City"))
			If Not IsDBNull(dr_client("country_Code")) Then Me.av = CStr(dr_client("country_Code"))

			' The client's booking code fills s and client_KeepBookingClientCode only while s is
			' still empty, so a code already set for this document takes precedence.
			If Not IsDBNull(dr_client("client_KeepBookingClientCode")) AndAlso Me.s = "" Then
				Me.s = CStr(dr_client("client_KeepBookingClientCode"))
				Me.client_KeepBookingClientCode = CStr(dr_client("client_KeepBookingClientCode"))
			End If

			If Not IsDBNull(dr_client("client_TechId")) Then
				client_TechId = CInt(dr_client("client_TechId"))
			End If


			' An empty client_ClientBookingCode keeps the previous value instead of overwriting
			' it.
			If Not IsDBNull(dr_client("client_ClientBookingCode")) AndAlso dr_client("client_ClientBookingCode") <> "" Then
				client_ClientBookingCode = CStr(dr_client("client_ClientBookingCode"))
			End If

			' Uses the TechId read from the row, or the argument when that column is null, to flag
			' the client as delivered.
			SetClientDelivered(client_TechId)
		End If

	End Sub

	''' <summary>
	''' Resets all per-document state to zero, Nothing or False, and RealservCountryType to
	''' Interior. Because SetStorno and SetCorrection only ever set flags, skipping this call
	''' between documents would carry a storno or correction state over to the next document.
	''' </summary>
	Private Sub InitFields()
		Me.a = Nothing
		Me.b = Nothing
		Me.c = 0
		Me.f = Nothing
		Me.g = Nothing
		Me.h = Nothing
		Me.i = Nothing
		Me.j = 0

		Me.k = Nothing
		Me.l = Nothing
		Me.m = 0
		Me.n = 0
		Me.o = 0
		Me.p = Nothing
		Me.q = 0
		Me.r = Nothing
		Me.s = ""
		Me.t = Nothing
		Me.u = Nothing
		Me.v = Nothing
		Me.Penztarkod = Nothing
		Me.w = Nothing
		Me.x = Nothing
		Me.y = Nothing
		Me.z = Nothing
		Me.ac = Nothing
		Me.ad = Nothing
		Me.ae = Nothing
		Me.af = Nothing
		Me.PartnerBankszamszam = Nothing
		Me.ao = Nothing
		Me.ap = Nothing
		Me.aq = Nothing
		Me.ar = Nothing
		Me.at = Nothing
		Me.au = Nothing
		Me.av = Nothing
		Me.aw = 0
		Me.ax = Nothing
		Me.ay = 0
		Me.az = Nothing
		Me.ba = Nothing
		Me.bb = Nothing
		Me.bc = Nothing
		Me.BiztositasSzamlaSorszama = Nothing

		Me.bd = False
		Me.be = False
		Me.szamlaHelyesbito = False
		Me.szamlaHelyesbitve = False
		Me.bf = 0
		Me.bg = 0
		Me.bh = 0
		Me.Osszeg2 = 0
		Me.Osszeg3 = 0
		Me.Detailed = False
		Me.Tax = 0
		Me.Szerviz = 0
		Me.IsRealservTax = False
		Me.AirlineCode = Nothing
		Me.EredetiSorszam = Nothing

		Me.AfaKulcs2 = 0
		Me.LastPriceVatvalue = 0
		Me.bm = Nothing

		Me.client_KeepBookingClientCode = Nothing
		Me.client_ClientBookingCode = Nothing
		Me.ai = 0
		Me.ak = 0
		Me.aj = 0
		Me.ah = Nothing
		Me.am = Nothing
		Me.an = Nothing
		Me.EAFAAzon = Nothing
		' The item values of the Kontir record (BookkeepingSendingTypes) start empty for each document.
		Me.VATPriceField = 0
		Me.VegKiSzamlaAFA = Nothing

		Me.iktatokonyv = Nothing
		Me.insco_TechId = 0
		Me.AfaFokonyviszam2 = Nothing
		Me.FizetesiModNev = Nothing
		Me.RealservCountryType = RealizeServiceCountryType.Interior
		Me.kedvezmeny = 0

	End Sub

	''' <summary>
	''' Reads the database server's clock rather than the local one, running inside Transaction when
	''' one is set. The connection is closed again only when no transaction is set, so an open
	''' transaction keeps its connection.
	''' </summary>
	Protected Function GetServerDate() As Date
		If Connection.State = ConnectionState.Closed Then Connection.Open()

		Dim Command As SqlCommand = Connection.CreateCommand
		Command.Transaction = Transaction
		Command.CommandText = "SELECT GETDATE()"
		GetServerDate = CDate(Command.ExecuteScalar)

		If Connection.State = ConnectionState.Open And Transaction Is Nothing Then Connection.Close()
	End Function

	Private Function SetInvoiceType(ByVal Type As Integer, ByVal isSetStatusText As Boolean) As String
		Dim InvoiceType As String

		Select Case Type

			Case BookkeepingSending.ElolegSzamla
				InvoiceType = "EB"
				If isSetStatusText Then StatusText = "Belföldi előleg számlák"
				If InvoiceDA IsNot Nothing Then InvoiceDA.SelectCommand.CommandText = SqlElolegSzamla
			Case BookkeepingSending.ElolegSzamlaKulfoldi
				InvoiceType = "EK"
				If isSetStatusText Then StatusText = "Külföldi előleg számlák"
				If InvoiceDA IsNot Nothing Then InvoiceDA.SelectCommand.CommandText = SqlElolegSzamla

			Case BookkeepingSending.VevoiSzamla
				InvoiceType = "VB"
				If InvoiceDA IsNot Nothing Then InvoiceDA.SelectCommand.CommandText = SqlVevoiSzamla
				StatusText = "Belföldi vevő számlák"
			Case BookkeepingSending.VevoiSzamlaKulfoldi
				InvoiceType = "VK"
				If InvoiceDA IsNot Nothing Then InvoiceDA.SelectCommand.CommandText = SqlVevoiSzamla
				StatusText = "Külföldi vevői számlák"

			Case BookkeepingSending.SzallitoiSzamla
				InvoiceType = "SB"
				' All four supplier-adapter queries are the same text: undelivered rows with a
				' fulfilment date inclusively between @DateFrom and @DateTo, a storno id below
				' Int32.MaxValue, and the highest number first. Only the @Type prefix tells them
				' apart.
				If SupplierDA IsNot Nothing Then SupplierDA.SelectCommand.CommandText = "SELECT isvBookkeeping_Supplier.* " + _
					"FROM isvBookkeeping_Supplier " + _
					"WHERE supp_Delivered=0 AND (@DateFrom <= supp_FulFilmentDate) AND (@DateTo >= supp_FulFilmentDate) " + _
					"AND (supp_Number LIKE @Type) /*AND supp_supp_UniId_Storno=0*/ AND supp_supp_UniId_Storno<2147483647 " + _
					"/*AND ((supp_StornoDate IS NULL OR supp_MakeOutDate IS NULL) OR supp_StornoDate<>supp_MakeOutDate)*/ " + _
					"ORDER BY supp_Number DESC"
				StatusText = "Belföldi szállítói számlák"
			Case BookkeepingSending.SzallitoiSzamlaKulfoldi
				InvoiceType = "SK"
				If SupplierDA IsNot Nothing Then SupplierDA.SelectCommand.CommandText = "SELECT isvBookkeeping_Supplier.* " + _
					"FROM isvBookkeeping_Supplier " + _
					"WHERE supp_Delivered=0 AND (@DateFrom <= supp_FulFilmentDate) AND (@DateTo >= supp_FulFilmentDate) " + _
					"AND (supp_Number LIKE @Type) /*AND supp_supp_UniId_Storno=0*/ AND supp_supp_UniId_Storno<2147483647 " + _
					"/*AND ((supp_StornoDate IS NULL OR supp_MakeOutDate IS NULL) OR supp_StornoDate<>supp_MakeOutDate)*/ " + _
					"ORDER BY supp_Number DESC"
				StatusText = "Külföldi szállítói számlák"
			Case BookkeepingSending.PenzugyiElszamolasBelfoldi
				InvoiceType = "PB"
				If SupplierDA IsNot Nothing Then SupplierDA.SelectCommand.CommandText = "SELECT isvBookkeeping_Supplier.* " + _
					"FROM isvBookkeeping_Supplier " + _
					"WHERE supp_Delivered=0 AND (@DateFrom <= supp_FulFilmentDate) AND (@DateTo >= supp_FulFilmentDate) " + _
					"AND (supp_Number LIKE @Type) /*AND supp_supp_UniId_Storno=0*/ AND supp_supp_UniId_Storno<2147483647 " + _
					"/*AND ((supp_StornoDate IS NULL OR supp_MakeOutDate IS NULL) OR supp_StornoDate<>supp_MakeOutDate)*/ " + _
					"ORDER BY supp_Number DESC"
				StatusText = "Pénzügyi elszámolások"
			Case BookkeepingSending.PenzugyiElszamolasKulfoldi
				InvoiceType = "PK"
				If SupplierDA IsNot Nothing Then SupplierDA.SelectCommand.CommandText = "SELECT isvBookkeeping_Supplier.* " + _
					"FROM isvBookkeeping_Supplier " + _
					"WHERE supp_Delivered=0 AND (@DateFrom <= supp_FulFilmentDate) AND (@DateTo >= supp_FulFilmentDate) " + _
					"AND (supp_Number LIKE @Type) /*AND supp_supp_UniId_Storno=0*/ AND supp_supp_UniId_Storno<2147483647 " + _
					"/*AND ((supp_StornoDate IS NULL OR supp_MakeOutDate IS NULL) OR supp_StornoDate<>supp_MakeOutDate)*/ " + _
					"ORDER BY supp_Number DESC"
				StatusText = "Külföldi pénzügyi elszámolások"

			Case BookkeepingSending.BiztositasSzamla
				If SupplierDA IsNot Nothing Then SupplierDA.SelectCommand.CommandText = SqlBiztositas
				StatusText = "Biztosítás számlák"

		End Select

		' Both adapters get the same prefix whenever they exist, even the one whose command text
		' this type did not change.
		If InvoiceDA IsNot Nothing Then InvoiceDA.SelectCommand.Parameters("@Type").Value = InvoiceType & "%"
		If SupplierDA IsNot Nothing Then SupplierDA.SelectCommand.Parameters("@Type").Value = InvoiceType & "%"

		Return InvoiceType

	End Function

	Private Function SetInvoiceType(ByVal Type As Integer) As String
		Return SetInvoiceType(Type, True)
	End Function

	Private Sub SetCashReceiptType(ByVal Type As Integer)
		If CashReceiptDA.SelectCommand.Parameters.IndexOf("@InOut") > -1 Then CashReceiptDA.SelectCommand.Parameters.RemoveAt("@InOut")
		Select Case Type
			Case BookkeepingSending.PenztarBevetel
				StatusText = "Bevételi pénztárbizonylatok"
				CashReceiptDA.SelectCommand.CommandText = SqlPenztar
				CashReceiptDA.SelectCommand.Parameters("@Type").Value = 1 ' Pénztár (1)
				CashReceiptDA.SelectCommand.Parameters.Add("@InOut", SqlDbType.Bit)
				CashReceiptDA.SelectCommand.Parameters("@InOut").Value = 1 'Bevételi (1)
			Case BookkeepingSending.PenztarKiadas
				StatusText = "Kiadási pénztárbizonylatok"
				CashReceiptDA.SelectCommand.CommandText = SqlPenztar
				CashReceiptDA.SelectCommand.Parameters("@Type").Value = 1 ' Pénztár (1)
				CashReceiptDA.SelectCommand.Parameters.Add("@InOut", SqlDbType.Bit)
				CashReceiptDA.SelectCommand.Parameters("@InOut").Value = 0 'Kiadási (0)
			Case BookkeepingSending.Bank
				StatusText = "Bankibizonylatok"
				CashReceiptDA.SelectCommand.CommandText = SqlBank
				CashReceiptDA.SelectCommand.Parameters("@Type").Value = 2 'Bank (2)
			Case BookkeepingSending.HitelkartyasNormal
				StatusText = "Hitelkártyás bizonylatok"
				CashReceiptDA.SelectCommand.CommandText = SqlHitelkartyas
				CashReceiptDA.SelectCommand.Parameters("@Type").Value = 4 'Hitelkártyás (4)
			Case BookkeepingSending.HitelkartyasQualara
				StatusText = "Hitelkártyás QUALARA bizonylatok"
				CashReceiptDA.SelectCommand.CommandText = SqlHitelkartyas
				CashReceiptDA.SelectCommand.Parameters("@Type").Value = 5 'Hitelkártyás QUALARA (5)
			Case BookkeepingSending.HitelkartyasFapad
				StatusText = "Hitelkártyás fapad bizonylatok"
				CashReceiptDA.SelectCommand.CommandText = SqlHitelkartyas
				CashReceiptDA.SelectCommand.Parameters("@Type").Value = 9 'Hitelkártyás Fapados (9)
		End Select
	End Sub

	''' <summary>
	''' Parses the segment after the first slash. For example, "VB/00123/X" splits into "VB",
	''' "00123" and "X", which gives 123. A number with no slash, or with a non-numeric second
	''' segment, makes this throw.
	''' </summary>
	Private Function InvoiceNumberToInteger(ByVal InvoiceNumber As String) As Integer
		Return Integer.Parse(InvoiceNumber.Split("/"c)(1))
	End Function

#End Region

End Class
