Imports ServiceCenter

Public Class NewSheetTests
    ''' <summary>
    ''' One value in each lookup list and one known customer, Acme's Ann, whom the second test types
    ''' again.
    ''' </summary>
    Private Const Lists As String = "INSERT INTO tblEquiType VALUES ('Laptop'); INSERT INTO tblBrandName VALUES ('Dell'); " &
        "INSERT INTO tblRepairType VALUES ('Warranty'); INSERT INTO tblModelNo VALUES ('XPS13'); " &
        "INSERT INTO tblContactBook (CompanyName, FirstName) VALUES ('Acme', 'Ann')"

    ' Opens File > New Sheet and types the customer's company and first name.
    Private Shared Function NewSheet(app As App, company As String, firstName As String) As frmNewSheet
        ' Clicking the menu shows the sheet, so its default instance is read only afterwards.
        app.Main.NewSheetToolStripMenuItem.PerformClick()
        Dim sheet = App.Forms.frmNewSheet
        sheet.txtCDComp.Text = company
        sheet.txtCDFName.Text = firstName
        Return sheet
    End Function

    <Fact>
    Public Sub SaveStoresEveryFieldInItsColumnAndTheNewCustomer()
        Using app As New App(Lists)
            ' Run returns the sheet number read on the program's thread, to build the expected
            ' stored row.
            Dim sheetNo = app.Run(Function()
                                      Dim sheet = NewSheet(app, "Beta", "Bob")
                                      ' The state box lists eleven choices, and the equipment list
                                      ' holds the one seeded type.
                                      Assert.Equal(11, sheet.cbReState.Items.Count)
                                      Assert.Equal({"Laptop"}, sheet.cbEqType.Items.Cast(Of String)())
                                      ' The number is the moment the sheet opened, on the 24-hour clock.
                                      Assert.InRange(Date.ParseExact(sheet.txtSheetNo.Text, "'DRANETRA-'ddMMyyyyHHmmss", Nothing), Date.Now.AddSeconds(-5), Date.Now)
                                      ' Thirteen boxes get v0 to v12: the seven remaining customer
                                      ' fields, then six sheet fields; the stored row must show
                                      ' them in the same order.
                                      Dim boxes = {sheet.txtCDLName, sheet.txtCDPhone, sheet.txtCDMobile, sheet.txtCDEmail, sheet.txtCDCity, sheet.txtCDPincode, sheet.txtCDAddress,
                                                   sheet.txtSerialImei, sheet.txtEst, sheet.txtNonComp, sheet.txtAccDeli, sheet.txtDeReport, sheet.txtGenState}
                                      For index = 0 To boxes.Length - 1
                                          boxes(index).Text = "v" & index
                                      Next
                                      sheet.cbReType.Text = "Warranty"
                                      ' Index 0 is expected to be stored as Received.
                                      sheet.cbReState.SelectedIndex = 0
                                      sheet.cbEqType.Text = "Laptop"
                                      sheet.cbBrand.Text = "Dell"
                                      sheet.cbModel.Text = "XPS13"
                                      Return sheet.txtSheetNo.Text
                                  End Function)
            ' Sleeping outside Do leaves the program's thread free for 1.5 s, so whatever reacts
            ' to the typed customer can run before the message colour is read: green here for a
            ' new customer.
            Threading.Thread.Sleep(1500)
            app.Do(Sub()
                       Assert.Equal(Color.Green, App.Forms.frmNewSheet.lblMessage.ForeColor)
                       App.Forms.frmNewSheet.btnCDSave.PerformClick()
                   End Sub, DialogResult.OK)
            ' One row joined by ||: entry date is today's short date, closingDate is NULL, turned
            ' into an empty string by IFNULL, and caseClose is 0.
            Assert.Equal({String.Join("|", sheetNo, Date.Today.ToShortDateString(), "Beta", "Bob", "v0", "v1", "v2", "v3", "v4", "v5", "v6", "Warranty", "Received", "Laptop", "Dell", "XPS13", "v7", "v8", "v9", "v10", "v11", "v12", "", "0")},
                         App.Query("SELECT sheetNo || '|' || entryDate || '|' || compName || '|' || firstName || '|' || lastName || '|' || phoneNo || '|' || mobileNo || '|' || email || '|' || city || '|' || pincode || '|' || address || '|' || repType || '|' || state || '|' || equiType || '|' || brandName || '|' || modelNo || '|' || serialIMEI || '|' || estiment || '|' || nonCompliance || '|' || accessoriesDelivered || '|' || defectReport || '|' || generalStatement || '|' || IFNULL(closingDate, '') || '|' || caseClose FROM tblMainView"))
            ' The new customer is stored too, its nine fields matching the sheet's customer boxes.
            Assert.Equal({"Beta|Bob|v0|v1|v2|v3|v4|v5|v6"}, App.Query("SELECT CompanyName || '|' || FirstName || '|' || LastName || '|' || PhoneNumber || '|' || MobileNumber || '|' || EmailAddress || '|' || City || '|' || Pincode || '|' || LocalAddress FROM tblContactBook WHERE FirstName = 'Bob'"))
            ' The main window's count, reread after the save, shows the one sheet.
            app.Do(Sub() Assert.Equal("Total: 1 Records", app.Main.tslRecCount.Text))
        End Using
    End Sub

    <Fact>
    Public Sub KnownCustomerIsWarnedAndNotStoredAgain()
        Using app As New App(Lists)
            app.Do(Sub() NewSheet(app, "Acme", "Ann"))
            Threading.Thread.Sleep(1500)
            app.Do(Sub()
                       ' Red, as Acme's Ann is already in the contact book.
                       Assert.Equal(Color.Red, App.Forms.frmNewSheet.lblMessage.ForeColor)
                       App.Forms.frmNewSheet.btnCDSave.PerformClick()
                   End Sub, DialogResult.OK)
            ' The sheet is saved once while the contact book keeps its single Acme row.
            Assert.Single(App.Query("SELECT sheetNo FROM tblMainView"))
            Assert.Equal({"Acme"}, App.Query("SELECT CompanyName FROM tblContactBook"))
        End Using
    End Sub
End Class
