Imports ServiceCenter

Public Class LookupTests
    <Fact>
    Public Sub EachFormStoresItsValueInItsTable()
        Using app As New App()
            ' Each call opens a form from its menu, types a value made from the menu item's name,
            ' saves and answers OK; the box and button come as functions so they are read inside
            ' Do, on the program's thread, after the menu has shown the form.
            Dim add = Sub(menu As ToolStripMenuItem, box As Func(Of TextBox), save As Func(Of Button))
                          app.Do(Sub()
                                     menu.PerformClick()
                                     box().Text = "New " & menu.Name
                                     save().PerformClick()
                                 End Sub, DialogResult.OK)
                      End Sub
            add(app.Main.AddStateToolStripMenuItem, Function() App.Forms.frmAddState.txtAddState, Function() App.Forms.frmAddState.btnSave)
            add(app.Main.AddRepairTypeToolStripMenuItem, Function() App.Forms.frmAddRepairType.txtAddRepairType, Function() App.Forms.frmAddRepairType.btnReSave)
            add(app.Main.AddBrandNameToolStripMenuItem, Function() App.Forms.frmAddBrand.txtAddBrand, Function() App.Forms.frmAddBrand.btnBrandSave)
            add(app.Main.AddSearchTypeToolStripMenuItem, Function() App.Forms.frmAddSearchType.txtAddSearch, Function() App.Forms.frmAddSearchType.btnSTSave)
            add(app.Main.AddModelToolStripMenuItem, Function() App.Forms.frmAddModel.txtAddModelNo, Function() App.Forms.frmAddModel.btnNmSave)
            add(app.Main.AddEquTypeToolStripMenuItem, Function() App.Forms.frmAddEquType.txtAddEquType, Function() App.Forms.frmAddEquType.btnEqSave)
            ' Only the state table is checked with Contains, so rows there besides the new one
            ' don't fail it; each other table must hold just its added value.
            Assert.Contains("New AddStateToolStripMenuItem", App.Query("SELECT state FROM tblStateView"))
            Assert.Equal({"New AddRepairTypeToolStripMenuItem"}, App.Query("SELECT repairType FROM tblRepairType"))
            Assert.Equal({"New AddBrandNameToolStripMenuItem"}, App.Query("SELECT brandName FROM tblBrandName"))
            Assert.Equal({"New AddSearchTypeToolStripMenuItem"}, App.Query("SELECT searchType FROM tblSearchType"))
            Assert.Equal({"New AddModelToolStripMenuItem"}, App.Query("SELECT modelNo FROM tblModelNo"))
            Assert.Equal({"New AddEquTypeToolStripMenuItem"}, App.Query("SELECT equiType FROM tblEquiType"))
            ' Six saves, six answered boxes: a save that showed no box would leave the count
            ' short.
            Assert.Equal(6, app.Captions.Count)
        End Using
    End Sub

    <Fact>
    Public Sub BrandAddedFromTheOpenNewSheetIsListedOnceWithTheOthers()
        ' Dell and HP exist before the sheet opens; Lenovo is added through the sheet's brand link
        ' while the sheet stays open.
        Using app As New App("INSERT INTO tblBrandName VALUES ('Dell'), ('HP')")
            app.Do(Sub()
                       app.Main.NewSheetToolStripMenuItem.PerformClick()
                       Dim sheet = App.Forms.frmNewSheet
                       App.Raise(sheet.llNBRD, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(sheet.llNBRD.Links(0)))
                       App.Forms.frmAddBrand.txtAddBrand.Text = "Lenovo"
                       App.Forms.frmAddBrand.btnBrandSave.PerformClick()
                   End Sub, DialogResult.OK)
            ' Read in a later Do, after the save's box is answered: the open sheet's list must now
            ' include Lenovo once, beside Dell and HP.
            app.Do(Sub() Assert.Equal({"Dell", "HP", "Lenovo"}, App.Forms.frmNewSheet.cbBrand.Items.Cast(Of Object)().Select(Function(i) i.ToString())))
        End Using
    End Sub
End Class
