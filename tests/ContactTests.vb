Imports ServiceCenter

Public Class ContactTests
    ''' <summary>
    ''' Three contacts inserted as Zeta/Zed, Acme/Ann, Beta/Mia; the tests expect the selection grid
    ''' to hold Acme's Ann at row 1, while Show Contact Details lists them sorted by first name.
    ''' </summary>
    Private Const Contacts As String = "INSERT INTO tblContactBook (CompanyName, FirstName, LastName, PhoneNumber, MobileNumber, EmailAddress, City, Pincode, LocalAddress) VALUES " &
        "('Zeta', 'Zed', 'Z', '1', '2', 'z@z', 'Pune', '411', 'Road 1'), ('Acme', 'Ann', 'A', '3', '4', 'a@a', 'Delhi', '110', 'Road 2'), " &
        "('Beta', 'Mia', 'M', '5', '6', 'm@m', 'Agra', '282', 'Road 3')"

    ''' <summary>
    ''' Reads one column of every grid row as text; each cell in that column must hold a value,
    ''' since ToString is called on it directly.
    ''' </summary>
    Private Shared Function Rows(grid As DataGridView, column As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(column).Value.ToString()).ToArray()
    End Function

    ' Opens a new sheet and its Select Contact link.
    Private Shared Function SelectContact(app As App) As frmSelectContact
        app.Main.NewSheetToolStripMenuItem.PerformClick()
        Dim link = App.Forms.frmNewSheet.llSelectContact
        ' LinkLabel has no PerformClick, so its protected OnLinkClicked is raised with the label's
        ' first link, as a user's click does.
        App.Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Return App.Forms.frmSelectContact
    End Function

    <Fact>
    Public Sub SelectCopiesTheContactIntoTheNewSheetAfterYes()
        Using app As New App(Contacts, "INSERT INTO tblContactBook (CompanyName, FirstName) VALUES ('Solo', 'Sam')")
            Dim pick = Sub(row As Integer)
                           Dim dialog = App.Forms.frmSelectContact
                           ' Column 1 is used because the grid keeps column 0 hidden, and a
                           ' DataGridView won't take a cell of a hidden column as its CurrentCell.
                           dialog.dgv_sc_details.CurrentCell = dialog.dgv_sc_details.Rows(row).Cells(1)
                           dialog.btn_sc_select.PerformClick()
                       End Sub
            app.Do(Sub()
                       ' Four rows are the three contacts plus Solo; the sheet's contact group
                       ' stays disabled until a contact is copied in.
                       Assert.Equal(4, SelectContact(app).dgv_sc_details.RowCount)
                       Assert.False(App.Forms.frmNewSheet.gbContactDetails.Enabled)
                   End Sub)
            ' No to the confirmation and OK to the box after it are expected to leave the dialog
            ' open for another pick.
            app.Do(Sub() pick(1), DialogResult.No, DialogResult.OK)
            app.Do(Sub() Assert.True(App.Forms.frmSelectContact.Visible))
            ' Yes copies row 1, Acme's Ann, into the sheet and is expected to close the dialog.
            app.Do(Sub() pick(1), DialogResult.Yes)
            app.Do(Sub()
                       Dim sheet = App.Forms.frmNewSheet
                       Assert.Equal({"Acme", "Ann", "A", "3", "4", "a@a", "Delhi", "110", "Road 2"},
                                    {sheet.txtCDComp.Text, sheet.txtCDFName.Text, sheet.txtCDLName.Text, sheet.txtCDPhone.Text, sheet.txtCDMobile.Text, sheet.txtCDEmail.Text, sheet.txtCDCity.Text, sheet.txtCDPincode.Text, sheet.txtCDAddress.Text})
                       Assert.True(sheet.gbContactDetails.Enabled)
                       Assert.Empty(Application.OpenForms.OfType(Of frmSelectContact)())
                   End Sub)
            ' A contact stored with empty fields copies them as empty text.
            app.Do(Sub() SelectContact(app))
            ' Row 3 is Solo, stored with only its company and first name.
            app.Do(Sub() pick(3), DialogResult.Yes)
            app.Do(Sub() Assert.Equal({"Solo", "Sam", ""}, {App.Forms.frmNewSheet.txtCDComp.Text, App.Forms.frmNewSheet.txtCDFName.Text, App.Forms.frmNewSheet.txtCDEmail.Text}))
        End Using
    End Sub

    <Fact>
    Public Sub SearchNarrowsByCompanyFirstNameAndCity()
        Using app As New App(Contacts)
            app.Do(Sub()
                       Dim dialog = SelectContact(app)
                       Assert.False(dialog.txt_sc_search.Enabled)
                       ' Indexed to match search-by choices 1 to 3, entry 0 unused since the
                       ' search box is disabled before a choice is made; each text fits one
                       ' contact only (cm in Acme, mi in Mia, pun in Pune), so the search matches
                       ' anywhere in the field and ignores case.
                       Dim texts = {"", "cm", "mi", "pun"}
                       Dim expected = {"", "Ann", "Mia", "Zed"}
                       For index = 1 To 3
                           dialog.cb_sc_search_by.SelectedIndex = index
                           dialog.txt_sc_search.Text = texts(index)
                           Assert.Equal({expected(index)}, Rows(dialog.dgv_sc_details, 2))
                           Assert.False(dialog.dgv_sc_details.Columns(0).Visible)
                           Assert.Equal("First Name", dialog.dgv_sc_details.Columns(2).HeaderText)
                       Next
                       ' Select on a search that found nothing asks no confirmation (the Yes would answer one):
                       ' its one box says Operation Cancelled, and the dialog stays open.
                       dialog.txt_sc_search.Text = "none"
                       dialog.btn_sc_select.PerformClick()
                       Assert.True(dialog.Visible)
                   End Sub, DialogResult.Yes, DialogResult.OK)
        End Using
    End Sub

    <Fact>
    Public Sub AddNewContactStoresAllNineFields()
        Using app As New App()
            app.Do(Sub()
                       app.Main.AddNewContactToolStripMenuItem.PerformClick()
                       Dim form = App.Forms.frmAddContact
                       ' Filled v0 to v8 in the table's column order, so the joined row below
                       ' shows each value in its own column.
                       Dim boxes = {form.txt_cb_cname, form.txt_cb_fname, form.txt_cb_lname, form.txt_cb_pno, form.txt_cb_mno, form.txt_cb_email, form.txt_cb_city, form.txt_cb_pin, form.txt_cb_address}
                       For index = 0 To boxes.Length - 1
                           boxes(index).Text = "v" & index
                       Next
                       form.btn_cb_save.PerformClick()
                   End Sub, DialogResult.OK)
            ' SQLite's || operator joins the nine columns, so the one expected string checks both
            ' the row count and every field.
            Assert.Equal({"v0|v1|v2|v3|v4|v5|v6|v7|v8"}, App.Query("SELECT CompanyName || '|' || FirstName || '|' || LastName || '|' || PhoneNumber || '|' || MobileNumber || '|' || EmailAddress || '|' || City || '|' || Pincode || '|' || LocalAddress FROM tblContactBook"))
        End Using
    End Sub

    <Fact>
    Public Sub ShowContactDetailsListsByFirstNameWithTheKeyHidden()
        Using app As New App(Contacts)
            app.Do(Sub()
                       app.Main.ShowContactDetailsToolStripMenuItem.PerformClick()
                       Dim grid = App.Forms.frmShowContact.dgv_vc_details
                       ' Inserted as Zed, Ann, Mia, so this order comes from sorting on first
                       ' name; column 0 holds the hidden key.
                       Assert.Equal({"Ann", "Mia", "Zed"}, Rows(grid, 2))
                       Assert.False(grid.Columns(0).Visible)
                   End Sub)
        End Using
    End Sub
End Class
