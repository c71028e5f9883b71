''' <summary>
''' Holds the values passed to payment and invoice tools. String fields start as "" rather than
''' Nothing, and numbers start at 0.
''' </summary>
Public Class FinanceToolInitClass
  Private _Name As String = ""
  Private _PositionNumber As String = ""
  Private _Reservation As ReservationClass
  Private _ReservationNumber As String = ""
  Private _InvoiceNumber As String = ""
  Private _InvoiceType As String = ""
  Private _PriceSum As Double
  Private _Payed As Double
  Private _CurrencyUniId As Integer
  Private _CallFormName As String = ""
  Private _ID As Integer
  Private _PaymentModeUniId As Integer
  Private _ReservationType As Short = 0
  Private _InvoiceableSum As Double
  Private _SumEnabled As Boolean = True
  Private _CurrencyLock As Boolean = False
  Private _CashreceiptItemPattern As String = ""


  ''' <summary>
  ''' Only ID is set here. Every other field keeps its initializer, so SumEnabled is True,
  ''' CurrencyLock is False and the money fields are 0.
  ''' </summary>
  Public Sub New(ByVal id As Integer)
    _ID = id
  End Sub

  ''' <summary>
  ''' res must not be Nothing. Its ResTechId becomes the ID, and only this constructor sets
  ''' Reservation.
  ''' </summary>
  Public Sub New(ByVal res As ReservationClass)
    ' VB requires the chained constructor call to be the first statement, so ResTechId is read
    ' before _Reservation is assigned. Name, PriceSum and the other values are not copied from res
    ' and keep their defaults.
    MyClass.New(res.ResTechId)
    _Reservation = res
  End Sub

  ''' <summary>
  ''' ReservationType keeps its default of 0 when this overload is used.
  ''' </summary>
  Public Sub New(ByVal Name As String, ByVal PositionNumber As String, ByVal PriceSum As Double, ByVal Payed As Double, ByVal CurrencyUniId As Integer, ByVal CallFormName As String, ByVal ID As Integer, ByVal PaymentModeUniId As Integer)
    ' The value constructors do not chain to one another; each assigns its fields directly. String
    ' arguments are stored as passed, so a Nothing argument replaces the "" default.
    _PaymentModeUniId = PaymentModeUniId
    _Name = Name
    _PositionNumber = PositionNumber
    _PriceSum = PriceSum
    _Payed = Payed
    _CurrencyUniId = CurrencyUniId
    _CallFormName = CallFormName
    _ID = ID
  End Sub

  Public Sub New(ByVal Name As String, ByVal PositionNumber As String, ByVal PriceSum As Double, ByVal Payed As Double, ByVal CurrencyUniId As Integer, ByVal CallFormName As String, ByVal ID As Integer, ByVal PaymentModeUniId As Integer, ByVal ReservationType As Short)
    ' This differs from the eight-argument overload only by also storing ReservationType.
    _PaymentModeUniId = PaymentModeUniId
    _Name = Name
    _PositionNumber = PositionNumber
    _PriceSum = PriceSum
    _Payed = Payed
    _CurrencyUniId = CurrencyUniId
    _CallFormName = CallFormName
    _ID = ID
    _ReservationType = ReservationType
  End Sub

  ''' <summary>
  ''' Only this overload sets InvoiceableSum. The other constructors leave it at 0.
  ''' </summary>
  Public Sub New(ByVal Name As String, ByVal PositionNumber As String, ByVal PriceSum As Double, ByVal Payed As Double, ByVal CurrencyUniId As Integer, ByVal CallFormName As String, ByVal ID As Integer, ByVal PaymentModeUniId As Integer, ByVal ReservationType As Short, ByVal InvoiceableSum As Double)
    ' This adds the tenth argument on top of the nine-argument overload. Every other field not
    ' listed here keeps its initializer.
    _PaymentModeUniId = PaymentModeUniId
    _Name = Name
    _PositionNumber = PositionNumber
    _PriceSum = PriceSum
    _Payed = Payed
    _CurrencyUniId = CurrencyUniId
    _CallFormName = CallFormName
    _ID = ID
    _ReservationType = ReservationType
    _InvoiceableSum = InvoiceableSum
  End Sub

  ''' <summary>
  ''' No constructor sets this pattern; it changes only through this setter and otherwise stays "".
  ''' </summary>
  Public Property CashreceiptItemPattern() As String
    Get
      Return _CashreceiptItemPattern
    End Get
    Set(ByVal Value As String)
      _CashreceiptItemPattern = Value
    End Set
  End Property

  ''' <summary>
  ''' Read-only. It stays Nothing unless the ReservationClass constructor was used.
  ''' </summary>
  Public ReadOnly Property Reservation() As ReservationClass
    Get
      Return _Reservation
    End Get
  End Property

  ''' <summary>
  ''' Any Short is accepted; the class gives no meaning to particular values.
  ''' </summary>
  Public Property ReservationType() As Short
    Get
      Return _ReservationType
    End Get
    Set(ByVal Value As Short)
      _ReservationType = Value
    End Set
  End Property

  Public Property Name() As String
    Get
      Return _Name
    End Get
    Set(ByVal Value As String)
      _Name = Value
    End Set
  End Property

  Public Property PositionNumber() As String
    Get
      Return _PositionNumber
    End Get
    Set(ByVal Value As String)
      _PositionNumber = Value
    End Set
  End Property

  Public Property PriceSum() As Double
    Get
      Return _PriceSum
    End Get
    Set(ByVal Value As Double)
      _PriceSum = Value
    End Set
  End Property

  ''' <summary>
  ''' No check ties Payed to PriceSum or InvoiceableSum, so a payment larger than the price, or a
  ''' negative one, is stored unchanged.
  ''' </summary>
  Public Property Payed() As Double
    Get
      Return _Payed
    End Get
    Set(ByVal Value As Double)
      _Payed = Value
    End Set
  End Property

  Public Property CurrencyUniId() As Integer
    Get
      Return _CurrencyUniId
    End Get
    Set(ByVal Value As Integer)
      _CurrencyUniId = Value
    End Set
  End Property

  Public Property CallFormName() As String
    Get
      Return _CallFormName
    End Get
    Set(ByVal Value As String)
      _CallFormName = Value
    End Set
  End Property

  ''' <summary>
  ''' This setter can change ID after construction, so ID can later differ from
  ''' Reservation.ResTechId.
  ''' </summary>
  Public Property ID() As Integer
    Get
      Return _ID
    End Get
    Set(ByVal Value As Integer)
      _ID = Value
    End Set
  End Property

  Public Property PaymentModeUniId() As Integer
    Get
      Return _PaymentModeUniId
    End Get
    Set(ByVal Value As Integer)
      _PaymentModeUniId = Value
    End Set
  End Property

  ''' <summary>
  ''' ReservationNumber, InvoiceNumber and InvoiceType are set by no constructor, only through their
  ''' setters. They remain "" until a caller assigns them.
  ''' </summary>
  Public Property ReservationNumber() As String
    Get
      Return _ReservationNumber
    End Get
    Set(ByVal Value As String)
      _ReservationNumber = Value
    End Set
  End Property

  Public Property InvoiceNumber() As String
    Get
      Return _InvoiceNumber
    End Get
    Set(ByVal Value As String)
      _InvoiceNumber = Value
    End Set
  End Property

  Public Property InvoiceType() As String
    Get
      Return _InvoiceType
    End Get
    Set(ByVal Value As String)
      _InvoiceType = Value
    End Set
  End Property

  ''' <summary>
  ''' This setter lets callers of the other constructors supply the sum after construction.
  ''' </summary>
  Public Property InvoiceableSum() As Double
    Get
      Return _InvoiceableSum
    End Get
    Set(ByVal value As Double)
      _InvoiceableSum = value
    End Set
  End Property

#Region " Extra property SumEnabled "
  ''' <summary>
  ''' This is the only Boolean field that starts as True, and no constructor changes it.
  ''' </summary>
  Public Property SumEnabled() As Boolean
    Get
      Return _SumEnabled
    End Get
    Set(ByVal Value As Boolean)
      _SumEnabled = Value
    End Set
  End Property
#End Region

#Region " Extra property CurrencyLock "
  ''' <summary>
  ''' It starts False and changes only through this setter.
  ''' </summary>
  Public Property CurrencyLock() As Boolean
    Get
      Return _CurrencyLock
    End Get
    Set(ByVal Value As Boolean)
      _CurrencyLock = Value
    End Set
  End Property
#End Region

  ''' <summary>
  ''' On an instance built without a reservation, _Reservation is Nothing, so reading this throws
  ''' NullReferenceException.
  ''' </summary>
  Public ReadOnly Property ReservationDateTo() As Date
    Get
      ' The date is read from the reservation on each access rather than stored here, so it
      ' follows later changes to that ReservationClass instance.
      Return _Reservation.ResDateTo
    End Get
  End Property

End Class
