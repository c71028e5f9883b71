Option Strict Off
Option Explicit On

Partial Public Class ReservationDS
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub istAccomodationRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationRowChangeEvent)
    
    Public Delegate Sub istAccomodationRoomTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationRoomTypeRowChangeEvent)
    
    Public Delegate Sub istAccomodationSupplyTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationSupplyTypeRowChangeEvent)
    
    Public Delegate Sub istAccomContRoomRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomContRoomRowChangeEvent)
    
    Public Delegate Sub istAccomContAccomRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomContAccomRowChangeEvent)
    
    Public Delegate Sub istCenterRowChangeEventHandler(ByVal sender As Object, ByVal e As istCenterRowChangeEvent)
    
    Public Delegate Sub istCatalogRowChangeEventHandler(ByVal sender As Object, ByVal e As istCatalogRowChangeEvent)
    
    Public Delegate Sub istClientRowChangeEventHandler(ByVal sender As Object, ByVal e As istClientRowChangeEvent)
    
    Public Delegate Sub istClientAgentRowChangeEventHandler(ByVal sender As Object, ByVal e As istClientAgentRowChangeEvent)
    
    Public Delegate Sub istClientSupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As istClientSupplierRowChangeEvent)
    
    Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)
    
    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)
    
    Public Delegate Sub CashReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As CashReceiptRowChangeEvent)
    
    Public Delegate Sub FinanceRowChangeEventHandler(ByVal sender As Object, ByVal e As FinanceRowChangeEvent)
    
    Public Delegate Sub istDateIntervalRowChangeEventHandler(ByVal sender As Object, ByVal e As istDateIntervalRowChangeEvent)
    
    Public Delegate Sub istGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As istGroupsRowChangeEvent)
    
    Public Delegate Sub istGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As istGroupRowChangeEvent)
    
    Public Delegate Sub istLanguageRowChangeEventHandler(ByVal sender As Object, ByVal e As istLanguageRowChangeEvent)
    
    Public Delegate Sub istMediaRowChangeEventHandler(ByVal sender As Object, ByVal e As istMediaRowChangeEvent)
    
    Public Delegate Sub istMisterRowChangeEventHandler(ByVal sender As Object, ByVal e As istMisterRowChangeEvent)
    
    Public Delegate Sub istOfficeRowChangeEventHandler(ByVal sender As Object, ByVal e As istOfficeRowChangeEvent)
    
    Public Delegate Sub istPassengerServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istPassengerServiceRowChangeEvent)
    
    Public Delegate Sub istPositionNumberOptionRowChangeEventHandler(ByVal sender As Object, ByVal e As istPositionNumberOptionRowChangeEvent)
    
    Public Delegate Sub istProgramRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramRowChangeEvent)
    
    Public Delegate Sub istProgramServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramServiceRowChangeEvent)
    
    Public Delegate Sub istRealizeServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istRealizeServiceRowChangeEvent)
    
    Public Delegate Sub istRegionRowChangeEventHandler(ByVal sender As Object, ByVal e As istRegionRowChangeEvent)
    
    Public Delegate Sub istReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationRowChangeEvent)
    
    Public Delegate Sub istReservationTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationTypeRowChangeEvent)
    
    Public Delegate Sub istReservationStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationStatusRowChangeEvent)
    
    Public Delegate Sub istUnitTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istUnitTypeRowChangeEvent)
    
    Public Delegate Sub istTransportTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportTypeRowChangeEvent)
    
    Public Delegate Sub istReservationDetailContRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationDetailContRowChangeEvent)
    
    Public Delegate Sub istReservationDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationDetailRowChangeEvent)
    
    Public Delegate Sub istReservationPassengerRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationPassengerRowChangeEvent)
    
    Public Delegate Sub istReservationPassengerTurnRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationPassengerTurnRowChangeEvent)
    
    Public Delegate Sub istReservationTurnRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationTurnRowChangeEvent)
    
    Public Delegate Sub istTransportGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportGroupRowChangeEvent)
    
    Public Delegate Sub istTravelConditionRowChangeEventHandler(ByVal sender As Object, ByVal e As istTravelConditionRowChangeEvent)
    
    Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)
    
    Public Delegate Sub isvResTicketRowChangeEventHandler(ByVal sender As Object, ByVal e As isvResTicketRowChangeEvent)
    
    Public Delegate Sub isvTransportContRowChangeEventHandler(ByVal sender As Object, ByVal e As isvTransportContRowChangeEvent)
    
    Public Delegate Sub istOrganizationStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As istOrganizationStatusRowChangeEvent)
    
    Partial Public Class isvResTicketRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvResTicket As isvResTicketDataTable
        
        Public Property TalalkozasIdeje() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.TalalkozasIdejeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.TalalkozasIdejeColumn) = value
            End Set
        End Property
        
        Public Property airport_Name_Departure() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.airport_Name_DepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.airport_Name_DepartureColumn) = value
            End Set
        End Property
        
        Public Property airport_Name_Arrival() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.airport_Name_ArrivalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.airport_Name_ArrivalColumn) = value
            End Set
        End Property
        
        Public Property transline_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvResTicket.transline_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvResTicket.transline_transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Function Istransline_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.transline_NameColumn)
        End Function
        
        Public Sub Settransline_NameNull()
            Me(Me.tableisvResTicket.transline_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.transline_NumberColumn)
        End Function
        
        Public Sub Settransline_NumberNull()
            Me(Me.tableisvResTicket.transline_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranscont_DateTimeFromNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.transcont_DateTimeFromColumn)
        End Function
        
        Public Sub Settranscont_DateTimeFromNull()
            Me(Me.tableisvResTicket.transcont_DateTimeFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranscont_DateTimeToNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.transcont_DateTimeToColumn)
        End Function
        
        Public Sub Settranscont_DateTimeToNull()
            Me(Me.tableisvResTicket.transcont_DateTimeToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.resdet_res_TechIdColumn)
        End Function
        
        Public Sub Setresdet_res_TechIdNull()
            Me(Me.tableisvResTicket.resdet_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstation_UniId_ArrivalNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.transstation_UniId_ArrivalColumn)
        End Function
        
        Public Sub Settransstation_UniId_ArrivalNull()
            Me(Me.tableisvResTicket.transstation_UniId_ArrivalColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIndulasIdejeNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.IndulasIdejeColumn)
        End Function
        
        Public Sub SetIndulasIdejeNull()
            Me(Me.tableisvResTicket.IndulasIdejeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIndulasHelyeNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.IndulasHelyeColumn)
        End Function
        
        Public Sub SetIndulasHelyeNull()
            Me(Me.tableisvResTicket.IndulasHelyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsErkezesIdejeNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.ErkezesIdejeColumn)
        End Function
        
        Public Sub SetErkezesIdejeNull()
            Me(Me.tableisvResTicket.ErkezesIdejeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsErkezesHelyeNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.ErkezesHelyeColumn)
        End Function
        
        Public Sub SetErkezesHelyeNull()
            Me(Me.tableisvResTicket.ErkezesHelyeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTalalkozasIdejeNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.TalalkozasIdejeColumn)
        End Function
        
        Public Sub SetTalalkozasIdejeNull()
            Me(Me.tableisvResTicket.TalalkozasIdejeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairport_Name_DepartureNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.airport_Name_DepartureColumn)
        End Function
        
        Public Sub Setairport_Name_DepartureNull()
            Me(Me.tableisvResTicket.airport_Name_DepartureColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairport_Name_ArrivalNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.airport_Name_ArrivalColumn)
        End Function
        
        Public Sub Setairport_Name_ArrivalNull()
            Me(Me.tableisvResTicket.airport_Name_ArrivalColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvResTicket.transline_transtype_UniIdColumn)
        End Function
        
        Public Sub Settransline_transtype_UniIdNull()
            Me(Me.tableisvResTicket.transline_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class isvResTicketRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvResTicketRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvResTicketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvResTicketRow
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
