' Runs a two-stage simulation from a main window and shows its scenario, application and chemical
' lists. On load, scenarios and chemicals are read over an ODBC connection into DataTables whose
' row order matches their ListBoxes. Picking a scenario loads its application scenarios.
' CheckInputs enables the run button only when an output folder, a prefix and all three selections
' are set. The run copies model inputs into the output folder and runs its batch file, then
' imports results into a copied output database and builds export files. A second batch run can
' then follow, based on the selected chemical.
Imports System.Data.Odbc
Imports System.IO

Public Class frmMain
    ''' <summary>
    ''' Opened in Form1_Load and used by every query in this form; nothing in this form closes it.
    ''' </summary>
    Public cnApp As OdbcConnection
    ''' <summary>
    ''' Each table is filled in the same order as its ListBox, so a ListBox SelectedIndex is used
    ''' directly as the row index in cmdRun_Click.
    ''' </summary>
    Public tbScenarios, tbPestApps, tbChems As DataTable
    Public frmPestEditForm As frmPestEdit
    Public frmUtilitiesForm As frmUtilities
    Public frmAppScenarioEditForm As frmAppScenarioEdit
    Public frmAppExtentsEditForm As frmScenarioEdit
    Public frmAboutForm As frmAbout
    Public frmHelpForm As frmHelp
    ''' <summary>
    ''' Set only when a folder is chosen through the dialog, and never reset, so typing into
    ''' txtOutputFolder does not count as selecting a folder.
    ''' </summary>
    Dim bolFolderSelected As Boolean = False

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        Try
            'Open Database cnApp
            'This assumes the database will be placed in "C:\Models\SWMM_AGRO"
            cnApp = New OdbcConnection("Driver={Microsoft Access Driver (*.mdb, *.accdb)};" _
               & "Dbq=C:\Models\SWMM_AGRO\SWMM_AGRO.accdb;Uid=Admin;Pwd=;")
            ' Any failure from here on goes to the Catch, which leaves the lists empty or only
            ' partly filled while the form stays open.
            cnApp.Open()

            'DATATABLE: Populate the Scenario List.
            Dim cmdTemp As New OdbcCommand("SELECT * FROM tblScenarios ORDER BY ScenarioID", cnApp)
            cmdTemp.CommandTimeout = 30
            Dim da As New OdbcDataAdapter
            da.SelectCommand = cmdTemp
            tbScenarios = New DataTable
            ' ORDER BY ScenarioID fixes the row order that the index lookups in cmdRun_Click
            ' depend on.
            da.Fill(tbScenarios)
            For i = 0 To tbScenarios.Rows.Count - 1
                lstScenarios.Items.Add(tbScenarios.Rows(i).Item("ScenarioName"))
            Next

            'Populate the Pesticide List
            cmdTemp = New OdbcCommand("SELECT * FROM tblChemical", cnApp)
            cmdTemp.CommandTimeout = 30
            da = New OdbcDataAdapter
            da.SelectCommand = cmdTemp
            tbChems = New DataTable
            da.Fill(tbChems)
            lstPestProps.Items.Clear()
            For i = 0 To tbChems.Rows.Count - 1
                lstPestProps.Items.Add(tbChems.Rows(i).Item("ChemName"))
            Next

            'Add tooltips
            SetToolTips()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try

    End Sub

    Private Sub lstScenarios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstScenarios.SelectedIndexChanged
        Dim i As Integer
        Try
            ' Applications are reloaded on every selection change, and the run button is turned
            ' off because the previous application selection is gone with the cleared items.
            If lstScenarios.SelectedItems.Count >= 1 Then
                'Pesticide Application Scenarios populated for selected residential usesite.
                lstPestApps.Items.Clear()
                lstPestApps.Enabled = True
                ' ODBC uses positional "?" markers, so the parameter name given below is not
                ' matched against the SQL; only rows with TS_Created = 1 are listed.
                Dim cmdTemp As New OdbcCommand("SELECT * FROM tblAppScenarios WHERE ScenarioName = ? AND TS_Created = 1;", cnApp)
                cmdTemp.Parameters.AddWithValue("ScenarioName", lstScenarios.SelectedItem)
                cmdTemp.CommandTimeout = 30
                Dim da As New OdbcDataAdapter
                da.SelectCommand = cmdTemp
                tbPestApps = New DataTable
                da.Fill(tbPestApps)
                For i = 0 To tbPestApps.Rows.Count - 1
                    lstPestApps.Items.Add(tbPestApps.Rows(i).Item("AppScenarioName"))
                Next
                lstPestApps.Enabled = True
                cmdRun.Enabled = False
            Else
                'No scenario selected, disable pesticide app ListBox
                lstPestApps.Enabled = False
                cmdRun.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try
    End Sub

    Private Sub cmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRun.Click
        Dim cnTemp As OleDb.OleDbConnection
        Dim fiTemp As FileInfo
        Dim drChem() As DataRow
        Dim strMetFile, strTSFile, strInpFile, strApplicationFolder, strWeatherFolder As String
        Dim procSWMM As New Process
        Dim dblTS As Double = 5
        Dim dblArea As Double = 27.2
        Dim intStartYr As Integer = 1961

        Try

            'Get the input file name
            strInpFile = tbScenarios.Rows(lstScenarios.SelectedIndex).Item("ScenarioFile")
            fiTemp = New FileInfo(strInpFile)

            '***EXAMS weather folder
            strWeatherFolder = tbScenarios.Rows(lstScenarios.SelectedIndex).Item("WeatherFolder")
            strMetFile = tbScenarios.Rows(lstScenarios.SelectedIndex).Item("DailyMetFile")
            strTSFile = tbScenarios.Rows(lstScenarios.SelectedIndex).Item("SedimentTSTable")

            strApplicationFolder = tbPestApps.Rows(lstPestApps.SelectedIndex).Item("ApplicationsFolder")

            'Get the pesticide chemical record
            drChem = tbChems.Select("ChemName = '" & Replace(lstPestProps.SelectedItem, "'", "''") & "'")

            'Run SWMM-AGRO
            If chkRunSWMM.Checked Then
                'Copy Applicicable SWMM Files
                FileCopy(strInpFile, txtOutputFolder.Text & "\swmm.inp")
                ' The washoff inputs are applied to the copied swmm.inp in the output folder, so
                ' the scenario's source input file is left unchanged.
                UpdateInpWashoff(txtOutputFolder.Text & "\swmm.inp", drChem(0))
                FileCopy("C:\Models\SWMM_AGRO\Application\SWMM.exe", txtOutputFolder.Text & "\SWMM.exe")
                FileCopy("C:\Models\SWMM_AGRO\Application\SWMM.bat", txtOutputFolder.Text & "\SWMM.bat")

                ' Copy weather stations file to the desired folder.
                My.Computer.FileSystem.CopyDirectory(strWeatherFolder,
                                                     txtOutputFolder.Text & "\",
                                                     True)
                My.Computer.FileSystem.CopyDirectory(strApplicationFolder,
                                                     txtOutputFolder.Text & "\",
                                                     True)

                ' Copies the schema.ini file to the desired folder.
                FileCopy("C:\Models\SWMM_AGRO\SupportFiles\schema.ini", txtOutputFolder.Text & "\schema.ini")
                ' Copies the ExamsHeader.txt file to the desired folder.
                FileCopy("C:\Models\SWMM_AGRO\SupportFiles\ExamsHeader.txt", txtOutputFolder.Text & "\ExamsHeader.txt")

                ' Copy Access Database to the folder.
                My.Computer.FileSystem.CopyFile("C:\Models\SWMM_AGRO\SWMM_AGRO_Output.mdb",
                                                txtOutputFolder.Text & "\SWMM_AGRO_Output.mdb",
                                                True)

                'Launch SWMM
                procSWMM.StartInfo.CreateNoWindow = False
                procSWMM.StartInfo.WorkingDirectory = txtOutputFolder.Text
                procSWMM.StartInfo.FileName = txtOutputFolder.Text & "\SWMM.bat"
                procSWMM.Start()
                ' Affinity is set after Start, pinning the running process to the first processor
                ' (bit mask 1); WaitForExit then blocks the UI thread until the batch ends.
                procSWMM.ProcessorAffinity = New IntPtr(1) 'Assign Processor
                procSWMM.WaitForExit()

                ' This connects to the database copy just made in the output folder, so each run's
                ' results stay in their own folder.
                cnTemp = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & txtOutputFolder.Text & "\SWMM_AGRO_Output.mdb")

                'Import SWMM files
                cnTemp.Open()
                ImportSWMM_File(txtOutputFolder.Text & "\", txtOutputFolder.Text & "\SWMM_AGRO_Output.mdb", cnTemp, 9,
                                txtSuffix.Text) 'uses 9 subcatchments
                ' The connection is closed and reopened between import and export, so GenFiles
                ' gets a fresh open connection.
                cnTemp.Close()

                'Generate the export files
                cnTemp.Open()
                ' Time step (minutes), area (ha) and start year are fixed here for every scenario.
                If Not GenFiles(cnTemp, txtSuffix.Text,
                 dblTS, dblArea, intStartYr, strTSFile, txtOutputFolder.Text) Then
                    ' GenFiles has shown its error; the run stops before AGRO and "DONE!".
                    cnTemp.Close()
                    Exit Sub
                End If
                cnTemp.Close()
            End If

            If chkRunAGRO.Checked Then
                ' The chemical row is looked up again here because this stage can run with
                ' chkRunSWMM unchecked, in which case only this lookup applies.
                drChem = tbChems.Select("ChemName = '" & Replace(lstPestProps.SelectedItem, "'", "''") & "'")
                'Poke the chemical inputs and launch AGRO-2014.
                If Not PokeAgroExcel(drChem) Then
                    MsgBox("SWMM-AGRO run falied updating AGRO-2014 chemical inputs.", MsgBoxStyle.Information, "SWMM-AGRO")
                    Exit Sub
                End If

                'Create the AGRO_Batch file
                If File.Exists("C:\Models\SWMM_AGRO\Application\AGRO_Batch.bat") Then
                    ' Deleting first makes the Append open below start a new file, so the batch
                    ' holds exactly one command line.
                    File.Delete("C:\Models\SWMM_AGRO\Application\AGRO_Batch.bat")
                End If
                FileOpen(1, "C:\Models\SWMM_AGRO\Application\AGRO_Batch.bat", OpenMode.Append)
                ' Backslashes become forward slashes; for an output folder D:\Runs\T and prefix X
                ' the line reads "perl cmdAGRO.pl 1 D:/Runs/T D:/Runs/T/<met name> D:/Runs/T X",
                ' where <met name> is what FileName returns for the daily met file.
                Dim strTemp As String = "perl cmdAGRO.pl 1 " & Replace(txtOutputFolder.Text, "\", "/") & " " & Replace(txtOutputFolder.Text, "\", "/") & "/" & FileName(strMetFile, False) & " " & Replace(txtOutputFolder.Text, "\", "/") & " " & txtSuffix.Text
                PrintLine(1, strTemp)
                FileClose(1)
                'Launch and wait for the user to terminate the Excel Simulation.
                procSWMM = New Process
                procSWMM.StartInfo.CreateNoWindow = False
                ' Unlike the first stage, this batch runs from the fixed application folder, and
                ' the output folder reaches it only through the arguments.
                procSWMM.StartInfo.WorkingDirectory = "C:\Models\SWMM_AGRO\Application"
                procSWMM.StartInfo.FileName = "C:\Models\SWMM_AGRO\Application\AGRO_Batch.bat"
                procSWMM.Start()
                procSWMM.ProcessorAffinity = New IntPtr(1) 'Assign Processor
                procSWMM.WaitForExit()
            End If

            'All done
            MsgBox("DONE!", MsgBoxStyle.Information, "SWMM-AGRO")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "SWMM-AGRO")
            ' The null-conditional call covers failures that happen before cnTemp is created, and
            ' also when the first stage is skipped.
            cnTemp?.Close()
        End Try
    End Sub

    Private Sub txtOutputFolder_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOutputFolder.DoubleClick
        'allows user to pick output folder into which files will be written.
        FolderBrowserDialog1.SelectedPath = "C:\Models\SWMM_AGRO\Runs"
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Desktop
        ' A cancelled dialog leaves both the folder text and the selection flag as they were.
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        txtOutputFolder.Text = FolderBrowserDialog1.SelectedPath
        bolFolderSelected = True
        CheckInputs()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PesticidePropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PesticidePropertiesToolStripMenuItem.Click
        'Edit the Sediment and Washoff Properties and other Chemical Properties
        frmPestEditForm = New frmPestEdit
        ' Each menu handler creates a new modal form instance and stores it in its public field;
        ' the handler returns only after the dialog closes.
        frmPestEditForm.ShowDialog()
    End Sub

    Public Sub RefreshChemList()
        Dim i As Integer

        'Reload the chemical list
        Dim cmdTemp As New OdbcCommand("SELECT * FROM tblChemical", cnApp)
        cmdTemp.CommandTimeout = 30
        Dim da As New OdbcDataAdapter
        da.SelectCommand = cmdTemp
        tbChems = New DataTable
        ' Refilling the table and clearing the list removes any chemical selection, so CheckInputs
        ' will no longer pass until one is chosen again.
        da.Fill(tbChems)
        lstPestProps.Items.Clear()
        For i = 0 To tbChems.Rows.Count - 1
            lstPestProps.Items.Add(tbChems.Rows(i).Item("ChemName"))
        Next
    End Sub

    Public Sub RefreshAppList()
        'Reload the application scenarios
        Dim cmdTemp As New OdbcCommand("SELECT * FROM tblAppScenarios", cnApp)
        cmdTemp.CommandTimeout = 30
        Dim da As New OdbcDataAdapter
        da.SelectCommand = cmdTemp
        ' All application rows are loaded here without the scenario or TS_Created filter, and the
        ' list is left empty; it fills again only when the lstScenarios selection changes.
        tbPestApps = New DataTable
        da.Fill(tbPestApps)
        lstPestApps.Items.Clear()
    End Sub

    Public Sub RefreshScenarioList()
        Dim i As Integer
        'Add new scenario to the scenario list
        Dim cmdTemp As New OdbcCommand("SELECT * FROM tblScenarios ORDER BY ScenarioID", cnApp)
        cmdTemp.CommandTimeout = 30
        Dim da As New OdbcDataAdapter
        da.SelectCommand = cmdTemp
        tbScenarios = New DataTable
        da.Fill(tbScenarios)
        ' Clearing the items removes the scenario selection; the rows are re-added in ScenarioID
        ' order to keep index alignment with tbScenarios.
        lstScenarios.Items.Clear()
        For i = 0 To tbScenarios.Rows.Count - 1
            lstScenarios.Items.Add(tbScenarios.Rows(i).Item("ScenarioName"))
        Next
    End Sub

    ''' <summary>
    ''' The "(Required)" placeholder counts as an empty prefix. SelectedItems.Count converts to True
    ''' when nonzero. A refreshed scenario list keeps the application selection, so the scenario is
    ''' checked as well.
    ''' </summary>
    Private Sub CheckInputs()
        'Enables the Run SWMM-AGRO button if all inputs are populated
        If bolFolderSelected And txtSuffix.Text <> "" And StrComp(txtSuffix.Text, "(Required)") <> 0 And lstScenarios.SelectedItems.Count > 0 And lstPestApps.SelectedItems.Count > 0 And lstPestProps.SelectedItems.Count Then
            ' VB "And" does not short-circuit, so every condition is evaluated; this button state
            ' is the only check before cmdRun_Click reads the selected indexes.
            cmdRun.Enabled = True
        Else
            cmdRun.Enabled = False
        End If

    End Sub

    Private Sub WriteNonZeroPrecipFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteNonZeroPrecipFileToolStripMenuItem.Click
        'Launch form with utilities for splitting Weather Station Precip files
        frmUtilitiesForm = New frmUtilities
        frmUtilitiesForm.ShowDialog()
    End Sub

    Private Sub lstPestApps_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPestApps.SelectedIndexChanged
        ' Every input control's change handler calls CheckInputs, so the run button follows the
        ' current state of all inputs.
        CheckInputs()
    End Sub

    Private Sub lstPestProps_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPestProps.SelectedIndexChanged
        CheckInputs()
    End Sub

    Private Sub PesticideApplicationTimeSeriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PesticideApplicationTimeSeriesToolStripMenuItem.Click
        'Edit Pesticide Application Time Scenarios.
        frmAppScenarioEditForm = New frmAppScenarioEdit
        frmAppScenarioEditForm.ShowDialog()
    End Sub

    Private Sub PesticideUseSiteAreasTreatedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PesticideUseSiteAreasTreatedToolStripMenuItem.Click
        'Edit Pesticide Use Sites.
        frmAppExtentsEditForm = New frmScenarioEdit
        frmAppExtentsEditForm.ShowDialog()
    End Sub

    Private Sub SetToolTips()
        'Puts ToolTips on form with help and guidance.
        ToolTip1.SetToolTip(txtSuffix, "A prefix applied to output files for identification. Required.")

    End Sub

    Private Sub UserManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManualToolStripMenuItem.Click
        frmHelpForm = New frmHelp
        frmHelpForm.ShowDialog()
    End Sub

    Private Sub AboutSWMMAGROToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutSWMMAGROToolStripMenuItem.Click
        frmAboutForm = New frmAbout
        frmAboutForm.ShowDialog()
    End Sub

    Private Sub txtSuffix_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuffix.TextChanged
        ' Clearing the prefix or putting back the "(Required)" text disables the run button again.
        CheckInputs()
    End Sub
End Class
