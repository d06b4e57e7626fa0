Imports System.Reflection
Imports WindowsApplication1

''' <summary>
''' Each test opens a new main window on a freshly laid-out working folder and works it directly or
''' through its menus, checking the lists, run readiness, the precipitation utility, the washoff
''' update and the Help windows.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartListsScenariosAndPesticides()
        Dim main As frmMain = StartMain()
        ' The laid-out data holds two scenarios and two pesticides, listed in this order.
        Assert.Equal({"Default Residential", "Sample Residential"}, main.lstScenarios.Items.Cast(Of String)())
        Assert.Equal({"Bifenthrin", "Permethrin"}, main.lstPestProps.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub ScenarioListsCreatedApplicationsAndRunNeedsEveryInput()
        Dim main As frmMain = StartMain()
        main.lstScenarios.SelectedIndex = 0
        ' Draft Applications, whose series is not created, is left out of the main list; only
        ' Default Applications shows for Default Residential.
        Assert.Equal({"Default Applications"}, main.lstPestApps.Items.Cast(Of String)())
        main.lstPestApps.SelectedIndex = 0
        main.lstPestProps.SelectedIndex = 0
        ' A TextBox has no PerformClick, so its protected OnDoubleClick is invoked by reflection;
        ' the folder dialog it opens is closed with OK and the box then holds the Runs folder.
        Answer(Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.txtOutputFolder, {EventArgs.Empty}),
               Sub(dialog) dialog.DialogResult = DialogResult.OK)
        Assert.Equal("C:\Models\SWMM_AGRO\Runs", main.txtOutputFolder.Text)
        ' With scenario, application, pesticide and folder chosen, Run stays off until a suffix is
        ' typed.
        Assert.False(main.cmdRun.Enabled)
        main.txtSuffix.Text = "p1"
        Assert.True(main.cmdRun.Enabled)
        main.lstScenarios.SelectedIndex = 1
        Assert.Equal({"Sample Applications"}, main.lstPestApps.Items.Cast(Of String)())
        ' Changing the scenario refills the application list, and Run turns off again.
        Assert.False(main.cmdRun.Enabled)
    End Sub

    <Fact>
    Public Sub WriteNonZeroPrecipFileKeepsRainLines()
        Dim main As frmMain = StartMain()
        ' The folder is made relative to the current working folder, so each test gets its own.
        Dim folder As String = Directory.CreateDirectory("Precip").FullName
        File.WriteAllLines(Path.Combine(folder, "StationA.txt"), {"STA 1961 1 1 0 0.00", "STA 1961 1 1 1 0.12", "STA 1961 1 1 2 0"})
        File.WriteAllLines(Path.Combine(folder, "StationB.txt"), {"STB 1961 1 1 0 0.3", "STB 1961 1 1 1 -1"})
        Dim done As String = Nothing
        ' The utility window is modal; inside it a nested Answer closes Run's completion message,
        ' then the window itself is closed so the outer call can return.
        Answer(AddressOf main.WriteNonZeroPrecipFileToolStripMenuItem.PerformClick,
               Sub(dialog)
                   Dim utilities As frmUtilities = dialog
                   utilities.txtInFolder.Text = folder
                   Answer(AddressOf utilities.cmdRun.PerformClick,
                          Sub(box)
                              done = MessageText(box)
                              box.Close()
                          End Sub)
                   utilities.Close()
               End Sub)
        Assert.Equal("Done!", done)
        ' Only lines whose value is above zero stay: the 0.00, 0 and -1 lines are dropped, while
        ' 0.12 and 0.3 are kept.
        Assert.Equal({"STA 1961 1 1 1 0.12"}, File.ReadAllLines(Path.Combine(folder, "StationA.txt")))
        Assert.Equal({"STB 1961 1 1 0 0.3"}, File.ReadAllLines(Path.Combine(folder, "StationB.txt")))
        ' The _Zeros files keep every original line, three and two.
        Assert.Equal(3, File.ReadAllLines(Path.Combine(folder, "StationA_Zeros.txt")).Length)
        Assert.Equal(2, File.ReadAllLines(Path.Combine(folder, "StationB_Zeros.txt")).Length)
    End Sub

    <Fact>
    Public Sub FileExitClosesMainWindow()
        Dim main As frmMain = StartMain()
        main.ExitToolStripMenuItem.PerformClick()
        ' Exit closes and disposes the main window.
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub UpdateInpWashoffTakesPesticideByLanduseClass()
        Dim main As frmMain = StartMain()
        Dim inp As String = Path.GetFullPath("swmm.inp")
        ' The update runs on a copy, leaving the laid-out scenario file as it was.
        File.Copy("C:/Models/SWMM_AGRO/Scenarios/DefaultResidential.inp", inp)
        Dim chem As DataRow = main.tbChems.Select("ChemName = 'Bifenthrin'")(0)
        UpdateInpWashoff(inp, chem)
        Dim lines() As String = File.ReadAllLines(inp)
        Dim buildup = Function(landuse As String) lines.First(Function(l) l.StartsWith(landuse & " ") AndAlso l.Contains(" SAT "))
        Dim washoff = Function(landuse As String) lines.First(Function(l) l.StartsWith(landuse & " ") AndAlso l.Contains(" EXP "))
        ' Buildup lines are told by " SAT " and washoff lines by " EXP "; the value fills an
        ' 11-column field from zero-based column 56. Pervious classes take Bifenthrin's Kp_p of
        ' 3.5, AlwaysImp takes 2.5 and the never classes 0.0.
        Assert.Equal("3.5        ", buildup("SomePerv").Substring(56, 11))
        Assert.Equal("3.5        ", buildup("AlwaysPerv").Substring(56, 11))
        Assert.Equal("2.5        ", buildup("AlwaysImp").Substring(56, 11))
        Assert.Equal("0.0        ", buildup("NeverPev").Substring(56, 11))
        Assert.Equal("0.0        ", buildup("NeverImp").Substring(56, 11))
        ' The text after the replaced field is kept, here ending in AREA.
        Assert.Equal("1.0        AREA", buildup("SomeImp").Substring(67))
        ' Washoff holds a coefficient in E notation and an exponent, both with two decimals, over
        ' 22 columns from column 45; 4.00E-01 and 1.50 match Bifenthrin's D_p 0.4 and s_p 1.5.
        Assert.Equal("4.00E-01   1.50       ", washoff("SomePerv").Substring(45, 22))
        Assert.Equal("1.50E-01   1.20       ", washoff("SomeImp").Substring(45, 22))
        Assert.Equal("0.00E+00   0.00       ", washoff("NeverPev").Substring(45, 22))
        Assert.Equal("0.0        0.0", washoff("AlwaysImp").Substring(67))
        ' The line count is unchanged and the temporary swmm_tmp.inp is gone once the update
        ' returns.
        Assert.Equal(File.ReadAllLines("C:/Models/SWMM_AGRO/Scenarios/DefaultResidential.inp").Length, lines.Length)
        Assert.False(File.Exists("swmm_tmp.inp"))
    End Sub

    <Fact>
    Public Sub HelpAboutShowsVersion()
        Dim main As frmMain = StartMain()
        Dim shown As String = Nothing
        Answer(AddressOf main.AboutSWMMAGROToolStripMenuItem.PerformClick,
               Sub(dialog)
                   Dim about As frmAbout = dialog
                   shown = about.lblVersion.Text
                   about.cmdOK.PerformClick()
               End Sub)
        Assert.Equal("Version " & GetType(frmMain).Assembly.GetName().Version.ToString(), shown)
        ' After OK the main window's frmAboutForm is no longer visible.
        Assert.False(main.frmAboutForm.Visible)
    End Sub

    <Fact>
    Public Sub HelpUserManualShowsGuide()
        Dim main As frmMain = StartMain()
        Dim guide As String = Nothing
        Answer(AddressOf main.UserManualToolStripMenuItem.PerformClick,
               Sub(dialog)
                   Dim help As frmHelp = dialog
                   guide = help.txtGuide.Text
                   help.cmdClose.PerformClick()
               End Sub)
        ' The guide text names each of the three Edit menu paths.
        Assert.Contains("Edit > Pesticide Properties", guide)
        Assert.Contains("Edit > Residential Scenarios", guide)
        Assert.Contains("Edit > Pesticide Application Time Series", guide)
    End Sub
End Class
