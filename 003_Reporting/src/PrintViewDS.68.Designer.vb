Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerListSupplierRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_ClientFaxColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_ClientMailColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_ConfirmationPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_ConfirmationPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_SubNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_SubNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_SubNumberColumn) = value
            End Set
        End Property
        
        Public Property res_admin_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_admin_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_admin_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_orgstatus_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_orgstatus_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_orgstatus_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Several() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_SeveralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_SeveralColumn) = value
            End Set
        End Property
        
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_AccomodationColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property res_media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_StornoInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_StornoInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_StornoInsuranceColumn) = value
            End Set
        End Property
        
        Public Property res_OnlyTransport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_OnlyTransportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_OnlyTransportColumn) = value
            End Set
        End Property
        
        Public Property res_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.res_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.res_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property media_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.media_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.media_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property media_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.media_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.media_NameColumn) = value
            End Set
        End Property
        
        Public Property Iroda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.IrodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.IrodaColumn) = value
            End Set
        End Property
        
        Public Property Valuta() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerListSupplier.ValutaColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.ValutaColumn) = value
            End Set
        End Property
        
        Public Property Program() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerListSupplier.ProgramColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.ProgramColumn) = value
            End Set
        End Property
        
        Public Property IndulasIdeje() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.IndulasIdejeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.IndulasIdejeColumn) = value
            End Set
        End Property
        
        Public Property Katalogus() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerListSupplier.KatalogusColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.KatalogusColumn) = value
            End Set
        End Property
        
        Public Property catalog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.catalog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.catalog_NameColumn) = value
            End Set
        End Property
        
        Public Property Foglalas() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.FoglalasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.FoglalasColumn) = value
            End Set
        End Property
        
        Public Property TurnDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.TurnDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.TurnDateColumn) = value
            End Set
        End Property
        
        Public Property TurnCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.TurnCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.TurnCountColumn) = value
            End Set
        End Property
        
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.roomtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.roomtype_NameColumn) = value
            End Set
        End Property
        
        Public Property roomtype_ForeignName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.roomtype_ForeignNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.roomtype_ForeignNameColumn) = value
            End Set
        End Property
        
        Public Property supply_NameHUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.supply_NameHUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.supply_NameHUNColumn) = value
            End Set
        End Property
        
        Public Property supply_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.supply_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.supply_NameEngColumn) = value
            End Set
        End Property
        
        Public Property transtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.transtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.transtype_NameColumn) = value
            End Set
        End Property
        
        Public Property transtype_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.transtype_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.transtype_NameEngColumn) = value
            End Set
        End Property
        
        Public Property Szallas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.SzallasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.SzallasColumn) = value
            End Set
        End Property
        
        Public Property accom_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.accom_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.accom_NameColumn) = value
            End Set
        End Property
        
        Public Property resturn_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.resturn_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.resturn_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resturn_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.resturn_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.resturn_DateToColumn) = value
            End Set
        End Property
        
        Public Property resturn_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.resturn_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.resturn_NameColumn) = value
            End Set
        End Property
        
        Public Property respassturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.respassturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.respassturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Szallito() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.SzallitoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.SzallitoColumn) = value
            End Set
        End Property
        
        Public Property SzallitoNev() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.SzallitoNevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.SzallitoNevColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.resdet_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.resdet_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListSupplier.resdet_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListSupplier.resdet_DateToColumn) = value
            End Set
        End Property
        
        Public Function Isrespass_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_SysActiveColumn)
        End Function
        
        Public Sub Setrespass_SysActiveNull()
            Me(Me.tableisvPassengerListSupplier.respass_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_pass_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_pass_TechIdColumn)
        End Function
        
        Public Sub Setrespass_pass_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.respass_pass_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_res_TechIdColumn)
        End Function
        
        Public Sub Setrespass_res_TechIdNull()
            Me(Me.tableisvPassengerListSupplier.respass_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_NameColumn)
        End Function
        
        Public Sub Setrespass_NameNull()
            Me(Me.tableisvPassengerListSupplier.respass_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_DateOfBirthColumn)
        End Function
        
        Public Sub Setrespass_DateOfBirthNull()
            Me(Me.tableisvPassengerListSupplier.respass_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_ChildColumn)
        End Function
        
        Public Sub Setrespass_ChildNull()
            Me(Me.tableisvPassengerListSupplier.respass_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_MainNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_MainColumn)
        End Function
        
        Public Sub Setrespass_MainNull()
            Me(Me.tableisvPassengerListSupplier.respass_MainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_seat_UniId_ThereNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_seat_UniId_ThereColumn)
        End Function
        
        Public Sub Setrespass_seat_UniId_ThereNull()
            Me(Me.tableisvPassengerListSupplier.respass_seat_UniId_ThereColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_seat_UniId_BackNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_seat_UniId_BackColumn)
        End Function
        
        Public Sub Setrespass_seat_UniId_BackNull()
            Me(Me.tableisvPassengerListSupplier.respass_seat_UniId_BackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_busstation_UniIdThereNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_busstation_UniIdThereColumn)
        End Function
        
        Public Sub Setrespass_busstation_UniIdThereNull()
            Me(Me.tableisvPassengerListSupplier.respass_busstation_UniIdThereColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_busstation_UniIdBackNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_busstation_UniIdBackColumn)
        End Function
        
        Public Sub Setrespass_busstation_UniIdBackNull()
            Me(Me.tableisvPassengerListSupplier.respass_busstation_UniIdBackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_mister_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPassengerListSupplier.respass_mister_UniIdColumn)
        End Function
        
    End Class
    
End Class
