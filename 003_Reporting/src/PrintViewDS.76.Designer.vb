Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationPassengerRow
        Inherits Global.System.Data.DataRow
        
        Public Property office_BookkeepingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.office_BookkeepingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.office_BookkeepingCodeColumn) = value
            End Set
        End Property
        
        Public Property office_CanInsuranceFromReservation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.office_CanInsuranceFromReservationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.office_CanInsuranceFromReservationColumn) = value
            End Set
        End Property
        
        Public Property office_CanCancellationInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.office_CanCancellationInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.office_CanCancellationInsuranceColumn) = value
            End Set
        End Property
        
        Public Property office_AtlasCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.office_AtlasCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.office_AtlasCodeColumn) = value
            End Set
        End Property
        
        Public Property office_NorrivikCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.office_NorrivikCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.office_NorrivikCodeColumn) = value
            End Set
        End Property
        
        Public Property user_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationPassenger.user_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property user_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_changeoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_changeoffice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_changeoffice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_ChangeDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_ChangeDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_ChangeDateToColumn) = value
            End Set
        End Property
        
        Public Property user_ChangeDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_ChangeDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_ChangeDateFromColumn) = value
            End Set
        End Property
        
        Public Property user_Login() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_LoginColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_LoginColumn) = value
            End Set
        End Property
        
        Public Property user_Password() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_PasswordColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_PasswordColumn) = value
            End Set
        End Property
        
        Public Property user_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_NameColumn) = value
            End Set
        End Property
        
        Public Property user_Nick() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_NickColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_NickColumn) = value
            End Set
        End Property
        
        Public Property user_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_ActiveColumn) = value
            End Set
        End Property
        
        Public Property user_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_CodeColumn) = value
            End Set
        End Property
        
        Public Property user_Activity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_ActivityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_ActivityColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property user_BirthPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_BirthPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_BirthPlaceColumn) = value
            End Set
        End Property
        
        Public Property user_MotherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_MotherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_MotherNameColumn) = value
            End Set
        End Property
        
        Public Property user_MaidenName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_MaidenNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_MaidenNameColumn) = value
            End Set
        End Property
        
        Public Property user_IDCardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_IDCardNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_IDCardNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TAJNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_TAJNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_TAJNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_TaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_TaxNumberColumn) = value
            End Set
        End Property
        
        Public Property user_PensionOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_PensionOrgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_PensionOrgColumn) = value
            End Set
        End Property
        
        Public Property user_PensionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_PensionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_PensionNumberColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfJoin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_DateOfJoinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_DateOfJoinColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfLeave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_DateOfLeaveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_DateOfLeaveColumn) = value
            End Set
        End Property
        
        Public Property user_Holidays() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_HolidaysColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_HolidaysColumn) = value
            End Set
        End Property
        
        Public Property user_Locale() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_LocaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_LocaleColumn) = value
            End Set
        End Property
        
        Public Property user_Organizer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_OrganizerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_OrganizerColumn) = value
            End Set
        End Property
        
        Public Property user_Division() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_DivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_DivisionColumn) = value
            End Set
        End Property
        
        Public Property user_RelnotesTimestamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_RelnotesTimestampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_RelnotesTimestampColumn) = value
            End Set
        End Property
        
        Public Property user_AllOffice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.user_AllOfficeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_AllOfficeColumn) = value
            End Set
        End Property
        
        Public Property user_WorkTimeOnly() As Boolean
            Get
                Return CType(Me(Me.tableisvReservationPassenger.user_WorkTimeOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableisvReservationPassenger.user_WorkTimeOnlyColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationPassenger.curr_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationPassenger.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.curr_CentColumn) = value
            End Set
        End Property
        
        Public Property prog_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationPassenger.prog_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property prog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_NameColumn) = value
            End Set
        End Property
        
        Public Property prog_progtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_progtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_progtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_B2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_B2BColumn) = value
            End Set
        End Property
        
        Public Property prog_B2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_B2CColumn) = value
            End Set
        End Property
        
        Public Property prog_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_CodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
