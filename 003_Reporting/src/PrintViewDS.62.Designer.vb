Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvCostTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvCostTypeRowChanging As isvCostTypeRowChangeEventHandler
        
        Public Event isvCostTypeRowDeleting As isvCostTypeRowChangeEventHandler
        
        Public Event isvCostTypeRowDeleted As isvCostTypeRowChangeEventHandler
        
        Public Event isvCostTypeRowChanged As isvCostTypeRowChangeEventHandler
        
        Private columnpretence_Name As Global.System.Data.DataColumn
        
        Private columnsupp_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columnsupp_Price As Global.System.Data.DataColumn
        
        Private columnsupp_NetPrice As Global.System.Data.DataColumn
        
        Private columnsupp_VATPrice As Global.System.Data.DataColumn
        
        Private columnsupp_Name As Global.System.Data.DataColumn
        
        Private columnsupp_PositionNumber As Global.System.Data.DataColumn
        
        Private columnsupp_Number As Global.System.Data.DataColumn
        
        Private columnJogcim As Global.System.Data.DataColumn
        
        Private columnkulfoldi As Global.System.Data.DataColumn
        
        Private columnsupp_country_UniId As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumInterior As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumEU As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumNonEU As Global.System.Data.DataColumn
        
        Private columnFizetveHUF As Global.System.Data.DataColumn
        
        Private columnFokonyviszam As Global.System.Data.DataColumn
        
        Private columnsupp_Delivered As Global.System.Data.DataColumn
        
        Private columnsupp_PriceHUF As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.columnpretence_Name = MyBase.Columns("pretence_Name")
            Me.columnsupp_FulFilmentDate = MyBase.Columns("supp_FulFilmentDate")
            Me.columnsupp_Price = MyBase.Columns("supp_Price")
            Me.columnsupp_NetPrice = MyBase.Columns("supp_NetPrice")
            Me.columnsupp_VATPrice = MyBase.Columns("supp_VATPrice")
            Me.columnsupp_Name = MyBase.Columns("supp_Name")
            Me.columnsupp_PositionNumber = MyBase.Columns("supp_PositionNumber")
            Me.columnsupp_Number = MyBase.Columns("supp_Number")
            Me.columnJogcim = MyBase.Columns("Jogcim")
            Me.columnkulfoldi = MyBase.Columns("kulfoldi")
            Me.columnsupp_country_UniId = MyBase.Columns("supp_country_UniId")
            Me.columnpretence_LedgerNumInterior = MyBase.Columns("pretence_LedgerNumInterior")
            Me.columnpretence_LedgerNumEU = MyBase.Columns("pretence_LedgerNumEU")
            Me.columnpretence_LedgerNumNonEU = MyBase.Columns("pretence_LedgerNumNonEU")
            Me.columnFizetveHUF = MyBase.Columns("FizetveHUF")
            Me.columnFokonyviszam = MyBase.Columns("Fokonyviszam")
            Me.columnsupp_Delivered = MyBase.Columns("supp_Delivered")
            Me.columnsupp_PriceHUF = MyBase.Columns("supp_PriceHUF")
        End Sub
        
        Private Sub InitClass()
            Me.columnpretence_Name = New Global.System.Data.DataColumn("pretence_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Name)
            Me.columnsupp_FulFilmentDate = New Global.System.Data.DataColumn("supp_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_FulFilmentDate)
            Me.columnsupp_Price = New Global.System.Data.DataColumn("supp_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Price)
            Me.columnsupp_NetPrice = New Global.System.Data.DataColumn("supp_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_NetPrice)
            Me.columnsupp_VATPrice = New Global.System.Data.DataColumn("supp_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATPrice)
            Me.columnsupp_Name = New Global.System.Data.DataColumn("supp_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Name)
            Me.columnsupp_PositionNumber = New Global.System.Data.DataColumn("supp_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PositionNumber)
            Me.columnsupp_Number = New Global.System.Data.DataColumn("supp_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Number)
            Me.columnJogcim = New Global.System.Data.DataColumn("Jogcim", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJogcim)
            Me.columnkulfoldi = New Global.System.Data.DataColumn("kulfoldi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkulfoldi)
            Me.columnsupp_country_UniId = New Global.System.Data.DataColumn("supp_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_country_UniId)
            Me.columnpretence_LedgerNumInterior = New Global.System.Data.DataColumn("pretence_LedgerNumInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumInterior)
            Me.columnpretence_LedgerNumEU = New Global.System.Data.DataColumn("pretence_LedgerNumEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumEU)
            Me.columnpretence_LedgerNumNonEU = New Global.System.Data.DataColumn("pretence_LedgerNumNonEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumNonEU)
            Me.columnFizetveHUF = New Global.System.Data.DataColumn("FizetveHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetveHUF)
            Me.columnFokonyviszam = New Global.System.Data.DataColumn("Fokonyviszam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFokonyviszam)
            Me.columnsupp_Delivered = New Global.System.Data.DataColumn("supp_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Delivered)
            Me.columnsupp_PriceHUF = New Global.System.Data.DataColumn("supp_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_PriceHUF)
            Me.columnJogcim.AllowDBNull = false
            Me.columnkulfoldi.ReadOnly = true
            Me.columnFizetveHUF.ReadOnly = true
            Me.columnFokonyviszam.ReadOnly = true
        End Sub
        
        Public Function NewisvCostTypeRow() As isvCostTypeRow
            Return CType(Me.NewRow,isvCostTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvCostTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvCostTypeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvCostTypeRowChanged(Me, New isvCostTypeRowChangeEvent(CType(e.Row,isvCostTypeRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvCostTypeRowChanging(Me, New isvCostTypeRowChangeEvent(CType(e.Row,isvCostTypeRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvCostTypeRowDeleted(Me, New isvCostTypeRowChangeEvent(CType(e.Row,isvCostTypeRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvCostTypeRowDeleting(Me, New isvCostTypeRowChangeEvent(CType(e.Row,isvCostTypeRow), e.Action))
        End Sub
        
        Public Sub RemoveisvCostTypeRow(ByVal row As isvCostTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row class for isvCostType
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class isvCostTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvCostType As isvCostTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvCostType = CType(Me.Table,isvCostTypeDataTable)
        End Sub
        
        Public Property pretence_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.pretence_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.pretence_NameColumn) = value
            End Set
        End Property
        
        Public Property supp_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_PriceColumn) = value
            End Set
        End Property
        
        Public Property supp_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_VATPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_VATPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_NameColumn) = value
            End Set
        End Property
        
        Public Property supp_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_NumberColumn) = value
            End Set
        End Property
        
        Public Property Jogcim() As Integer
            Get
                Return CType(Me(Me.tableisvCostType.JogcimColumn),Integer)
            End Get
            Set
                Me(Me.tableisvCostType.JogcimColumn) = value
            End Set
        End Property
        
        Public Property kulfoldi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.kulfoldiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.kulfoldiColumn) = value
            End Set
        End Property
        
        Public Property supp_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumInterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.pretence_LedgerNumInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.pretence_LedgerNumInteriorColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumEU() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.pretence_LedgerNumEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.pretence_LedgerNumEUColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumNonEU() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.pretence_LedgerNumNonEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.pretence_LedgerNumNonEUColumn) = value
            End Set
        End Property
        
        Public Property FizetveHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.FizetveHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.FizetveHUFColumn) = value
            End Set
        End Property
        
        Public Property Fokonyviszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.FokonyviszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.FokonyviszamColumn) = value
            End Set
        End Property
        
        Public Property supp_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property supp_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCostType.supp_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCostType.supp_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Function Ispretence_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.pretence_NameColumn)
        End Function
        
        Public Sub Setpretence_NameNull()
            Me(Me.tableisvCostType.pretence_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_FulFilmentDateColumn)
        End Function
        
        Public Sub Setsupp_FulFilmentDateNull()
            Me(Me.tableisvCostType.supp_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_PriceColumn)
        End Function
        
        Public Sub Setsupp_PriceNull()
            Me(Me.tableisvCostType.supp_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_NetPriceColumn)
        End Function
        
        Public Sub Setsupp_NetPriceNull()
            Me(Me.tableisvCostType.supp_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_VATPriceColumn)
        End Function
        
        Public Sub Setsupp_VATPriceNull()
            Me(Me.tableisvCostType.supp_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_NameColumn)
        End Function
        
        Public Sub Setsupp_NameNull()
            Me(Me.tableisvCostType.supp_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_PositionNumberColumn)
        End Function
        
        Public Sub Setsupp_PositionNumberNull()
            Me(Me.tableisvCostType.supp_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_NumberColumn)
        End Function
        
        Public Sub Setsupp_NumberNull()
            Me(Me.tableisvCostType.supp_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskulfoldiNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.kulfoldiColumn)
        End Function
        
        Public Sub SetkulfoldiNull()
            Me(Me.tableisvCostType.kulfoldiColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_country_UniIdColumn)
        End Function
        
        Public Sub Setsupp_country_UniIdNull()
            Me(Me.tableisvCostType.supp_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumInteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.pretence_LedgerNumInteriorColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumInteriorNull()
            Me(Me.tableisvCostType.pretence_LedgerNumInteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumEUNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.pretence_LedgerNumEUColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumEUNull()
            Me(Me.tableisvCostType.pretence_LedgerNumEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumNonEUNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.pretence_LedgerNumNonEUColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumNonEUNull()
            Me(Me.tableisvCostType.pretence_LedgerNumNonEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFizetveHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.FizetveHUFColumn)
        End Function
        
        Public Sub SetFizetveHUFNull()
            Me(Me.tableisvCostType.FizetveHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFokonyviszamNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.FokonyviszamColumn)
        End Function
        
        Public Sub SetFokonyviszamNull()
            Me(Me.tableisvCostType.FokonyviszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_DeliveredColumn)
        End Function
        
        Public Sub Setsupp_DeliveredNull()
            Me(Me.tableisvCostType.supp_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvCostType.supp_PriceHUFColumn)
        End Function
        
        Public Sub Setsupp_PriceHUFNull()
            Me(Me.tableisvCostType.supp_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class isvCostTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvCostTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvCostTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvCostTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
