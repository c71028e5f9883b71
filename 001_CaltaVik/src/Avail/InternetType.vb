' Two internet contact kinds, Mail 0 and WebPage 1; the later names are aliases of those two.
Namespace Avail
Public Enum InternetType
    Mail
    WebPage
    Email = Mail
    Homepage = WebPage
    Web = WebPage
End Enum
End Namespace
