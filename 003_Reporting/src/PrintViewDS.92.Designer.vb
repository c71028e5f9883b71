Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerListRow
        Inherits Global.System.Data.DataRow
        
        Public Property accom_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.accom_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.accom_NameColumn) = value
            End Set
        End Property
        
        Public Property accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.transtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.transtype_NameColumn) = value
            End Set
        End Property
        
        Public Property transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Adult() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.res_AdultColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.res_AdultColumn) = value
            End Set
        End Property
        
        Public Property res_Child() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.res_ChildColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.res_ChildColumn) = value
            End Set
        End Property
        
        Public Property res_Infant() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.res_InfantColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.res_InfantColumn) = value
            End Set
        End Property
        
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.res_NumberColumn) = value
            End Set
        End Property
        
        Public Property res_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.res_DateFromColumn) = value
            End Set
        End Property
        
        Public Property res_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.res_DateToColumn) = value
            End Set
        End Property
        
        Public Property client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.client_NameColumn) = value
            End Set
        End Property
        
        Public Property city_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.city_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.city_UniIdColumn) = value
            End Set
        End Property
        
        Public Property city_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.city_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.city_NameColumn) = value
            End Set
        End Property
        
        Public Property TurnDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.TurnDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.TurnDateColumn) = value
            End Set
        End Property
        
        Public Property country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property country_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.country_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.country_NameHunColumn) = value
            End Set
        End Property
        
        Public Property region_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.region_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.region_UniIdColumn) = value
            End Set
        End Property
        
        Public Property region_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.region_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.region_NameColumn) = value
            End Set
        End Property
        
        Public Property roomtype_ForeignName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.roomtype_ForeignNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.roomtype_ForeignNameColumn) = value
            End Set
        End Property
        
        Public Property transtype_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.transtype_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.transtype_NameEngColumn) = value
            End Set
        End Property
        
        Public Property TurnCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.TurnCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.TurnCountColumn) = value
            End Set
        End Property
        
        Public Property Foglalas() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.FoglalasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.FoglalasColumn) = value
            End Set
        End Property
        
        Public Property Szallas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.SzallasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.SzallasColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.resdet_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.resdet_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.resdet_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.resdet_DateToColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_ForeignAttribute() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerList.accomroomtype_ForeignAttributeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerList.accomroomtype_ForeignAttributeColumn) = value
            End Set
        End Property
        
        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.prog_NameColumn)
        End Function
        
        Public Sub Setprog_NameNull()
            Me(Me.tableisvPassengerList.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respass_NameColumn)
        End Function
        
        Public Sub Setrespass_NameNull()
            Me(Me.tableisvPassengerList.respass_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respass_DateOfBirthColumn)
        End Function
        
        Public Sub Setrespass_DateOfBirthNull()
            Me(Me.tableisvPassengerList.respass_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_MainNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respass_MainColumn)
        End Function
        
        Public Sub Setrespass_MainNull()
            Me(Me.tableisvPassengerList.respass_MainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.resturn_SysActiveColumn)
        End Function
        
        Public Sub Setresturn_SysActiveNull()
            Me(Me.tableisvPassengerList.resturn_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.resturn_res_TechIdColumn)
        End Function
        
        Public Sub Setresturn_res_TechIdNull()
            Me(Me.tableisvPassengerList.resturn_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.resturn_NameColumn)
        End Function
        
        Public Sub Setresturn_NameNull()
            Me(Me.tableisvPassengerList.resturn_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.resturn_DateFromColumn)
        End Function
        
        Public Sub Setresturn_DateFromNull()
            Me(Me.tableisvPassengerList.resturn_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.resturn_DateToColumn)
        End Function
        
        Public Sub Setresturn_DateToNull()
            Me(Me.tableisvPassengerList.resturn_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresturn_HeadCountNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.resturn_HeadCountColumn)
        End Function
        
        Public Sub Setresturn_HeadCountNull()
            Me(Me.tableisvPassengerList.resturn_HeadCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respassturn_SysActiveColumn)
        End Function
        
        Public Sub Setrespassturn_SysActiveNull()
            Me(Me.tableisvPassengerList.respassturn_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respassturn_res_TechIdColumn)
        End Function
        
        Public Sub Setrespassturn_res_TechIdNull()
            Me(Me.tableisvPassengerList.respassturn_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_respass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respassturn_respass_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_respass_UniIdNull()
            Me(Me.tableisvPassengerList.respassturn_respass_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_resturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respassturn_resturn_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_resturn_UniIdNull()
            Me(Me.tableisvPassengerList.respassturn_resturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respassturn_accom_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_accom_UniIdNull()
            Me(Me.tableisvPassengerList.respassturn_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_roomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respassturn_roomtype_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_roomtype_UniIdNull()
            Me(Me.tableisvPassengerList.respassturn_roomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_supply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respassturn_supply_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_supply_UniIdNull()
            Me(Me.tableisvPassengerList.respassturn_supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespassturn_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.respassturn_transtype_UniIdColumn)
        End Function
        
        Public Sub Setrespassturn_transtype_UniIdNull()
            Me(Me.tableisvPassengerList.respassturn_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.roomtype_NameColumn)
        End Function
        
        Public Sub Setroomtype_NameNull()
            Me(Me.tableisvPassengerList.roomtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.supply_UniIdColumn)
        End Function
        
        Public Sub Setsupply_UniIdNull()
            Me(Me.tableisvPassengerList.supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.supply_SysActiveColumn)
        End Function
        
        Public Sub Setsupply_SysActiveNull()
            Me(Me.tableisvPassengerList.supply_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.supply_NameHunColumn)
        End Function
        
        Public Sub Setsupply_NameHunNull()
            Me(Me.tableisvPassengerList.supply_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.supply_NameEngColumn)
        End Function
        
        Public Sub Setsupply_NameEngNull()
            Me(Me.tableisvPassengerList.supply_NameEngColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameGerNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.supply_NameGerColumn)
        End Function
        
        Public Sub Setsupply_NameGerNull()
            Me(Me.tableisvPassengerList.supply_NameGerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.supply_CodeColumn)
        End Function
        
        Public Sub Setsupply_CodeNull()
            Me(Me.tableisvPassengerList.supply_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.accom_NameColumn)
        End Function
        
        Public Sub Setaccom_NameNull()
            Me(Me.tableisvPassengerList.accom_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.accom_UniIdColumn)
        End Function
        
        Public Sub Setaccom_UniIdNull()
            Me(Me.tableisvPassengerList.accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranstype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.transtype_NameColumn)
        End Function
        
        Public Sub Settranstype_NameNull()
            Me(Me.tableisvPassengerList.transtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranstype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.transtype_UniIdColumn)
        End Function
        
        Public Sub Settranstype_UniIdNull()
            Me(Me.tableisvPassengerList.transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableisvPassengerList.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableisvPassengerList.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableisvPassengerList.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableisvPassengerList.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvPassengerList.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableisvPassengerList.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.client_TechIdColumn)
        End Function
        
        Public Sub Setclient_TechIdNull()
            Me(Me.tableisvPassengerList.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableisvPassengerList.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.city_UniIdColumn)
        End Function
        
        Public Sub Setcity_UniIdNull()
            Me(Me.tableisvPassengerList.city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.city_NameColumn)
        End Function
        
        Public Sub Setcity_NameNull()
            Me(Me.tableisvPassengerList.city_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTurnDateNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.TurnDateColumn)
        End Function
        
        Public Sub SetTurnDateNull()
            Me(Me.tableisvPassengerList.TurnDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.country_UniIdColumn)
        End Function
        
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableisvPassengerList.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.country_NameHunColumn)
        End Function
        
        Public Sub Setcountry_NameHunNull()
            Me(Me.tableisvPassengerList.country_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isregion_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerList.region_UniIdColumn)
        End Function
        
    End Class
    
End Class
