Partial Public Class CenterDS
    Inherits Global.System.Data.DataSet

    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow

        Public Property center_ftdiscountrealserv_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ftdiscountrealserv_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_ftdiscountrealserv_TechIdColumn) = value
            End Set
        End Property

        Public Property center_FTDiscountToPrice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FTDiscountToPriceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_FTDiscountToPriceColumn) = value
            End Set
        End Property

        Public Property center_FTDiscountSeparate() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FTDiscountSeparateColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_FTDiscountSeparateColumn) = value
            End Set
        End Property

        Public Property center_UseCorrectionInvoice() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_UseCorrectionInvoiceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_UseCorrectionInvoiceColumn) = value
            End Set
        End Property

        Public Property center_Default_realserv_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_Default_realserv_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_Default_realserv_TechIdColumn) = value
            End Set
        End Property

        Public Property center_DefaultFT_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_DefaultFT_office_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_DefaultFT_office_TechIdColumn) = value
            End Set
        End Property

        Public Property center_ReservationMustInsured() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ReservationMustInsuredColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_ReservationMustInsuredColumn) = value
            End Set
        End Property

        Public Property center_fprealserv_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_fprealserv_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_fprealserv_TechIdColumn) = value
            End Set
        End Property

        Public Property center_DefaultBSPPretence_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_DefaultBSPPretence_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_DefaultBSPPretence_UniIdColumn) = value
            End Set
        End Property

        Public Property center_SMTPHost() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_SMTPHostColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_SMTPHostColumn) = value
            End Set
        End Property

        Public Property center_SMTPPort() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_SMTPPortColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_SMTPPortColumn) = value
            End Set
        End Property

        Public Property center_SMTPUser() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_SMTPUserColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_SMTPUserColumn) = value
            End Set
        End Property

        Public Property center_SMTPPassword() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_SMTPPasswordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_SMTPPasswordColumn) = value
            End Set
        End Property

        Public Property center_AtlasDaily() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AtlasDailyColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_AtlasDailyColumn) = value
            End Set
        End Property

        Public Property center_AtlasMonthly() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AtlasMonthlyColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_AtlasMonthlyColumn) = value
            End Set
        End Property

        Public Property center_AtlasEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AtlasEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_AtlasEmailColumn) = value
            End Set
        End Property

        Public Property center_AtlasSubject() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AtlasSubjectColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_AtlasSubjectColumn) = value
            End Set
        End Property

        Public Property center_InsuranceSending() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InsuranceSendingColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InsuranceSendingColumn) = value
            End Set
        End Property

        Public Property center_AtlasFrom() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AtlasFromColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_AtlasFromColumn) = value
            End Set
        End Property

        Public Property center_user_TechId_Colombus() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_user_TechId_ColombusColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_user_TechId_ColombusColumn) = value
            End Set
        End Property

        Public Property center_office_TechId_Colombus() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_office_TechId_ColombusColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_office_TechId_ColombusColumn) = value
            End Set
        End Property

        Public Property center_ColombusFolder() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ColombusFolderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_ColombusFolderColumn) = value
            End Set
        End Property

        Public Property center_Colombus() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ColombusColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_ColombusColumn) = value
            End Set
        End Property

        Public Property center_InsuranceInvoicePassengerName() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InsuranceInvoicePassengerNameColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InsuranceInvoicePassengerNameColumn) = value
            End Set
        End Property

        Public Property center_FPinvoiceRealizeService() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FPinvoiceRealizeServiceColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_FPinvoiceRealizeServiceColumn) = value
            End Set
        End Property

        Public Property center_FPinvoiceNumber() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FPinvoiceNumberColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_FPinvoiceNumberColumn) = value
            End Set
        End Property

        Public Property center_FPinvoicePassanger() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FPinvoicePassangerColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_FPinvoicePassangerColumn) = value
            End Set
        End Property

        Public Property center_FPinvoiceAirline() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FPinvoiceAirlineColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_FPinvoiceAirlineColumn) = value
            End Set
        End Property

        Public Property center_FPinvoiceRoute() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FPinvoiceRouteColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_FPinvoiceRouteColumn) = value
            End Set
        End Property

        Public Property center_FPinvoiceAsk() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FPinvoiceAskColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_FPinvoiceAskColumn) = value
            End Set
        End Property

        Public Property center_DefaultBSPWithPositionNumberPretence_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_DefaultBSPWithPositionNumberPretence_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_DefaultBSPWithPositionNumberPretence_UniIdColumn) = value
            End Set
        End Property

        Public Property center_InvoiceMustPrint() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceMustPrintColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_InvoiceMustPrintColumn) = value
            End Set
        End Property

        Public Property center_FTInvoiceAirline() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FTInvoiceAirlineColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_FTInvoiceAirlineColumn) = value
            End Set
        End Property

        Public Property center_CustomerInteriorBegin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CustomerInteriorBeginColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_CustomerInteriorBeginColumn) = value
            End Set
        End Property

        Public Property center_CustomerExteriorBegin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CustomerExteriorBeginColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_CustomerExteriorBeginColumn) = value
            End Set
        End Property

        Public Property center_AdvanceInteriorBegin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AdvanceInteriorBeginColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_AdvanceInteriorBeginColumn) = value
            End Set
        End Property

        Public Property center_AdvanceExteriorBegin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AdvanceExteriorBeginColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_AdvanceExteriorBeginColumn) = value
            End Set
        End Property

        Public Property center_PaymentrequestInteriorBegin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_PaymentrequestInteriorBeginColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_PaymentrequestInteriorBeginColumn) = value
            End Set
        End Property

        Public Property center_PaymentrequestExteriorBegin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_PaymentrequestExteriorBeginColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_PaymentrequestExteriorBeginColumn) = value
            End Set
        End Property

        Public Property center_OppressInteriorBegin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_OppressInteriorBeginColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_OppressInteriorBeginColumn) = value
            End Set
        End Property

        Public Property center_OppressExteriorBegin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_OppressExteriorBeginColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCenter.center_OppressExteriorBeginColumn) = value
            End Set
        End Property

        Public Property center_IsResdetDateOnVoucher() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_IsResdetDateOnVoucherColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_IsResdetDateOnVoucherColumn) = value
            End Set
        End Property

        Public Property center_XAirplusTextOnInvoice() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_XAirplusTextOnInvoiceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_XAirplusTextOnInvoiceColumn) = value
            End Set
        End Property

        Public Property center_RouteToComment() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_RouteToCommentColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCenter.center_RouteToCommentColumn) = value
            End Set
        End Property

        Public Property center_NorrivikFrom() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NorrivikFromColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_NorrivikFromColumn) = value
            End Set
        End Property

        Public Property center_NorrivikEmail() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NorrivikEmailColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_NorrivikEmailColumn) = value
            End Set
        End Property

        Public Property center_NorrivikSubject() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NorrivikSubjectColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_NorrivikSubjectColumn) = value
            End Set
        End Property

    End Class

End Class
