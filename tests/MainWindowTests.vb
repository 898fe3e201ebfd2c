Imports ServiceCenter
Imports System.Data

Public Class MainWindowTests
    Private Const Sheet As String = "INSERT INTO tblMainView (sheetNo, entryDate, firstName, state) VALUES "

    <Fact>
    Public Sub StartListsSheetsNewestFirstWithStates()
        Using app As New App(Sheet & "('S1', '01/12/2026', 'Ann', 'Received'), ('S3', '03/12/2026', 'Cid', 'Returned'), ('S2', '02/12/2026', 'Bob', 'Received')")
            app.Do(Sub()
                       Dim grid = app.Main.DGV1
                       Assert.Equal(3, grid.RowCount)
                       Assert.Equal("Sheet No.", grid.Columns(0).HeaderText)
                       Assert.Equal({"S3", "S2", "S1"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value.ToString()))
                       Assert.Equal("Total: 3 Records", app.Main.tslRecCount.Text)
                       Assert.Equal(11, app.Main.tsCBState.Items.Count)
                       Assert.Equal("All", app.Main.tsCBState.Text)
                   End Sub)
        End Using
    End Sub
End Class
