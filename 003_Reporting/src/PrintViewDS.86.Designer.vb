Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationDebitRow
        Inherits Global.System.Data.DataRow
        
        Public Property user_Nick() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_NickColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_NickColumn) = value
            End Set
        End Property
        
        Public Property user_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_ActiveColumn) = value
            End Set
        End Property
        
        Public Property user_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_CodeColumn) = value
            End Set
        End Property
        
        Public Property user_Activity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_ActivityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_ActivityColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property user_BirthPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_BirthPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_BirthPlaceColumn) = value
            End Set
        End Property
        
        Public Property user_MotherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_MotherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_MotherNameColumn) = value
            End Set
        End Property
        
        Public Property user_MaidenName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_MaidenNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_MaidenNameColumn) = value
            End Set
        End Property
        
        Public Property user_IDCardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_IDCardNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_IDCardNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TAJNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_TAJNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_TAJNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_TaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_TaxNumberColumn) = value
            End Set
        End Property
        
        Public Property user_PensionOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_PensionOrgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_PensionOrgColumn) = value
            End Set
        End Property
        
        Public Property user_PensionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_PensionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_PensionNumberColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfJoin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_DateOfJoinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_DateOfJoinColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfLeave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_DateOfLeaveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_DateOfLeaveColumn) = value
            End Set
        End Property
        
        Public Property user_Holidays() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_HolidaysColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_HolidaysColumn) = value
            End Set
        End Property
        
        Public Property user_Locale() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_LocaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_LocaleColumn) = value
            End Set
        End Property
        
        Public Property user_Organizer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_OrganizerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_OrganizerColumn) = value
            End Set
        End Property
        
        Public Property user_Division() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_DivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_DivisionColumn) = value
            End Set
        End Property
        
        Public Property user_RelnotesTimestamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_RelnotesTimestampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_RelnotesTimestampColumn) = value
            End Set
        End Property
        
        Public Property user_AllOffice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.user_AllOfficeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_AllOfficeColumn) = value
            End Set
        End Property
        
        Public Property user_WorkTimeOnly() As Boolean
            Get
                Return CType(Me(Me.tableisvReservationDebit.user_WorkTimeOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableisvReservationDebit.user_WorkTimeOnlyColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationDebit.curr_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationDebit.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.curr_CentColumn) = value
            End Set
        End Property
        
        Public Property prog_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationDebit.prog_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property prog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_NameColumn) = value
            End Set
        End Property
        
        Public Property prog_progtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_progtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_progtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_B2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_B2BColumn) = value
            End Set
        End Property
        
        Public Property prog_B2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_B2CColumn) = value
            End Set
        End Property
        
        Public Property prog_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_CodeColumn) = value
            End Set
        End Property
        
        Public Property prog_WebHomePage() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_WebHomePageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_WebHomePageColumn) = value
            End Set
        End Property
        
        Public Property prog_ts() As Date
            Get
                Return CType(Me(Me.tableisvReservationDebit.prog_tsColumn),Date)
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_tsColumn) = value
            End Set
        End Property
        
        Public Property prog_organizer_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_organizer_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_organizer_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_Service() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_ServiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_ServiceColumn) = value
            End Set
        End Property
        
        Public Property prog_TurnHandler() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_TurnHandlerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_TurnHandlerColumn) = value
            End Set
        End Property
        
        Public Property prog_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_ActiveColumn) = value
            End Set
        End Property
        
        Public Property prog_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_CommentColumn) = value
            End Set
        End Property
        
        Public Property prog_AllowMoreTurn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_AllowMoreTurnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_AllowMoreTurnColumn) = value
            End Set
        End Property
        
        Public Property prog_Roundtour() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.prog_RoundtourColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.prog_RoundtourColumn) = value
            End Set
        End Property
        
        Public Property res_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationDebit.res_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationDebit.res_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.res_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.res_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_TourOperator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.res_client_TechId_TourOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.res_client_TechId_TourOperatorColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_Sales() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.res_client_TechId_SalesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.res_client_TechId_SalesColumn) = value
            End Set
        End Property
        
        Public Property res_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.res_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.res_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.res_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.res_office_TechIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
