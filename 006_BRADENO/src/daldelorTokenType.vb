' Configures an inherited CaltaVik.DataForm for token types when its initialization event fires,
' setting navigation buttons, the token type adapter as parent source, and a lookup of active
' clients.
Imports System.Data.SqlClient
Public Class daldelorTokenType
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region
    Private Sub daldelorTokenType__InitializeDataForm() Handles MyBase._InitializeDataForm

        'BINDINGS AND NAVIBUTTONS...
        Me.SetNaviButtons(True, True, True, True, False, False, True)
        Me.SetParentDataSource(Me.TokenTypeDA, "tokentype_Name", "tokentype_SysActive=1")
        ' Inactive clients are left out of this lookup, and the rows are loaded into
        ' TokenTypeDS1.istClient sorted by client_Name.
        Me.AddAssistantView("SELECT client_UniId, client_TechId, client_Name " & _
            "FROM istClient " & _
            "WHERE client_SysActive=1 " & _
            "ORDER BY client_Name", Me.TokenTypeDS1.istClient, "--- Üres ---", 2)
    End Sub

End Class
