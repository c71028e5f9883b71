' Stand-in for ComponentOne's WinForms controls: the C1.Win.C1Input part's input boxes (C1TextBox,
' C1DropDownControl, C1DateEdit, C1NumericEdit), written from the program's own use and built on the
' Windows Forms TextBox and MonthCalendar.

Imports System.Globalization

Namespace Global.C1.Win.C1Input

    ''' <summary>A text box that holds a typed Value, shows it formatted and reads typed text back.</summary>
    <ToolboxItem(False)>
    Public Class C1TextBox
        Inherits TextBox
        Implements ISupportInitialize

        Private _value As Object = DBNull.Value
        Private _dataType As Type = GetType(String)
        Private _formatType As FormatTypeEnum = FormatTypeEnum.DefaultFormat
        Private _customFormat As String = ""
        Private _nullText As String = ""
        Private _emptyAsNull As Boolean
        Private _allowDbNull As Boolean = True
        Private _trimStart, _trimEnd, _caseSensitive As Boolean
        Private _culture As Integer
        Private _editMask As String = ""
        Private _acceptsEscape As Boolean = True
        Private _copyWithLiterals, _currentTimeZone, _userCultureOverride As Boolean
        Private _showFocusRectangle As Boolean
        Private _gmtOffset As TimeSpan
        Private _daylightTimeAdjustment As DaylightTimeAdjustmentEnum
        Private _initialSelection As InitialSelectionEnum = InitialSelectionEnum.SelectAll
        Private _verticalAlign As VerticalAlignEnum = VerticalAlignEnum.Top
        Private _numericInputKeys As NumericInputKeyFlags
        Private ReadOnly _displayFormat, _editFormat As FormatInfo
        Private ReadOnly _parseInfo As ParseInfo
        Private ReadOnly _maskInfo As New MaskInfo()
        ''' <summary>
        ''' Nothing in this stub ever reads this object, so CommitText checks only parsing,
        ''' AllowDbNull and PostValidation; the C1Input library's C1TextBox also validates the typed
        ''' text by its PreValidation settings.
        ''' </summary>
        Private ReadOnly _preValidation As New PreValidation()
        Private ReadOnly _postValidation As PostValidation
        Private ReadOnly _errorInfo As New ErrorInfo()

        Private _initializing As Boolean
        Private _editing As Boolean   ' has the focus: shows the edit format
        Private _showing As Boolean   ' the control itself is writing Text
        Private _dirty As Boolean     ' text typed since the value was last shown

        Public Event ValueChanged As EventHandler

        Public Sub New()
            _displayFormat = New FormatInfo(Me)
            _editFormat = New FormatInfo(Me)
            _parseInfo = New ParseInfo(Me)
            _postValidation = New PostValidation(Me)
        End Sub

#Region "Value"

        ''' <summary>The value, of DataType, or DBNull. While text is being typed it is that text read.</summary>
        <Bindable(True)>
        Public Property Value() As Object
            Get
                If _dirty AndAlso Not Me.ReadOnly Then
                    Dim v As Object = Nothing
                    If TryParseText(Text, v) AndAlso (Not IsDBNull(v) OrElse _allowDbNull) Then Return v
                End If
                Return _value
            End Get
            Set(ByVal value As Object)
                SetValueCore(Coerce(value))
            End Set
        End Property

        Public Property DataType() As Type
            Get
                Return _dataType
            End Get
            Set(ByVal value As Type)
                _dataType = If(value, GetType(String))
                Try
                    _value = Coerce(_value)
                Catch ex As ValidationException
                    _value = DBNull.Value
                End Try
                ShowValue()
            End Set
        End Property

        Public Property AllowDbNull() As Boolean
            Get
                Return _allowDbNull
            End Get
            Set(ByVal value As Boolean)
                _allowDbNull = value
            End Set
        End Property

        Public Property EmptyAsNull() As Boolean
            Get
                Return _emptyAsNull
            End Get
            Set(ByVal value As Boolean)
                _emptyAsNull = value
            End Set
        End Property

        Public Property NullText() As String
            Get
                Return _nullText
            End Get
            Set(ByVal value As String)
                _nullText = If(value, "")
                ShowValue()
            End Set
        End Property

        Public Overrides Property Text() As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
                ' Text set from code while the box isn't being edited is read into Value at once.
                If Not _showing AndAlso Not _initializing AndAlso _parseInfo IsNot Nothing AndAlso Not Focused Then
                    Dim v As Object = Nothing
                    If TryParseText(If(value, ""), v) Then SetValueCore(v, False)
                End If
            End Set
        End Property

        ''' <summary>Turns a value into DataType: Nothing and DBNull stay DBNull.</summary>
        Friend Function Coerce(ByVal value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
            If _dataType Is GetType(Object) OrElse _dataType.IsInstanceOfType(value) Then Return value
            If _dataType Is GetType(String) Then Return Convert.ToString(value, CurrentCulture)
            If TypeOf value Is String Then
                Dim v As Object = Nothing
                If TryParseText(CStr(value), v) Then Return v
                Throw New ValidationException(String.Format("'{0}' is not a valid {1}.", value, _dataType.Name))
            End If
            Try
                Return Convert.ChangeType(value, _dataType, CurrentCulture)
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Throw New ValidationException(ex.Message)
            End Try
        End Function

        Friend Sub SetValueCore(ByVal value As Object, Optional ByVal show As Boolean = True)
            Dim changed As Boolean = Not Object.Equals(value, _value)
            _value = value
            _dirty = False
            If show Then ShowValue()
            If changed Then OnValueChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        ''' <summary>Hands a value the user gave on to the record that DataBindings ties Value to. A value the
        ''' record refuses stays here; the binding's own write on validation reports it.</summary>
        Friend Sub WriteBindings()
            For Each b As Binding In DataBindings
                If String.Equals(b.PropertyName, "Value", StringComparison.OrdinalIgnoreCase) Then
                    Try
                        b.WriteValue()
                    Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidCastException _
                                              OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is DataException
                    End Try
                End If
            Next
        End Sub

#End Region

#Region "Format and parse"

        Public Property FormatType() As FormatTypeEnum
            Get
                Return _formatType
            End Get
            Set(ByVal value As FormatTypeEnum)
                _formatType = value
                ShowValue()
            End Set
        End Property

        Public Property CustomFormat() As String
            Get
                Return _customFormat
            End Get
            Set(ByVal value As String)
                _customFormat = If(value, "")
                ShowValue()
            End Set
        End Property

        Public ReadOnly Property DisplayFormat() As FormatInfo
            Get
                Return _displayFormat
            End Get
        End Property

        Public ReadOnly Property EditFormat() As FormatInfo
            Get
                Return _editFormat
            End Get
        End Property

        Public ReadOnly Property ParseInfo() As ParseInfo
            Get
                Return _parseInfo
            End Get
        End Property

        Public ReadOnly Property MaskInfo() As MaskInfo
            Get
                Return _maskInfo
            End Get
        End Property

        Public ReadOnly Property PreValidation() As PreValidation
            Get
                Return _preValidation
            End Get
        End Property

        Public ReadOnly Property PostValidation() As PostValidation
            Get
                Return _postValidation
            End Get
        End Property

        Public ReadOnly Property ErrorInfo() As ErrorInfo
            Get
                Return _errorInfo
            End Get
        End Property

        Public Property TrimStart() As Boolean
            Get
                Return _trimStart
            End Get
            Set(ByVal value As Boolean)
                _trimStart = value
            End Set
        End Property

        Public Property TrimEnd() As Boolean
            Get
                Return _trimEnd
            End Get
            Set(ByVal value As Boolean)
                _trimEnd = value
            End Set
        End Property

        Public Property CaseSensitive() As Boolean
            Get
                Return _caseSensitive
            End Get
            Set(ByVal value As Boolean)
                _caseSensitive = value
            End Set
        End Property

        ''' <summary>The culture (LCID) that formats and reads values; 0 is the current culture.</summary>
        Public Property Culture() As Integer
            Get
                Return _culture
            End Get
            Set(ByVal value As Integer)
                _culture = value
                ShowValue()
            End Set
        End Property

        Friend ReadOnly Property CurrentCulture() As CultureInfo
            Get
                If _culture <> 0 AndAlso _culture <> CultureInfo.InvariantCulture.LCID Then
                    Try
                        Return CultureInfo.GetCultureInfo(_culture)
                    Catch ex As ArgumentException
                    End Try
                End If
                Return CultureInfo.CurrentCulture
            End Get
        End Property

        ''' <summary>The .NET format string of a format type; Nothing for the value's own ToString.</summary>
        Private Shared Function FormatString(ByVal type As FormatTypeEnum, ByVal custom As String) As String
            Select Case type
                Case FormatTypeEnum.CustomFormat : Return If(custom = "", Nothing, custom)
                Case FormatTypeEnum.Integer : Return "0"
                Case FormatTypeEnum.FixedPoint : Return "F"
                Case FormatTypeEnum.DoubleNumber : Return "0.##########"
                Case FormatTypeEnum.FormattedNumeric : Return "N"
                Case FormatTypeEnum.Percent : Return "0.##' %'"
                Case FormatTypeEnum.ShortDate, FormatTypeEnum.DateOnly, FormatTypeEnum.ShortDateLong : Return "d"
                Case FormatTypeEnum.LongDate, FormatTypeEnum.ExtendedDate : Return "D"
                Case FormatTypeEnum.MediumDate : Return "d MMM yyyy"
                Case FormatTypeEnum.ShortTime : Return "t"
                Case FormatTypeEnum.LongTime : Return "T"
                Case FormatTypeEnum.MediumTime : Return "HH:mm"
                Case FormatTypeEnum.ShortDateTime, FormatTypeEnum.ShortDateShortTime, FormatTypeEnum.DateTimeMedium : Return "g"
                Case FormatTypeEnum.ShortDateLongTime : Return "G"
                Case FormatTypeEnum.LongDateShortTime : Return "f"
                Case Else : Return Nothing
            End Select
        End Function

        Friend Function FormatValue(ByVal value As Object, ByVal f As FormatInfo) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return f.NullText
            Dim fmt As String = FormatString(f.FormatType, f.CustomFormat)
            Dim s As String
            If fmt IsNot Nothing AndAlso TypeOf value Is IFormattable AndAlso (TypeOf value Is DateTime OrElse f.FormatType < FormatTypeEnum.ShortDate) Then
                Try
                    s = DirectCast(value, IFormattable).ToString(fmt, CurrentCulture)
                Catch ex As FormatException
                    s = Convert.ToString(value, CurrentCulture)
                End Try
            Else
                s = Convert.ToString(value, CurrentCulture)
            End If
            If f.TrimStart Then s = s.TrimStart()
            If f.TrimEnd Then s = s.TrimEnd()
            Return s
        End Function

        ''' <summary>Reads text as a value of DataType by ParseInfo; empty or NullText is DBNull.</summary>
        Friend Function TryParseText(ByVal text As String, ByRef result As Object) As Boolean
            Dim p As ParseInfo = _parseInfo
            Dim s As String = text
            If p.TrimStart Then s = s.TrimStart()
            If p.TrimEnd Then s = s.TrimEnd()
            Dim culture As CultureInfo = CurrentCulture
            If _dataType Is GetType(String) OrElse _dataType Is GetType(Object) Then
                If (s = "" AndAlso p.EmptyAsNull) OrElse (s <> "" AndAlso s = p.NullText) Then
                    result = DBNull.Value
                Else
                    result = s
                End If
                Return True
            End If
            If s.Trim() = "" OrElse (p.NullText <> "" AndAlso String.Compare(s, p.NullText, Not p.CaseSensitive) = 0) Then
                result = DBNull.Value
                Return True
            End If
            Try
                If _dataType Is GetType(DateTime) Then
                    Dim d As DateTime
                    Dim styles As DateTimeStyles = CType(p.DateTimeStyle, DateTimeStyles)
                    Dim custom As String = If(p.FormatType = FormatTypeEnum.CustomFormat, p.CustomFormat, "")
                    If custom <> "" AndAlso DateTime.TryParseExact(s, custom, culture, styles, d) Then
                        result = d
                        Return True
                    End If
                    If DateTime.TryParse(s, culture, styles, d) Then
                        result = d
                        Return True
                    End If
                    Return False
                End If
                If _dataType Is GetType(Boolean) Then
                    Dim b As Boolean
                    If Not Boolean.TryParse(s, b) Then Return False
                    result = b
                    Return True
                End If
                If _dataType Is GetType(TimeSpan) Then
                    Dim t As TimeSpan
                    If Not TimeSpan.TryParse(s, t) Then Return False
                    result = t
                    Return True
                End If
                If IsNumericType(_dataType) Then
                    Dim n As String = s.Replace("%", "").Trim()
                    Dim styles As NumberStyles = CType(p.NumberStyle, NumberStyles)
                    If _dataType Is GetType(Double) OrElse _dataType Is GetType(Single) Then
                        Dim dbl As Double
                        If Not Double.TryParse(n, styles, culture, dbl) Then Return False
                        result = Convert.ChangeType(dbl, _dataType, culture)
                    Else
                        Dim dec As Decimal
                        If Not Decimal.TryParse(n, styles, culture, dec) Then Return False
                        If _dataType IsNot GetType(Decimal) AndAlso dec <> Decimal.Truncate(dec) Then dec = Math.Round(dec)
                        result = Convert.ChangeType(dec, _dataType, culture)
                    End If
                    Return True
                End If
                result = Convert.ChangeType(s, _dataType, culture)
                Return True
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return False
            End Try
        End Function

        Friend Shared Function IsNumericType(ByVal t As Type) As Boolean
            Select Case Type.GetTypeCode(t)
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return True
            End Select
            Return False
        End Function

        ''' <summary>Writes the value into the box: edit format while it has the focus, display format otherwise.</summary>
        Friend Sub ShowValue()
            If _initializing OrElse _displayFormat Is Nothing Then Return
            _showing = True
            Try
                MyBase.Text = FormatValue(_value, If(_editing, _editFormat, _displayFormat))
            Finally
                _showing = False
            End Try
            _dirty = False
        End Sub

        ''' <summary>Reads the typed text into Value; on an error tells it as ErrorInfo says and shows the last good value.</summary>
        Friend Function CommitText() As Boolean
            If Not _dirty OrElse Me.ReadOnly Then Return True
            Dim v As Object = Nothing
            Dim message As String = _parseInfo.ErrorMessage
            Dim ok As Boolean = TryParseText(Text, v)
            If ok AndAlso IsDBNull(v) AndAlso Not _allowDbNull Then ok = False
            If ok AndAlso Not _postValidation.Accepts(v) Then
                ok = False
                message = _postValidation.ErrorMessage
            End If
            If ok Then
                SetValueCore(v)
                WriteBindings()
                Return True
            End If
            If _errorInfo.BeepOnError Then Beep()
            If _errorInfo.ShowErrorMessage Then
                If message = "" Then message = _errorInfo.ErrorMessage
                If message = "" Then message = String.Format("'{0}' is not a valid value.", Text)
                MessageBox.Show(Me, message, _errorInfo.ErrorMessageCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            If _errorInfo.ValueOnError IsNot Nothing Then
                Try
                    SetValueCore(Coerce(_errorInfo.ValueOnError))
                    Return False
                Catch ex As ValidationException
                End Try
            End If
            ShowValue()
            Return False
        End Function

#End Region

#Region "Stored settings"

        ''' <summary>
        ''' Here the mask is only stored and typed text is never checked against it, whereas the
        ''' C1Input library's C1TextBox restricts and formats input by its edit mask.
        ''' </summary>
        Public Property EditMask() As String
            Get
                Return _editMask
            End Get
            Set(ByVal value As String)
                _editMask = If(value, "")
            End Set
        End Property

        Public Property AcceptsEscape() As Boolean
            Get
                Return _acceptsEscape
            End Get
            Set(ByVal value As Boolean)
                _acceptsEscape = value
            End Set
        End Property

        Public Property CopyWithLiterals() As Boolean
            Get
                Return _copyWithLiterals
            End Get
            Set(ByVal value As Boolean)
                _copyWithLiterals = value
            End Set
        End Property

        Public Property CurrentTimeZone() As Boolean
            Get
                Return _currentTimeZone
            End Get
            Set(ByVal value As Boolean)
                _currentTimeZone = value
            End Set
        End Property

        Public Property UserCultureOverride() As Boolean
            Get
                Return _userCultureOverride
            End Get
            Set(ByVal value As Boolean)
                _userCultureOverride = value
            End Set
        End Property

        Public Property ShowFocusRectangle() As Boolean
            Get
                Return _showFocusRectangle
            End Get
            Set(ByVal value As Boolean)
                _showFocusRectangle = value
            End Set
        End Property

        Public Property GMTOffset() As TimeSpan
            Get
                Return _gmtOffset
            End Get
            Set(ByVal value As TimeSpan)
                _gmtOffset = value
            End Set
        End Property

        Public Property DaylightTimeAdjustment() As DaylightTimeAdjustmentEnum
            Get
                Return _daylightTimeAdjustment
            End Get
            Set(ByVal value As DaylightTimeAdjustmentEnum)
                _daylightTimeAdjustment = value
            End Set
        End Property

        Public Property InitialSelection() As InitialSelectionEnum
            Get
                Return _initialSelection
            End Get
            Set(ByVal value As InitialSelectionEnum)
                _initialSelection = value
            End Set
        End Property

        Public Property VerticalAlign() As VerticalAlignEnum
            Get
                Return _verticalAlign
            End Get
            Set(ByVal value As VerticalAlignEnum)
                _verticalAlign = value
            End Set
        End Property

        ''' <summary>Keys with a meaning of their own in number input: Decimal types the culture's separator,
        ''' UpArrow and DownArrow step a number box.</summary>
        Public Property NumericInputKeys() As NumericInputKeyFlags
            Get
                Return _numericInputKeys
            End Get
            Set(ByVal value As NumericInputKeyFlags)
                _numericInputKeys = value
            End Set
        End Property

#End Region

#Region "Editing"

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            If Not Me.ReadOnly Then
                _editing = True
                If Not _dirty Then ShowValue()
                Select Case _initialSelection
                    Case InitialSelectionEnum.SelectAll : SelectAll()
                    Case InitialSelectionEnum.CaretAtStart : [Select](0, 0)
                    Case InitialSelectionEnum.CaretAtEnd : [Select](TextLength, 0)
                End Select
            End If
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            CommitText()
            _editing = False
            ShowValue()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            CommitText()
            MyBase.OnValidating(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _showing Then _dirty = True
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso Not Multiline Then
                CommitText()
            ElseIf e.KeyCode = Keys.Escape AndAlso _acceptsEscape AndAlso _dirty Then
                ShowValue()
                e.Handled = True
            ElseIf e.KeyCode = Keys.Decimal AndAlso (_numericInputKeys And NumericInputKeyFlags.Decimal) <> 0 AndAlso Not Me.ReadOnly Then
                SelectedText = CurrentCulture.NumberFormat.NumberDecimalSeparator
                e.SuppressKeyPress = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            ShowValue()
        End Sub

#End Region

    End Class

    ''' <summary>A C1TextBox with buttons at its right: drop-down and up/down.</summary>
    <ToolboxItem(False)>
    Public Class C1DropDownControl
        Inherits C1TextBox

        Private _visibleButtons As DropDownControlButtonFlags
        Private _dropDownFormAlign As DropDownFormAlignmentEnum
        Private _gapHeight As Integer
        Private _showContextMenu As Boolean = True
        Private _dropDownControl As Control
        Private ReadOnly _dropButton As New EditButton(EditButton.Kind.DropDown)
        Private ReadOnly _upButton As New EditButton(EditButton.Kind.Up)
        Private ReadOnly _downButton As New EditButton(EditButton.Kind.Down)
        Private _buttonsWidth As Integer
        Private _textWidth As Integer

        Public Sub New()
            AddHandler _dropButton.MouseDown, Sub(s As Object, e As MouseEventArgs) ButtonPressed(0)
            AddHandler _upButton.MouseDown, Sub(s As Object, e As MouseEventArgs) ButtonPressed(1)
            AddHandler _downButton.MouseDown, Sub(s As Object, e As MouseEventArgs) ButtonPressed(-1)
            LayoutButtons()
        End Sub

        Public Property VisibleButtons() As DropDownControlButtonFlags
            Get
                Return _visibleButtons
            End Get
            Set(ByVal value As DropDownControlButtonFlags)
                _visibleButtons = value
                LayoutButtons()
            End Set
        End Property

        Public Property DropDownFormAlign() As DropDownFormAlignmentEnum
            Get
                Return _dropDownFormAlign
            End Get
            Set(ByVal value As DropDownFormAlignmentEnum)
                _dropDownFormAlign = value
            End Set
        End Property

        Public Property GapHeight() As Integer
            Get
                Return _gapHeight
            End Get
            Set(ByVal value As Integer)
                _gapHeight = value
            End Set
        End Property

        ''' <summary>A control of the form's own to drop down; stored.</summary>
        Public Property DropDownControl() As Control
            Get
                Return _dropDownControl
            End Get
            Set(ByVal value As Control)
                ' Here the control is only stored: the base OnDropDownButton does nothing, so this
                ' control never drops down, whereas the C1Input library's C1DropDownControl shows
                ' a control set here when the drop-down button is pressed.
                _dropDownControl = value
            End Set
        End Property

        ''' <summary>Whether the box's own edit menu opens on a right click.</summary>
        Public Property ShowContextMenu() As Boolean
            Get
                Return _showContextMenu
            End Get
            Set(ByVal value As Boolean)
                _showContextMenu = value
                ContextMenuStrip = If(value, Nothing, New ContextMenuStrip())
            End Set
        End Property

        Private Sub ButtonPressed(ByVal direction As Integer)
            If Not Enabled OrElse Me.ReadOnly Then Return
            If Not Focused Then Focus()
            CommitText()
            If direction = 0 Then OnDropDownButton() Else OnUpDownButton(direction)
        End Sub

        ''' <summary>Whether the box has something to drop down.</summary>
        Friend Overridable ReadOnly Property HasDropDown() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>The drop-down button was pressed.</summary>
        Friend Overridable Sub OnDropDownButton()
        End Sub

        ''' <summary>An up (1) or down (-1) button was pressed.</summary>
        Friend Overridable Sub OnUpDownButton(ByVal direction As Integer)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.Alt AndAlso e.KeyCode = Keys.Down AndAlso _dropButton.Visible Then
                ButtonPressed(0)
                e.Handled = True
            ElseIf (e.KeyCode = Keys.Up AndAlso (NumericInputKeys And NumericInputKeyFlags.UpArrow) <> 0) _
                OrElse (e.KeyCode = Keys.Down AndAlso (NumericInputKeys And NumericInputKeyFlags.DownArrow) <> 0) Then
                ButtonPressed(If(e.KeyCode = Keys.Up, 1, -1))
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            LayoutButtons()
        End Sub

        Protected Overrides Sub OnMove(ByVal e As EventArgs)
            MyBase.OnMove(e)
            LayoutButtons()
        End Sub

        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            LayoutButtons()
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            MyBase.OnEnabledChanged(e)
            LayoutButtons()
        End Sub

        ''' <summary>The buttons sit in the box's parent, over the box's right edge.</summary>
        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            For Each b As Control In New Control() {_dropButton, _upButton, _downButton}
                b.Parent = Parent
                b.BringToFront()
            Next
            LayoutButtons()
        End Sub

        ''' <summary>The text area ends where the buttons begin (WM_NCCALCSIZE: the client rectangle leaves them out).</summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &H83 Then Runtime.InteropServices.Marshal.WriteInt32(m.LParam, 8, Runtime.InteropServices.Marshal.ReadInt32(m.LParam, 8) - _buttonsWidth)
            ' Mono's text box lays its text out anew only on a new size, not on a new client width alone.
            If m.Msg = &H47 AndAlso ClientSize.Width <> _textWidth Then
                _textWidth = ClientSize.Width
                OnSizeChanged(EventArgs.Empty)
            End If
        End Sub

        Private Sub LayoutButtons()
            Dim border As Integer = Math.Max((Height - ClientSize.Height) \ 2, 0)
            Dim h As Integer = Math.Max(Height - 2 * border, 8)
            Dim right As Integer = Me.Right - border
            Dim showDrop As Boolean = (_visibleButtons And DropDownControlButtonFlags.DropDown) <> 0 AndAlso HasDropDown
            Dim showUpDown As Boolean = (_visibleButtons And (DropDownControlButtonFlags.UpDown Or DropDownControlButtonFlags.Spinner)) <> 0
            _dropButton.Visible = showDrop AndAlso Visible
            If showDrop Then
                right -= 16
                _dropButton.Bounds = New Rectangle(right, Top + border, 16, h)
            End If
            _upButton.Visible = showUpDown AndAlso Visible
            _downButton.Visible = showUpDown AndAlso Visible
            If showUpDown Then
                right -= 14
                _upButton.Bounds = New Rectangle(right, Top + border, 14, h \ 2)
                _downButton.Bounds = New Rectangle(right, Top + border + h \ 2, 14, h - h \ 2)
            End If
            _buttonsWidth = If(showDrop, 16, 0) + If(showUpDown, 14, 0)
            For Each b As Control In New Control() {_dropButton, _upButton, _downButton}
                b.Enabled = Enabled
            Next
        End Sub

        ''' <summary>A small button drawn the way the system draws combo and scroll buttons.</summary>
        Private Class EditButton
            Inherits Control

            Friend Enum Kind
                DropDown
                Up
                Down
            End Enum

            Private ReadOnly _kind As Kind
            Private _pressed As Boolean

            Friend Sub New(ByVal kind As Kind)
                _kind = kind
                SetStyle(ControlStyles.Selectable, False)
                SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
                Cursor = Cursors.Default
            End Sub

            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                Dim state As ButtonState = If(_pressed, ButtonState.Pushed, ButtonState.Normal)
                If Not Enabled Then state = ButtonState.Inactive
                Select Case _kind
                    Case Kind.DropDown : ControlPaint.DrawComboButton(e.Graphics, ClientRectangle, state)
                    Case Kind.Up : ControlPaint.DrawScrollButton(e.Graphics, ClientRectangle, ScrollButton.Up, state)
                    Case Kind.Down : ControlPaint.DrawScrollButton(e.Graphics, ClientRectangle, ScrollButton.Down, state)
                End Select
            End Sub

            Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
                _pressed = True
                Invalidate()
                MyBase.OnMouseDown(e)
            End Sub

            Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
                _pressed = False
                Invalidate()
                MyBase.OnMouseUp(e)
            End Sub
        End Class
    End Class

    ''' <summary>A date box: holds a Date or DBNull and drops down a calendar.</summary>
    <ToolboxItem(False)>
    Public Class C1DateEdit
        Inherits C1DropDownControl

        Private ReadOnly _calendar As New DropDownCalendar()
        Private _popup As Form

        Public Sub New()
            DataType = GetType(DateTime)
            FormatType = FormatTypeEnum.ShortDate
            VisibleButtons = DropDownControlButtonFlags.DropDown
        End Sub

        Public ReadOnly Property Calendar() As DropDownCalendar
            Get
                Return _calendar
            End Get
        End Property

        ''' <summary>The same calendar as Calendar.</summary>
        Public ReadOnly Property DropDownCalendar() As DropDownCalendar
            Get
                Return _calendar
            End Get
        End Property

        Friend Overrides ReadOnly Property HasDropDown() As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>Whether the box holds no date; setting True empties it.</summary>
        Public Property ValueIsDbNull() As Boolean
            Get
                Return IsDBNull(Value)
            End Get
            Set(ByVal value As Boolean)
                If value Then
                    Me.Value = DBNull.Value
                ElseIf IsDBNull(Me.Value) Then
                    Me.Value = DateTime.Today
                End If
            End Set
        End Property

        Friend Overrides Sub OnUpDownButton(ByVal direction As Integer)
            Dim d As DateTime = If(IsDBNull(Value), DateTime.Today, CDate(Value))
            Value = d.AddDays(direction)
            WriteBindings()
        End Sub

        Friend Overrides Sub OnDropDownButton()
            If _popup IsNot Nothing AndAlso _popup.Visible Then
                _popup.Close()
                Return
            End If
            Dim current As Object = Value
            If Not IsDBNull(current) Then _calendar.SetDate(CDate(current))

            Dim panel As New Panel()
            panel.Controls.Add(_calendar)
            ' Mono's MonthCalendar leaves the day numbers out at small font sizes: the calendar gets 11 points at least.
            If _calendar.Font.SizeInPoints < 11 Then _calendar.Font = New Font(_calendar.Font.FontFamily, 11.0!)
            _calendar.Location = Point.Empty
            Dim calendarSize As Size = _calendar.Size
            Dim x As Integer = 2
            Dim y As Integer = calendarSize.Height + 2
            Dim buttonHeight As Integer = 0
            If _calendar.ShowTodayButton Then
                Dim today As New Button() With {.Text = "Today", .Location = New Point(x, y)}
                today.Size = New Size(Math.Max(60, today.PreferredSize.Width), today.PreferredSize.Height)
                AddHandler today.Click, Sub(s As Object, e As EventArgs) Choose(DateTime.Today)
                panel.Controls.Add(today)
                x += today.Width + 4
                buttonHeight = today.Height
            End If
            If _calendar.ShowClearButton AndAlso AllowDbNull Then
                Dim clear As New Button() With {.Text = "Clear", .Location = New Point(x, y)}
                clear.Size = New Size(Math.Max(60, clear.PreferredSize.Width), clear.PreferredSize.Height)
                AddHandler clear.Click, Sub(s As Object, e As EventArgs) Choose(DBNull.Value)
                panel.Controls.Add(clear)
                x += clear.Width + 4
                buttonHeight = clear.Height
            End If
            panel.Size = New Size(Math.Max(calendarSize.Width, x), calendarSize.Height + If(buttonHeight > 0, buttonHeight + 4, 0))

            ' A borderless window of its own under the box; it closes when it loses the focus.
            _popup = New Form() With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False,
                                      .StartPosition = FormStartPosition.Manual, .KeyPreview = True}
            Dim popup As Form = _popup
            panel.Location = Point.Empty
            popup.Controls.Add(panel)
            popup.ClientSize = panel.Size
            Dim left As Integer = If(DropDownFormAlign = DropDownFormAlignmentEnum.Right, Width - panel.Width, 0)
            popup.Location = PointToScreen(New Point(left, Height + GapHeight))
            AddHandler popup.KeyDown, Sub(s As Object, e As KeyEventArgs)
                                          If e.KeyCode = Keys.Escape Then popup.Close()
                                      End Sub
            AddHandler popup.Deactivate, Sub(s As Object, e As EventArgs) popup.Close()
            AddHandler popup.FormClosed, Sub(s As Object, e As FormClosedEventArgs)
                                             panel.Controls.Remove(_calendar)
                                             If _popup Is popup Then _popup = Nothing
                                             popup.BeginInvoke(New MethodInvoker(AddressOf popup.Dispose))
                                         End Sub
            RemoveHandler _calendar.DateSelected, AddressOf Calendar_DateSelected
            AddHandler _calendar.DateSelected, AddressOf Calendar_DateSelected
            popup.Show(FindForm())
        End Sub

        Private Sub Calendar_DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs)
            If _popup IsNot Nothing AndAlso _popup.Visible Then Choose(e.Start)
        End Sub

        ''' <summary>Takes a date picked in the calendar (keeping the time of day already held) and closes it.</summary>
        Private Sub Choose(ByVal picked As Object)
            If Not IsDBNull(picked) AndAlso Not IsDBNull(Value) Then picked = CDate(picked).Date + CDate(Value).TimeOfDay
            Value = picked
            WriteBindings()
            If _popup IsNot Nothing Then _popup.Close()
            Focus()
        End Sub
    End Class

    ''' <summary>A number box: holds a number of DataType (Decimal unless set) and steps by Increment.</summary>
    <ToolboxItem(False)>
    Public Class C1NumericEdit
        Inherits C1DropDownControl

        Private _increment As Object = 1D
        Private ReadOnly _calculator As New DropDownCalculator()

        Public Sub New()
            DataType = GetType(Decimal)
            Value = 0D
            VisibleButtons = DropDownControlButtonFlags.UpDown
            NumericInputKeys = NumericInputKeyFlags.Decimal Or NumericInputKeyFlags.UpArrow Or NumericInputKeyFlags.DownArrow
        End Sub

        Public Property Increment() As Object
            Get
                Return _increment
            End Get
            Set(ByVal value As Object)
                _increment = value
            End Set
        End Property

        ''' <summary>
        ''' C1NumericEdit does not override HasDropDown, so even with the DropDown flag set in
        ''' VisibleButtons this stub shows no drop-down button and never opens this calculator,
        ''' whereas the C1Input library's C1NumericEdit can drop down its calculator.
        ''' </summary>
        Public ReadOnly Property Calculator() As DropDownCalculator
            Get
                Return _calculator
            End Get
        End Property

        Friend Overrides Sub OnUpDownButton(ByVal direction As Integer)
            Dim current As Decimal = If(IsDBNull(Value), 0D, Convert.ToDecimal(Value, CultureInfo.InvariantCulture))
            Dim stepped As Object = Coerce(current + direction * Convert.ToDecimal(_increment, CultureInfo.InvariantCulture))
            If PostValidation.Accepts(stepped) Then
                Value = stepped
                WriteBindings()
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            ' Only what a number is written with gets in.
            Dim nf As NumberFormatInfo = CurrentCulture.NumberFormat
            Dim c As String = e.KeyChar
            If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse c = nf.NegativeSign OrElse c = nf.PositiveSign _
                    OrElse c = nf.NumberDecimalSeparator OrElse c = nf.NumberGroupSeparator OrElse c = " " OrElse c = "%" _
                    OrElse c = "." OrElse c = ",") Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub
    End Class

End Namespace
