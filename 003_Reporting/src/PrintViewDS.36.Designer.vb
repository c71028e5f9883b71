Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerEmailsRow
        Inherits Global.System.Data.DataRow
        
        Public Property pass_CertNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_CertNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_CertNumberColumn) = value
            End Set
        End Property
        
        Public Property pass_CertFillOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_CertFillOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_CertFillOutDateColumn) = value
            End Set
        End Property
        
        Public Property pass_CertExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_CertExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_CertExpDateColumn) = value
            End Set
        End Property
        
        Public Property pass_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_CommentColumn) = value
            End Set
        End Property
        
        Public Property pass_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property pass_Etiquette() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_EtiquetteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_EtiquetteColumn) = value
            End Set
        End Property
        
        Public Property pass_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_DateColumn) = value
            End Set
        End Property
        
        Public Property pass_Sex() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_SexColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_SexColumn) = value
            End Set
        End Property
        
        Public Property pass_Mister_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_Mister_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_Mister_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pass_MembershipCard() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_MembershipCardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_MembershipCardColumn) = value
            End Set
        End Property
        
        Public Property pass_Media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_Media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_Media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property pass_Child() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_ChildColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_ChildColumn) = value
            End Set
        End Property
        
        Public Property pass_Banned() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_BannedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_BannedColumn) = value
            End Set
        End Property
        
        Public Property pass_FirstTripDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_FirstTripDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_FirstTripDateColumn) = value
            End Set
        End Property
        
        Public Property pass_LastTripDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_LastTripDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_LastTripDateColumn) = value
            End Set
        End Property
        
        Public Property pass_TripCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_TripCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_TripCountColumn) = value
            End Set
        End Property
        
        Public Property pass_Client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_Client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_Client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property pass_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_PriceColumn) = value
            End Set
        End Property
        
        Public Property pass_prefix_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.pass_prefix_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.pass_prefix_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Utasnev() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.UtasnevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.UtasnevColumn) = value
            End Set
        End Property
        
        Public Property avail_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerEmails.avail_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_UniIdColumn) = value
            End Set
        End Property
        
        Public Property avail_AvailType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_AvailTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_AvailTypeColumn) = value
            End Set
        End Property
        
        Public Property avail_ForeignTable() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_ForeignTableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_ForeignTableColumn) = value
            End Set
        End Property
        
        Public Property avail_ForeignId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_ForeignIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_ForeignIdColumn) = value
            End Set
        End Property
        
        Public Property avail_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property avail_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_CityColumn) = value
            End Set
        End Property
        
        Public Property avail_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_AddressColumn) = value
            End Set
        End Property
        
        Public Property avail_Country_BackUp() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_Country_BackUpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_Country_BackUpColumn) = value
            End Set
        End Property
        
        Public Property avail_Country() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_CountryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_CountryColumn) = value
            End Set
        End Property
        
        Public Property avail_Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_PrefixColumn) = value
            End Set
        End Property
        
        Public Property avail_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_NumberColumn) = value
            End Set
        End Property
        
        Public Property avail_Internet() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_InternetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_InternetColumn) = value
            End Set
        End Property
        
        Public Property avail_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_ContactColumn) = value
            End Set
        End Property
        
        Public Property avail_Spam() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_SpamColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_SpamColumn) = value
            End Set
        End Property
        
        Public Property avail_Home() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_HomeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_HomeColumn) = value
            End Set
        End Property
        
        Public Property avail_Work() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_WorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_WorkColumn) = value
            End Set
        End Property
        
        Public Property avail_Invoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_InvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_InvoiceColumn) = value
            End Set
        End Property
        
        Public Property avail_Post() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_PostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_PostColumn) = value
            End Set
        End Property
        
        Public Property avail_Mobile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_MobileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_MobileColumn) = value
            End Set
        End Property
        
        Public Property avail_Fax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_FaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_FaxColumn) = value
            End Set
        End Property
        
        Public Property avail_WebPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_WebPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_WebPageColumn) = value
            End Set
        End Property
        
        Public Property avail_Mail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.avail_MailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.avail_MailColumn) = value
            End Set
        End Property
        
        Public Property media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property media_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.media_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.media_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property media_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.media_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.media_NameColumn) = value
            End Set
        End Property
        
        Public Property res_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_TourOperator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_client_TechId_TourOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_client_TechId_TourOperatorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
