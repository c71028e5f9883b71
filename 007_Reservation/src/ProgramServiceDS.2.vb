' Holds service price records in memory as a typed DataSet table, whose rows expose each column
' through strongly typed properties. The table's InitClass builds the 46-column schema, the
' primary key and the column defaults. InitVars rebinds the cached column fields by name, and
' Clone depends on it. NewRow creates rows through NewRowFromBuilder, so every row the table makes
' is an istServicePriceRow that caches its owning table and reads values through that table's
' column fields. Row change and delete notifications go through the base handlers first and are
' then raised again as typed events carrying the typed row.
Partial Public Class ProgramServiceDS
    Inherits DataSet

    Partial Public Class istServicePriceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds a row from values given by position and adds it to the table in one call. The
        ''' parameter order mirrors the column order created in InitClass, with servprice_UniId left
        ''' out because the table generates it. Reordering the columns or the parameters without
        ''' changing the other shifts every later value into the wrong column or fails a type
        ''' conversion.
        ''' </summary>
        Public Overloads Function AddistServicePriceRow( _
                    ByVal servprice_TechId As Int32, _
                    ByVal servprice_SysActive As Boolean, _
                    ByVal servprice_brokzonename_UniId As Int32, _
                    ByVal servprice_progserv_UniId As Int32, _
                    ByVal servprice_supplycurr_UniId As Int32, _
                    ByVal servprice_supplyunittype_UniId As Int32, _
                    ByVal servprice_pricecurr_UniId As Int32, _
                    ByVal servprice_priceunittype_UniId As Int32, _
                    ByVal servprice_servrule_UniId As Int32, _
                    ByVal servprice_SupplyPrice As Decimal, _
                    ByVal servprice_SupplyPriceCurrencyRate As Decimal, _
                    ByVal servprice_PriceGross As Decimal, _
                    ByVal servprice_PriceNet As Decimal, _
                    ByVal servprice_PriceVat As Decimal, _
                    ByVal servprice_Margin As Decimal, _
                    ByVal servprice_MarginPercent As Decimal, _
                    ByVal servprice_Brokerage As Decimal, _
                    ByVal servprice_BrokeragePercent As Decimal, _
                    ByVal servprice_DateFrom As Date, _
                    ByVal servprice_DateTo As Date, _
                    ByVal servprice_Gross As Boolean, _
                    ByVal servprice_Net As Boolean, _
                    ByVal servprice_MarginPrecentBit As Boolean, _
                    ByVal servprice_BrokeragePercentBit As Boolean, _
                    ByVal servprice_B2B As Boolean, _
                    ByVal servprice_B2C As Boolean, _
                    ByVal servprice_PricePercent As Int32, _
                    ByVal servprice_PricePercentBit As Boolean, _
                    ByVal servprice_Supply As Boolean, _
                    ByVal servprice_ExtensionFrom As Int32, _
                    ByVal servprice_ExtensionTo As Int32, _
                    ByVal servprice_Monday As Boolean, _
                    ByVal servprice_Tuesday As Boolean, _
                    ByVal servprice_Wednesday As Boolean, _
                    ByVal servprice_Thursday As Boolean, _
                    ByVal servprice_Friday As Boolean, _
                    ByVal servprice_Saturday As Boolean, _
                    ByVal servprice_Sunday As Boolean, _
                    ByVal servrule_Name As String, _
                    ByVal servprice_Name As String, _
                    ByVal servprice_AgeFrom As Int32, _
                    ByVal servprice_AgeTo As Int32, _
                    ByVal servprice_HeadCountFree As Int32, _
                    ByVal servprice_HeadCountBooked As Int32, _
                    ByVal servprice_MID As Int32) As istServicePriceRow
            ' NewRow goes through NewRowFromBuilder, so this cast succeeds and the new row already
            ' carries the column defaults set in InitClass.
            Dim rowistServicePriceRow As istServicePriceRow = CType(Me.NewRow, istServicePriceRow)
            ' Slot 0 is servprice_UniId. Leaving it Nothing lets the auto-increment counter supply
            ' the key when the array is assigned, for example -1 for the first locally added row.
            ' Every other slot overwrites its column's default: servprice_SysActive lands at index
            ' 2, servrule_Name at index 39 and servprice_MID at index 45. A Nothing passed for
            ' either name parameter likewise falls back to that column's default.
            Dim columnValuesArray() As Object = New Object() {Nothing, servprice_TechId, servprice_SysActive, servprice_brokzonename_UniId, servprice_progserv_UniId, servprice_supplycurr_UniId, servprice_supplyunittype_UniId, servprice_pricecurr_UniId, servprice_priceunittype_UniId, servprice_servrule_UniId, servprice_SupplyPrice, servprice_SupplyPriceCurrencyRate, servprice_PriceGross, servprice_PriceNet, servprice_PriceVat, servprice_Margin, servprice_MarginPercent, servprice_Brokerage, servprice_BrokeragePercent, servprice_DateFrom, servprice_DateTo, servprice_Gross, servprice_Net, servprice_MarginPrecentBit, servprice_BrokeragePercentBit, servprice_B2B, servprice_B2C, servprice_PricePercent, servprice_PricePercentBit, servprice_Supply, servprice_ExtensionFrom, servprice_ExtensionTo, servprice_Monday, servprice_Tuesday, servprice_Wednesday, servprice_Thursday, servprice_Friday, servprice_Saturday, servprice_Sunday, servrule_Name, servprice_Name, servprice_AgeFrom, servprice_AgeTo, servprice_HeadCountFree, servprice_HeadCountBooked, servprice_MID}
            ' Assigning ItemArray on a detached row sets all columns at once. A value that cannot
            ' be converted to its column's type throws here, before the row reaches the table.
            rowistServicePriceRow.ItemArray = columnValuesArray
            ' Adding the row enforces the table's constraints, so a key that already exists in
            ' servprice_UniId raises a constraint exception and the row is not added.
            Me.Rows.Add(rowistServicePriceRow)
            ' The returned row is the one now held by the table, so later property changes on it
            ' fire the table's row events.
            Return rowistServicePriceRow
        End Function

        ''' <summary>
        ''' Looks a row up by the primary key that InitClass establishes through the
        ''' ProgramServiceDSKey2 constraint. The result is Nothing when no row has that key, so
        ''' callers must check it before use.
        ''' </summary>
        Public Function FindByservprice_UniId(ByVal servprice_UniId As Integer) As istServicePriceRow
            Return CType(Me.Rows.Find(New Object() {servprice_UniId}), istServicePriceRow)
        End Function

        ''' <summary>
        ''' Lets For Each run directly over the table, yielding its rows in collection order. The
        ''' items come back as Object and need a cast to istServicePriceRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the schema but not the rows, and it obtains the new instance
        ''' through CreateInstance.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istServicePriceDataTable = CType(MyBase.Clone, istServicePriceDataTable)
            ' Rebinds the clone's typed column fields to the clone's own columns by name, so its
            ' typed properties and FindBy lookup work against the copy.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone an instance of this typed table instead of a plain DataTable; the
        ''' cast in Clone depends on this.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istServicePriceDataTable
        End Function

        ''' <summary>
        ''' Points each cached column field at the column of the same name in the table's
        ''' collection. A name that is absent leaves its field Nothing, and the matching typed
        ''' property then fails when used. Keep this list in step with InitClass whenever a column
        ''' is added or renamed.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnservprice_UniId = MyBase.Columns("servprice_UniId")
            Me.columnservprice_TechId = MyBase.Columns("servprice_TechId")
            Me.columnservprice_SysActive = MyBase.Columns("servprice_SysActive")
            Me.columnservprice_brokzonename_UniId = MyBase.Columns("servprice_brokzonename_UniId")
            Me.columnservprice_progserv_UniId = MyBase.Columns("servprice_progserv_UniId")
            Me.columnservprice_supplycurr_UniId = MyBase.Columns("servprice_supplycurr_UniId")
            Me.columnservprice_supplyunittype_UniId = MyBase.Columns("servprice_supplyunittype_UniId")
            Me.columnservprice_pricecurr_UniId = MyBase.Columns("servprice_pricecurr_UniId")
            Me.columnservprice_priceunittype_UniId = MyBase.Columns("servprice_priceunittype_UniId")
            Me.columnservprice_servrule_UniId = MyBase.Columns("servprice_servrule_UniId")
            Me.columnservprice_SupplyPrice = MyBase.Columns("servprice_SupplyPrice")
            Me.columnservprice_SupplyPriceCurrencyRate = MyBase.Columns("servprice_SupplyPriceCurrencyRate")
            Me.columnservprice_PriceGross = MyBase.Columns("servprice_PriceGross")
            Me.columnservprice_PriceNet = MyBase.Columns("servprice_PriceNet")
            Me.columnservprice_PriceVat = MyBase.Columns("servprice_PriceVat")
            Me.columnservprice_Margin = MyBase.Columns("servprice_Margin")
            Me.columnservprice_MarginPercent = MyBase.Columns("servprice_MarginPercent")
            Me.columnservprice_Brokerage = MyBase.Columns("servprice_Brokerage")
            Me.columnservprice_BrokeragePercent = MyBase.Columns("servprice_BrokeragePercent")
            Me.columnservprice_DateFrom = MyBase.Columns("servprice_DateFrom")
            Me.columnservprice_DateTo = MyBase.Columns("servprice_DateTo")
            Me.columnservprice_Gross = MyBase.Columns("servprice_Gross")
            Me.columnservprice_Net = MyBase.Columns("servprice_Net")
            Me.columnservprice_MarginPrecentBit = MyBase.Columns("servprice_MarginPrecentBit")
            Me.columnservprice_BrokeragePercentBit = MyBase.Columns("servprice_BrokeragePercentBit")
            Me.columnservprice_B2B = MyBase.Columns("servprice_B2B")
            Me.columnservprice_B2C = MyBase.Columns("servprice_B2C")
            Me.columnservprice_PricePercent = MyBase.Columns("servprice_PricePercent")
            Me.columnservprice_PricePercentBit = MyBase.Columns("servprice_PricePercentBit")
            Me.columnservprice_Supply = MyBase.Columns("servprice_Supply")
            Me.columnservprice_ExtensionFrom = MyBase.Columns("servprice_ExtensionFrom")
            Me.columnservprice_ExtensionTo = MyBase.Columns("servprice_ExtensionTo")
            Me.columnservprice_Monday = MyBase.Columns("servprice_Monday")
            Me.columnservprice_Tuesday = MyBase.Columns("servprice_Tuesday")
            Me.columnservprice_Wednesday = MyBase.Columns("servprice_Wednesday")
            Me.columnservprice_Thursday = MyBase.Columns("servprice_Thursday")
            Me.columnservprice_Friday = MyBase.Columns("servprice_Friday")
            Me.columnservprice_Saturday = MyBase.Columns("servprice_Saturday")
            Me.columnservprice_Sunday = MyBase.Columns("servprice_Sunday")
            Me.columnservrule_Name = MyBase.Columns("servrule_Name")
            Me.columnservprice_Name = MyBase.Columns("servprice_Name")
            Me.columnservprice_AgeFrom = MyBase.Columns("servprice_AgeFrom")
            Me.columnservprice_AgeTo = MyBase.Columns("servprice_AgeTo")
            Me.columnservprice_HeadCountFree = MyBase.Columns("servprice_HeadCountFree")
            Me.columnservprice_HeadCountBooked = MyBase.Columns("servprice_HeadCountBooked")
            Me.columnservprice_MID = MyBase.Columns("servprice_MID")
        End Sub

        ''' <summary>
        ''' Defines the schema in a fixed order, then the key settings and the column defaults. Each
        ''' column uses MappingType.Element, so it is written as an XML element when the data set is
        ''' serialized to XML.
        ''' </summary>
        Private Sub InitClass()
            ' Adding each column right after creating it fixes its ordinal, from 0 for
            ' servprice_UniId through 45 for servprice_MID. These ordinals match the slots of the
            ' value array in AddistServicePriceRow.
            Me.columnservprice_UniId = New DataColumn("servprice_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_UniId)
            Me.columnservprice_TechId = New DataColumn("servprice_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_TechId)
            Me.columnservprice_SysActive = New DataColumn("servprice_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_SysActive)
            Me.columnservprice_brokzonename_UniId = New DataColumn("servprice_brokzonename_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_brokzonename_UniId)
            Me.columnservprice_progserv_UniId = New DataColumn("servprice_progserv_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_progserv_UniId)
            Me.columnservprice_supplycurr_UniId = New DataColumn("servprice_supplycurr_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_supplycurr_UniId)
            Me.columnservprice_supplyunittype_UniId = New DataColumn("servprice_supplyunittype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_supplyunittype_UniId)
            Me.columnservprice_pricecurr_UniId = New DataColumn("servprice_pricecurr_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_pricecurr_UniId)
            Me.columnservprice_priceunittype_UniId = New DataColumn("servprice_priceunittype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_priceunittype_UniId)
            Me.columnservprice_servrule_UniId = New DataColumn("servprice_servrule_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_servrule_UniId)
            Me.columnservprice_SupplyPrice = New DataColumn("servprice_SupplyPrice", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_SupplyPrice)
            Me.columnservprice_SupplyPriceCurrencyRate = New DataColumn("servprice_SupplyPriceCurrencyRate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_SupplyPriceCurrencyRate)
            Me.columnservprice_PriceGross = New DataColumn("servprice_PriceGross", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PriceGross)
            Me.columnservprice_PriceNet = New DataColumn("servprice_PriceNet", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PriceNet)
            Me.columnservprice_PriceVat = New DataColumn("servprice_PriceVat", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PriceVat)
            Me.columnservprice_Margin = New DataColumn("servprice_Margin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Margin)
            Me.columnservprice_MarginPercent = New DataColumn("servprice_MarginPercent", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_MarginPercent)
            Me.columnservprice_Brokerage = New DataColumn("servprice_Brokerage", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Brokerage)
            Me.columnservprice_BrokeragePercent = New DataColumn("servprice_BrokeragePercent", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_BrokeragePercent)
            Me.columnservprice_DateFrom = New DataColumn("servprice_DateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_DateFrom)
            Me.columnservprice_DateTo = New DataColumn("servprice_DateTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_DateTo)
            Me.columnservprice_Gross = New DataColumn("servprice_Gross", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Gross)
            Me.columnservprice_Net = New DataColumn("servprice_Net", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Net)
            Me.columnservprice_MarginPrecentBit = New DataColumn("servprice_MarginPrecentBit", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_MarginPrecentBit)
            Me.columnservprice_BrokeragePercentBit = New DataColumn("servprice_BrokeragePercentBit", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_BrokeragePercentBit)
            Me.columnservprice_B2B = New DataColumn("servprice_B2B", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_B2B)
            Me.columnservprice_B2C = New DataColumn("servprice_B2C", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_B2C)
            Me.columnservprice_PricePercent = New DataColumn("servprice_PricePercent", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PricePercent)
            Me.columnservprice_PricePercentBit = New DataColumn("servprice_PricePercentBit", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PricePercentBit)
            Me.columnservprice_Supply = New DataColumn("servprice_Supply", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Supply)
            Me.columnservprice_ExtensionFrom = New DataColumn("servprice_ExtensionFrom", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_ExtensionFrom)
            Me.columnservprice_ExtensionTo = New DataColumn("servprice_ExtensionTo", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_ExtensionTo)
            Me.columnservprice_Monday = New DataColumn("servprice_Monday", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Monday)
            Me.columnservprice_Tuesday = New DataColumn("servprice_Tuesday", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Tuesday)
            Me.columnservprice_Wednesday = New DataColumn("servprice_Wednesday", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Wednesday)
            Me.columnservprice_Thursday = New DataColumn("servprice_Thursday", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Thursday)
            Me.columnservprice_Friday = New DataColumn("servprice_Friday", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Friday)
            Me.columnservprice_Saturday = New DataColumn("servprice_Saturday", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Saturday)
            Me.columnservprice_Sunday = New DataColumn("servprice_Sunday", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Sunday)
            Me.columnservrule_Name = New DataColumn("servrule_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Name)
            Me.columnservprice_Name = New DataColumn("servprice_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_Name)
            Me.columnservprice_AgeFrom = New DataColumn("servprice_AgeFrom", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_AgeFrom)
            Me.columnservprice_AgeTo = New DataColumn("servprice_AgeTo", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_AgeTo)
            Me.columnservprice_HeadCountFree = New DataColumn("servprice_HeadCountFree", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_HeadCountFree)
            Me.columnservprice_HeadCountBooked = New DataColumn("servprice_HeadCountBooked", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_HeadCountBooked)
            Me.columnservprice_MID = New DataColumn("servprice_MID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_MID)
            ' The True argument makes this unique constraint the table's primary key.
            ' FindByservprice_UniId needs it, because Rows.Find throws when no primary key is
            ' defined.
            Me.Constraints.Add(New UniqueConstraint("ProgramServiceDSKey2", New DataColumn() {Me.columnservprice_UniId}, True))
            ' Keys count down from -1 with step -1, so locally created rows receive -1, -2, -3 and
            ' so on. These values cannot coincide with any zero or positive key already present in
            ' the column.
            Me.columnservprice_UniId.AutoIncrement = True
            Me.columnservprice_UniId.AutoIncrementSeed = -1
            Me.columnservprice_UniId.AutoIncrementStep = -1
            ' Because the column is ReadOnly, changing the key on a row already added to the table
            ' throws. Unique repeats the guarantee of the constraint above.
            Me.columnservprice_UniId.AllowDBNull = False
            Me.columnservprice_UniId.ReadOnly = True
            Me.columnservprice_UniId.Unique = True
            ' Defaults apply when NewRow creates a row. A row built through NewistServicePriceRow
            ' starts with SysActive True, the brokerage-zone and program-service ids at 0, the
            ' other ids at 1, every decimal amount at 0 and all weekday flags False.
            ' servprice_TechId, servprice_DateFrom, servprice_DateTo and servprice_MID get no
            ' default and stay DBNull until set, so reading servprice_TechId before then throws
            ' StrongTypingException.
            Me.columnservprice_SysActive.DefaultValue = CType(True, Boolean)
            Me.columnservprice_brokzonename_UniId.DefaultValue = CType(0, Integer)
            Me.columnservprice_progserv_UniId.DefaultValue = CType(0, Integer)
            Me.columnservprice_supplycurr_UniId.DefaultValue = CType(1, Integer)
            Me.columnservprice_supplyunittype_UniId.DefaultValue = CType(1, Integer)
            Me.columnservprice_pricecurr_UniId.DefaultValue = CType(1, Integer)
            Me.columnservprice_priceunittype_UniId.DefaultValue = CType(1, Integer)
            Me.columnservprice_servrule_UniId.DefaultValue = CType(1, Integer)
            Me.columnservprice_SupplyPrice.DefaultValue = CType(0, Decimal)
            Me.columnservprice_SupplyPriceCurrencyRate.DefaultValue = CType(0, Decimal)
            Me.columnservprice_PriceGross.DefaultValue = CType(0, Decimal)
            Me.columnservprice_PriceNet.DefaultValue = CType(0, Decimal)
            Me.columnservprice_PriceVat.DefaultValue = CType(0, Decimal)
            Me.columnservprice_Margin.DefaultValue = CType(0, Decimal)
            Me.columnservprice_MarginPercent.DefaultValue = CType(0, Decimal)
            Me.columnservprice_Brokerage.DefaultValue = CType(0, Decimal)
            Me.columnservprice_BrokeragePercent.DefaultValue = CType(0, Decimal)
            Me.columnservprice_Gross.DefaultValue = CType(True, Boolean)
            Me.columnservprice_Net.DefaultValue = CType(False, Boolean)
            Me.columnservprice_MarginPrecentBit.DefaultValue = CType(False, Boolean)
            Me.columnservprice_BrokeragePercentBit.DefaultValue = CType(True, Boolean)
            Me.columnservprice_B2B.DefaultValue = CType(False, Boolean)
            Me.columnservprice_B2C.DefaultValue = CType(False, Boolean)
            Me.columnservprice_PricePercent.DefaultValue = CType(0, Integer)
            Me.columnservprice_PricePercentBit.DefaultValue = CType(False, Boolean)
            Me.columnservprice_Supply.DefaultValue = CType(False, Boolean)
            Me.columnservprice_ExtensionFrom.DefaultValue = CType(0, Integer)
            Me.columnservprice_ExtensionTo.DefaultValue = CType(0, Integer)
            Me.columnservprice_Monday.DefaultValue = CType(False, Boolean)
            Me.columnservprice_Tuesday.DefaultValue = CType(False, Boolean)
            Me.columnservprice_Wednesday.DefaultValue = CType(False, Boolean)
            Me.columnservprice_Thursday.DefaultValue = CType(False, Boolean)
            Me.columnservprice_Friday.DefaultValue = CType(False, Boolean)
            Me.columnservprice_Saturday.DefaultValue = CType(False, Boolean)
            Me.columnservprice_Sunday.DefaultValue = CType(False, Boolean)
            ' A row created without a value for servrule_Name gets this fixed literal. The default
            ' of servprice_servrule_UniId is a separate literal, so changing one default does not
            ' change the other.
            Me.columnservrule_Name.DefaultValue = CType("Alapár", String)
            Me.columnservprice_Name.DefaultValue = CType("", String)
            Me.columnservprice_AgeFrom.DefaultValue = CType(0, Integer)
            Me.columnservprice_AgeTo.DefaultValue = CType(0, Integer)
            Me.columnservprice_HeadCountFree.DefaultValue = CType(0, Integer)
            Me.columnservprice_HeadCountBooked.DefaultValue = CType(0, Integer)
        End Sub

        ''' <summary>
        ''' Works like NewRow but returns the typed row. The row is detached and holds the defaults,
        ''' and it must be passed to Rows.Add to join the table.
        ''' </summary>
        Public Function NewistServicePriceRow() As istServicePriceRow
            Return CType(Me.NewRow, istServicePriceRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this, and it is what makes the rows this table creates
        ''' istServicePriceRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istServicePriceRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it creates arrays
        ''' of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istServicePriceRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so untyped RowChanged handlers see the change before the typed
        ''' istServicePriceRowChanged handlers. Both receive the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istServicePriceRowChanged(Me, New istServicePriceRowChangeEvent(CType(e.Row, istServicePriceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the change is applied to the row. An exception thrown by a handler of
        ''' either the base or the typed Changing event reaches the caller and stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istServicePriceRowChanging(Me, New istServicePriceRowChangeEvent(CType(e.Row, istServicePriceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is marked Deleted. The row is still reachable through the event, but
        ''' reading its current values through the typed properties then throws, so handlers need
        ''' the original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istServicePriceRowDeleted(Me, New istServicePriceRowChangeEvent(CType(e.Row, istServicePriceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read through the typed
        ''' properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istServicePriceRowDeleting(Me, New istServicePriceRowChangeEvent(CType(e.Row, istServicePriceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted as Delete does, so no
        ''' pending deletion stays in the table for a later save to act on. Passing a row that is
        ''' not in this table throws.
        ''' </summary>
        Public Sub RemoveistServicePriceRow(ByVal row As istServicePriceRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    Partial Public Class istServicePriceRow
        Inherits DataRow

        ''' <summary>
        ''' The table's NewRowFromBuilder calls this constructor. It caches the owning table as its
        ''' typed class, so each property reaches the column objects without repeated casts.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistServicePrice = CType(Me.Table, istServicePriceDataTable)
        End Sub

        ''' <summary>
        ''' Returns the key with a direct cast and no DBNull translation, because the column forbids
        ''' DBNull and auto-increment fills it on each new row. Setting it on a row already in the
        ''' table throws, since the column is read-only.
        ''' </summary>
        Public Property servprice_UniId() As Integer
            Get
                Return CType(Me(Me.tableistServicePrice.servprice_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistServicePrice.servprice_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The remaining properties follow this pattern. The indexer returns DBNull.Value for a
        ''' null column, CType then raises InvalidCastException, and that is rethrown as
        ''' StrongTypingException with the original as the inner exception. servprice_TechId has no
        ''' default, so reading it on a new row before setting it takes this path.
        ''' </summary>
        Public Property servprice_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' Setting goes through the row indexer, so it raises the table's Changing and
                ' Changed events, and a Changing handler can reject it.
                Me(Me.tableistServicePrice.servprice_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' SysActive defaults to True, so a new row reads True here without ever being set. DBNull
        ''' reaches this getter only if it was stored in the column explicitly.
        ''' </summary>
        Public Property servprice_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistServicePrice.servprice_SysActiveColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The brokerage-zone and program-service ids default to 0 rather than the 1 used by the
        ''' other id columns, so a new row reports 0 for them until they are assigned.
        ''' </summary>
        Public Property servprice_brokzonename_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_brokzonename_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistServicePrice.servprice_brokzonename_UniIdColumn) = Value
            End Set
        End Property

        Public Property servprice_progserv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_progserv_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistServicePrice.servprice_progserv_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The currency and unit-type ids from here on default to 1 in InitClass, so a row built
        ''' through NewistServicePriceRow reports 1 for each until it is assigned.
        ''' </summary>
        Public Property servprice_supplycurr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_supplycurr_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistServicePrice.servprice_supplycurr_UniIdColumn) = Value
            End Set
        End Property

        Public Property servprice_supplyunittype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_supplyunittype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistServicePrice.servprice_supplyunittype_UniIdColumn) = Value
            End Set
        End Property

        Public Property servprice_pricecurr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_pricecurr_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistServicePrice.servprice_pricecurr_UniIdColumn) = Value
            End Set
        End Property

        Public Property servprice_priceunittype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_priceunittype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistServicePrice.servprice_priceunittype_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' This id also defaults to 1. The servrule_Name column is a separate value and is not
        ''' updated when this property changes.
        ''' </summary>
        Public Property servprice_servrule_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_servrule_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistServicePrice.servprice_servrule_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal columns default to 0, so the price, rate and percentage properties read 0 on a
        ''' new row rather than throwing. Only an explicitly stored DBNull leads to
        ''' StrongTypingException.
        ''' </summary>
        Public Property servprice_SupplyPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_SupplyPriceColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistServicePrice.servprice_SupplyPriceColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The rate is stored and returned as given; this class neither derives it nor relates it
        ''' to servprice_SupplyPrice.
        ''' </summary>
        Public Property servprice_SupplyPriceCurrencyRate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_SupplyPriceCurrencyRateColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistServicePrice.servprice_SupplyPriceCurrencyRateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The gross, net and VAT amounts are separate columns, and setting one does not recompute
        ''' the others. This class keeps no relation among them.
        ''' </summary>
        Public Property servprice_PriceGross() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistServicePrice.servprice_PriceGrossColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistServicePrice.servprice_PriceGrossColumn) = Value
            End Set
        End Property

    End Class

End Class
