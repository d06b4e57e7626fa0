Imports WindowsApplication1

Public Class MainWindowTests

    <Fact>
    Public Sub StartListsScenariosAndPesticides()
        Dim main As frmMain = StartMain()
        Assert.Equal({"Default Residential", "Sample Residential"}, main.lstScenarios.Items.Cast(Of String)())
        Assert.Equal({"Bifenthrin", "Permethrin"}, main.lstPestProps.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub HelpAboutShowsVersion()
        Dim main As frmMain = StartMain()
        Dim shown As String = Nothing
        Answer(Sub(dialog)
                   Dim about As frmAbout = dialog
                   shown = about.lblVersion.Text
                   about.cmdOK.PerformClick()
               End Sub)
        main.AboutSWMMAGROToolStripMenuItem.PerformClick()
        Assert.Equal("Version " & GetType(frmMain).Assembly.GetName().Version.ToString(), shown)
        Assert.False(main.frmAboutForm.Visible)
    End Sub

    <Fact>
    Public Sub HelpUserManualShowsGuide()
        Dim main As frmMain = StartMain()
        Dim guide As String = Nothing
        Answer(Sub(dialog)
                   Dim help As frmHelp = dialog
                   guide = help.txtGuide.Text
                   help.cmdClose.PerformClick()
               End Sub)
        main.UserManualToolStripMenuItem.PerformClick()
        Assert.Contains("Edit > Pesticide Properties", guide)
        Assert.Contains("Edit > Residential Scenarios", guide)
        Assert.Contains("Edit > Pesticide Application Time Series", guide)
    End Sub
End Class
