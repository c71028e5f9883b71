Namespace Avail
''' <summary>
''' Implicit values run from 0 to 3, and Home is the default.
''' </summary>
Public Enum AddressType
    Home
    Post
    Invoice
    Work
    ' Names other screens use for the kinds above
    Levelezesi_cim = Post
    MailAddress = Post
    Address = Post
    ContAddress = Post
    Szemelyes_cim = Home
    HomeAddress = Home
    Residence = Home
    PremierResidence = Home
    Tartozkodasi_cim = Home
    Main = Home
    Countryagent = Invoice
    Szekhely = Work
    Seat = Work
    WorkAddress = Work
    Seller = Work
    Sales = Work
    ''' <summary>An address marked as none of the kinds.</summary>
    Undefined = 4
    Ismeretlen = Undefined
End Enum
End Namespace
