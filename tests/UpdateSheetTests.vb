Imports ServiceCenter

Public Class UpdateSheetTests
    Private Const Sheet As String = "INSERT INTO tblMainView (sheetNo, entryDate, compName, firstName, state, modelNo) VALUES " &
        "('S-1', '05/11/2026', 'OldCo', 'Ann', 'Received', 'M1'), ('S-2', '01/11/2026', 'Other', 'Bob', 'Received', 'M9')"

    ' Double-clicks the sheet's row, as a user opens it in the edit form.
    Private Shared Function Open(app As App, sheetNo As String) As frmUpdateSheet
        ' First throws if no grid row has this sheet number in its first cell, so a missing seed
        ' row fails the test here.
        Dim row = app.Main.DGV1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value.ToString() = sheetNo)
        App.Raise(app.Main.DGV1, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row.Index))
        Return App.Forms.frmUpdateSheet
    End Function

    <Fact>
    Public Sub EditStoresTheChangesAndTheSheetOpensAgain()
        ' The seed has two sheets; S-2 is never opened and is checked afterwards to show that
        ' saving S-1 leaves other rows alone.
        Using app As New App(Sheet)
            app.Do(Sub()
                       Dim form = Open(app, "S-1")
                       form.txtUComp.Text = "NewCo"
                       form.cbUModel.Text = "M2"
                       form.btnUSave.PerformClick()
                   End Sub, DialogResult.OK)
            ' Only company and model were edited, so entry date and state must keep their seeded
            ' values and caseClose stays 0.
            Assert.Equal({"NewCo|M2|05/11/2026|Received|0"}, App.Query("SELECT compName || '|' || modelNo || '|' || entryDate || '|' || state || '|' || caseClose FROM tblMainView WHERE sheetNo = 'S-1'"))
            Assert.Equal({"Other"}, App.Query("SELECT compName FROM tblMainView WHERE sheetNo = 'S-2'"))
            app.Do(Sub()
                       ' Grid column 2 shows the new name, so the grid reflects the saved edit.
                       Assert.Contains("NewCo", app.Main.DGV1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value.ToString()))
                       Dim form = Open(app, "S-1")
                       Assert.Equal("NewCo", form.txtUComp.Text)
                       ' The stored text '05/11/2026' must come back as 5 November 2026, which
                       ' means the date is read day first.
                       Assert.Equal(New Date(2026, 11, 5), form.dtpUInDate.Value.Date)
                       form.Close()
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SavingWithReturnedTickedClosesTheCase()
        Using app As New App(Sheet)
            app.Do(Sub()
                       Dim form = Open(app, "S-1")
                       form.cbUCClose.Checked = True
                       form.btnUSave.PerformClick()
                   End Sub, DialogResult.OK)
            ' Ticking close alone sets state to Returned, stamps today's short date as the closing
            ' date and sets caseClose to 1.
            Assert.Equal({"Returned|" & Date.Today.ToShortDateString() & "|1"}, App.Query("SELECT state || '|' || closingDate || '|' || caseClose FROM tblMainView WHERE sheetNo = 'S-1'"))
        End Using
    End Sub
End Class
