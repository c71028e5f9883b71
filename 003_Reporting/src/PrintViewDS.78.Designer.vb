Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationPassengerRow
        Inherits Global.System.Data.DataRow
        
        Public Property client_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.client_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.client_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.client_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.client_CommentColumn) = value
            End Set
        End Property
        
        Public Property client_B2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.client_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.client_B2CColumn) = value
            End Set
        End Property
        
        Public Property client_B2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.client_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.client_B2BColumn) = value
            End Set
        End Property
        
        Public Property client_ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.client_ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.client_ContactNameColumn) = value
            End Set
        End Property
        
        Public Property client_ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.client_ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.client_ContactPhoneColumn) = value
            End Set
        End Property
        
        Public Property client_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.client_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.client_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property client_airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.client_airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.client_airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property client_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.client_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.client_PCCColumn) = value
            End Set
        End Property
        
        Public Property media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property media_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.media_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.media_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property media_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.media_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.media_NameColumn) = value
            End Set
        End Property
        
        Public Property Iroda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.IrodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.IrodaColumn) = value
            End Set
        End Property
        
        Public Property Valuta() As Integer
            Get
                Return CType(Me(Me.tableisvReservationPassenger.ValutaColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationPassenger.ValutaColumn) = value
            End Set
        End Property
        
        Public Property Partner() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.PartnerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.PartnerColumn) = value
            End Set
        End Property
        
        Public Property Program() As Integer
            Get
                Return CType(Me(Me.tableisvReservationPassenger.ProgramColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationPassenger.ProgramColumn) = value
            End Set
        End Property
        
        Public Property IndulasIdeje() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.IndulasIdejeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.IndulasIdejeColumn) = value
            End Set
        End Property
        
        Public Property Katalogus() As Integer
            Get
                Return CType(Me(Me.tableisvReservationPassenger.KatalogusColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationPassenger.KatalogusColumn) = value
            End Set
        End Property
        
        Public Property catalog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.catalog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.catalog_NameColumn) = value
            End Set
        End Property
        
        Public Property Trag_UID() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.Trag_UIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.Trag_UIDColumn) = value
            End Set
        End Property
        
        Public Property Foglalas() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.FoglalasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.FoglalasColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.resdet_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.resdet_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.resdet_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.resdet_DateToColumn) = value
            End Set
        End Property
        
        Public Property mist_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.mist_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.mist_NameColumn) = value
            End Set
        End Property
        
        Public Function Isrespass_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_SysActiveColumn)
        End Function
        
        Public Sub Setrespass_SysActiveNull()
            Me(Me.tableisvReservationPassenger.respass_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_pass_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_pass_TechIdColumn)
        End Function
        
        Public Sub Setrespass_pass_TechIdNull()
            Me(Me.tableisvReservationPassenger.respass_pass_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_res_TechIdColumn)
        End Function
        
        Public Sub Setrespass_res_TechIdNull()
            Me(Me.tableisvReservationPassenger.respass_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_NameColumn)
        End Function
        
        Public Sub Setrespass_NameNull()
            Me(Me.tableisvReservationPassenger.respass_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_DateOfBirthColumn)
        End Function
        
        Public Sub Setrespass_DateOfBirthNull()
            Me(Me.tableisvReservationPassenger.respass_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_ChildNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_ChildColumn)
        End Function
        
        Public Sub Setrespass_ChildNull()
            Me(Me.tableisvReservationPassenger.respass_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_MainNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_MainColumn)
        End Function
        
        Public Sub Setrespass_MainNull()
            Me(Me.tableisvReservationPassenger.respass_MainColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_seat_UniId_ThereNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_seat_UniId_ThereColumn)
        End Function
        
        Public Sub Setrespass_seat_UniId_ThereNull()
            Me(Me.tableisvReservationPassenger.respass_seat_UniId_ThereColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_seat_UniId_BackNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_seat_UniId_BackColumn)
        End Function
        
        Public Sub Setrespass_seat_UniId_BackNull()
            Me(Me.tableisvReservationPassenger.respass_seat_UniId_BackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_busstation_UniIdThereNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_busstation_UniIdThereColumn)
        End Function
        
        Public Sub Setrespass_busstation_UniIdThereNull()
            Me(Me.tableisvReservationPassenger.respass_busstation_UniIdThereColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_busstation_UniIdBackNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_busstation_UniIdBackColumn)
        End Function
        
        Public Sub Setrespass_busstation_UniIdBackNull()
            Me(Me.tableisvReservationPassenger.respass_busstation_UniIdBackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_mister_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_mister_UniIdColumn)
        End Function
        
        Public Sub Setrespass_mister_UniIdNull()
            Me(Me.tableisvReservationPassenger.respass_mister_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_accom_UniIdColumn)
        End Function
        
        Public Sub Setrespass_accom_UniIdNull()
            Me(Me.tableisvReservationPassenger.respass_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrespass_insdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.respass_insdet_UniIdColumn)
        End Function
        
        Public Sub Setrespass_insdet_UniIdNull()
            Me(Me.tableisvReservationPassenger.respass_insdet_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvReservationPassenger.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvReservationPassenger.office_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvReservationPassenger.office_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvReservationPassenger.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvReservationPassenger.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvReservationPassenger.office_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvReservationPassenger.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvReservationPassenger.office_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvReservationPassenger.office_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvReservationPassenger.office_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvReservationPassenger.office_ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvReservationPassenger.office_NUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvReservationPassenger.office_IATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvReservationPassenger.office_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvReservationPassenger.office_QUALARA_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvReservationPassenger.office_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvReservationPassenger.office_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvReservationPassenger.office_FilterFlightTicketsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            Me(Me.tableisvReservationPassenger.office_DefaultDiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_DiscountModifiableColumn)
        End Function
        
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvReservationPassenger.office_DiscountModifiableColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_SmtpHostColumn)
        End Function
        
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvReservationPassenger.office_SmtpHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvReservationPassenger.office_SmtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvReservationPassenger.office_SmtpLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_SmtpPasswordColumn)
        End Function
        
        Public Sub Setoffice_SmtpPasswordNull()
            Me(Me.tableisvReservationPassenger.office_SmtpPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_SmtpSubjectColumn)
        End Function
        
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvReservationPassenger.office_SmtpSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_SmtpToColumn)
        End Function
        
        Public Sub Setoffice_SmtpToNull()
            Me(Me.tableisvReservationPassenger.office_SmtpToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterNameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_DefaultPrinterNameColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterNameNull()
            Me(Me.tableisvReservationPassenger.office_DefaultPrinterNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultPrinterTrayNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_DefaultPrinterTrayColumn)
        End Function
        
        Public Sub Setoffice_DefaultPrinterTrayNull()
            Me(Me.tableisvReservationPassenger.office_DefaultPrinterTrayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_BookkeepingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_BookkeepingCodeColumn)
        End Function
        
        Public Sub Setoffice_BookkeepingCodeNull()
            Me(Me.tableisvReservationPassenger.office_BookkeepingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CanInsuranceFromReservationNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_CanInsuranceFromReservationColumn)
        End Function
        
        Public Sub Setoffice_CanInsuranceFromReservationNull()
            Me(Me.tableisvReservationPassenger.office_CanInsuranceFromReservationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CanCancellationInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_CanCancellationInsuranceColumn)
        End Function
        
        Public Sub Setoffice_CanCancellationInsuranceNull()
            Me(Me.tableisvReservationPassenger.office_CanCancellationInsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AtlasCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_AtlasCodeColumn)
        End Function
        
        Public Sub Setoffice_AtlasCodeNull()
            Me(Me.tableisvReservationPassenger.office_AtlasCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NorrivikCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationPassenger.office_NorrivikCodeColumn)
        End Function
        
    End Class
    
End Class
