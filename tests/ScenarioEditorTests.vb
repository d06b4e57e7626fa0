Imports WindowsApplication1

''' <summary>
''' Each test opens the scenario editor from the main window's Edit menu on a freshly laid-out
''' folder, then checks the editor, the tables and the scenario .inp files. The tests rely on
''' Default Residential, a default scenario, and Sample Residential (ID 2), each with FP and LN use
''' sites: two scenario rows and four extent rows in all.
''' </summary>
Public Class ScenarioEditorTests

    <Fact>
    Public Sub PickingAScenarioShowsItsSettings()
        Dim main As frmMain = StartMain()
        Edit(Of frmScenarioEdit)(main.PesticideUseSiteAreasTreatedToolStripMenuItem,
                            Sub(form)
                                form.lstScenarios.SelectedIndex = 1
                                ' The file name and its folder are shown in separate boxes.
                                Assert.Equal("SampleResidential.inp", form.txtScenarioFile.Text)
                                Assert.Equal("C:\Models\SWMM_AGRO\Scenarios", form.txtScenarioLocation.Text)
                                Assert.Equal({"FP", "LN"}, form.lstUseSite.Items.Cast(Of DataRowView)().Select(Function(r) r("UseSite")))
                                form.lstUseSite.SelectedIndex = 1
                                ' Sample's LN extent has a household fraction of 0.2 and a
                                ' treated-sometimes fraction of 0.5.
                                Assert.Equal("0.2", form.txtHousehold_Frac.Text)
                                Assert.Equal("0.5", form.txtUseSite_TreatedFracSome.Text)
                                Assert.True(form.radIrr.Checked)
                                ' The combo boxes show the stored option text itself, such as "2
                                ' ft." and "Wall Only".
                                Assert.Equal("2 ft.", form.cboFPOut.SelectedItem)
                                Assert.Equal("Wall Only", form.cboGWSurf.SelectedItem)
                                ' Sample's .inp file is not yet marked created.
                                Assert.False(form.chkScenario_Created.Checked)
                            End Sub)
    End Sub

    <Fact>
    Public Sub SavedEditIsStoredAndCancelRestores()
        Dim main As frmMain = StartMain()
        Edit(Of frmScenarioEdit)(main.PesticideUseSiteAreasTreatedToolStripMenuItem,
                            Sub(form)
                                form.lstScenarios.SelectedIndex = 1
                                form.cmdEdit.PerformClick()
                                ' The no-irrigation option is stored as Irrigation 3, as the query
                                ' after the editor closes checks.
                                form.radNoIrr.Checked = True
                                form.cboFPOut.SelectedItem = "Pin Spray (2-in)"
                                ' cboGWUp is saved in the GD_Up column.
                                form.cboGWUp.SelectedItem = "1 ft."
                                ' LN is picked before typing so the household fraction goes to the
                                ' LN extent row.
                                form.lstUseSite.SelectedIndex = 1
                                TypeInto(form.txtHousehold_Frac, "0.35")
                                ' Save stores the scenario row and the LN extent row together.
                                form.cmdSave.PerformClick()

                                form.cmdEdit.PerformClick()
                                form.radIrrOv.Checked = True
                                form.lstUseSite.SelectedIndex = 0
                                TypeInto(form.txtHousehold_Frac, "0.9")
                                ' The second edit changes irrigation and FP's fraction, then is
                                ' cancelled.
                                form.cmdCancel.PerformClick()
                                ' Cancel brings back the saved no-irrigation choice and FP's
                                ' stored 0.25, not the typed 0.9.
                                Assert.True(form.radNoIrr.Checked)
                                Assert.Equal("0.25", form.txtHousehold_Frac.Text)
                            End Sub)
        Assert.Equal(3, Query("SELECT Irrigation FROM tblScenarios WHERE ScenarioID = 2"))
        Assert.Equal("Pin Spray (2-in)", Query("SELECT FP_Out FROM tblScenarios WHERE ScenarioID = 2"))
        Assert.Equal("1 ft.", Query("SELECT GD_Up FROM tblScenarios WHERE ScenarioID = 2"))
        ' LN holds the saved 0.35 while FP keeps 0.25.
        Assert.Equal(0.35, Query("SELECT Household_Frac FROM tblScenarioAppExtents WHERE ScenarioID = 2 AND UseSite = 'LN'"))
        Assert.Equal(0.25, Query("SELECT Household_Frac FROM tblScenarioAppExtents WHERE ScenarioID = 2 AND UseSite = 'FP'"))
    End Sub

    <Fact>
    Public Sub SaveResetsScenarioCreated()
        Dim main As frmMain = StartMain()
        Edit(Of frmScenarioEdit)(main.PesticideUseSiteAreasTreatedToolStripMenuItem,
                            Sub(form)
                                form.lstScenarios.SelectedIndex = 1
                                ' The created flag is set straight in the table while the scenario
                                ' is shown, so the save must clear it even with no other change.
                                Query("UPDATE tblScenarios SET Scenario_Created = 1 WHERE ScenarioID = 2")
                                form.cmdEdit.PerformClick()
                                form.cmdSave.PerformClick()
                                Assert.False(form.chkScenario_Created.Checked)
                            End Sub)
        ' The stored flag is cleared as well as the box.
        Assert.Equal(0, Query("SELECT Scenario_Created FROM tblScenarios WHERE ScenarioID = 2"))
    End Sub

    <Fact>
    Public Sub AddNewCopiesScenarioFileAndRows()
        Dim main As frmMain = StartMain()
        Edit(Of frmScenarioEdit)(main.PesticideUseSiteAreasTreatedToolStripMenuItem,
                            Sub(form)
                                ' The new scenario is copied from Default Residential.
                                form.lstScenarios.SelectedIndex = 0
                                ' A second window, an error message, would fail the test.
                                Answer(AddressOf form.cmdAdd.PerformClick, Sub(box) TypeAnswer(box, "Joe's New Yard"), 2)
                                Assert.Equal("Joe's New Yard", form.lstScenarios.SelectedItem)
                                ' The file name is the typed name with its spaces removed and .inp
                                ' added; the apostrophe stays.
                                Assert.Equal("Joe'sNewYard.inp", form.txtScenarioFile.Text)
                                Assert.Equal({"FP", "LN"}, form.lstUseSite.Items.Cast(Of DataRowView)().Select(Function(r) r("UseSite")))
                            End Sub)
        Assert.Equal({"Default Residential", "Sample Residential", "Joe's New Yard"}, main.lstScenarios.Items.Cast(Of String)())
        ' The stored path puts the file in the Scenarios folder.
        Assert.Equal("C:\Models\SWMM_AGRO\Scenarios\Joe'sNewYard.inp", Query("SELECT ScenarioFile FROM tblScenarios WHERE ScenarioID = 3"))
        ' The copy is not marked default, although Default Residential is.
        Assert.Equal(0, Query("SELECT Is_Default FROM tblScenarios WHERE ScenarioID = 3"))
        ' The .inp file is copied onto disk under that name.
        Assert.True(File.Exists("C:/Models/SWMM_AGRO/Scenarios/Joe'sNewYard.inp"))
        ' Two application scenarios are made for the new scenario name.
        Assert.Equal(2, Query("SELECT COUNT(*) FROM tblAppScenarios WHERE ScenarioName = 'Joe''s New Yard'"))
        ' The LN extent is copied with Default Residential's household fraction of 0.3, under the
        ' new ID 3 and name.
        Assert.Equal(0.3, Query("SELECT Household_Frac FROM tblScenarioAppExtents WHERE ScenarioID = 3 AND UseSite = 'LN' AND ScenarioName = 'Joe''s New Yard'"))
    End Sub

    <Fact>
    Public Sub AddNewRefusesATakenNameOrFile()
        Dim main As frmMain = StartMain()
        Dim sample As String = File.ReadAllText("C:/Models/SWMM_AGRO/Scenarios/SampleResidential.inp")
        Dim refusals As New List(Of String)
        Edit(Of frmScenarioEdit)(main.PesticideUseSiteAreasTreatedToolStripMenuItem,
                            Sub(form)
                                form.lstScenarios.SelectedIndex = 0
                                ' The first name is taken by Sample Residential itself; the second
                                ' is free as a name but yields SampleResidential.inp, a file that
                                ' already exists.
                                For Each name As String In {"Sample Residential", "SampleResidential"}
                                    Answer(AddressOf form.cmdAdd.PerformClick,
                                           Sub(box)
                                               ' Each add opens the name InputBox and then the
                                               ' refusal message, told apart by the TextBox.
                                               If box.Controls.OfType(Of TextBox)().Any() Then
                                                   TypeAnswer(box, name)
                                               Else
                                                   refusals.Add(MessageText(box))
                                                   Press(box, "OK")
                                               End If
                                           End Sub, 2)
                                Next
                            End Sub)
        ' Both refusals are expected, in this order, with these exact texts.
        Assert.Equal({"A scenario named Sample Residential already exists. Please enter another name.",
                      "The file C:\Models\SWMM_AGRO\Scenarios\SampleResidential.inp already exists. Please enter another name."}, refusals)
        Assert.Equal(2, Query("SELECT COUNT(*) FROM tblScenarios"))
        ' The existing file is left exactly as it was.
        Assert.Equal(sample, File.ReadAllText("C:/Models/SWMM_AGRO/Scenarios/SampleResidential.inp"))
    End Sub

    <Fact>
    Public Sub AddNewWithoutANameWritesNothing()
        Dim main As frmMain = StartMain()
        Edit(Of frmScenarioEdit)(main.PesticideUseSiteAreasTreatedToolStripMenuItem,
                            Sub(form)
                                form.lstScenarios.SelectedIndex = 0
                                ' Cancel on the name InputBox ends the add before anything is
                                ' written.
                                Answer(AddressOf form.cmdAdd.PerformClick, Sub(box) Press(box, "Cancel"))
                            End Sub)
        Assert.Equal(2, Query("SELECT COUNT(*) FROM tblScenarios"))
        ' All four extent rows remain.
        Assert.Equal(4, Query("SELECT COUNT(*) FROM tblScenarioAppExtents"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesScenarioRowsAndCreatedFile()
        Dim main As frmMain = StartMain()
        ' Marking Sample's file as created makes the delete remove the .inp file as well.
        Query("UPDATE tblScenarios SET Scenario_Created = 1 WHERE ScenarioID = 2")
        Edit(Of frmScenarioEdit)(main.PesticideUseSiteAreasTreatedToolStripMenuItem,
                            Sub(form)
                                form.lstScenarios.SelectedIndex = 1
                                Answer(AddressOf form.cmdDel.PerformClick, Sub(box) Press(box, "Yes"))
                                ' The editor's own list is refilled without the deleted scenario.
                                Assert.Equal({"Default Residential"}, form.lstScenarios.Items.Cast(Of String)())
                            End Sub)
        Assert.Equal({"Default Residential"}, main.lstScenarios.Items.Cast(Of String)())
        Assert.Equal(0, Query("SELECT COUNT(*) FROM tblScenarioAppExtents WHERE ScenarioID = 2"))
        ' The scenario's application scenarios are deleted with it.
        Assert.Equal(0, Query("SELECT COUNT(*) FROM tblAppScenarios WHERE ScenarioName = 'Sample Residential'"))
        Assert.False(File.Exists("C:/Models/SWMM_AGRO/Scenarios/SampleResidential.inp"))
        ' Only Sample's two extent rows go: four become two.
        Assert.Equal(2, Query("SELECT COUNT(*) FROM tblScenarioAppExtents"))
    End Sub

    <Fact>
    Public Sub DeleteRefusesADefaultScenario()
        Dim main As frmMain = StartMain()
        Dim refusal As String = Nothing
        Edit(Of frmScenarioEdit)(main.PesticideUseSiteAreasTreatedToolStripMenuItem,
                            Sub(form)
                                form.lstScenarios.SelectedIndex = 0
                                ' PerformClick does nothing on a disabled button, so the click
                                ' below is raised through the protected OnClick by reflection.
                                Assert.False(form.cmdDel.Enabled)
                                ' Delete is off for a default scenario; its handler refuses one as well.
                                Answer(Sub() GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.cmdDel, {EventArgs.Empty}),
                                       Sub(box)
                                           refusal = MessageText(box)
                                           Press(box, "OK")
                                       End Sub)
                            End Sub)
        Assert.Equal("You cannot delete any of the default scenarios.", refusal)
        ' No scenario is removed.
        Assert.Equal(2, Query("SELECT COUNT(*) FROM tblScenarios"))
    End Sub

    <Fact>
    Public Sub CreateScenarioFileWritesRaingagesAndLoadings()
        Dim main As frmMain = StartMain()
        ' An upper-case extension, as Windows file names allow.
        File.Move("C:/Models/SWMM_AGRO/Scenarios/SampleResidential.inp", "C:/Models/SWMM_AGRO/Scenarios/SampleResidential.INP")
        ' The stored path is changed to match the renamed file, so the writer finds it under its
        ' upper-case .INP name.
        Query("UPDATE tblScenarios SET ScenarioFile = 'C:\Models\SWMM_AGRO\Scenarios\SampleResidential.INP' WHERE ScenarioID = 2")
        Dim done As String = Nothing
        Edit(Of frmScenarioEdit)(main.PesticideUseSiteAreasTreatedToolStripMenuItem,
                            Sub(form)
                                form.lstScenarios.SelectedIndex = 1
                                form.lstUseSite.SelectedIndex = 0
                                ' Create writes the scenario file and reports completion in a
                                ' message box.
                                Answer(AddressOf form.cmdCreateScenario.PerformClick,
                                       Sub(box)
                                           done = MessageText(box)
                                           Press(box, "OK")
                                       End Sub)
                                ' The box and the stored flag both turn on once the file is
                                ' written.
                                Assert.True(form.chkScenario_Created.Checked)
                            End Sub)
        Assert.Equal("Done writing .inp file.", done)
        Assert.Equal(1, Query("SELECT Scenario_Created FROM tblScenarios WHERE ScenarioID = 2"))
        ' Lines are read back from the renamed .INP file itself.
        Dim lines() As String = File.ReadAllLines("C:/Models/SWMM_AGRO/Scenarios/SampleResidential.INP")
        ' Lines are found by their starting text; First throws if none matches.
        Dim line = Function(start As String) lines.First(Function(l) l.StartsWith(start))
        ' Irrigation 2 (without overspray) waters the lawn only.
        Assert.Equal("S1_LN            RG_Irr           Outlet           0.05     0        60       2        0        ", line("S1_LN   "))
        ' S2_FP stays on the rain gage.
        Assert.StartsWith("S2_FP            RG_Rain", line("S2_FP   "))
        ' Lawn: Household_Frac 0.2, TreatedFracAlwy 0.5, TreatedFracSome 0.5; surface fractions 0.6 always, 0.2 some.
        Assert.Equal("S1_LN            NeverPev         " & 100 * (1 - 0.2 * (0.5 * 0.6 + 0.5 * 0.2)), line("S1_LN            NeverPev"))
        ' The lawn's shares work out as SomePerv 2 = 100 × 0.2 × 0.5 × 0.2 and AlwaysPerv 6 = 100
        ' × 0.2 × 0.5 × 0.6, which with NeverPev's 92 add up to 100.
        Assert.Equal("S1_LN            SomePerv         2", line("S1_LN            SomePerv"))
        Assert.Equal("S1_LN            AlwaysPerv       6", line("S1_LN            AlwaysPerv"))
        ' Perimeter: the always fraction comes from the 2 ft. option (0.4), and so does the sometimes one.
        Assert.Equal("S2_FP            AlwaysImp        5", line("S2_FP            AlwaysImp"))
        ' SomeImp comes out at half of AlwaysImp here, 2.5 against 5.
        Assert.Equal("S2_FP            SomeImp          2.5", line("S2_FP            SomeImp"))
        ' Garage door/wall: 2 ft. Wall Only (0.4); its sometimes fraction stays zero.
        Assert.Equal("S3_DW_GW         AlwaysImp        5", line("S3_DW_GW         AlwaysImp"))
        Assert.Equal("S3_DW_GW         SomeImp          0", line("S3_DW_GW         SomeImp"))
        ' S4_RF keeps all of its area, 100, on NeverImp.
        Assert.Equal("S4_RF            NeverImp         100", line("S4_RF            NeverImp"))
    End Sub
End Class
