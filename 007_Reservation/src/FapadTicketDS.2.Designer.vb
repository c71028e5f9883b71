Option Strict Off
Option Explicit On

Partial Public Class FapadTicketDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istMisterDataTable
        Inherits Global.System.Data.DataTable
        
        Public Event istMisterRowDeleting As istMisterRowChangeEventHandler
        
        Public Event istMisterRowDeleted As istMisterRowChangeEventHandler
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istMisterRowDeleted(Me, New istMisterRowChangeEvent(CType(e.Row,istMisterRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istMisterRowDeleting(Me, New istMisterRowChangeEvent(CType(e.Row,istMisterRow), e.Action))
        End Sub
        
        Public Overloads Sub RemoveistMisterRow(ByVal row As istMisterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class istMisterRow
        Inherits Global.System.Data.DataRow
        
        Private tableistMister As istMisterDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistMister = CType(Me.Table,istMisterDataTable)
        End Sub
        
        Public Property mist_UniId() As Integer
            Get
                Return CType(Me(Me.tableistMister.mist_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistMister.mist_UniIdColumn) = value
            End Set
        End Property
        
        Public Property mist_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistMister.mist_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistMister.mist_NameColumn) = value
            End Set
        End Property
        
        Public Function Ismist_NameNull() As Boolean
            Return Me.IsNull(Me.tableistMister.mist_NameColumn)
        End Function
        
        Public Sub Setmist_NameNull()
            Me(Me.tableistMister.mist_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class istMisterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istMisterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istMisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istMisterRow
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
    
    Public Delegate Sub istAirlineRowChangeEventHandler(ByVal sender As Object, ByVal e As istAirlineRowChangeEvent)
    
    Public Delegate Sub istAirportRowChangeEventHandler(ByVal sender As Object, ByVal e As istAirportRowChangeEvent)
    
    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)
    
    Public Delegate Sub istFapadTicketFareRowChangeEventHandler(ByVal sender As Object, ByVal e As istFapadTicketFareRowChangeEvent)
    
    Public Delegate Sub istFapadTicketPassengerRowChangeEventHandler(ByVal sender As Object, ByVal e As istFapadTicketPassengerRowChangeEvent)
    
    Public Delegate Sub istFapadTicketSegmentRowChangeEventHandler(ByVal sender As Object, ByVal e As istFapadTicketSegmentRowChangeEvent)
    
    Public Delegate Sub istMisterRowChangeEventHandler(ByVal sender As Object, ByVal e As istMisterRowChangeEvent)
    
    Public Delegate Sub istOfficeRowChangeEventHandler(ByVal sender As Object, ByVal e As istOfficeRowChangeEvent)
    
    Public Delegate Sub istPaymentModeRowChangeEventHandler(ByVal sender As Object, ByVal e As istPaymentModeRowChangeEvent)
    
    Public Delegate Sub isvFapadTicketRowChangeEventHandler(ByVal sender As Object, ByVal e As isvFapadTicketRowChangeEvent)
    
End Class
