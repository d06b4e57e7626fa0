Imports WindowsApplication1

''' <summary>
''' Each test opens the pesticide editor from the main window's Edit menu on a freshly laid-out
''' folder holding Bifenthrin (ID 1) and Permethrin (ID 2), then checks the editor's boxes, the
''' table rows and the main window's list.
''' </summary>
Public Class PesticideEditorTests

    <Fact>
    Public Sub FieldsFollowTheSelectedPesticide()
        Dim main As frmMain = StartMain()
        Edit(Of frmPestEdit)(main.PesticidePropertiesToolStripMenuItem,
                             Sub(form)
                                 ' The name list is bound to DataRowViews, so names are read from
                                 ' each row's ChemName column.
                                 Assert.Equal({"Bifenthrin", "Permethrin"}, form.lstChemName.Items.Cast(Of DataRowView)().Select(Function(r) r("ChemName")))
                                 form.lstChemName.SelectedIndex = 1
                                 ' Index 1 is Permethrin, so the boxes show its ID 2, mass 391.3
                                 ' and D_p 0.6.
                                 Assert.Equal("2", form.txtChemID.Text)
                                 Assert.Equal("391.3", form.txtMass.Text)
                                 Assert.Equal("0.6", form.txtD_p.Text)
                             End Sub)
    End Sub

    <Fact>
    Public Sub SavedEditIsWrittenOnCloseAndKeepsFractions()
        Dim main As frmMain = StartMain()
        Edit(Of frmPestEdit)(main.PesticidePropertiesToolStripMenuItem,
                             Sub(form)
                                 ' Nothing is picked, so the edit applies to the first row,
                                 ' Bifenthrin with ID 1.
                                 form.cmdEdit.PerformClick()
                                 TypeInto(form.txtKoc, "5000")
                                 form.cmdSave.PerformClick()
                             End Sub)
        ' The save reaches the table by the time the editor has closed.
        Assert.Equal(5000.0, Query("SELECT Koc FROM tblChemical WHERE ChemID = 1"))
        ' The untouched fractions keep their decimals: D_p 0.4, Kp_p 3.5 and s_p 1.5.
        Assert.Equal(0.4, Query("SELECT D_p FROM tblChemical WHERE ChemID = 1"))
        Assert.Equal(3.5, Query("SELECT Kp_p FROM tblChemical WHERE ChemID = 1"))
        Assert.Equal(1.5, Query("SELECT s_p FROM tblChemical WHERE ChemID = 1"))
        ' The main window's own copy of the table carries the new Koc as well.
        Assert.Equal(5000.0, main.tbChems.Select("ChemID = 1")(0)("Koc"))
    End Sub

    <Fact>
    Public Sub CancelledEditIsDropped()
        Dim main As frmMain = StartMain()
        Edit(Of frmPestEdit)(main.PesticidePropertiesToolStripMenuItem,
                             Sub(form)
                                 form.lstChemName.SelectedIndex = 1
                                 form.cmdEdit.PerformClick()
                                 TypeInto(form.txtKoc, "999")
                                 form.cmdCancel.PerformClick()
                                 ' Cancel drops the typed 999 and shows the stored 100000 again.
                                 Assert.Equal("100000", form.txtKoc.Text)
                             End Sub)
        ' Permethrin's stored Koc is unchanged.
        Assert.Equal(100000.0, Query("SELECT Koc FROM tblChemical WHERE ChemID = 2"))
    End Sub

    <Fact>
    Public Sub AddCopiesTheCurrentPesticideUnderTheTypedName()
        Dim main As frmMain = StartMain()
        Edit(Of frmPestEdit)(main.PesticidePropertiesToolStripMenuItem,
                             Sub(form)
                                 form.lstChemName.SelectedIndex = 1
                                 ' Add copies the selected Permethrin under the name typed into
                                 ' the InputBox.
                                 Answer(AddressOf form.cmdAdd.PerformClick, Sub(box) TypeAnswer(box, "Cypermethrin"))
                             End Sub)
        ' The main window's pesticide list gains the new name at the end.
        Assert.Equal({"Bifenthrin", "Permethrin", "Cypermethrin"}, main.lstPestProps.Items.Cast(Of String)())
        ' The copy gets ID 3 along with Permethrin's Koc of 100000 and D_p of 0.6.
        Assert.Equal(3, Query("SELECT ChemID FROM tblChemical WHERE ChemName = 'Cypermethrin'"))
        Assert.Equal(100000.0, Query("SELECT Koc FROM tblChemical WHERE ChemName = 'Cypermethrin'"))
        Assert.Equal(0.6, Query("SELECT D_p FROM tblChemical WHERE ChemName = 'Cypermethrin'"))
    End Sub

    <Fact>
    Public Sub DeleteAnsweredYesRemovesThePesticide()
        Dim main As frmMain = StartMain()
        Edit(Of frmPestEdit)(main.PesticidePropertiesToolStripMenuItem,
                             Sub(form)
                                 form.lstChemName.SelectedIndex = 0
                                 ' Yes to the confirmation deletes the selected Bifenthrin.
                                 Answer(AddressOf form.cmdDel.PerformClick, Sub(box) Press(box, "Yes"))
                             End Sub)
        ' Both the main list and the table lose it.
        Assert.Equal({"Permethrin"}, main.lstPestProps.Items.Cast(Of String)())
        Assert.Equal(0, Query("SELECT COUNT(*) FROM tblChemical WHERE ChemName = 'Bifenthrin'"))
    End Sub

    <Fact>
    Public Sub AddWithNoPesticideLeftStartsABlankOne()
        Dim main As frmMain = StartMain()
        Edit(Of frmPestEdit)(main.PesticidePropertiesToolStripMenuItem,
                             Sub(form)
                                 ' Each delete removes the selected pesticide, so the two calls
                                 ' empty the list.
                                 Answer(AddressOf form.cmdDel.PerformClick, Sub(box) Press(box, "Yes"))
                                 Answer(AddressOf form.cmdDel.PerformClick, Sub(box) Press(box, "Yes"))
                                 ' With no row left to copy, Add still makes a row, holding only
                                 ' the typed name.
                                 Answer(AddressOf form.cmdAdd.PerformClick, Sub(box) TypeAnswer(box, "Cypermethrin"))
                                 Assert.Equal({"Cypermethrin"}, form.lstChemName.Items.Cast(Of DataRowView)().Select(Function(r) r("ChemName")))
                                 ' Mono validates every box on closing, and the blank number boxes would keep the window open.
                                 Answer(AddressOf form.cmdDel.PerformClick, Sub(box) Press(box, "Yes"))
                             End Sub)
    End Sub
End Class
