Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceItemsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property pretence_LedgerNumEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumEU
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumNonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumNonEU
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumVAT
            End Get
        End Property
        
        Friend ReadOnly Property pretence_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_CenterView
            End Get
        End Property
        
        Friend ReadOnly Property pretence_PlantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_PlantCode
            End Get
        End Property
        
        Friend ReadOnly Property pretence_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Package
            End Get
        End Property
        
        Friend ReadOnly Property MegnevezesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMegnevezes
            End Get
        End Property
        
        Friend ReadOnly Property vat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Name
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvInvoiceItemsRow
            Get
                Return CType(Me.Rows(index),isvInvoiceItemsRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvInvoiceItemsRow(ByVal row As isvInvoiceItemsRow)
            Me.Rows.Add(CType(row,Global.System.Data.DataRow))
        End Sub
        
        Public Overloads Function AddisvInvoiceItemsRow( _
                    ByVal realserv_TechId As Integer,  _
                    ByVal realserv_SysActive As Boolean,  _
                    ByVal realserv_pretence_TechId As Integer,  _
                    ByVal realserv_vat_TechId As Integer,  _
                    ByVal realserv_Name As String,  _
                    ByVal realserv_Code As String,  _
                    ByVal realserv_Sign As String,  _
                    ByVal realserv_Active As Boolean,  _
                    ByVal realserv_CenterView As Boolean,  _
                    ByVal realserv_Margin As Boolean,  _
                    ByVal realserv_Protected As Boolean,  _
                    ByVal realserv_Service As Boolean,  _
                    ByVal realserv_Interior As Boolean,  _
                    ByVal realserv_EU As Boolean,  _
                    ByVal realserv_NonEU As Boolean,  _
                    ByVal realserv_FlightTicket As Boolean,  _
                    ByVal realserv_Tax As Boolean,  _
                    ByVal realserv_InvoiceString As Boolean,  _
                    ByVal pretence_TechId As Integer,  _
                    ByVal pretence_SysActive As Boolean,  _
                    ByVal pretence_pretencetype_UniId As Integer,  _
                    ByVal pretence_Name As String,  _
                    ByVal pretence_LedgerNumInterior As String,  _
                    ByVal pretence_LedgerNumEU As String,  _
                    ByVal pretence_LedgerNumNonEU As String,  _
                    ByVal pretence_LedgerNumVAT As String,  _
                    ByVal pretence_CenterView As Boolean,  _
                    ByVal pretence_PlantCode As String,  _
                    ByVal pretence_Package As Boolean,  _
                    ByVal Megnevezes As String,  _
                    ByVal vat_Name As String) As isvInvoiceItemsRow
            Dim rowisvInvoiceItemsRow As isvInvoiceItemsRow = CType(Me.NewRow,isvInvoiceItemsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, realserv_TechId, realserv_SysActive, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Code, realserv_Sign, realserv_Active, realserv_CenterView, realserv_Margin, realserv_Protected, realserv_Service, realserv_Interior, realserv_EU, realserv_NonEU, realserv_FlightTicket, realserv_Tax, realserv_InvoiceString, Nothing, pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU, pretence_LedgerNumVAT, pretence_CenterView, pretence_PlantCode, pretence_Package, Megnevezes, vat_Name}
            rowisvInvoiceItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvInvoiceItemsRow)
            Return rowisvInvoiceItemsRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvInvoiceItemsDataTable = CType(MyBase.Clone,isvInvoiceItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvInvoiceItemsDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnrealserv_UniId = MyBase.Columns("realserv_UniId")
            Me.columnrealserv_TechId = MyBase.Columns("realserv_TechId")
            Me.columnrealserv_SysActive = MyBase.Columns("realserv_SysActive")
            Me.columnrealserv_pretence_TechId = MyBase.Columns("realserv_pretence_TechId")
            Me.columnrealserv_vat_TechId = MyBase.Columns("realserv_vat_TechId")
            Me.columnrealserv_Name = MyBase.Columns("realserv_Name")
            Me.columnrealserv_Code = MyBase.Columns("realserv_Code")
            Me.columnrealserv_Sign = MyBase.Columns("realserv_Sign")
            Me.columnrealserv_Active = MyBase.Columns("realserv_Active")
            Me.columnrealserv_CenterView = MyBase.Columns("realserv_CenterView")
            Me.columnrealserv_Margin = MyBase.Columns("realserv_Margin")
            Me.columnrealserv_Protected = MyBase.Columns("realserv_Protected")
            Me.columnrealserv_Service = MyBase.Columns("realserv_Service")
            Me.columnrealserv_Interior = MyBase.Columns("realserv_Interior")
            Me.columnrealserv_EU = MyBase.Columns("realserv_EU")
            Me.columnrealserv_NonEU = MyBase.Columns("realserv_NonEU")
            Me.columnrealserv_FlightTicket = MyBase.Columns("realserv_FlightTicket")
            Me.columnrealserv_Tax = MyBase.Columns("realserv_Tax")
            Me.columnrealserv_InvoiceString = MyBase.Columns("realserv_InvoiceString")
            Me.columnpretence_UniId = MyBase.Columns("pretence_UniId")
            Me.columnpretence_TechId = MyBase.Columns("pretence_TechId")
            Me.columnpretence_SysActive = MyBase.Columns("pretence_SysActive")
            Me.columnpretence_pretencetype_UniId = MyBase.Columns("pretence_pretencetype_UniId")
            Me.columnpretence_Name = MyBase.Columns("pretence_Name")
            Me.columnpretence_LedgerNumInterior = MyBase.Columns("pretence_LedgerNumInterior")
            Me.columnpretence_LedgerNumEU = MyBase.Columns("pretence_LedgerNumEU")
            Me.columnpretence_LedgerNumNonEU = MyBase.Columns("pretence_LedgerNumNonEU")
            Me.columnpretence_LedgerNumVAT = MyBase.Columns("pretence_LedgerNumVAT")
            Me.columnpretence_CenterView = MyBase.Columns("pretence_CenterView")
            Me.columnpretence_PlantCode = MyBase.Columns("pretence_PlantCode")
            Me.columnpretence_Package = MyBase.Columns("pretence_Package")
            Me.columnMegnevezes = MyBase.Columns("Megnevezes")
            Me.columnvat_Name = MyBase.Columns("vat_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columnrealserv_UniId = New Global.System.Data.DataColumn("realserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_UniId)
            Me.columnrealserv_TechId = New Global.System.Data.DataColumn("realserv_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_TechId)
            Me.columnrealserv_SysActive = New Global.System.Data.DataColumn("realserv_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_SysActive)
            Me.columnrealserv_pretence_TechId = New Global.System.Data.DataColumn("realserv_pretence_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_pretence_TechId)
            Me.columnrealserv_vat_TechId = New Global.System.Data.DataColumn("realserv_vat_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_vat_TechId)
            Me.columnrealserv_Name = New Global.System.Data.DataColumn("realserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Name)
            Me.columnrealserv_Code = New Global.System.Data.DataColumn("realserv_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Code)
            Me.columnrealserv_Sign = New Global.System.Data.DataColumn("realserv_Sign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Sign)
            Me.columnrealserv_Active = New Global.System.Data.DataColumn("realserv_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Active)
            Me.columnrealserv_CenterView = New Global.System.Data.DataColumn("realserv_CenterView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_CenterView)
            Me.columnrealserv_Margin = New Global.System.Data.DataColumn("realserv_Margin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Margin)
            Me.columnrealserv_Protected = New Global.System.Data.DataColumn("realserv_Protected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Protected)
            Me.columnrealserv_Service = New Global.System.Data.DataColumn("realserv_Service", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Service)
            Me.columnrealserv_Interior = New Global.System.Data.DataColumn("realserv_Interior", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Interior)
            Me.columnrealserv_EU = New Global.System.Data.DataColumn("realserv_EU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_EU)
            Me.columnrealserv_NonEU = New Global.System.Data.DataColumn("realserv_NonEU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_NonEU)
            Me.columnrealserv_FlightTicket = New Global.System.Data.DataColumn("realserv_FlightTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_FlightTicket)
            Me.columnrealserv_Tax = New Global.System.Data.DataColumn("realserv_Tax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Tax)
            Me.columnrealserv_InvoiceString = New Global.System.Data.DataColumn("realserv_InvoiceString", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_InvoiceString)
            Me.columnpretence_UniId = New Global.System.Data.DataColumn("pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_UniId)
            Me.columnpretence_TechId = New Global.System.Data.DataColumn("pretence_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_TechId)
            Me.columnpretence_SysActive = New Global.System.Data.DataColumn("pretence_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_SysActive)
            Me.columnpretence_pretencetype_UniId = New Global.System.Data.DataColumn("pretence_pretencetype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_pretencetype_UniId)
            Me.columnpretence_Name = New Global.System.Data.DataColumn("pretence_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Name)
            Me.columnpretence_LedgerNumInterior = New Global.System.Data.DataColumn("pretence_LedgerNumInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumInterior)
            Me.columnpretence_LedgerNumEU = New Global.System.Data.DataColumn("pretence_LedgerNumEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumEU)
            Me.columnpretence_LedgerNumNonEU = New Global.System.Data.DataColumn("pretence_LedgerNumNonEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumNonEU)
            Me.columnpretence_LedgerNumVAT = New Global.System.Data.DataColumn("pretence_LedgerNumVAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumVAT)
            Me.columnpretence_CenterView = New Global.System.Data.DataColumn("pretence_CenterView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_CenterView)
            Me.columnpretence_PlantCode = New Global.System.Data.DataColumn("pretence_PlantCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_PlantCode)
            Me.columnpretence_Package = New Global.System.Data.DataColumn("pretence_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Package)
            Me.columnMegnevezes = New Global.System.Data.DataColumn("Megnevezes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMegnevezes)
            Me.columnvat_Name = New Global.System.Data.DataColumn("vat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Name)
            Me.columnrealserv_UniId.AutoIncrement = true
            Me.columnrealserv_UniId.AllowDBNull = false
            Me.columnrealserv_UniId.ReadOnly = true
            Me.columnpretence_UniId.AutoIncrement = true
            Me.columnpretence_UniId.ReadOnly = true
        End Sub
        
        Public Function NewisvInvoiceItemsRow() As isvInvoiceItemsRow
            Return CType(Me.NewRow,isvInvoiceItemsRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInvoiceItemsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInvoiceItemsRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInvoiceItemsRowChanged(Me, New isvInvoiceItemsRowChangeEvent(CType(e.Row,isvInvoiceItemsRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInvoiceItemsRowChanging(Me, New isvInvoiceItemsRowChangeEvent(CType(e.Row,isvInvoiceItemsRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInvoiceItemsRowDeleted(Me, New isvInvoiceItemsRowChangeEvent(CType(e.Row,isvInvoiceItemsRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInvoiceItemsRowDeleting(Me, New isvInvoiceItemsRowChangeEvent(CType(e.Row,isvInvoiceItemsRow), e.Action))
        End Sub
        
        Public Sub RemoveisvInvoiceItemsRow(ByVal row As isvInvoiceItemsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvInvoiceItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInvoiceItems As isvInvoiceItemsDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInvoiceItems = CType(Me.Table,isvInvoiceItemsDataTable)
        End Sub
        
        Public Property realserv_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceItems.realserv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property realserv_pretence_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_pretence_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_vat_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_vat_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_NameColumn) = value
            End Set
        End Property
        
        Public Property realserv_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_CodeColumn) = value
            End Set
        End Property
        
        Public Property realserv_Sign() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_SignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_SignColumn) = value
            End Set
        End Property
        
        Public Property realserv_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_ActiveColumn) = value
            End Set
        End Property
        
        Public Property realserv_CenterView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_CenterViewColumn) = value
            End Set
        End Property
        
        Public Property realserv_Margin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_MarginColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_MarginColumn) = value
            End Set
        End Property
        
        Public Property realserv_Protected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_ProtectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_ProtectedColumn) = value
            End Set
        End Property
        
        Public Property realserv_Service() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_ServiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_ServiceColumn) = value
            End Set
        End Property
        
        Public Property realserv_Interior() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_InteriorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_InteriorColumn) = value
            End Set
        End Property
        
        Public Property realserv_EU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_EUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_EUColumn) = value
            End Set
        End Property
        
        Public Property realserv_NonEU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_NonEUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_NonEUColumn) = value
            End Set
        End Property
        
        Public Property realserv_FlightTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_FlightTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_FlightTicketColumn) = value
            End Set
        End Property
        
        Public Property realserv_Tax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_TaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_TaxColumn) = value
            End Set
        End Property
        
        Public Property realserv_InvoiceString() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.realserv_InvoiceStringColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.realserv_InvoiceStringColumn) = value
            End Set
        End Property
        
        Public Property pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.pretence_TechIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.pretence_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.pretence_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property pretence_pretencetype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceItems.pretence_pretencetype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceItems.pretence_pretencetype_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
