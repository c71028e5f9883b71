' Stand-in for ComponentOne's WinForms controls: the C1.Win.C1Input part's enumerations and setting
' objects (format, parse, mask, validation, error, calendar and calculator settings), written from the
' program's own use.

Imports System.Globalization

Namespace Global.C1.Win.C1Input

    ''' <summary>How a value is shown or read.</summary>
    Public Enum FormatTypeEnum
        DefaultFormat = 0
        CustomFormat = 2
        [Integer]
        FixedPoint
        DoubleNumber
        FormattedNumeric
        Percent
        ShortDate
        LongDate
        MediumDate
        DateOnly
        ExtendedDate
        ShortDateLong
        ShortTime
        LongTime
        MediumTime
        ShortDateTime
        ShortDateShortTime
        ShortDateLongTime
        LongDateShortTime
        DateTimeMedium
    End Enum

    <Flags()> Public Enum FormatInfoInheritFlags
        None = 0
        FormatType = 1
        CustomFormat = 2
        NullText = 4
        EmptyAsNull = 8
        TrimStart = 16
        TrimEnd = 32
        All = 63
    End Enum

    <Flags()> Public Enum ParseInfoInheritFlags
        None = 0
        FormatType = 1
        CustomFormat = 2
        NullText = 4
        EmptyAsNull = 8
        TrimStart = 16
        TrimEnd = 32
        CaseSensitive = 64
        ErrorMessage = 128
        NumberStyle = 256
        DateTimeStyle = 512
        All = 1023
    End Enum

    <Flags()> Public Enum MaskInfoInheritFlags
        None = 0
        CaseSensitive = 1
        EmptyAsNull = 2
        ErrorMessage = 4
        All = 7
    End Enum

    <Flags()> Public Enum PreValidationInheritFlags
        None = 0
        CaseSensitive = 1
        ErrorMessage = 2
        TrimStart = 4
        TrimEnd = 8
        All = 15
    End Enum

    <Flags()> Public Enum PostValidationInheritFlags
        None = 0
        ''' <summary>What a number box takes from the control: nothing, it keeps its own settings.</summary>
        NumericEdit = 0
        CaseSensitive = 1
        ErrorMessage = 2
        All = 3
    End Enum

    Public Enum PreValidationTypeEnum
        ExactList = 0
        Wildcards = 1
        RegularExpression = 2
    End Enum

    Public Enum PostValidationTypeEnum
        ValuesAndIntervals = 0
        PostValidatingEvent = 1
    End Enum

    <Flags()> Public Enum RegexOptionFlags
        None = 0
        IgnoreCase = 1
        Multiline = 2
        Singleline = 4
    End Enum

    Public Enum ShowLiteralsEnum
        DisplayAlways = 0
        FreeFormatEntry = 1
        WhenFilled = 2
    End Enum

    Public Enum VerticalAlignEnum
        Top = 0
        Middle = 1
        Bottom = 2
    End Enum

    Public Enum InitialSelectionEnum
        SelectAll = 0
        CaretAtStart = 1
        CaretAtEnd = 2
    End Enum

    Public Enum DropDownFormAlignmentEnum
        Left = 0
        Right = 1
    End Enum

    Public Enum DaylightTimeAdjustmentEnum
        NoAdjustment = 0
        Advance = 1
    End Enum

    ''' <summary>Styles that reading a date allows (the flags of System.Globalization.DateTimeStyles).</summary>
    <Flags()> Public Enum DateTimeStyleFlags
        None = 0
        AllowLeadingWhite = 1
        AllowTrailingWhite = 2
        AllowInnerWhite = 4
        AllowWhiteSpaces = 7
        NoCurrentDateDefault = 8
    End Enum

    ''' <summary>Styles that reading a number allows (the flags of System.Globalization.NumberStyles).</summary>
    <Flags()> Public Enum NumberStyleFlags
        None = 0
        AllowLeadingWhite = 1
        AllowTrailingWhite = 2
        AllowLeadingSign = 4
        AllowTrailingSign = 8
        AllowParentheses = 16
        AllowDecimalPoint = 32
        AllowThousands = 64
        AllowExponent = 128
        AllowCurrencySymbol = 256
        [Integer] = 7
        Number = 111
        Float = 167
        Currency = 383
        Any = 511
    End Enum

    ''' <summary>The number box's buttons.</summary>
    <Flags()> Public Enum DropDownControlButtonFlags
        None = 0
        UpDown = 1
        DropDown = 2
        Spinner = 4
    End Enum

    ''' <summary>Keys with a meaning of their own in number input.</summary>
    <Flags()> Public Enum NumericInputKeyFlags
        None = 0
        [Decimal] = 1
        N = 2
        Z = 4
        UpArrow = 8
        DownArrow = 16
        Tab = 32
        Enter = 64
        X = 128
    End Enum

    ''' <summary>The error a value that can't be taken gives.</summary>
    Public Class ValidationException
        Inherits ApplicationException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>Texts of a drop-down part (calendar, calculator, command holder).</summary>
    Public Class UIStringCollection
        Private _content As String() = New String() {}

        Public Property Content() As String()
            Get
                Return _content
            End Get
            Set(ByVal value As String())
                _content = If(value, New String() {})
            End Set
        End Property
    End Class

    ''' <summary>Format settings (display or edit); what Inherit names comes from the control.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class FormatInfo
        Private ReadOnly _owner As C1TextBox
        Private _formatType As FormatTypeEnum
        Private _customFormat As String = ""
        Private _nullText As String = ""
        Private _trimStart, _trimEnd As Boolean
        Private _inherit As FormatInfoInheritFlags = FormatInfoInheritFlags.All

        Friend Sub New(ByVal owner As C1TextBox)
            _owner = owner
        End Sub

        Public Property FormatType() As FormatTypeEnum
            Get
                If (_inherit And FormatInfoInheritFlags.FormatType) <> 0 Then Return _owner.FormatType
                Return _formatType
            End Get
            Set(ByVal value As FormatTypeEnum)
                _formatType = value
                _owner.ShowValue()
            End Set
        End Property

        Public Property CustomFormat() As String
            Get
                If (_inherit And FormatInfoInheritFlags.CustomFormat) <> 0 Then Return _owner.CustomFormat
                Return _customFormat
            End Get
            Set(ByVal value As String)
                _customFormat = If(value, "")
                _owner.ShowValue()
            End Set
        End Property

        Public Property NullText() As String
            Get
                If (_inherit And FormatInfoInheritFlags.NullText) <> 0 Then Return _owner.NullText
                Return _nullText
            End Get
            Set(ByVal value As String)
                _nullText = If(value, "")
                _owner.ShowValue()
            End Set
        End Property

        Public Property TrimStart() As Boolean
            Get
                If (_inherit And FormatInfoInheritFlags.TrimStart) <> 0 Then Return _owner.TrimStart
                Return _trimStart
            End Get
            Set(ByVal value As Boolean)
                _trimStart = value
            End Set
        End Property

        Public Property TrimEnd() As Boolean
            Get
                If (_inherit And FormatInfoInheritFlags.TrimEnd) <> 0 Then Return _owner.TrimEnd
                Return _trimEnd
            End Get
            Set(ByVal value As Boolean)
                _trimEnd = value
            End Set
        End Property

        Public Property Inherit() As FormatInfoInheritFlags
            Get
                Return _inherit
            End Get
            Set(ByVal value As FormatInfoInheritFlags)
                _inherit = value
                _owner.ShowValue()
            End Set
        End Property
    End Class

    ''' <summary>How typed text is read back into a value.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ParseInfo
        Private ReadOnly _owner As C1TextBox
        Private _formatType As FormatTypeEnum
        Private _customFormat As String = ""
        Private _nullText As String = ""
        Private _emptyAsNull, _trimStart, _trimEnd, _caseSensitive As Boolean
        Private _errorMessage As String = ""
        Private _numberStyle As NumberStyleFlags = NumberStyleFlags.Any
        Private _dateTimeStyle As DateTimeStyleFlags = DateTimeStyleFlags.AllowWhiteSpaces
        Private _inherit As ParseInfoInheritFlags = ParseInfoInheritFlags.All

        Friend Sub New(ByVal owner As C1TextBox)
            _owner = owner
        End Sub

        Private Function Inherited(ByVal flag As ParseInfoInheritFlags) As Boolean
            Return (_inherit And flag) <> 0
        End Function

        Public Property FormatType() As FormatTypeEnum
            Get
                If Inherited(ParseInfoInheritFlags.FormatType) Then Return _owner.EditFormat.FormatType
                Return _formatType
            End Get
            Set(ByVal value As FormatTypeEnum)
                _formatType = value
            End Set
        End Property

        Public Property CustomFormat() As String
            Get
                If Inherited(ParseInfoInheritFlags.CustomFormat) Then Return _owner.EditFormat.CustomFormat
                Return _customFormat
            End Get
            Set(ByVal value As String)
                _customFormat = If(value, "")
            End Set
        End Property

        Public Property NullText() As String
            Get
                If Inherited(ParseInfoInheritFlags.NullText) Then Return _owner.NullText
                Return _nullText
            End Get
            Set(ByVal value As String)
                _nullText = If(value, "")
            End Set
        End Property

        Public Property EmptyAsNull() As Boolean
            Get
                If Inherited(ParseInfoInheritFlags.EmptyAsNull) Then Return _owner.EmptyAsNull
                Return _emptyAsNull
            End Get
            Set(ByVal value As Boolean)
                _emptyAsNull = value
            End Set
        End Property

        Public Property TrimStart() As Boolean
            Get
                If Inherited(ParseInfoInheritFlags.TrimStart) Then Return _owner.TrimStart
                Return _trimStart
            End Get
            Set(ByVal value As Boolean)
                _trimStart = value
            End Set
        End Property

        Public Property TrimEnd() As Boolean
            Get
                If Inherited(ParseInfoInheritFlags.TrimEnd) Then Return _owner.TrimEnd
                Return _trimEnd
            End Get
            Set(ByVal value As Boolean)
                _trimEnd = value
            End Set
        End Property

        Public Property CaseSensitive() As Boolean
            Get
                If Inherited(ParseInfoInheritFlags.CaseSensitive) Then Return _owner.CaseSensitive
                Return _caseSensitive
            End Get
            Set(ByVal value As Boolean)
                _caseSensitive = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                If Inherited(ParseInfoInheritFlags.ErrorMessage) Then Return _owner.ErrorInfo.ErrorMessage
                Return _errorMessage
            End Get
            Set(ByVal value As String)
                _errorMessage = If(value, "")
            End Set
        End Property

        Public Property NumberStyle() As NumberStyleFlags
            Get
                Return _numberStyle
            End Get
            Set(ByVal value As NumberStyleFlags)
                _numberStyle = value
            End Set
        End Property

        Public Property DateTimeStyle() As DateTimeStyleFlags
            Get
                Return _dateTimeStyle
            End Get
            Set(ByVal value As DateTimeStyleFlags)
                _dateTimeStyle = value
            End Set
        End Property

        Public Property Inherit() As ParseInfoInheritFlags
            Get
                Return _inherit
            End Get
            Set(ByVal value As ParseInfoInheritFlags)
                _inherit = value
            End Set
        End Property
    End Class

    ''' <summary>Mask settings; stored.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class MaskInfo
        Private _editMask As String = ""
        Private _errorMessage As String = ""
        Private _autoTab, _caseSensitive, _copyWithLiterals, _emptyAsNull As Boolean
        Private _promptChar As Char = "_"c
        Private _storedEmptyChar As Char = " "c
        Private _showLiterals As ShowLiteralsEnum
        Private _inherit As MaskInfoInheritFlags = MaskInfoInheritFlags.All

        Public Property EditMask() As String
            Get
                Return _editMask
            End Get
            Set(ByVal value As String)
                _editMask = If(value, "")
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return _errorMessage
            End Get
            Set(ByVal value As String)
                _errorMessage = If(value, "")
            End Set
        End Property

        Public Property AutoTabWhenFilled() As Boolean
            Get
                Return _autoTab
            End Get
            Set(ByVal value As Boolean)
                _autoTab = value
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

        Public Property CopyWithLiterals() As Boolean
            Get
                Return _copyWithLiterals
            End Get
            Set(ByVal value As Boolean)
                _copyWithLiterals = value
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

        Public Property PromptChar() As Char
            Get
                Return _promptChar
            End Get
            Set(ByVal value As Char)
                _promptChar = value
            End Set
        End Property

        Public Property StoredEmptyChar() As Char
            Get
                Return _storedEmptyChar
            End Get
            Set(ByVal value As Char)
                _storedEmptyChar = value
            End Set
        End Property

        Public Property ShowLiterals() As ShowLiteralsEnum
            Get
                Return _showLiterals
            End Get
            Set(ByVal value As ShowLiteralsEnum)
                _showLiterals = value
            End Set
        End Property

        Public Property Inherit() As MaskInfoInheritFlags
            Get
                Return _inherit
            End Get
            Set(ByVal value As MaskInfoInheritFlags)
                _inherit = value
            End Set
        End Property
    End Class

    ''' <summary>Checks of the typed text before it is read; stored.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class PreValidation
        Private _errorMessage As String = ""
        Private _itemSeparator As String = "|"
        Private _patternString As String = ""
        Private _caseSensitive, _trimStart, _trimEnd As Boolean
        Private _regexOptions As RegexOptionFlags
        Private _validation As PreValidationTypeEnum
        Private _inherit As PreValidationInheritFlags = PreValidationInheritFlags.All

        Public Property ErrorMessage() As String
            Get
                Return _errorMessage
            End Get
            Set(ByVal value As String)
                _errorMessage = If(value, "")
            End Set
        End Property

        Public Property ItemSeparator() As String
            Get
                Return _itemSeparator
            End Get
            Set(ByVal value As String)
                _itemSeparator = value
            End Set
        End Property

        Public Property PatternString() As String
            Get
                Return _patternString
            End Get
            Set(ByVal value As String)
                _patternString = If(value, "")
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

        Public Property RegexOptions() As RegexOptionFlags
            Get
                Return _regexOptions
            End Get
            Set(ByVal value As RegexOptionFlags)
                _regexOptions = value
            End Set
        End Property

        Public Property Validation() As PreValidationTypeEnum
            Get
                Return _validation
            End Get
            Set(ByVal value As PreValidationTypeEnum)
                _validation = value
            End Set
        End Property

        Public Property Inherit() As PreValidationInheritFlags
            Get
                Return _inherit
            End Get
            Set(ByVal value As PreValidationInheritFlags)
                _inherit = value
            End Set
        End Property
    End Class

    ''' <summary>A range of allowed values; Nothing as a bound leaves that side open.</summary>
    <Serializable()>
    Public Class ValueInterval
        Private ReadOnly _min, _max As Object
        Private ReadOnly _includeMin, _includeMax As Boolean

        Public Sub New(ByVal minValue As Object, ByVal maxValue As Object, ByVal includeMin As Boolean, ByVal includeMax As Boolean)
            _min = minValue
            _max = maxValue
            _includeMin = includeMin
            _includeMax = includeMax
        End Sub

        Public ReadOnly Property MinValue() As Object
            Get
                Return _min
            End Get
        End Property

        Public ReadOnly Property MaxValue() As Object
            Get
                Return _max
            End Get
        End Property

        Friend Function Contains(ByVal value As Object) As Boolean
            Dim v As Decimal = Convert.ToDecimal(value, CultureInfo.InvariantCulture)
            If _min IsNot Nothing Then
                Dim m As Decimal = Convert.ToDecimal(_min, CultureInfo.InvariantCulture)
                If v < m OrElse (v = m AndAlso Not _includeMin) Then Return False
            End If
            If _max IsNot Nothing Then
                Dim m As Decimal = Convert.ToDecimal(_max, CultureInfo.InvariantCulture)
                If v > m OrElse (v = m AndAlso Not _includeMax) Then Return False
            End If
            Return True
        End Function
    End Class

    Public Class ValueIntervalCollection
        Inherits ObjectModel.Collection(Of ValueInterval)

        ''' <summary>Adds the intervals; a missing one (Nothing) adds none.</summary>
        Public Sub AddRange(ByVal intervals As ValueInterval())
            For Each i As ValueInterval In intervals
                If i IsNot Nothing Then Add(i)
            Next
        End Sub
    End Class

    ''' <summary>Checks of the value once it is read: allowed values, excluded values, intervals.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class PostValidation
        Private ReadOnly _owner As C1TextBox
        Private _errorMessage As String = ""
        Private _caseSensitive As Boolean
        Private _validation As PostValidationTypeEnum
        Private _values, _valuesExcluded As Array
        Private ReadOnly _intervals As New ValueIntervalCollection()
        Private _inherit As PostValidationInheritFlags = PostValidationInheritFlags.All

        Friend Sub New(ByVal owner As C1TextBox)
            _owner = owner
        End Sub

        Public Property ErrorMessage() As String
            Get
                If (_inherit And PostValidationInheritFlags.ErrorMessage) <> 0 Then Return _owner.ErrorInfo.ErrorMessage
                Return _errorMessage
            End Get
            Set(ByVal value As String)
                _errorMessage = If(value, "")
            End Set
        End Property

        Public Property CaseSensitive() As Boolean
            Get
                If (_inherit And PostValidationInheritFlags.CaseSensitive) <> 0 Then Return _owner.CaseSensitive
                Return _caseSensitive
            End Get
            Set(ByVal value As Boolean)
                _caseSensitive = value
            End Set
        End Property

        Public Property Validation() As PostValidationTypeEnum
            Get
                Return _validation
            End Get
            Set(ByVal value As PostValidationTypeEnum)
                _validation = value
            End Set
        End Property

        Public Property Values() As Array
            Get
                Return _values
            End Get
            Set(ByVal value As Array)
                _values = value
            End Set
        End Property

        Public Property ValuesExcluded() As Array
            Get
                Return _valuesExcluded
            End Get
            Set(ByVal value As Array)
                _valuesExcluded = value
            End Set
        End Property

        Public ReadOnly Property Intervals() As ValueIntervalCollection
            Get
                Return _intervals
            End Get
        End Property

        Public Property Inherit() As PostValidationInheritFlags
            Get
                Return _inherit
            End Get
            Set(ByVal value As PostValidationInheritFlags)
                _inherit = value
            End Set
        End Property

        ''' <summary>Whether a read value passes: Nothing/DBNull always does.</summary>
        Friend Function Accepts(ByVal value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) OrElse _validation <> PostValidationTypeEnum.ValuesAndIntervals Then Return True
            If _valuesExcluded IsNot Nothing Then
                For Each v As Object In _valuesExcluded
                    If Same(v, value) Then Return False
                Next
            End If
            If _values IsNot Nothing AndAlso _values.Length > 0 Then
                For Each v As Object In _values
                    If Same(v, value) Then Return True
                Next
                If _intervals.Count = 0 Then Return False
            End If
            If _intervals.Count = 0 Then Return True
            If Not IsNumeric(value) Then Return True
            For Each i As ValueInterval In _intervals
                If i.Contains(value) Then Return True
            Next
            Return False
        End Function

        Private Function Same(ByVal a As Object, ByVal b As Object) As Boolean
            If TypeOf a Is String OrElse TypeOf b Is String Then
                Return String.Compare(CStr(a), CStr(b), Not CaseSensitive) = 0
            End If
            Return Object.Equals(a, b) OrElse (IsNumeric(a) AndAlso IsNumeric(b) AndAlso CDec(a) = CDec(b))
        End Function
    End Class

    ''' <summary>What happens when typed text can't be taken.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ErrorInfo
        Private _beepOnError As Boolean
        Private _errorMessage As String = ""
        Private _errorMessageCaption As String = ""
        Private _showErrorMessage As Boolean = True
        Private _valueOnError As Object

        Public Property BeepOnError() As Boolean
            Get
                Return _beepOnError
            End Get
            Set(ByVal value As Boolean)
                _beepOnError = value
            End Set
        End Property

        Public Property ErrorMessage() As String
            Get
                Return _errorMessage
            End Get
            Set(ByVal value As String)
                _errorMessage = If(value, "")
            End Set
        End Property

        Public Property ErrorMessageCaption() As String
            Get
                Return _errorMessageCaption
            End Get
            Set(ByVal value As String)
                _errorMessageCaption = If(value, "")
            End Set
        End Property

        Public Property ShowErrorMessage() As Boolean
            Get
                Return _showErrorMessage
            End Get
            Set(ByVal value As Boolean)
                _showErrorMessage = value
            End Set
        End Property

        ''' <summary>The value put in place of text that can't be read; Nothing keeps the last good value.</summary>
        Public Property ValueOnError() As Object
            Get
                Return _valueOnError
            End Get
            Set(ByVal value As Object)
                _valueOnError = value
            End Set
        End Property
    End Class

    ''' <summary>The calendar that a date box drops down.</summary>
    <ToolboxItem(False)>
    Public Class DropDownCalendar
        Inherits MonthCalendar
        Implements ISupportInitialize

        Private _showClearButton As Boolean = True
        Private _showTodayButton As Boolean = True
        Private ReadOnly _uiStrings As New UIStringCollection()

        Public Sub New()
            ' A WinForms MonthCalendar lets up to 7 days be selected by default; this stub limits
            ' the selection to one day.
            MaxSelectionCount = 1
        End Sub

        ' Nothing clears the bolded dates, as on .NET (Mono's MonthCalendar refuses Nothing).
        Public Shadows Property AnnuallyBoldedDates() As DateTime()
            Get
                Return MyBase.AnnuallyBoldedDates
            End Get
            Set(ByVal value As DateTime())
                MyBase.AnnuallyBoldedDates = If(value, New DateTime() {})
            End Set
        End Property

        Public Shadows Property BoldedDates() As DateTime()
            Get
                Return MyBase.BoldedDates
            End Get
            Set(ByVal value As DateTime())
                MyBase.BoldedDates = If(value, New DateTime() {})
            End Set
        End Property

        Public Shadows Property MonthlyBoldedDates() As DateTime()
            Get
                Return MyBase.MonthlyBoldedDates
            End Get
            Set(ByVal value As DateTime())
                MyBase.MonthlyBoldedDates = If(value, New DateTime() {})
            End Set
        End Property

        ''' <summary>Months across and down; the drop-down shows at least one.</summary>
        Public Shadows Property CalendarDimensions() As Size
            Get
                Return MyBase.CalendarDimensions
            End Get
            Set(ByVal value As Size)
                ' A width or height below 1 is raised to 1 in this stub, whereas the WinForms
                ' MonthCalendar that this class builds on throws ArgumentOutOfRangeException for
                ' such a size.
                MyBase.CalendarDimensions = New Size(Math.Max(1, value.Width), Math.Max(1, value.Height))
            End Set
        End Property

        Public Property ShowClearButton() As Boolean
            Get
                Return _showClearButton
            End Get
            Set(ByVal value As Boolean)
                _showClearButton = value
            End Set
        End Property

        Public Property ShowTodayButton() As Boolean
            Get
                Return _showTodayButton
            End Get
            Set(ByVal value As Boolean)
                _showTodayButton = value
            End Set
        End Property

        Public ReadOnly Property UIStrings() As UIStringCollection
            Get
                Return _uiStrings
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Settings of the number box's calculator; stored.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class DropDownCalculator
        Private _accessibleDescription As String = ""
        Private _accessibleName As String = ""
        Private _backgroundImage As Image
        Private _buttonFlatStyle As FlatStyle = FlatStyle.Standard
        Private _displayFormat As String = ""
        Private _storedFormat As String = ""
        Private _font As Font
        Private _formatOnClose As Boolean = True
        Private _rightToLeft As RightToLeft = RightToLeft.No
        Private ReadOnly _uiStrings As New UIStringCollection()

        Public Property AccessibleDescription() As String
            Get
                Return _accessibleDescription
            End Get
            Set(ByVal value As String)
                _accessibleDescription = value
            End Set
        End Property

        Public Property AccessibleName() As String
            Get
                Return _accessibleName
            End Get
            Set(ByVal value As String)
                _accessibleName = value
            End Set
        End Property

        Public Property BackgroundImage() As Image
            Get
                Return _backgroundImage
            End Get
            Set(ByVal value As Image)
                _backgroundImage = value
            End Set
        End Property

        Public Property ButtonFlatStyle() As FlatStyle
            Get
                Return _buttonFlatStyle
            End Get
            Set(ByVal value As FlatStyle)
                _buttonFlatStyle = value
            End Set
        End Property

        Public Property DisplayFormat() As String
            Get
                Return _displayFormat
            End Get
            Set(ByVal value As String)
                _displayFormat = value
            End Set
        End Property

        Public Property StoredFormat() As String
            Get
                Return _storedFormat
            End Get
            Set(ByVal value As String)
                _storedFormat = value
            End Set
        End Property

        Public Property Font() As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
            End Set
        End Property

        Public Property FormatOnClose() As Boolean
            Get
                Return _formatOnClose
            End Get
            Set(ByVal value As Boolean)
                _formatOnClose = value
            End Set
        End Property

        Public Property RightToLeft() As RightToLeft
            Get
                Return _rightToLeft
            End Get
            Set(ByVal value As RightToLeft)
                _rightToLeft = value
            End Set
        End Property

        Public ReadOnly Property UIStrings() As UIStringCollection
            Get
                Return _uiStrings
            End Get
        End Property
    End Class

End Namespace
