''' <summary>
''' Messages shown by name; each is an istMessage id for Globals.GetMessage.
''' </summary>
Public Class Messages

    Public Enum MessageTypes
        CantChangeUserWhenFormIsOpen = 80
        CantChangeUserWhenFormIsOpenCaption = 81
        QuestionContinue = 1000
        QuestionCaption = 1001
    End Enum

End Class
