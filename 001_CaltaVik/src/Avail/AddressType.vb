Namespace Avail
''' <summary>
''' Implicit values run from 0 to 3, and Home is the default.
''' </summary>
Public Enum AddressType
    Home
    Post
    Invoice
    Work
End Enum
End Namespace
