''' <summary>
''' Holds one text in Hungarian, German and English, all set together by the constructor. Because it
''' is a structure, an unconstructed Message has all three strings Nothing, and assignment copies
''' it.
''' </summary>
Public Structure Message
	Private _MessageHUN As String
	Private _MessageGER As String
	Private _MessageENG As String

	Sub New(ByVal MessageHUN As String, ByVal MessageGER As String, ByVal MessageENG As String)
		Me._MessageHUN = MessageHUN
		Me._MessageGER = MessageGER
		Me._MessageENG = MessageENG
	End Sub

	Public ReadOnly Property Hungarian() As String
		Get
			Return Me._MessageHUN
		End Get
	End Property

	Public ReadOnly Property German() As String
		Get
			Return Me._MessageGER
		End Get
	End Property

	Public ReadOnly Property English() As String
		Get
			Return Me._MessageENG
		End Get
	End Property
End Structure
