Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvActualReceiptsAtLargeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columninv_Number As Global.System.Data.DataColumn
        
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        
        Private columnSzolgaltatas As Global.System.Data.DataColumn
        
        Private columnrealserv_Name As Global.System.Data.DataColumn
        
        Private columnFokonyviszam As Global.System.Data.DataColumn
        
        Private columnFokonyvcsoport As Global.System.Data.DataColumn
        
        Private columnFokonyvinev As Global.System.Data.DataColumn
        
        Private columnBrutto As Global.System.Data.DataColumn
        
        Private columnTeleszF As Global.System.Data.DataColumn
        
        Private columninvdet_Amount As Global.System.Data.DataColumn
        
        Private columnFoutas As Global.System.Data.DataColumn
        
        Private columninv_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columninvdet_NetPriceHUF As Global.System.Data.DataColumn
        
        Private columnAfa As Global.System.Data.DataColumn
        
        Private columnTeljesitesDatuma As Global.System.Data.DataColumn
        
        Private columninv_office_UniId As Global.System.Data.DataColumn
        
        Private columninv_Name As Global.System.Data.DataColumn
        
        Private Sub InitClass()
            Me.columninv_Number = New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_FulFilmentDate = New Global.System.Data.DataColumn("inv_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_FulFilmentDate)
            Me.columninv_MakeOutDate = New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columnSzolgaltatas = New Global.System.Data.DataColumn("Szolgaltatas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzolgaltatas)
            Me.columnrealserv_Name = New Global.System.Data.DataColumn("realserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Name)
            Me.columnFokonyviszam = New Global.System.Data.DataColumn("Fokonyviszam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFokonyviszam)
            Me.columnFokonyvcsoport = New Global.System.Data.DataColumn("Fokonyvcsoport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFokonyvcsoport)
            Me.columnFokonyvinev = New Global.System.Data.DataColumn("Fokonyvinev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFokonyvinev)
            Me.columnBrutto = New Global.System.Data.DataColumn("Brutto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrutto)
            Me.columnTeleszF = New Global.System.Data.DataColumn("TeleszF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeleszF)
            Me.columninvdet_Amount = New Global.System.Data.DataColumn("invdet_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_Amount)
            Me.columnFoutas = New Global.System.Data.DataColumn("Foutas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoutas)
            Me.columninv_PositionNumber = New Global.System.Data.DataColumn("inv_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PositionNumber)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columninvdet_NetPriceHUF = New Global.System.Data.DataColumn("invdet_NetPriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvdet_NetPriceHUF)
            Me.columnAfa = New Global.System.Data.DataColumn("Afa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfa)
            Me.columnTeljesitesDatuma = New Global.System.Data.DataColumn("TeljesitesDatuma", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeljesitesDatuma)
            Me.columninv_office_UniId = New Global.System.Data.DataColumn("inv_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_office_UniId)
            Me.columninv_Name = New Global.System.Data.DataColumn("inv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columnFokonyviszam.ReadOnly = true
            Me.columnFokonyvcsoport.ReadOnly = true
            Me.columnTeleszF.ReadOnly = true
            Me.columnFoutas.ReadOnly = true
            Me.columnAfa.ReadOnly = true
        End Sub
        
        Public Function NewisvActualReceiptsAtLargeRow() As isvActualReceiptsAtLargeRow
            Return CType(Me.NewRow,isvActualReceiptsAtLargeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvActualReceiptsAtLargeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvActualReceiptsAtLargeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvActualReceiptsAtLargeRowChanged(Me, New isvActualReceiptsAtLargeRowChangeEvent(CType(e.Row,isvActualReceiptsAtLargeRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvActualReceiptsAtLargeRowChanging(Me, New isvActualReceiptsAtLargeRowChangeEvent(CType(e.Row,isvActualReceiptsAtLargeRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvActualReceiptsAtLargeRowDeleted(Me, New isvActualReceiptsAtLargeRowChangeEvent(CType(e.Row,isvActualReceiptsAtLargeRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvActualReceiptsAtLargeRowDeleting(Me, New isvActualReceiptsAtLargeRowChangeEvent(CType(e.Row,isvActualReceiptsAtLargeRow), e.Action))
        End Sub
        
        Public Sub RemoveisvActualReceiptsAtLargeRow(ByVal row As isvActualReceiptsAtLargeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvActualReceiptsAtLargeRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvActualReceiptsAtLarge As isvActualReceiptsAtLargeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvActualReceiptsAtLarge = CType(Me.Table,isvActualReceiptsAtLargeDataTable)
        End Sub
        
        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property Szolgaltatas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.SzolgaltatasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.SzolgaltatasColumn) = value
            End Set
        End Property
        
        Public Property realserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.realserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.realserv_NameColumn) = value
            End Set
        End Property
        
        Public Property Fokonyviszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.FokonyviszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.FokonyviszamColumn) = value
            End Set
        End Property
        
        Public Property Fokonyvcsoport() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.FokonyvcsoportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.FokonyvcsoportColumn) = value
            End Set
        End Property
        
        Public Property Fokonyvinev() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.FokonyvinevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.FokonyvinevColumn) = value
            End Set
        End Property
        
        Public Property Brutto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.BruttoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.BruttoColumn) = value
            End Set
        End Property
        
        Public Property TeleszF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.TeleszFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.TeleszFColumn) = value
            End Set
        End Property
        
        Public Property invdet_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.invdet_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.invdet_AmountColumn) = value
            End Set
        End Property
        
        Public Property Foutas() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.FoutasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.FoutasColumn) = value
            End Set
        End Property
        
        Public Property inv_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.inv_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.inv_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.res_NumberColumn) = value
            End Set
        End Property
        
        Public Property invdet_NetPriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.invdet_NetPriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.invdet_NetPriceHUFColumn) = value
            End Set
        End Property
        
        Public Property Afa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.AfaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.AfaColumn) = value
            End Set
        End Property
        
        Public Property TeljesitesDatuma() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.TeljesitesDatumaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.TeljesitesDatumaColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvActualReceiptsAtLarge.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvActualReceiptsAtLarge.inv_NameColumn) = value
            End Set
        End Property
        
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvActualReceiptsAtLarge.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableisvActualReceiptsAtLarge.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvActualReceiptsAtLarge.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzolgaltatasNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.SzolgaltatasColumn)
        End Function
        
        Public Sub SetSzolgaltatasNull()
            Me(Me.tableisvActualReceiptsAtLarge.SzolgaltatasColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.realserv_NameColumn)
        End Function
        
        Public Sub Setrealserv_NameNull()
            Me(Me.tableisvActualReceiptsAtLarge.realserv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFokonyviszamNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.FokonyviszamColumn)
        End Function
        
        Public Sub SetFokonyviszamNull()
            Me(Me.tableisvActualReceiptsAtLarge.FokonyviszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFokonyvcsoportNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.FokonyvcsoportColumn)
        End Function
        
        Public Sub SetFokonyvcsoportNull()
            Me(Me.tableisvActualReceiptsAtLarge.FokonyvcsoportColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFokonyvinevNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.FokonyvinevColumn)
        End Function
        
        Public Sub SetFokonyvinevNull()
            Me(Me.tableisvActualReceiptsAtLarge.FokonyvinevColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBruttoNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.BruttoColumn)
        End Function
        
        Public Sub SetBruttoNull()
            Me(Me.tableisvActualReceiptsAtLarge.BruttoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTeleszFNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.TeleszFColumn)
        End Function
        
        Public Sub SetTeleszFNull()
            Me(Me.tableisvActualReceiptsAtLarge.TeleszFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.invdet_AmountColumn)
        End Function
        
        Public Sub Setinvdet_AmountNull()
            Me(Me.tableisvActualReceiptsAtLarge.invdet_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFoutasNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.FoutasColumn)
        End Function
        
        Public Sub SetFoutasNull()
            Me(Me.tableisvActualReceiptsAtLarge.FoutasColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.inv_PositionNumberColumn)
        End Function
        
        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableisvActualReceiptsAtLarge.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvActualReceiptsAtLarge.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_NetPriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.invdet_NetPriceHUFColumn)
        End Function
        
        Public Sub Setinvdet_NetPriceHUFNull()
            Me(Me.tableisvActualReceiptsAtLarge.invdet_NetPriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsAfaNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.AfaColumn)
        End Function
        
        Public Sub SetAfaNull()
            Me(Me.tableisvActualReceiptsAtLarge.AfaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTeljesitesDatumaNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.TeljesitesDatumaColumn)
        End Function
        
        Public Sub SetTeljesitesDatumaNull()
            Me(Me.tableisvActualReceiptsAtLarge.TeljesitesDatumaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.inv_office_UniIdColumn)
        End Function
        
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvActualReceiptsAtLarge.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvActualReceiptsAtLarge.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvActualReceiptsAtLarge.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvActualReceiptsAtLargeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvActualReceiptsAtLargeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvActualReceiptsAtLargeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvActualReceiptsAtLargeRow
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvAirlineSalesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvAirlineSalesRowChanged As isvAirlineSalesRowChangeEventHandler
        
        Public Event isvAirlineSalesRowDeleting As isvAirlineSalesRowChangeEventHandler
        
        Public Event isvAirlineSalesRowChanging As isvAirlineSalesRowChangeEventHandler
        
        Private columnft_UniId As Global.System.Data.DataColumn
        
        Private columnft_curr_UniId As Global.System.Data.DataColumn
        
        Private columnft_Type As Global.System.Data.DataColumn
        
        Private columnft_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnLégitársaság As Global.System.Data.DataColumn
        
        Private columnft_MakeOutDate As Global.System.Data.DataColumn
        
        Private columnft_Number As Global.System.Data.DataColumn
        
        Private columnft_Price As Global.System.Data.DataColumn
        
        Private columnft_Discount As Global.System.Data.DataColumn
        
        Private columnft_DiscountPercent As Global.System.Data.DataColumn
        
        Private columnft_TAX As Global.System.Data.DataColumn
        
        Private columnft_TAXExtra As Global.System.Data.DataColumn
        
        Private columnft_Route As Global.System.Data.DataColumn
        
        Private columnft_ImportFile As Global.System.Data.DataColumn
        
        Private columnft_DepartureDate As Global.System.Data.DataColumn
        
        Private columnft_ElectronicTicket As Global.System.Data.DataColumn
        
        Private columnft_PriceExtra As Global.System.Data.DataColumn
        
        Private columnft_ConnectingNumber As Global.System.Data.DataColumn
        
        Private columnairline_Name As Global.System.Data.DataColumn
        
        Private columnairline_BSPCode As Global.System.Data.DataColumn
        
        Private columnairline_QUALARACode As Global.System.Data.DataColumn
        
        Private columnpaymode_NameHun As Global.System.Data.DataColumn
        
        Private columnRepjegy_típus As Global.System.Data.DataColumn
        
        Private columnValuta As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
    End Class
    
End Class
