' A text box that keeps an unformatted value separately from the text it shows, for plain text,
' numbers, money amounts and zero-padded serial numbers. Setting Value stores RemoveFormat's plain
' form and displays Format's form. Enter swaps the display to the plain form for editing, and
' Leave writes the edited text back through Value to reformat it. KeyPress filters keystrokes by
' FormatType, DecimalPlaces and AllowNegative. A comma is the decimal separator throughout, while
' CDbl and Double.ToString follow the current culture.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Namespace Controls
Public Class TextBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private _FormatType As TextBoxTypes = TextBoxTypes.Text
    Public Property FormatType() As TextBoxTypes
        Get
            Return _FormatType
        End Get

        Set(ByVal Value As TextBoxTypes)
            _FormatType = Value
            ' Numbers and money align right, and text aligns left; SerialNumber keeps the current
            ' alignment. Setting Value to "" afterwards makes numeric types store Nothing and show
            ' their zero form.
            Select Case _FormatType
                Case TextBoxTypes.Number, TextBoxTypes.Money
                    Me.TextAlign = HorizontalAlignment.Right
                Case TextBoxTypes.Text
                    Me.TextAlign = HorizontalAlignment.Left
            End Select
            Me.Value = ""
        End Set

    End Property

    Private _CustomFormat As String = ""
    Public Property CustomFormat() As String
        Get
            Return _CustomFormat
        End Get
        Set(ByVal Value As String)
            _CustomFormat = Value
        End Set
    End Property

    Private _Value As String = ""
    <Bindable(True)> Public Property Value() As String
        Get
            Return _Value
        End Get
        Set(ByVal Value As String)
            ' Nothing is kept as Nothing, so Enter can tell a missing value apart from zero, but
            ' the box still shows the zero form (for example "0,00" with two decimal places).
            If IsNothing(Value) Then
                _Value = Nothing
                MyBase.Text = Me.Format("")
            Else
                _Value = RemoveFormat(Value)
                MyBase.Text = Me.Format(Value)
            End If
        End Set
    End Property

    Private _DecimalPlaces As Byte = 0
    Public Property DecimalPlaces() As Byte
        Get
            Return _DecimalPlaces
        End Get

        Set(ByVal Value As Byte)
            _DecimalPlaces = Value
        End Set
    End Property

    Private _IntegerPlaces As Byte = 1
    Public Property IntegerPlaces() As Byte
        Get
            Return _IntegerPlaces
        End Get

        Set(ByVal Value As Byte)
            _IntegerPlaces = Value
        End Set
    End Property

    Private _AllowNegative As Boolean = False
    Public Property AllowNegative() As Boolean
        Get
            Return _AllowNegative
        End Get

        Set(ByVal Value As Boolean)
            _AllowNegative = Value
        End Set
    End Property

    Private _SelectAfterEnter As Boolean = True
    Public Property SelectAfterEnter() As Boolean
        Get
            Return _SelectAfterEnter
        End Get

        Set(ByVal Value As Boolean)
            _SelectAfterEnter = Value
        End Set
    End Property

    ''' <summary>
    ''' Read-only and not bindable, so outside code can change the content only through Value, which
    ''' keeps _Value and the display in step.
    ''' </summary>
    <Bindable(False)> Public Shadows ReadOnly Property Text() As String
        Get
            Return MyBase.Text
        End Get
    End Property

    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case _FormatType
            Case TextBoxTypes.Number, TextBoxTypes.Money
                If _DecimalPlaces > 0 Then
                    ' Only control keys, digits, one comma and a minus sign get through; setting
                    ' e.Handled drops any other key.
                    If Char.IsControl(e.KeyChar) Or Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "-" Then
                        If Not Char.IsControl(e.KeyChar) Then
                            Select Case e.KeyChar
                                Case ","
                                    If Me.Text.IndexOf(",") <> -1 Then
                                        e.Handled = True
                                    End If
                                Case "-"
                                    ' And binds tighter than Or, so a minus is accepted when
                                    ' negatives are allowed, the caret is at position 0 and no
                                    ' minus is present yet, or when the selection it replaces
                                    ' contains a minus.
                                    If Not (_AllowNegative And Me.SelectionStart = 0 And Me.Text.IndexOf("-") = -1 Or Me.Text.Substring(Me.SelectionStart, Me.SelectionLength).IndexOf("-") <> -1) Then
                                        e.Handled = True
                                    End If
                                Case Else
                                    If Me.Text.IndexOf(",") <> -1 Then
                                        ' A digit is blocked only when the caret is after the
                                        ' comma and the fraction already has DecimalPlaces digits;
                                        ' digits before the comma are always allowed.
                                        If Me._DecimalPlaces = Me.Text.Split(",")(1).Length And Me.SelectionStart > Me.Text.IndexOf(",") Then
                                            e.Handled = True
                                        End If
                                    End If
                            End Select
                        End If
                    Else
                        e.Handled = True
                    End If
                Else
                    If Char.IsControl(e.KeyChar) Or Char.IsDigit(e.KeyChar) Or e.KeyChar = "-" Then
                        If Not Char.IsControl(e.KeyChar) Then
                            Select Case e.KeyChar
                                Case "-"
                                    If Not (_AllowNegative And Me.SelectionStart = 0 And Me.Text.IndexOf("-") = -1 Or Me.Text.Substring(Me.SelectionStart, Me.SelectionLength).IndexOf("-") <> -1) Then
                                        e.Handled = True
                                    End If
                            End Select
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Case TextBoxTypes.SerialNumber
                If Not (Char.IsControl(e.KeyChar) Or Char.IsDigit(e.KeyChar)) Then
                    e.Handled = True
                End If
        End Select
    End Sub

    Private Sub TextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Try
            If Not Me.ReadOnly Then
                ' Writing the edited plain text back through Value stores its plain form and
                ' reformats the display.
                Me.Value = Me.Text
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub 'TextBox_Leave

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        Try
            If Not Me.ReadOnly Then
                If IsNothing(_Value) Then
                    MyBase.Text = ""
                Else
                    ' Shows the plain form for editing: "1 234 567,50" loses its spaces and goes
                    ' through CDbl, so the box shows "1234567,5".
                    MyBase.Text = Me.RemoveFormat(Me.Text)
                End If
                If _SelectAfterEnter Then
                    Me.SelectAll()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Sub 'TextBox_Enter

    Private Function Format(ByVal Text As String) As String
        Try
            Dim Index As Short
            Dim NextIndex As Short
            Dim i As Integer
            Dim j As Integer
            Dim k As Integer
            Dim l As Integer
            Dim m As Integer
            Dim Temp As String

            Select Case _FormatType
                Case TextBoxTypes.Number, TextBoxTypes.Money
                    ' Or binds tighter than OrElse, so CDbl runs only after the empty, lone-minus
                    ' and "-," cases are ruled out. All of those cases, and zero, give "0"
                    ' followed by DecimalPlaces zeros after a comma, or just "0".
                    If Text = "" Or Text = "-" Or Text.IndexOf("-,") <> -1 OrElse CDbl(Text) = 0 Then
                        If _DecimalPlaces > 0 Then
                            Temp = "0,"
                            For k = 1 To _DecimalPlaces
                                Temp = Temp & "0"
                            Next
                        Else
                            Temp = 0
                        End If

                        Return Temp
                    End If

                    ' The sign is removed here and added back at the end, so grouping and padding
                    ' only ever deal with digits.
                    Dim DoubleNumber As Double = Math.Abs(CDbl(Text))
                    Temp = DoubleNumber.ToString
                    If _DecimalPlaces > 0 Then
                        Dim Index2 As Integer
                        If Temp.IndexOf(",") <> -1 Then
                            Index2 = Temp.Split(",")(1).Length
                            ' Pads the fraction to DecimalPlaces: with two places, "1234567,5" has
                            ' one decimal digit and becomes "1234567,50". A longer fraction is
                            ' left as it is.
                            For m = 1 To _DecimalPlaces - Index2
                                Temp = Temp & "0"
                            Next
                        Else
                            Temp = Temp & ","
                            For m = 1 To _DecimalPlaces
                                Temp = Temp & "0"
                            Next
                        End If
                    End If

                    If _FormatType = TextBoxTypes.Money Then
                        Index = Temp.Split(",")(0).Length
                        ' Spaces go in from the right end of the integer part leftwards, so
                        ' earlier positions stay valid. For "1234567,50" the integer length is 7,
                        ' giving (7-1)\3 = 2 spaces, at positions 4 and then 1: "1 234 567,50".
                        For l = 1 To (Index - 1) \ 3
                            NextIndex = l * 3
                            Temp = Temp.Insert(Index - NextIndex, " ")
                        Next

                        ' The sign is checked on the original Text, because Temp has already lost
                        ' it. Money shows "- 1 234,00", while Number shows "-1234,00".
                        If (Text.IndexOf("-")) <> -1 Then
                            Temp = "- " + Temp.Trim()
                        End If
                    Else
                        If (Text.IndexOf("-")) <> -1 Then
                            Temp = "-" & Temp
                        End If
                    End If
                Case TextBoxTypes.SerialNumber
                    If Text = "" Or Text = "-" Or Text.IndexOf("-,") <> -1 OrElse CDbl(Text) = 0 Then
                        ' Temp starts as Nothing, so concatenating gives exactly IntegerPlaces
                        ' zeros.
                        For j = 1 To _IntegerPlaces
                            Temp = "0" & Temp
                        Next
                    Else
                        Dim DoubleNumber As Double = Math.Abs(CDbl(Text))
                        Temp = DoubleNumber.ToString
                        ' With IntegerPlaces 5, "42" becomes "00042". A number already longer than
                        ' that gives a negative count, so no padding is added.
                        Dim LeadingZero As Integer = _IntegerPlaces - Temp.Length
                        For i = 1 To LeadingZero
                            Temp = "0" & Temp
                        Next
                    End If
                Case Else
                    Temp = Text
            End Select

            Return Temp
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Function

    Private Function RemoveFormat(ByVal Text As String) As String
        Try
            Select Case _FormatType
                Case TextBoxTypes.Number, TextBoxTypes.SerialNumber, TextBoxTypes.Money
                    ' Spaces are removed before the checks, so formatted money such as "- 1 234"
                    ' becomes -1234. An empty input, a lone minus or "-," gives Nothing, and zero
                    ' gives "0".
                    If Text.Replace(" ", "") = "" Or Text.Replace(" ", "") = "-" Or Text.IndexOf("-,") <> -1 Then
                        Return Nothing
                    Else
                        If CDbl(Text.Replace(" ", "")) = 0 Then
                            Return "0"
                        Else
                            Return CDbl(Text.Replace(" ", "")).ToString
                        End If
                    End If
                Case Else
                    Return Text.Trim()
            End Select

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.OkOnly, Nothing)
        End Try
    End Function

End Class

End Namespace
