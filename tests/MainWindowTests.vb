Imports ServiceCenter

Public Class MainWindowTests
    ''' <summary>
    ''' Rows go in with S-300 before S-200, so the S-300, S-200, S-100 order the start test expects
    ''' must come from the program, not from insertion.
    ''' </summary>
    Private Const Sheets As String = "INSERT INTO tblMainView (sheetNo, entryDate, firstName, state, equiType, brandName, modelNo) VALUES " &
        "('S-100', '01/12/2026', 'Ann', 'Received', 'Laptop', 'Dell', 'XPS13'), " &
        "('S-300', '03/12/2026', 'Cid', 'Returned', 'Laptop', 'Dell', 'XPS15'), " &
        "('S-200', '02/12/2026', 'Bob', 'Received', 'Printer', 'HP', 'LJ400')"

    ''' <summary>
    ''' Sheet numbers of every grid row, in grid order; each cell must hold a value, as ToString is
    ''' called on it directly.
    ''' </summary>
    Private Shared Function SheetNos(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub StartListsSheetsNewestFirstWithStates()
        Using app As New App(Sheets)
            app.Do(Sub()
                       Assert.Equal("Sheet No.", app.Main.DGV1.Columns(0).HeaderText)
                       Assert.Equal({"S-300", "S-200", "S-100"}, SheetNos(app.Main.DGV1))
                       Assert.Equal("Total: 3 Records", app.Main.tslRecCount.Text)
                       Assert.Equal(11, app.Main.tsCBState.Items.Count)
                       Assert.Equal("All", app.Main.tsCBState.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ExitSavesWindowPositionAndReturns()
        Dim settings = Global.ServiceCenter.My.MySettings.Default
        Using app As New App()
            app.Do(Sub()
                       app.Main.Location = New Point(40, 30)
                       app.Main.ExitToolStripMenuItem.PerformClick()
                   End Sub)
            ' Exit alone ends the program's Main; Dispose then finds the thread finished and only
            ' joins it.
            Assert.True(app.Ended())
        End Using
        ' Reload drops the in-memory values and reads what was saved, so the location must have
        ' been stored by Exit, not just held.
        settings.Reload()
        Assert.True(settings.HasSetDefaults)
        Assert.Equal(New Point(40, 30), settings.Location)
    End Sub

    <Fact>
    Public Sub StateFilterListsSheetsInTheStateAndAllListsEvery()
        Using app As New App(Sheets, "INSERT INTO tblMainView (sheetNo, state) VALUES ('S-400', 'Returned Unrepaired')")
            app.Do(Sub()
                       app.Main.tsCBState.SelectedIndex = 4
                       ' The filter is expected on the drop-down closing, so each choice is
                       ' followed by raising it as a user's close would.
                       App.Raise(app.Main.tsCBState, "OnDropDownClosed", EventArgs.Empty)
                       ' Only S-300, not S-400 whose state merely begins with S-300's, so a state
                       ' must match in full.
                       Assert.Equal({"S-300"}, SheetNos(app.Main.DGV1))
                       app.Main.tsCBState.SelectedIndex = 0
                       App.Raise(app.Main.tsCBState, "OnDropDownClosed", EventArgs.Empty)
                       Assert.Equal({"S-100", "S-200"}, SheetNos(app.Main.DGV1))
                       app.Main.tsCBState.SelectedIndex = 10
                       App.Raise(app.Main.tsCBState, "OnDropDownClosed", EventArgs.Empty)
                       ' All four rows, S-400 included though only its number and state are set.
                       Assert.Equal(4, app.Main.DGV1.RowCount)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SearchNarrowsOnEachSearchType()
        Using app As New App(Sheets)
            app.Do(Sub()
                       ' Search types 1 to 5 each get a text found in just S-200 among the seeded
                       ' numbers, names, brands, types and models: 20 in S-200, bo in Bob, hp in
                       ' HP, print in Printer, lj4 in LJ400; lower case against mixed case, so
                       ' case is ignored.
                       Dim texts = {"", "20", "bo", "hp", "print", "lj4"}
                       For index = 1 To 5
                           app.Main.tsCBSearchType.SelectedIndex = index
                           Assert.True(app.Main.tsTXTFind.Enabled)
                           app.Main.tsTXTFind.Text = texts(index)
                           Assert.Equal({"S-200"}, SheetNos(app.Main.DGV1))
                       Next
                       ' Enter and Delete on a search that found nothing do nothing (the Yes would answer a
                       ' Delete confirmation).
                       app.Main.tsTXTFind.Text = "none"
                       App.Raise(app.Main.DGV1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                       App.Raise(app.Main.DGV1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                       Assert.Empty(Application.OpenForms.OfType(Of frmUpdateSheet)())
                       app.Main.tsCBSearchType.SelectedIndex = 0
                       Assert.False(app.Main.tsTXTFind.Enabled)
                   End Sub, DialogResult.Yes)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSheetAfterYesOnly()
        Using app As New App(Sheets)
            Dim pressDelete = Sub()
                                  ' Found by sheet number, not by index, since the grid's order
                                  ' differs from insertion order.
                                  app.Main.DGV1.CurrentCell = app.Main.DGV1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value.ToString() = "S-200").Cells(0)
                                  App.Raise(app.Main.DGV1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                              End Sub
            ' No must leave all three sheets stored.
            app.Do(pressDelete, DialogResult.No)
            Assert.Equal(3, App.Query("SELECT sheetNo FROM tblMainView").Count)
            ' Yes, then OK to the box that follows the delete.
            app.Do(pressDelete, DialogResult.Yes, DialogResult.OK)
            Assert.Equal({"S-100", "S-300"}, App.Query("SELECT sheetNo FROM tblMainView ORDER BY sheetNo"))
            ' The grid, read in a later Do, keeps the two left in its newest-first order.
            app.Do(Sub() Assert.Equal({"S-300", "S-100"}, SheetNos(app.Main.DGV1)))
        End Using
    End Sub
End Class
