Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Globalization.CultureInfo

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Imports CaltaVik
Imports CaltaVik.Lists
Imports C1.Win.C1List
Imports C1.Win.C1Command
Imports CaltaVik.Functions
Imports CaltaVik.Finance

Partial Public Class daldelorInsurancePolicy
    Inherits DataForm

#Region " Form Code "

    Private Const REPJEGY_BIZTOSITAS_UNIID As Integer = 63
    Private _oldFormState As CaltaVik.Enums.FormStates
    Private _SavedID As Integer
    Private InsuranceDetailState As CaltaVik.Enums.FormStates
    Private manual As Boolean ' manuális pénztárbizonylatból hívták
    Private insco_TechId As Integer ' manuális pénztárbizonylat cég kiválasztásához, CaltaVik type, ahogy kapja
    ''' <summary>
    ''' A Byte holds only 0 to 255, so a number beyond 255 does not fit in this field.
    ''' </summary>
    Private auto_num As Byte ' manuális pénztárbizonylat automatikus bizonylatszámozásához 
    Private cashreg_UniId As Integer
    ''' <summary>
    ''' This is Nothing until assigned, and any member reached through it needs an instance
    ''' first.
    ''' </summary>
    Private MyReservation As ReservationClass
    ''' <summary>
    ''' This is a public delegate field, not an event, so a caller replaces whatever was stored
    ''' rather than adding to it. It stays Nothing until something assigns it, and a call
    ''' through it has to allow for that.
    ''' </summary>
    Public AfterPolicyModified As AfterPolicyModifiedDelegate
    ''' <summary>
    ''' Being public, this can be set from outside the form, and it starts True.
    ''' </summary>
    Public preSaveChecksEnabled As Boolean = True
    ''' <summary>
    ''' Invoice, cash receipt and sheet each keep a separate edit type, so setting one leaves
    ''' the other two as they were.
    ''' </summary>
    Private InvoiceEdit As CommandEditTypes
    Private CashReceiptEdit As CommandEditTypes
    ''' <summary>
    ''' Both lengthen_uniid and lengthen_price start at 0, so a 0 here cannot tell an unset
    ''' value from a stored zero.
    ''' </summary>
    Private lengthen_uniid As Integer
    Private lengthen_price As Double
    Private SheetEdit As CommandEditTypes
    ''' <summary>
    ''' There is one flag for each button of the same name: SetSheetButton, InvoiceButton,
    ''' CashReceiptButton, LengthenButton and RefundButton. As plain Boolean fields, all five
    ''' start False until code stores a value.
    ''' </summary>
    Private saved_SetSheetButton As Boolean
    Private saved_InvoiceButton As Boolean
    Private saved_CashReceiptButton As Boolean
    Private saved_LengthenButton As Boolean
    Private saved_RefundButton As Boolean

#End Region

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A CurrencyManager holds the current row for every control bound to the same list. Moving
    ''' its Position moves all of those controls together, and they all edit the row it points
    ''' at.
    ''' </summary>
    Friend WithEvents DetailCM As System.Windows.Forms.CurrencyManager

#End Region

End Class
