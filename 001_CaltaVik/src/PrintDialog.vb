' A modal dialog that sends a Crystal Reports document, handed to the constructor, to a printer
' the user picks, with a paper tray, copy count and optional page range. Load fills the printer
' list and preselects the default printer and tray. Choosing a printer refills the tray list from
' the shared objPrint settings object. The print button checks the range, copies the printer name
' and matching tray kind into the report's print options, and then prints. It sets DialogResult to
' OK on success or Cancel on any error, and closes the form on every path.
Partial Public Class PrintDialog

    'Változók 
    Dim ReportDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
    'Nyomtatás beállításokra elérhetőég
    Dim objPrint As New System.Drawing.Printing.PrinterSettings
    'Alapértelmezett nyomtató és tálca
    Dim DefaultPrinter As String = objPrint.PrinterName 'alapértelmezett nyomtató
    ''' <summary>
    ''' Captured on Load once a printer is known to exist, before the printer selection handler changes
    ''' objPrint.PrinterName.
    ''' </summary>
    Dim DefaultTray As Drawing.Printing.PaperSource 'alapértelmezett tálca

    'Konstruktor
    Public Sub New(ByVal ReportDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' The passed report is kept by reference, and its PrintOptions are later changed directly
        ' when the user prints.
        MyBase.New()

        'Report objektum feltöltése
        Me.ReportDocument = ReportDocument

        'Erre a hívásra van szükség a Windows űrlap varázsoló számára.
        InitializeComponent()

    End Sub

    'Nyomtatók feltőltése
    Private Sub PrintDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataForm.BesideArrows(Issues)

        'Nyomtatók és tálcák feltőltése
        Dim PrinterName As String

        'Nyomtatók feltöltése
        For Each PrinterName In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Me.PrintersCB.Items.Add(PrinterName)
        Next
        'Tálcák feltőltése
        If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            MsgBox("Nincs nyomtató telepítve! Kérem ellenőrizze!", MsgBoxStyle.Exclamation, "Hiba")
            Exit Sub
        End If
        ' The tray is read only after the zero-printer check, so Load returns before either combo
        ' box is preselected when no printer exists.
        Me.DefaultTray = objPrint.DefaultPageSettings.PaperSource

        ' When the name matches an item, setting Text selects it, which runs SelectedIndexChanged
        ' and fills SourcesCB before the next line picks the default tray by name.
        Me.PrintersCB.Text = Me.DefaultPrinter
        Me.SourcesCB.Text = Me.DefaultTray.SourceName

    End Sub

    'Radió gombok eltüntetése, kicsinálása/bekapcsolása
    Private Sub ThisPages_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThisPages.CheckedChanged
        ' The page boxes are editable only in "these pages" mode, the only mode in which
        ' OKBTN_Click reads them.
        Me.PageFrom.Enabled = Me.ThisPages.Checked
        Me.PageTo.Enabled = Me.ThisPages.Checked
    End Sub

    'Nyomtatás gomb lenyomása
    Private Sub OKBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKBTN.Click
        'Nyomtató beállítások
        Try
            'Tartomány vizsgálása, ha aktív
            If Me.ThisPages.Checked Then
                'Tartomány megadott-e
                If Me.PageFrom.Text = "" Or Me.PageTo.Text = "" Then
                    MsgBox("Kérem adja meg a nyomtatási tartományt!", MsgBoxStyle.Exclamation, "Hiba")
                    Exit Sub
                End If
                ' The empty check runs first, so CInt never gets a blank box, and a range such as
                ' From=0 or To=0 is rejected here.
                If CInt(Me.PageFrom.Text) = 0 Or CInt(Me.PageTo.Text) = 0 Then
                    MsgBox("Kérem adja meg a nyomtatási tartományt!", MsgBoxStyle.Exclamation, "Hiba")
                    Exit Sub
                End If
            End If

            'Nyomtató név átállítása
            Me.ReportDocument.PrintOptions.PrinterName = Me.PrintersCB.Text
            'Tálca átállítása
            Dim PaperSources As Drawing.Printing.PaperSource
            ' The tray is matched by display name against objPrint's sources, which belong to the
            ' printer last selected. If no name matches, the report keeps its previous paper
            ' source.
            For Each PaperSources In Me.objPrint.PaperSources
                If PaperSources.SourceName = Me.SourcesCB.Text Then
                    'A tálca megtalálva, kilépés a ciklusból
                    Me.ReportDocument.PrintOptions.PaperSource = PaperSources.Kind
                    Exit For
                End If

            Next
        Catch ex As Exception
            MsgBox("Hiba nyomtatás közben!", MsgBoxStyle.Exclamation, "Hiba")
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Exit Sub
        End Try

        'Nyomtatás
        Try
            If Me.AllPages.Checked Then
                ' Start and end pages of 0 print the whole report, Issues supplies the copy count,
                ' and True collates the copies.
                Me.ReportDocument.PrintToPrinter(CType(Me.Issues.Value, Integer), True, 0, 0)
            Else
                ' For example, From=2 and To=5 prints pages 2 to 5 in each collated copy.
                Me.ReportDocument.PrintToPrinter(CType(Me.Issues.Value, Integer), True, CInt(Me.PageFrom.Text), CInt(Me.PageTo.Text))
            End If
            'Nyomtatva lett
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            MsgBox("Hiba nyomtatás közben!", MsgBoxStyle.Exclamation, "Hiba")
            Me.DialogResult = DialogResult.Cancel
        End Try

        'Ablak kilépése
        Me.Close()

    End Sub

    'Csak szám lehet a textbox-okban
    Private Sub PageFrom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PageFrom.KeyPress
        ' Control keys such as Backspace pass through so the box stays editable, while other
        ' non-digit keys are swallowed.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub
    Private Sub PageTo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PageTo.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    'Mégse gomblenyomása
    Private Sub CancelBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    'Tülcák feltöltése 
    Private Sub PrintersCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintersCB.SelectedIndexChanged
        ' Changing objPrint's printer changes the PaperSources it reports, so the tray names
        ' listed here match the ones searched in OKBTN_Click.
        Me.objPrint.PrinterName = CStr(Me.PrintersCB.SelectedItem)
        Me.SourcesCB.Items.Clear()
        Dim PaperSources As Drawing.Printing.PaperSource
        For Each PaperSources In Me.objPrint.PaperSources
            Me.SourcesCB.Items.Add(PaperSources.SourceName)
        Next
        ' The first tray is preselected, and a printer with no trays leaves SourcesCB empty.
        If Me.objPrint.PaperSources.Count > 0 Then Me.SourcesCB.SelectedIndex = 0
    End Sub

End Class
