' Four phone kinds valued 0 to 3; the later names alias them, so Fixed equals Home.
Namespace Avail
Public Enum PhoneType
    Mobile
    Home
    Work
    Fax
    MOBIL = Mobile
    Phone = Home
    LAN = Home
    Fixed = Home
    Business = Work
End Enum
End Namespace
