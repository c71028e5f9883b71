Imports System.Data.SqlClient
Imports Base.Service
Imports Base.BL
Imports Base.Const
Imports Reservation.BL
Imports Reservation.Const
Imports Finance.BL
Imports Insurance.BL

Partial Public Class daldelorReservationService
    Inherits CaltaVik.DataForm

#Region " Form Elemek "
    ''' <summary>
    ''' Every control below is declared WithEvents, so handlers can attach to its events through
    ''' Handles clauses, and assigning a new instance to a field moves those handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents resdet_Cancel As System.Windows.Forms.Button
    Friend WithEvents resdet_Save As System.Windows.Forms.Button
    ''' <summary>
    ''' These numeric entry fields are ComponentOne C1TextBox controls rather than standard Windows
    ''' Forms text boxes.
    ''' </summary>
    Friend WithEvents n_resdet_PriceGross As C1.Win.C1Input.C1TextBox
    Friend WithEvents n_resdet_Margin As C1.Win.C1Input.C1TextBox
    Friend WithEvents n_resdet_PriceVAT As C1.Win.C1Input.C1TextBox
    Friend WithEvents n_resdet_Brokerage As C1.Win.C1Input.C1TextBox
    Friend WithEvents n_resdet_Discount As C1.Win.C1Input.C1TextBox
    Friend WithEvents n_resdet_Person As C1.Win.C1Input.C1TextBox
    Friend WithEvents n_resdet_Amount As C1.Win.C1Input.C1TextBox
    Friend WithEvents n_resdet_PriceSum As C1.Win.C1Input.C1TextBox
    Friend WithEvents n_resdet_unittype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents AccomodationBTN As System.Windows.Forms.Button
    Friend WithEvents c_accom_Name As System.Windows.Forms.TextBox
    Friend WithEvents c_accom_Code As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents c_client_Name As System.Windows.Forms.TextBox
    Friend WithEvents n_resdet_realizeservice_TechId As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This is not WithEvents, so position changes on the bound detail row raise no handlers
    ''' through this field.
    ''' </summary>
    Private ResDetCM As System.Windows.Forms.CurrencyManager
    ''' <summary>
    ''' Being WithEvents, the typed dataset can raise events to Handles-clause handlers in this
    ''' class, unlike the CurrencyManager above.
    ''' </summary>
    Friend WithEvents ReservationServiceDS As Reservation.ReservationServiceDS
    Friend WithEvents ClientBTN As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents n_resdet_supply_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents C1CommandHolder1 As C1.Win.C1Command.C1CommandHolder
#End Region

#Region " Class Elemek "
    ''' <summary>
    ''' Until it is assigned, ResDet_State keeps the zero value of the FormStates enum.
    ''' </summary>
    Private ResDet_State As CaltaVik.Enums.FormStates
    ''' <summary>
    ''' An Integer field starts at 0, so code that reads CurrencyId before it is set gets 0.
    ''' </summary>
    Private CurrencyId As Integer

    ''' <summary>
    ''' Until assigned, prog_UniId is 0, both Date fields hold Date.MinValue and client_Name is
    ''' Nothing.
    ''' </summary>
    Private prog_UniId As Integer
    Private res_DateFrom As Date
    Private res_DateTo As Date
    Private client_Name As String
#End Region

    ''' <summary>
    ''' The container is Nothing until code assigns it, and disposing it also disposes the
    ''' components it holds.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Components are released only on an explicit Dispose. On the finalizer path (disposing False)
    ''' managed objects may already be gone, so they are not touched. The base Dispose runs in both
    ''' cases.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components.Dispose is never called on a Nothing container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
