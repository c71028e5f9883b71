''' <summary>
''' Edits catalog records bound through CatalogDA, with two lookup lists filled from active travel
''' conditions and catalog types. Context-menu commands load or clear the catalog picture and link
''' or unlink a partner client; a client row pasted back into the form fills the current record's
''' client name and TechId. On save, the name, code, type and dates are checked, and an
''' ErrorProvider marker is set for each faulty field; the Validated and Canceled handlers only ever
''' clear those markers. The picture column is stored as bytes and turned into a Bitmap by a Format
''' handler attached to the binding at load time.
''' </summary>
Public Class daldelorCatalog

    Inherits CaltaVik.DataForm

    Private Sub daldelorCatalog__InitializeDataForm() Handles MyBase._InitializeDataForm

        SetNaviButtons(True, True, True, False, False, False, True)

        SetParentDataSource(CatalogDA, "catalog_Name", "")

        ' Both lists draw only rows whose SysActive flag is 1, ordered by name, and load them into
        ' their own tables of CatalogDS.
        AddAssistantView("Select travcond_UniId, travcond_Name FROM istTravelCondition WHERE travcond_SysActive = 1 ORDER BY travcond_name", CatalogDS.istTravelCondition, "--- Üres ---", 1)
        AddAssistantView("Select cattype_UniId, cattype_Name FROM istCatalogType WHERE cattype_SysActive = 1 ORDER BY cattype_name", CatalogDS.istCatalogType, "--- Üres ---", 1)

    End Sub


    Private Sub daldelorCatalog__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged

        Select Case FormState

            ' Focus moves to the name field only in add, search and modify states; every other
            ' state leaves focus where it is.
            Case CaltaVik.Enums.FormStates.csAddNew, CaltaVik.Enums.FormStates.csSearch, CaltaVik.Enums.FormStates.csModify

                c_catalog_Name.Focus()

        End Select

    End Sub

#Region "CONTEXTMENU"
    Private Sub Insert_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Insert_Command.Click

        Dim partner_client As Finance.daldelorClient

        ' The case is chosen by the name of the control the menu was opened on, so renaming
        ' catalog_Image or PartnerBTN quietly stops its branch from running.
        Select Case e.ContextInfo.Source.Name

            Case "catalog_Image"
                _OpenFileDialog.Filter = "Kép fájlok (*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF|Minden fájl (*.*)|*.*"
                If _OpenFileDialog.ShowDialog() = DialogResult.OK AndAlso _OpenFileDialog.FileName.Length <> 0 Then
                    ' Reading all bytes first and decoding from a memory stream means the bitmap
                    ' does not keep the chosen file open.
                    Dim Image As Bitmap = New Bitmap(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(_OpenFileDialog.FileName)))
                    Dim OldImage As System.Drawing.Image = catalog_Image.Image
                    catalog_Image.Image = Image
                    ' The old image is disposed only after the swap, and never when it is the
                    ' shared EmptyPicture image, which PictureFormat hands out for every record
                    ' without a picture.
                    If OldImage IsNot Nothing AndAlso OldImage IsNot Me.EmptyPicture.Image Then OldImage.Dispose()
                End If

            Case "PartnerBTN"

                partner_client = New Finance.daldelorClient(CaltaVik.Enums.ClientType.Partner, CaltaVik.Enums.FormTypes.Lookup)
                ' The lookup client form opens through the MDI parent with this form as its
                ' caller.
                Me.MdiParent.FormBirth(partner_client, Me)

        End Select

    End Sub

    Private Sub Delete_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Delete_Command.Click

        Select Case e.ContextInfo.Source.Name

            Case "catalog_Image"
                catalog_Image.Image = EmptyPicture.Image

            Case "PartnerBTN"
                'felhasználó neve
                ParentTableCM.Current("client_Name") = ""
                ' Zero stands for no linked client; the shown name and the key are reset together
                ' so they stay consistent, and Refresh pushes the edited row back to the bound
                ' controls.
                ParentTableCM.Current("catalog_client_TechId") = 0
                ParentTableCM.Refresh()

        End Select

    End Sub

#End Region

#Region "PASTE"

    Private Sub daldelorCatalog__Paste(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles MyBase._Paste

        ParentTableCM.Current.Item("client_Name") = e.DataRowView("client_Name")
        ' The pasted row's client_TechId is stored under this record's own key column,
        ' catalog_client_TechId.
        ParentTableCM.Current.Item("catalog_client_TechId") = e.DataRowView("client_TechId")
        ParentTableCM.Refresh()

    End Sub

#End Region

#Region "SAVE"

    ''' <summary>
    ''' Every check runs even after an earlier one fails, so all faulty fields get their marker in
    ''' one pass; any failure sets e.Cancel.
    ''' </summary>
    Private Sub daldelorCatalog__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save

        If c_catalog_Name.Text = "" Then

            ErrorProvider.SetError(c_catalog_Name, CaltaVik.Globals.GetMessage(5))
            e.Cancel = True

        ElseIf Me.FormState = CaltaVik.Enums.FormStates.csAddNew AndAlso CaltaVik.Globals.ExecuteScalar("SELECT COUNT(*) FROM istCatalog WHERE catalog_SysActive = 1 AND catalog_Name = '" & Replace(c_catalog_Name.Text, "'", "''") & "'", Nothing, False) > 0 Then

            ' The duplicate count runs only when adding, with quotes doubled, so O'Hara is sent as
            ' 'O''Hara'; in modify state a record may keep its own name.
            ErrorProvider.SetError(c_catalog_Name, CaltaVik.Globals.GetMessage(181))
            e.Cancel = True

        Else

            ErrorProvider.SetError(c_catalog_Name, "")

        End If

        If c_catalog_Code.Text = "" Then

            ErrorProvider.SetError(c_catalog_Code, CaltaVik.Globals.GetMessage(6))
            e.Cancel = True

        ElseIf Me.FormState = CaltaVik.Enums.FormStates.csAddNew AndAlso CaltaVik.Globals.ExecuteScalar("SELECT COUNT(*) FROM istCatalog WHERE catalog_SysActive = 1 AND catalog_Code = '" & Replace(c_catalog_Code.Text, "'", "''") & "'", Nothing, False) > 0 Then

            ' Same rule as for the name: codes must be unique among active catalogs, checked only
            ' when adding.
            ErrorProvider.SetError(c_catalog_Code, CaltaVik.Globals.GetMessage(182))
            e.Cancel = True

        Else

            ErrorProvider.SetError(c_catalog_Code, "")

        End If

        ' A selected value of 0 counts as no catalog type chosen.
        If n_catalog_cattype_UniId.SelectedValue = 0 Then

            ErrorProvider.SetError(n_catalog_cattype_UniId, CaltaVik.Globals.GetMessage(192))
            e.Cancel = True

        Else

            ErrorProvider.SetError(n_catalog_cattype_UniId, "")

        End If


        ' Both dates share one marker, placed on DateFrom, and it is raised if either text is
        ' empty.
        If catalog_DateFrom.Text = "" Or catalog_DateTo.Text = "" Then

            ErrorProvider.SetError(catalog_DateFrom, CaltaVik.Globals.GetMessage(7))
            e.Cancel = True

        Else

            ErrorProvider.SetError(catalog_DateFrom, "")

        End If

    End Sub

    Private Sub c_catalog_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_catalog_Name.Validated

        ' The marker is only cleared here, never set. Because And does not short-circuit, the
        ' count query also runs when the name is empty.
        If c_catalog_Name.Text <> "" And CaltaVik.Globals.ExecuteScalar("SELECT COUNT(*) FROM istCatalog WHERE catalog_SysActive = 1 AND catalog_Name = '" & Replace(c_catalog_Name.Text, "'", "''") & "'", Nothing, False) = 0 Then

            ErrorProvider.SetError(c_catalog_Name, "")

        End If

    End Sub

    Private Sub c_catalog_Code_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_catalog_Code.Validated

        ' Same clearing rule as the name: a non-empty code not used by any active catalog.
        If c_catalog_Code.Text <> "" And CaltaVik.Globals.ExecuteScalar("SELECT COUNT(*) FROM istCatalog WHERE catalog_SysActive = 1 AND catalog_Code = '" & Replace(c_catalog_Code.Text, "'", "''") & "'", Nothing, False) = 0 Then

            ErrorProvider.SetError(c_catalog_Code, "")

        End If

    End Sub

    Private Sub catalog_DateFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles catalog_DateFrom.Validated

        ' Leaving DateFrom clears the shared date marker only once both dates are filled.
        If catalog_DateFrom.Text <> "" And catalog_DateTo.Text <> "" Then

            ErrorProvider.SetError(catalog_DateFrom, "")

        End If

    End Sub

#End Region

#Region "DELETE"

    Private Sub daldelorCatalog__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete

        ' Only the confirmation text is set here.
        e.ConfirmMessage = CaltaVik.Globals.GetMessage(9)

    End Sub

#End Region

    Private Sub daldelorCatalog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'formatter rendelése a bindinghoz
        Dim PictureBinding As Binding = New Binding("Image", Me.ParentView, "catalog_Image")
        ' Format turns the stored byte array into a Bitmap each time the binding pushes the column
        ' value to the picture box.
        AddHandler PictureBinding.Format, AddressOf PictureFormat
        catalog_Image.DataBindings.Add(PictureBinding)
    End Sub

    Private Sub PictureFormat(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)

        If Not IsDBNull(e.Value) Then

            'bájtok
            Dim myBytes As Byte() = CType(e.Value, Byte())
            'Stream
            Dim myStream As New System.IO.MemoryStream()
            'Write metódus haldálokban byte a kezdő, vég byte*hossz, Ezt a byte type tömb hossza szolgáltatja.
            myStream.Write(myBytes, 0, myBytes.Length)
            ' Write leaves the position at the end, and the Bitmap reads from the current
            ' position, so the stream must be rewound first.
            myStream.Position = 0

            'Az utolsó lépésben a stream-be írt képet kiolvassuk
            Dim myImage As Bitmap = New Bitmap(myStream)
            'Ha megvan a feltöltött stream-ből kép, értékül adjuk a binding számára
            e.Value = myImage

            'A stream-et nem zárjuk le, mert a Bitmap-nek a teljes élettartama alatt szüksége van rá.

        Else
            ' A DBNull column shows the shared empty picture, which is why the image handlers
            ' never dispose that one.
            e.Value = Me.EmptyPicture.Image
        End If


    End Sub

    ''' <summary>
    ''' Cancel clears all four markers that the save checks can set.
    ''' </summary>
    Private Sub daldelorCatalog__Canceled() Handles MyBase._Canceled

        ErrorProvider.SetError(c_catalog_Name, "")
        ErrorProvider.SetError(c_catalog_Code, "")
        ErrorProvider.SetError(catalog_DateFrom, "")
        ErrorProvider.SetError(n_catalog_cattype_UniId, "")

    End Sub

    Private Sub n_catalog_cattype_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_catalog_cattype_UniId.Validated

        ' As with name and code, only clearing happens here; 0 is still the no-type value.
        If n_catalog_cattype_UniId.SelectedValue <> 0 Then

            ErrorProvider.SetError(n_catalog_cattype_UniId, "")

        End If

    End Sub

    Private Sub daldelorCatalog__AddNew() Handles MyBase._AddNew

        ' Each checkbox is enabled only when its own module and the Travelmaking module are both
        ' on.
        catalog_B2B.Enabled = CaltaVik.Globals.EnabledModules.B2B And CaltaVik.Globals.EnabledModules.Travelmaking
        catalog_B2C.Enabled = CaltaVik.Globals.EnabledModules.B2C And CaltaVik.Globals.EnabledModules.Travelmaking

    End Sub

    Private Sub daldelorCatalog__Modify() Handles MyBase._Modify

        ' Editing an existing record applies the same module rule as adding one.
        catalog_B2B.Enabled = CaltaVik.Globals.EnabledModules.B2B And CaltaVik.Globals.EnabledModules.Travelmaking
        catalog_B2C.Enabled = CaltaVik.Globals.EnabledModules.B2C And CaltaVik.Globals.EnabledModules.Travelmaking

    End Sub

End Class
