Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvTimeTableRow
        Inherits DataRow
        
        Public Property timetab_EndTime2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_EndTime2Column),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_EndTime2Column) = value
            End Set
        End Property
        
        Public Property timetab_EndTime3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_EndTime3Column),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_EndTime3Column) = value
            End Set
        End Property
        
        Public Property timetab_EndTime4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_EndTime4Column),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_EndTime4Column) = value
            End Set
        End Property
        
        Public Property timetab_EndTime5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_EndTime5Column),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_EndTime5Column) = value
            End Set
        End Property
        
        Public Property timetab_EndTime6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_EndTime6Column),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_EndTime6Column) = value
            End Set
        End Property
        
        Public Property timetab_EndTime7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_EndTime7Column),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_EndTime7Column) = value
            End Set
        End Property
        
        Public Property timetab_workstatus_UniId1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_workstatus_UniId1Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_workstatus_UniId1Column) = value
            End Set
        End Property
        
        Public Property timetab_workstatus_UniId2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_workstatus_UniId2Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_workstatus_UniId2Column) = value
            End Set
        End Property
        
        Public Property timetab_workstatus_UniId3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_workstatus_UniId3Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_workstatus_UniId3Column) = value
            End Set
        End Property
        
        Public Property timetab_workstatus_UniId4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_workstatus_UniId4Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_workstatus_UniId4Column) = value
            End Set
        End Property
        
        Public Property timetab_workstatus_UniId5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_workstatus_UniId5Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_workstatus_UniId5Column) = value
            End Set
        End Property
        
        Public Property timetab_workstatus_UniId6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_workstatus_UniId6Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_workstatus_UniId6Column) = value
            End Set
        End Property
        
        Public Property timetab_workstatus_UniId7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_workstatus_UniId7Column),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_workstatus_UniId7Column) = value
            End Set
        End Property
        
        Public Property timetab_PrePost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_PrePostColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_PrePostColumn) = value
            End Set
        End Property
        
        Public Property timetab_RegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_RegDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_RegDateColumn) = value
            End Set
        End Property
        
        Public Property user_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvTimeTable.user_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTimeTable.user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_SysActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property user_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_office_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_changeoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_changeoffice_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_changeoffice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_ChangeDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_ChangeDateToColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_ChangeDateToColumn) = value
            End Set
        End Property
        
        Public Property user_ChangeDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_ChangeDateFromColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_ChangeDateFromColumn) = value
            End Set
        End Property
        
        Public Property user_Login() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_LoginColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_LoginColumn) = value
            End Set
        End Property
        
        Public Property user_Password() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_PasswordColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_PasswordColumn) = value
            End Set
        End Property
        
        Public Property user_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_NameColumn) = value
            End Set
        End Property
        
        Public Property user_Nick() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_NickColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_NickColumn) = value
            End Set
        End Property
        
        Public Property user_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_ActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_ActiveColumn) = value
            End Set
        End Property
        
        Public Property user_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_CodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_CodeColumn) = value
            End Set
        End Property
        
        Public Property user_Activity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_ActivityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_ActivityColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_DateOfBirthColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property user_BirthPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_BirthPlaceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_BirthPlaceColumn) = value
            End Set
        End Property
        
        Public Property user_MotherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_MotherNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_MotherNameColumn) = value
            End Set
        End Property
        
        Public Property user_MaidenName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_MaidenNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_MaidenNameColumn) = value
            End Set
        End Property
        
        Public Property user_IDCardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_IDCardNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_IDCardNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TAJNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_TAJNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_TAJNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_TaxNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_TaxNumberColumn) = value
            End Set
        End Property
        
        Public Property user_PensionOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_PensionOrgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_PensionOrgColumn) = value
            End Set
        End Property
        
        Public Property user_PensionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_PensionNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_PensionNumberColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfJoin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_DateOfJoinColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_DateOfJoinColumn) = value
            End Set
        End Property
        
        Public Property user_DateOfLeave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_DateOfLeaveColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_DateOfLeaveColumn) = value
            End Set
        End Property
        
        Public Property user_Holidays() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_HolidaysColumn),Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_HolidaysColumn) = value
            End Set
        End Property
        
        Public Property user_Locale() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_LocaleColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_LocaleColumn) = value
            End Set
        End Property
        
        Public Property user_Organizer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_OrganizerColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_OrganizerColumn) = value
            End Set
        End Property
        
        Public Property user_Division() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_DivisionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_DivisionColumn) = value
            End Set
        End Property
        
        Public Property user_RelnotesTimestamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_RelnotesTimestampColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_RelnotesTimestampColumn) = value
            End Set
        End Property
        
        Public Property user_AllOffice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.user_AllOfficeColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.user_AllOfficeColumn) = value
            End Set
        End Property
        
        Public Property user_WorkTimeOnly() As Boolean
            Get
                Return CType(Me(Me.tableisvTimeTable.user_WorkTimeOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableisvTimeTable.user_WorkTimeOnlyColumn) = value
            End Set
        End Property
        
        Public Property office_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvTimeTable.office_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTimeTable.office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.office_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.office_SysActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.office_SysActiveColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
