Imports Base
Imports Base.Kernel
Imports Base.Kernel.BaseObjects

Imports System.Xml.Serialization

Imports CaltaVik.Globals

Partial Public MustInherit Class BookkeepingSending
    Inherits CaltaVik.AbstractModel

#Region "Des változók..."

#End Region

#Region "Jóváírt tételek ellenőrzése"

#End Region

#Region "Könyvelési konfiguráció üzenetküldés a lezáráskor"


#End Region

#Region "Ügyfél üzenetküldés a bizonylat előkészítésénél"
    ''' <summary>
    ''' The left joins keep a client with no invoice address, with null address and country
    ''' columns. The address filters sit in ON so they do not drop such clients.
    ''' </summary>
#End Region

#Region "Könyvelendő tételek összegyűjtése"

#End Region

#Region "Böngésző integráció"

#Region "<Supplier> *** Supplier parameters SqlSupplier static query"

    ''' <summary>
    ''' A supplier counts as BSP generated if any istBSP row refers to it.
    ''' </summary>

#End Region

#Region "Supplier Number querying"

#End Region

#End Region

#Region "Könyvelésdjóváhagyás módosítás"
    ''' <summary>
    ''' Ebben a methodusban történik a könyvelésküldés
    ''' </summary>
    ''' <returns>Van-e küldésre alkalmas bizonylat</returns>
    Private Function DoBookkeepingSending() As Boolean
        ' Each collection is emptied at the start so that elements from an earlier run are not
        ' carried into this one.
        Try
            Dim voltERRORS As Boolean = False
            ClosedElements.Clear()
            CreditedElements.Clear()
            ClosedInsuranceElements.Clear()

            ' The transaction is dropped here so that a transaction from an earlier run,
            ' committed or rolled back, is never reused by DeliverAll or CloseAll.
            Me.Transaction = Nothing

            InitDataAdapters()
            BeforeSending()
            voltERRORS = SendAll()
            AfterSending()

            ' True means at least one save step reported an error.
            Return voltERRORS
        Catch ex As Exception
            ' The error list file is closed on failure too, because SendAll opens it and
            ' closes it only when it finishes normally.
            CloseErrorListFile()
            ' When OnException returns True the exception is swallowed and the function
            ' returns False, the default for Boolean.
            If OnException(ex) Then
            Else
                Throw
            End If
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Ebben a methodusban történik a téglegesíthető bizonylatok lezárása
    ''' </summary>
    Private Sub DoClosing()
        BeforeClosing()
        CloseAll()
        AfterClosing()
    End Sub

#Region "Küldés - összegyűjtés és ellenőrzés"

    ''' <summary>
    ''' Itt történik az adatszedés és a területileg legelső próba.
    ''' </summary>
    ''' <returns>Van-e hiba</returns>
    ''' <remarks></remarks>
    Private Function SendAll() As Boolean
        Dim voltERRORS As Boolean = False

        ' old_Id starts from zero before the delivered elements are loaded.
        Me.old_Id = 0
        FillDeliveredElements()

        ' The error list file is opened only after the delivered elements are filled, and is
        ' closed at the end of SendAll.
        InitErrorListFile()

        ' rowIndex restarts at zero for each group: customer and provider invoices, supplier
        ' documents, cash receipts and insurance invoices.
        Me.rowIndex = 0

        ' Vevőszámla, ellenszámla
        If IsBookkeeping(BookConst.CustomerInvoice) Then
            ' Or is used rather than OrElse, so every later category is still saved and
            ' checked after an earlier one has reported errors.
            voltERRORS = voltERRORS Or SaveInvoiceDS(BookConst.CustomerInvoice)
        End If

        ' Vevői helyesbítõ számla, ellenszámla
        If IsBookkeeping(BookConst.CustomerCorrection) Then
            voltERRORS = voltERRORS Or SaveInvoiceDS(BookConst.CustomerCorrection)
        End If

        ' Eladási számla, ellenszámla
        If IsBookkeeping(BookConst.ProviderInvoice) Then
            voltERRORS = voltERRORS Or SaveInvoiceDS(BookConst.ProviderInvoice)
        End If

        ' Eladási helyesbítõ számla, ellenszámla
        If IsBookkeeping(BookConst.ProviderCorrection) Then
            voltERRORS = voltERRORS Or SaveInvoiceDS(BookConst.ProviderCorrection)
        End If

        Me.rowIndex = 0

        ' Beszállítói számla, elõírások
        If IsBookkeeping(BookConst.SupplierInvoice) Then
            voltERRORS = voltERRORS Or SaveSupplierDS(BookConst.SupplierInvoice)
        End If

        ' Beszállítói helyesbítõ számla, elõírások
        If IsBookkeeping(BookConst.SupplierCorrection) Then
            voltERRORS = voltERRORS Or SaveSupplierDS(BookConst.SupplierCorrection)
        End If

        ' Beszállító bónusz
        If IsBookkeeping(BookConst.SupplierBonus) Then
            voltERRORS = voltERRORS Or SaveSupplierDS(BookConst.SupplierBonus)
        End If

        ' Beszállító bónusz helyesbítése
        If IsBookkeeping(BookConst.SupplierBonusModify) Then
            voltERRORS = voltERRORS Or SaveSupplierDS(BookConst.SupplierBonusModify)
        End If

        Me.rowIndex = 0

        ' Felvitt bizonylatok - Pénztárbizonylat
        voltERRORS = voltERRORS Or SaveCashReceiptDS(BookConst.Cash)
        voltERRORS = voltERRORS Or SaveCashReceiptDS(BookConst.Giro)
        voltERRORS = voltERRORS Or SaveCashReceiptDS(BookConst.CreditCard)
        voltERRORS = voltERRORS Or SaveCashReceiptDS(BookConst.TravelCheck)
        ' The two insurer tech ids go through the same cash receipt routine as the payment
        ' types above.
        voltERRORS = voltERRORS Or SaveCashReceiptDS(INSCO_TECHID_AXA)
        voltERRORS = voltERRORS Or SaveCashReceiptDS(INSCO_TECHID_NORRIVIK)

        Me.rowIndex = 0

        ' Biztosítói számla
        voltERRORS = voltERRORS Or SaveInsuranceInvoiceDS(BookConst.Insurance)

        CloseErrorListFile()
        Return voltERRORS
    End Function

    ''' <summary>
    ''' Ettől a szubtól a BookkeepingDS.DeliveredElements tábla ténylegesen elkezd feltöltődni
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeliverAll()
        ' ***
        ' Start a transaction to be able to rollback all update if any error occour
        ' ***

        Try
            ' Open the connection for transaction handling
            If Connection.State <> ConnectionState.Open Then
                Connection.Open()

            End If

            ' Start the transaction for updating
            Transaction = Connection.BeginTransaction(IsolationLevel.ReadUncommitted, "BookkeepingSending Deliver")
            ' Set the transaction for all insert criteria
            DeliveredElementsDA.DeleteCommand.Transaction = Transaction
            ' All four adapter commands must carry the transaction, because a command on a
            ' connection with a pending local transaction fails if its Transaction is not set.
            DeliveredElementsDA.InsertCommand.Transaction = Transaction
            DeliveredElementsDA.SelectCommand.Transaction = Transaction
            DeliveredElementsDA.UpdateCommand.Transaction = Transaction

            ' ***
            ' Elküldjük a könyvelésküldőnek az új állapotot
            ' Elkezd lezárni, felvitel alatt. A felvitt rekordok:
            ' ***
            Dim dv As New DataView(DeliveredElements)
            ' Only rows added in this run are counted, so observers get the size of the
            ' pending insert before Update starts.
            dv.RowStateFilter = DataViewRowState.Added
            Dim myHash As New Hashtable
            myHash.Add("Cmd", "InitDelivering")
            myHash.Add("StatusText", "Adatok ideiglenes lezárása folyamatban...")
            myHash.Add("Count", dv.Count)
            NotifyAll(myHash)

            ' ***
            ' update the dataset
            ' ***
            DeliveredElementsDA.Update(DeliveredElements)
            ' Commit the transaction because there are no error.
            Transaction.Commit()

        Catch exp As SqlClient.SqlException
            ' If one of the updating-statement fails, we rollback the whole transaction to avoid
            ' partial updating 
            If Not IsNothing(Transaction) Then Transaction.Rollback()
            ' The original exception is rethrown with its stack trace after the rollback.
            Throw

        End Try
    End Sub

    ''' <summary>
    ''' Teljes adatlezárás
    ''' </summary>
    ''' <remarks>Tétel felvitelénél állítjuk be a "könyvelésjóváhagyva" flag=1 -re</remarks>
    Private Sub CloseAll()
        Dim commandText As String
        Dim myHash As Hashtable

        ' Clear the configuration table
        CType(DS, BookkeepingDS).istBookKeepingConfig.Rows.Clear()
        ' ****
        ' Next update the configuration data because maybe the configuration is
        ' changed since the select. There are some day between the pass of the two
        ' statement.
        ' ****
        ' Configuráció feltöltése adatbázisból
        commandText = SqlBookkeepingCfg
        ' Configuration is reloaded inside CloseAll so that closing uses the current settings,
        ' not the ones read during sending.
        Me.BookkeepingCfgDA = _
            New SqlClient.SqlDataAdapter( _
                commandText, _
                Connection _
            )
        Me.BookkeepingCfgDA.Fill(CType(DS, BookkeepingDS).istBookKeepingConfig)


        ' *** Start the transaction for updating the DeliveredElement and the result
        ' Open connection
        Connection.Open()
        ' ReadUncommitted lets reads in this transaction see rows that other transactions have
        ' not yet committed.
        Transaction = Connection.BeginTransaction(IsolationLevel.ReadUncommitted, "BookkeepingSending Close")
        ' Set the transaction for all insert criteria
        DeliveredElementsDA.DeleteCommand.Transaction = Transaction
        ' As in DeliverAll, every adapter command is bound to the closing transaction before
        ' any close step runs.
        DeliveredElementsDA.InsertCommand.Transaction = Transaction
        DeliveredElementsDA.SelectCommand.Transaction = Transaction
        DeliveredElementsDA.UpdateCommand.Transaction = Transaction

        myHash = New Hashtable
        myHash.Add("Cmd", "ShowStatusText")
        myHash.Add("StatusText", "Adatok lezárása folyamatban...")
        NotifyAll(myHash)
        ' All close steps and the final Update share one transaction, so a SqlException in any
        ' of them leaves none of them applied.
        Try
            ' Vevőszámla, ellenszámla
            InvoiceClose(BookConst.CustomerInvoice)

            ' Vevői helyesbítõ számla, ellenszámla
            InvoiceClose(BookConst.CustomerCorrection)

            ' Eladási számla, ellenszámla
            InvoiceClose(BookConst.ProviderInvoice)

            ' Eladási helyesbítõ számla, ellenszámla
            InvoiceClose(BookConst.ProviderCorrection)

            ' Beszállítói számla, elõírások
            SupplierClose(BookConst.SupplierInvoice)

            ' Beszállítói helyesbítõ számla, elõírások
            SupplierClose(BookConst.SupplierCorrection)

            ' Felvitt bizonylatok - Pénztárbizonylat
            CashReceiptClose(BookConst.Cash)

            ' Biztosítói számla
            InsuranceInvoiceClose(BookConst.Insurance)

            ' Beszállító bónusz
            SupplierClose(BookConst.SupplierBonus)

            ' Beszállító bónusz helyesbítése
            SupplierClose(BookConst.SupplierBonusModify)

            ' Futó előleg jóváírása
            AdvanceInvoiceCredit(BookConst.AdvanceInvoice)

            ' Éves elszámolás jóváírása
            InsuranceClose(BookConst.AnnualInvoice)

            ' ***
            ' Update the DeliveredElements table with the new demands
            ' ***
            DeliveredElementsDA.Update(DeliveredElements)
            ' Commit the transaction because there are no error.

            Transaction.Commit()

            ' The same Hashtable is reused, so it is cleared to make ClosingEnded carry only
            ' its command.
            myHash.Clear()
            myHash.Add("Cmd", "ClosingEnded")
            NotifyAll(myHash)

        Catch exp As SqlClient.SqlException
            ' If one of the updating-statement fails, we rollback the whole transaction to avoid
            ' partial updating. 
            DeliveredElements.RejectChanges()
            ' RejectChanges first returns the in-memory table to its state before closing, to
            ' match the database after the rollback.
            Transaction.Rollback()
            Throw exp
        Finally
            ' A DataView with the default filter counts current rows, so deleted rows are left
            ' out; this runs after both commit and rollback.
            Dim dv As New DataView(DeliveredElements)
            myHash.Clear()
            myHash.Add("Cmd", "DeliveredElementsFilled")
            myHash.Add("ElementsCount", dv.Count)
            NotifyAll(myHash)

            ' Close connection of the update and deliver
            If Connection.State = ConnectionState.Open Then
                ' The connection is closed on both the success path and the failure path.
                Connection.Close()
            End If
        End Try
    End Sub

#End Region

#Region "Külső methodusok"
    ''' <summary>
    ''' Visszaadja a megfelelő beszállító számot az PelvoNixben. Ez FONTOS, hogy helyes legyen!
    ''' </summary>
    ''' <param name="supp_UniId">Beszállító azonosító</param>
    ''' <returns>5 jegyű beszállító szám </returns>
    ''' <remarks></remarks>
    Private Function FindSupp_Number(ByVal supp_UniId As Integer) As String
        Dim sqlString As String
        sqlString = SqlGetSupplierNumber
        ' supp_UniId is an Integer, so only digits are put into the query text.
        sqlString = sqlString.Replace("@supp_UniId", supp_UniId)
        Return ExecuteScalar(sqlString, Connection, False)
    End Function

#End Region

#Region "Segítő methodusok"
    ''' <summary>
    ''' Check if the given supplier comes fomr BSP module of PelvoNix
    ''' </summary>
    ''' <param name="supp_UniId">az PelvoNix beszállító egyedi azonosítója</param>
    ''' <returns>Boolean attributum, hogy TRUE, ha BSP</returns>
    ''' <remarks>PelvoNix beszállítói azonosító az egyedi (nem a szám) -> supp_UniId</remarks>
    Private Function IsSupplierGeneratedFromBSP(ByVal supp_UniId As Integer)
        Dim isBSP As Boolean = False
        Dim sqlString As String = SqlIsSupplierGeneratedFromBSP
        sqlString = sqlString.Replace("@supp_UniId", supp_UniId)
        isBSP = ExecuteScalar(sqlString, Connection, False) > 0
        Return isBSP
    End Function
#End Region

End Class
