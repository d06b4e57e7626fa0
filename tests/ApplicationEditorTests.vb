Imports WindowsApplication1

''' <summary>
''' Each test starts a new main window on a freshly laid-out working folder, drives the application
''' editor through the Edit menu and then reads rows back with Query. The tests rely on this data:
''' Default Residential owns Default Applications and Draft Applications (ID 2, folder
''' C:\Models\SWMM_AGRO\Applications\Draft\, series not created), Sample Residential owns Sample
''' Applications, whose series is created, and there are three application scenarios and six input
''' rows in all.
''' </summary>
Public Class ApplicationEditorTests

    ''' <summary>Opens Edit > Pesticide Application Time Series, picks scenario and application, and works it with handler.</summary>
    Private Sub EditApplications(ByVal main As frmMain, ByVal scenario As String, ByVal application As String, ByVal handler As Action(Of frmAppScenarioEdit))
        ' Edit clicks the menu item and answers the modal editor it opens, so the lambda runs
        ' while the editor is shown and the editor is closed once handler returns; checks written
        ' after EditApplications see the closed editor's saved results.
        Edit(Of frmAppScenarioEdit)(main.PesticideApplicationTimeSeriesToolStripMenuItem,
                                    Sub(form)
                                        ' The scenario is picked before the application because
                                        ' the application list holds only the chosen scenario's
                                        ' applications, as the first test checks; picking in the
                                        ' other order would find no matching item.
                                        form.lstScenarios.SelectedItem = scenario
                                        form.lstPestApps.SelectedItem = application
                                        handler(form)
                                    End Sub)
    End Sub

    <Fact>
    Public Sub PickingAnApplicationShowsItsInputs()
        Dim main As frmMain = StartMain()
        EditApplications(main, "Default Residential", "Draft Applications",
                         Sub(form)
                             Assert.Equal({"Default Applications", "Draft Applications"}, form.lstPestApps.Items.Cast(Of String)())
                             ' The series folder is shown with a trailing backslash, the same form
                             ' the add and delete tests compare against.
                             Assert.Equal("C:\Models\SWMM_AGRO\Applications\Draft\", form.txtAppTSLocation.Text)
                             Assert.False(form.chkTS_Created.Checked)
                             ' The use-site list is bound to DataRowViews, so names are read from
                             ' each row's UseSite column; FP comes first, so index 1 is LN.
                             Assert.Equal({"FP", "LN"}, form.lstUseSite.Items.Cast(Of DataRowView)().Select(Function(r) r("UseSite")))
                             form.lstUseSite.SelectedIndex = 1
                             ' These are Draft Applications' LN values: rate 1, hour 9, second
                             ' date 6/1.
                             Assert.Equal("1", form.txtAppRate.Text)
                             Assert.Equal("9", form.txtAppHr.Text)
                             Assert.Equal("6/1", form.txtDate2.Text)
                             ' Edit is on here because Draft Applications is not a default
                             ' scenario and its series is not created.
                             Assert.True(form.cmdEdit.Enabled)
                             ' A default application scenario can be copied, not edited or deleted.
                             form.lstPestApps.SelectedItem = "Default Applications"
                             Assert.False(form.cmdEdit.Enabled)
                             Assert.False(form.cmdDel.Enabled)
                             Assert.True(form.cmdAdd.Enabled)
                             ' With the selection cleared, as refilling the list does, Delete stays off.
                             form.lstPestApps.ClearSelected()
                             Assert.False(form.cmdDel.Enabled)
                         End Sub)
    End Sub

    <Fact>
    Public Sub SavedEditIsStoredAndCancelReloads()
        Dim main As frmMain = StartMain()
        EditApplications(main, "Default Residential", "Draft Applications",
                         Sub(form)
                             ' Edit must come first: outside edit mode the input boxes stay
                             ' read-only, as the answered-No test checks.
                             form.cmdEdit.PerformClick()
                             form.lstUseSite.SelectedIndex = 1
                             ' TypeInto sets the text and then writes every binding of the box,
                             ' pushing 2.25 into the LN row as leaving the box would.
                             TypeInto(form.txtAppRate, "2.25")
                             ' The hour box is hidden on the form, so the hour is changed in the bound row itself.
                             Dim inputs As BindingSource = GetType(frmAppScenarioEdit).GetField("bsApp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
                             ' The binding source's Current row is the LN row chosen above, so the
                             ' hour lands on the same record as the rate and the date.
                             CType(inputs.Current, DataRowView)("AppHr") = 14
                             TypeInto(form.txtDate1, "4/20")
                             ' Save stores the rate, hour and first date; the queries after the
                             ' editor closes confirm all three.
                             form.cmdSave.PerformClick()

                             form.cmdEdit.PerformClick()
                             TypeInto(form.txtAppRate, "9")
                             ' The second edit is cancelled, so the 9 typed for the rate must
                             ' never reach the table and the box must show 2.25 again.
                             form.cmdCancel.PerformClick()
                             ' LN is picked again before the check so that the rate box shows that
                             ' row's value.
                             form.lstUseSite.SelectedIndex = 1
                             Assert.Equal("2.25", form.txtAppRate.Text)
                         End Sub)
        ' Only the LN row of application scenario 2 changed: rate 2.25, hour 14, first date 4/20.
        Assert.Equal(2.25, Query("SELECT AppRate FROM tblAppInputs WHERE AppScenarioID = 2 AND UseSite = 'LN'"))
        Assert.Equal(14, Query("SELECT AppHr FROM tblAppInputs WHERE AppScenarioID = 2 AND UseSite = 'LN'"))
        Assert.Equal("4/20", Query("SELECT Date1 FROM tblAppInputs WHERE AppScenarioID = 2 AND UseSite = 'LN'"))
        ' The FP row keeps its rate of 0.25, showing that the save wrote no other row.
        Assert.Equal(0.25, Query("SELECT AppRate FROM tblAppInputs WHERE AppScenarioID = 2 AND UseSite = 'FP'"))
    End Sub

    <Fact>
    Public Sub EditOfCreatedSeriesAsksTwiceAndBacksUpItsFiles()
        Dim main As frmMain = StartMain()
        ' A series file for LN in the Sample folder gives the edit something to back up.
        File.WriteAllText("C:/Models/SWMM_AGRO/Applications/Sample/Pest_LN.dat", "; Pesticide apps")
        Dim questions As New List(Of String)
        EditApplications(main, "Sample Residential", "Sample Applications",
                         Sub(form)
                             Assert.True(form.chkTS_Created.Checked)
                             ' Editing a created series asks two Yes/No questions one after the
                             ' other; count 2 answers both with Yes and keeps each text so the
                             ' number of questions can be checked.
                             Answer(AddressOf form.cmdEdit.PerformClick,
                                    Sub(box)
                                        questions.Add(MessageText(box))
                                        Press(box, "Yes")
                                    End Sub, 2)
                             ' Two Yes answers leave the editor in edit mode with Save enabled.
                             Assert.True(form.cmdSave.Enabled)
                         End Sub)
        Assert.Equal(2, questions.Count)
        ' The series file is moved out of the series folder rather than left in place.
        Assert.False(File.Exists("C:/Models/SWMM_AGRO/Applications/Sample/Pest_LN.dat"))
        ' Single fails unless exactly one folder whose name starts with Backup_ was made, and the
        ' file must be inside it.
        Dim backup As String = Directory.GetDirectories("C:/Models/SWMM_AGRO/Applications/Sample", "Backup_*").Single()
        Assert.True(File.Exists(Path.Combine(backup, "Pest_LN.dat")))
    End Sub

    <Fact>
    Public Sub EditOfCreatedSeriesAnsweredNoKeepsItsFilesAndStaysReadOnly()
        Dim main As frmMain = StartMain()
        File.WriteAllText("C:/Models/SWMM_AGRO/Applications/Sample/Pest_LN.dat", "; Pesticide apps")
        Dim advice As String = Nothing
        EditApplications(main, "Sample Residential", "Sample Applications",
                         Sub(form)
                             Answer(AddressOf form.cmdEdit.PerformClick,
                                    Sub(box)
                                        advice = MessageText(box)
                                        ' The first window has two buttons and gets No; the
                                        ' second, with one button, is the advice and gets OK, so
                                        ' advice ends up holding the advice text.
                                        Press(box, If(box.Controls.OfType(Of Button)().Count() = 2, "No", "OK"))
                                    End Sub, 2)
                             Assert.False(form.cmdSave.Enabled)
                             ' After No the boxes stay read-only and Save stays off.
                             Assert.True(form.txtAppRate.ReadOnly)
                         End Sub)
        Assert.StartsWith("OK, please add a new Pesticide Application Inputs Scenario", advice)
        Assert.True(File.Exists("C:/Models/SWMM_AGRO/Applications/Sample/Pest_LN.dat"))
        ' No backup folder is made, so the Sample folder has no subfolders at all.
        Assert.Empty(Directory.GetDirectories("C:/Models/SWMM_AGRO/Applications/Sample"))
    End Sub

    <Fact>
    Public Sub NumberOfApplicationsMarksTheDatesAboveIt()
        Dim main As frmMain = StartMain()
        EditApplications(main, "Default Residential", "Draft Applications",
                         Sub(form)
                             form.cmdEdit.PerformClick()
                             form.lstUseSite.SelectedIndex = 1
                             ' Choosing 2 applications keeps Date1 and Date2 enabled with their
                             ' values and disables Date3 through Date8, which then show 99/99.
                             form.cboNumApps.SelectedItem = "2"
                             Assert.Equal("4/1", form.txtDate1.Text)
                             Assert.True(form.txtDate2.Enabled)
                             Assert.Equal("6/1", form.txtDate2.Text)
                             Assert.False(form.txtDate3.Enabled)
                             Assert.Equal("99/99", form.txtDate3.Text)
                             Assert.False(form.txtDate8.Enabled)
                             Assert.Equal("99/99", form.txtDate8.Text)
                             form.cmdSave.PerformClick()
                         End Sub)
        ' The disabled dates are saved as 99/99 too; Date3 and Date8 are the two ends of that
        ' range.
        Assert.Equal("99/99", Query("SELECT Date3 FROM tblAppInputs WHERE AppScenarioID = 2 AND UseSite = 'LN'"))
        Assert.Equal("99/99", Query("SELECT Date8 FROM tblAppInputs WHERE AppScenarioID = 2 AND UseSite = 'LN'"))
    End Sub

    <Fact>
    Public Sub AddNewCopiesApplicationIntoTheChosenFolder()
        Dim main As frmMain = StartMain()
        ' The folder is given without a trailing backslash; the editor stores and shows it with
        ' one added.
        Dim folder As String = "C:\Models\SWMM_AGRO\Applications\Copy"
        EditApplications(main, "Default Residential", "Draft Applications",
                         Sub(form)
                             ' A third window, an error message, would be closed here and fail the folder check below.
                             Answer(AddressOf form.cmdAdd.PerformClick,
                                    Sub(dialog)
                                        ' Three windows open in turn: the name InputBox,
                                        ' recognised by its TextBox, then the folder dialog.
                                        If dialog.Controls.OfType(Of TextBox)().Any() Then
                                            TypeAnswer(dialog, "Joe's Applications")
                                        Else
                                            ' The editor takes the folder from its
                                            ' FolderBrowserDialog1, so the path is set on that
                                            ' component and the dialog is closed with OK.
                                            form.FolderBrowserDialog1.SelectedPath = folder
                                            dialog.DialogResult = DialogResult.OK
                                        End If
                                    End Sub, 3)
                             ' The new scenario is selected and its folder shown with the added
                             ' backslash.
                             Assert.Equal("Joe's Applications", form.lstPestApps.SelectedItem)
                             Assert.Equal(folder & "\", form.txtAppTSLocation.Text)
                         End Sub)
        ' ID 4 follows the three existing application scenarios; the doubled quote escapes the
        ' apostrophe in SQL.
        Assert.Equal(4, Query("SELECT AppScenarioID FROM tblAppScenarios WHERE AppScenarioName = 'Joe''s Applications'"))
        Assert.Equal(folder & "\", Query("SELECT ApplicationsFolder FROM tblAppScenarios WHERE AppScenarioID = 4"))
        ' Each copied input row gets an OutFile made of the new folder, Pest_, the use site and
        ' .dat.
        Assert.Equal(folder & "\Pest_LN.dat", Query("SELECT OutFile FROM tblAppInputs WHERE AppScenarioID = 4 AND UseSite = 'LN'"))
        ' Values come from Draft Applications' LN row, whose rate is 1.
        Assert.Equal(1.0, Query("SELECT AppRate FROM tblAppInputs WHERE AppScenarioID = 4 AND UseSite = 'LN'"))
        ' Both use sites, FP and LN, are copied, giving two rows.
        Assert.Equal(2, Query("SELECT COUNT(*) FROM tblAppInputs WHERE AppScenarioID = 4"))
    End Sub

    <Fact>
    Public Sub AddNewRefusesAFolderInUse()
        Dim main As frmMain = StartMain()
        Dim refusal As String = Nothing
        EditApplications(main, "Default Residential", "Draft Applications",
                         Sub(form)
                             ' Three windows are expected: the name InputBox, the folder dialog,
                             ' then the refusal message box, told apart by its type name.
                             Answer(AddressOf form.cmdAdd.PerformClick,
                                    Sub(dialog)
                                        If dialog.Controls.OfType(Of TextBox)().Any() Then
                                            TypeAnswer(dialog, "Copied Applications")
                                        ElseIf dialog.GetType().Name = "MessageBoxForm" Then
                                            refusal = MessageText(dialog)
                                            Press(dialog, "OK")
                                        Else
                                            ' The folder offered is the copied scenario's own.
                                            dialog.DialogResult = DialogResult.OK
                                        End If
                                    End Sub, 3)
                         End Sub)
        ' The folder offered belongs to Draft Applications, so the refusal names that folder.
        Assert.StartsWith("The folder C:\Models\SWMM_AGRO\Applications\Draft\ is already used", refusal)
        ' No application scenario is added; the count stays at the laid-out three.
        Assert.Equal(3, Query("SELECT COUNT(*) FROM tblAppScenarios"))
    End Sub

    <Fact>
    Public Sub AddNewWithoutANameWritesNothing()
        Dim main As frmMain = StartMain()
        ' Cancel on the name InputBox ends the add before anything is written.
        EditApplications(main, "Default Residential", "Draft Applications",
                         Sub(form) Answer(AddressOf form.cmdAdd.PerformClick, Sub(box) Press(box, "Cancel")))
        Assert.Equal(3, Query("SELECT COUNT(*) FROM tblAppScenarios"))
        ' The six laid-out input rows are all still there.
        Assert.Equal(6, Query("SELECT COUNT(*) FROM tblAppInputs"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesRowsAndFolder()
        Dim main As frmMain = StartMain()
        EditApplications(main, "Default Residential", "Draft Applications",
                         Sub(form)
                             ' Yes to the confirmation deletes Draft Applications' rows and its
                             ' series folder.
                             Answer(AddressOf form.cmdDel.PerformClick, Sub(box) Press(box, "Yes"))
                             ' Picking the scenario again refills the application list, which now
                             ' holds only Default Applications.
                             form.lstScenarios.SelectedItem = "Default Residential"
                             Assert.Equal({"Default Applications"}, form.lstPestApps.Items.Cast(Of String)())
                         End Sub)
        Assert.Equal(0, Query("SELECT COUNT(*) FROM tblAppInputs WHERE AppScenarioID = 2"))
        Assert.Equal(0, Query("SELECT COUNT(*) FROM tblAppScenarios WHERE AppScenarioID = 2"))
        Assert.False(Directory.Exists("C:/Models/SWMM_AGRO/Applications/Draft"))
        ' Only Draft's two input rows are gone: six become four.
        Assert.Equal(4, Query("SELECT COUNT(*) FROM tblAppInputs"))
    End Sub

    <Fact>
    Public Sub DeleteKeepsAFolderAnotherApplicationUses()
        Dim main As frmMain = StartMain()
        ' Another application scenario, ID 3, is pointed at Draft's folder, so the folder is still
        ' in use when Draft is deleted.
        Query("UPDATE tblAppScenarios SET ApplicationsFolder = 'C:\Models\SWMM_AGRO\Applications\Draft\' WHERE AppScenarioID = 3")
        EditApplications(main, "Default Residential", "Draft Applications",
                         Sub(form) Answer(AddressOf form.cmdDel.PerformClick, Sub(box) Press(box, "Yes")))
        Assert.Equal(0, Query("SELECT COUNT(*) FROM tblAppScenarios WHERE AppScenarioID = 2"))
        ' The rows go but the shared folder stays.
        Assert.True(Directory.Exists("C:/Models/SWMM_AGRO/Applications/Draft"))
    End Sub
End Class
