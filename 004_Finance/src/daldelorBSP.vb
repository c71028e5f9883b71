Public Class daldelorBSP
    Inherits CaltaVik.DataForm

#Region "Manual designer code"
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub
#End Region

#Region "Handlers"
    Private Sub btImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImport.Click
        ofdImport.Filter = "Szövegfájlok (*.txt)|*.txt|Minden fájl (*.*)|*.*"   ' kiterjesztések szűrése a kiiratott vagy keresett tartalom függvényében
        ofdImport.InitialDirectory = "Z:\Projektek\Projekt_CalsaNex\bsp\BSP_200407\BSP"  'alapértelmezett könyvtár beállítása
        ofdImport.Multiselect = True
        ' Clears the previous run's progress before a new selection.
        pbImport.Value = 0
        sbpImport.Text = ""
        If ofdImport.ShowDialog(Me) = DialogResult.OK Then
            ' All selected files go to one Bsp import; cancelling the dialog imports nothing.
            Dim b As New Bsp(Me, ofdImport.FileNames, Connection)
            b.ImportFiles()
        End If
    End Sub
#End Region

End Class
