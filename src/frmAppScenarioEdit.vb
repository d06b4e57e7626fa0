' Edits the pesticide application scenarios kept in tblAppScenarios and their per-use-site input
' rows in tblAppInputs, all through the ODBC connection frmMain.cnApp. Picking a scenario in
' lstScenarios fills lstPestApps. Picking an application scenario then narrows bsApp to its input
' rows and stores its ID, folder and default flag in form fields. Add, Delete, Edit, Save and
' Create time series all act on those fields. UpdateLists must run before any handler reads
' tbAppScenarios or intAppScenarioIDMax, and it runs again after every insert or delete so those
' values follow the database.
Imports System.Data.Odbc

Public Class frmAppScenarioEdit

    ' primary data components needed for all forms in project
    Private dsAppDb As New dsChem
    Private daApp As dsChemTableAdapters.tblAppInputsTableAdapter
    Private bsApp As BindingSource

    ''' <summary>
    ''' Every tblAppScenarios row ordered by AppScenarioID, as of the last UpdateLists call; all
    ''' lookups by scenario name, folder or ID in this form go through it.
    ''' </summary>
    Private tbAppScenarios As DataTable
    ''' <summary>
    ''' Scratch adapter and command shared by the form's queries; each query replaces them, and
    ''' cmdCreateTS_Click declares locals of the same names that hide these.
    ''' </summary>
    Private adp As OdbcDataAdapter
    Private cmd As OdbcCommand
    ''' <summary>
    ''' Source rows that cmdAdd_Click copies under the new scenario ID.
    ''' </summary>
    Private tbAppInputs As DataTable
    ''' <summary>
    ''' Is_Default of the selected application scenario; EnableButtons reads it to decide whether
    ''' Delete, Edit and Create may be enabled.
    ''' </summary>
    Private intIsDefault As Integer
    ''' <summary>
    ''' ID of the selected application scenario, set by lstPestApps_SelectedValueChanged;
    ''' UpdateLists overwrites it with the largest ID, so after a refresh it points at the newest
    ''' row until a selection sets it again.
    ''' </summary>
    Private intAppScenarioID As Integer
    ''' <summary>
    ''' Largest AppScenarioID at the last refresh; cmdAdd_Click uses it plus one as the new ID, so
    ''' IDs 1, 2 and 5 give a new ID of 6.
    ''' </summary>
    Private intAppScenarioIDMax As Integer
    ''' <summary>
    ''' ApplicationsFolder of the selected scenario, ending in a backslash when cmdAdd_Click stored
    ''' it; Edit backs up .dat files from it and Create names it in the completion message.
    ''' </summary>
    Private strAppScenarioPath As String
    Private bolIsLoaded As Boolean = False
    Const cntBindings As Integer = 18

    ''' <summary>
    ''' Calls back into frmMain on every close, whether or not anything was added, deleted or saved
    ''' here.
    ''' </summary>
    Private Sub frmAppScenarioEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMain.RefreshAppList()

    End Sub
    Private Sub frmAppScenarioEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' This runs before the bindings because it fills tbAppScenarios, which the selection
            ' handlers query.
            UpdateLists()

            ' initialize the adapters
            daApp = New dsChemTableAdapters.tblAppInputsTableAdapter
            ' The bound adapter uses the same connection as the raw ODBC commands, so inserts made
            ' by Add are visible to the next Fill.
            daApp.Connection = frmMain.cnApp

            ' fill the datasets
            bsApp = New BindingSource(dsAppDb, "tblAppInputs")
            ' Loads the input rows of every scenario at once; choosing a scenario later only
            ' changes bsApp's in-memory filter, with no new query.
            daApp.Fill(dsAppDb.tblAppInputs)

            ' Because lstUseSite lists bsApp, choosing a use site moves bsApp's current row, and
            ' the text boxes below show that row's values.
            lstUseSite.DataSource = bsApp
            lstUseSite.DisplayMember = "UseSite"
            lstUseSite.DataBindings.Add("Text", bsApp, "UseSite")
            txtAppRate.DataBindings.Add("Text", bsApp, "AppRate")
            txtAppHr.DataBindings.Add("Text", bsApp, "AppHr")
            ' Each value written here also raises cboNumApps_SelectedValueChanged, which fills and
            ' disables the date boxes beyond that count.
            cboNumApps.DataBindings.Add("Text", bsApp, "NumApps")


            txtDate1.DataBindings.Add("Text", bsApp, "Date1")
            txtDate2.DataBindings.Add("Text", bsApp, "Date2")
            txtDate3.DataBindings.Add("Text", bsApp, "Date3")
            txtDate4.DataBindings.Add("Text", bsApp, "Date4")
            txtDate5.DataBindings.Add("Text", bsApp, "Date5")
            txtDate6.DataBindings.Add("Text", bsApp, "Date6")
            txtDate7.DataBindings.Add("Text", bsApp, "Date7")
            txtDate8.DataBindings.Add("Text", bsApp, "Date8")
            ' The inputs show no row until lstPestApps_SelectedValueChanged replaces this filter,
            ' as long as no scenario has this ID.
            bsApp.Filter = "AppScenarioID = -9999999"
            bolIsLoaded = True

            ToolTip1.SetToolTip(cmdSave, _
                    "Edits must be saved before writing the pesticide time series files.")

        Catch eR As Exception
            ' A failure shows its message and the form still opens, possibly with only part of the
            ' binding done.
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds lstPestApps from the tbAppScenarios rows that share the chosen scenario name,
    ''' listed in ID order.
    ''' </summary>
    Private Sub lstScenarios_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstScenarios.SelectedValueChanged
        Try
            If lstScenarios.SelectedItems.Count >= 1 Then
                ' clean out existing parameters data
                lstPestApps.Items.Clear()
                lstPestApps.Enabled = True

                Dim drsPestApps() As DataRow
                ' Single quotes are doubled for the DataTable.Select expression, so a name like
                ' O'Brien becomes 'O''Brien'.
                drsPestApps = tbAppScenarios.Select("ScenarioName = '" & Replace(lstScenarios.SelectedItem, "'", "''") & "'")


                For n = 0 To drsPestApps.Length - 1
                    lstPestApps.Items.Add(drsPestApps(n)("AppScenarioName"))

                Next
            End If

            ' Clearing lstPestApps above also drops its selection, so after a scenario is picked
            ' this test fails and cmdAdd stays disabled until an application scenario is chosen.
            If lstPestApps.SelectedItems.Count >= 1 And _
                    lstScenarios.SelectedItems.Count >= 1 Then
                Dim drsPestApps() As DataRow
                drsPestApps = tbAppScenarios.Select("ScenarioName = '" & Replace(lstScenarios.SelectedItem, "'", "''") & _
                    "' AND AppScenarioName = '" & Replace(lstPestApps.SelectedItem, "'", "''") & "'")
                ' display valid application time series directory
                txtAppTSLocation.Text = drsPestApps(0)("ApplicationsFolder")
                cmdAdd.Enabled = True


            Else
                cmdAdd.Enabled = False
            End If
        Catch eR As Exception
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try
    End Sub
    ''' <summary>
    ''' Loads the chosen application scenario's ID, folder, default flag and TS_Created state into
    ''' the form fields that the buttons use, then narrows bsApp to its input rows.
    ''' </summary>
    Private Sub lstPestApps_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPestApps.SelectedValueChanged
        Try
            If lstPestApps.SelectedItems.Count >= 1 And _
                    lstScenarios.SelectedItems.Count >= 1 Then

                Dim drsPestApps() As DataRow
                drsPestApps = tbAppScenarios.Select("ScenarioName = '" & Replace(lstScenarios.SelectedItem, "'", "''") & _
                    "' AND AppScenarioName = '" & Replace(lstPestApps.SelectedItem, "'", "''") & "'")
                ' Takes the first matching row, which is the lowest ID when two rows share both
                ' names; with no match, indexing throws and the Catch reports it.
                txtAppTSLocation.Text = drsPestApps(0)("ApplicationsFolder")
                intAppScenarioID = drsPestApps(0)("AppScenarioID")
                strAppScenarioPath = drsPestApps(0)("ApplicationsFolder")
                intIsDefault = drsPestApps(0)("Is_Default")
                ' Only a value of 1 counts as created; any other value clears the box, which
                ' cmdEdit_Click later reads.
                If drsPestApps(0)("TS_Created") = 1 Then
                    chkTS_Created.Checked = True
                Else
                    chkTS_Created.Checked = False

                End If

                ' Sort and Filter DataView to assigned AppInputIDs above.
                bsApp.RemoveFilter()
                bsApp.Sort = "UseSite"
                ' The filter is built from an integer, so it needs no quoting; EnableButtons then
                ' reads the intIsDefault value set above.
                bsApp.Filter = "AppScenarioID = " & intAppScenarioID
                EnableButtons(True)

            Else
                ' Without both selections every action button is disabled, whatever the default
                ' flag is.
                EnableButtons(False)

            End If
        Catch eR As Exception
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try
    End Sub
    ''' <summary>
    ''' Copies the selected application scenario as a new one: a new tblAppScenarios row with ID max
    ''' + 1 and TS_Created and Is_Default set to 0, then one copied tblAppInputs row for each source
    ''' row, with Outfile pointing into the new folder. Each INSERT runs on its own, so a failure
    ''' partway leaves the scenario row and any rows already copied in the database.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim strAppNameBase As String
        Dim strWorkDir As String
        Dim strSQL As String
        Dim strOutfile As String

        Try

            ' first create name for the new application inputs, prompting if necessary
            strAppNameBase = InputBox("Enter the new Pesticide Application time series name:", "Application Name")
            ' InputBox returns an empty string on Cancel as well, so cancelling and entering no
            ' name both stop here; a name already in use is not refused.
            If strAppNameBase = "" Then
                Exit Sub

            End If

            ' next, find a directory where we can copy the text files
            FolderBrowserDialog1.Description = "Browse to the folder that will contain the new pesticide application time series files."
            ' The browser opens at the source scenario's folder.
            FolderBrowserDialog1.SelectedPath = txtAppTSLocation.Text
            FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Desktop
            If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If
            strWorkDir = FolderBrowserDialog1.SelectedPath
            If strWorkDir = "" Then
                Exit Sub
            End If

            ' test for backslash at end 
            If StrComp(Strings.Right(strWorkDir, 1), "\") <> 0 Then
                strWorkDir = strWorkDir & "\"
            End If
            ' The copy's files take the same names as the original's, so a folder that another
            ' application scenario already uses is refused.
            If tbAppScenarios.Select("ApplicationsFolder = '" & Replace(strWorkDir, "'", "''") & "'").Length > 0 Then
                MsgBox("The folder " & strWorkDir & " is already used by another pesticide application time series. Please choose another folder.", MsgBoxStyle.Information, "SWMM-AGRO")
                Exit Sub
            End If

            ' insert the new application record
            strSQL = "INSERT INTO tblAppScenarios " + _
                     "(AppScenarioID, AppScenarioName, ScenarioName, ApplicationsFolder, TS_Created, Is_Default) " + _
                     "VALUES (?, ?, ?, ?, 0, 0);"

            cmd = New OdbcCommand(strSQL, frmMain.cnApp)
            ' ODBC fills "?" markers by position, not by name, so the order of these AddWithValue
            ' calls must match the column list above.
            cmd.Parameters.AddWithValue("@AppScenarioID", intAppScenarioIDMax + 1)
            cmd.Parameters.AddWithValue("@AppScenarioName", strAppNameBase)
            ' Concatenating with "" turns a missing selection into an empty string instead of
            ' Nothing.
            cmd.Parameters.AddWithValue("@ScenarioName", lstScenarios.SelectedItem & "")
            cmd.Parameters.AddWithValue("@ApplicationsFolder", strWorkDir)
            cmd.CommandTimeout = 30
            cmd.ExecuteNonQuery()

            ' retrieve all appl. scenarios which will be used to copy
            cmd = New OdbcCommand("SELECT * FROM tblAppInputs WHERE AppScenarioID = " & intAppScenarioID & " ORDER BY AppInputID", frmMain.cnApp)
            cmd.CommandTimeout = 30
            adp = New OdbcDataAdapter
            adp.SelectCommand = cmd
            tbAppInputs = New DataTable
            adp.Fill(tbAppInputs)

            'set up a loop for each application row to be linked to the scenario
            For n = 0 To tbAppInputs.Rows.Count - 1

                ' figure the correct name for the outfile
                If tbAppInputs(n)(4) = 1 Then
                    strOutfile = strWorkDir & "Pst" & tbAppInputs(n)(2) & "_6Week.dat"
                Else
                    strOutfile = strWorkDir & "Pest_" & tbAppInputs(n)(2) & ".dat"
                End If

                ' now add the records
                strSQL = "INSERT INTO tblAppInputs " + _
                    "(AppScenarioID, UseSite, AppRate, CaMethod, AppHr, NumApps, NumTS, TSInterval, " + _
                    "Date1, Date2, Date3, Date4, Date5, Date6, Date7, Date8, Outfile) " & _
                    "VALUES "
                strSQL = strSQL & "(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?);"

                ' AppInputID is not supplied, and the source's Outfile is replaced by the name
                ' built above.
                cmd = New OdbcCommand(strSQL, frmMain.cnApp)
                cmd.Parameters.AddWithValue("@AppScenarioID", intAppScenarioIDMax + 1)
                cmd.Parameters.AddWithValue("@UseSite", tbAppInputs(n)(2))
                cmd.Parameters.AddWithValue("@AppRate", tbAppInputs(n)(3))
                cmd.Parameters.AddWithValue("@CaMethod", tbAppInputs(n)(4))
                cmd.Parameters.AddWithValue("@AppHr", tbAppInputs(n)(5))
                cmd.Parameters.AddWithValue("@NumApps", tbAppInputs(n)(6))
                cmd.Parameters.AddWithValue("@NumTS", tbAppInputs(n)(7))
                cmd.Parameters.AddWithValue("@TSInterval", tbAppInputs(n)(8))
                cmd.Parameters.AddWithValue("@Date1", tbAppInputs(n)(9))
                cmd.Parameters.AddWithValue("@Date2", tbAppInputs(n)(10))
                cmd.Parameters.AddWithValue("@Date3", tbAppInputs(n)(11))
                cmd.Parameters.AddWithValue("@Date4", tbAppInputs(n)(12))
                cmd.Parameters.AddWithValue("@Date5", tbAppInputs(n)(13))
                cmd.Parameters.AddWithValue("@Date6", tbAppInputs(n)(14))
                cmd.Parameters.AddWithValue("@Date7", tbAppInputs(n)(15))
                cmd.Parameters.AddWithValue("@Date8", tbAppInputs(n)(16))
                cmd.Parameters.AddWithValue("@Outfile", strOutfile)
                cmd.CommandTimeout = 30
                cmd.ExecuteNonQuery()

            Next

            ' The refresh raises intAppScenarioIDMax to the new ID and restores the scenario
            ' selection, which refills lstPestApps in ID order, so the new row is the last item.
            UpdateLists()
            ' select the last scenario added which should be the current scenario
            lstPestApps.SelectedIndex = lstPestApps.Items.Count - 1
            ' This Fill runs after the selection has set bsApp's filter to the new ID, so the
            ' copied rows appear as soon as they are loaded.
            daApp.Fill(dsAppDb.tblAppInputs)

        Catch eR As Exception
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try

    End Sub

    ''' <summary>
    ''' Reloads tbAppScenarios, resets the ID fields to the largest ID, and rebuilds lstScenarios
    ''' from frmMain.tbScenarios while keeping the previous choice. If tblAppScenarios is empty,
    ''' Rows(-1) throws, the Catch shows the message, and the lists are not rebuilt.
    ''' </summary>
    Private Sub UpdateLists()
        Dim strTemp As String
        Dim intCnt As Integer

        Try
            cmd = New OdbcCommand("SELECT * FROM tblAppScenarios " & _
                    "ORDER BY AppScenarioID", frmMain.cnApp)
            cmd.CommandTimeout = 30
            adp = New OdbcDataAdapter
            adp.SelectCommand = cmd
            tbAppScenarios = New DataTable
            adp.Fill(tbAppScenarios)
            ' ORDER BY AppScenarioID makes the last row the largest ID, so both fields get that
            ' value.
            intAppScenarioID = tbAppScenarios.Rows(tbAppScenarios.Rows.Count - 1)("AppScenarioID")
            intAppScenarioIDMax = intAppScenarioID

            ' The choice is saved before Clear drops it; if that name is no longer listed, nothing
            ' ends up selected.
            strTemp = lstScenarios.SelectedItem
            lstScenarios.Items.Clear()
            For intCnt = 0 To frmMain.tbScenarios.Rows.Count - 1
                lstScenarios.Items.Add(frmMain.tbScenarios.Rows(intCnt)("ScenarioName"))
            Next
            lstPestApps.Items.Clear()
            ' select current scenario
            lstScenarios.SelectedItem = strTemp

        Catch eR As Exception
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected application scenario: first its input rows through bsApp and daApp,
    ''' then its folder, then its tblAppScenarios row, and finally refreshes the lists.
    ''' </summary>
    Private Sub cmdDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDel.Click
        Dim intCnt As Integer
        Dim strWorkDir As String
        Dim strSQL As String
        Dim intCntLstBox As Integer
        Try
            If MsgBox("Are you sure you want to delete the current pesticide " & _
                "application inputs time series?", MsgBoxStyle.YesNo, "SWMM-AGRO") _
                = MsgBoxResult.Yes Then
                ' find out how many use sites exist
                intCntLstBox = lstUseSite.Items.Count

                ' The count is taken before the loop because the list shrinks; each pass selects
                ' the first remaining use site and removes it, so 3 use sites take 3 passes. Only
                ' rows that pass bsApp's filter, those of intAppScenarioID, are removed.
                For intCnt = 0 To intCntLstBox - 1
                    lstUseSite.SelectedIndex = 0
                    bsApp.RemoveCurrent()
                    bsApp.EndEdit()
                Next

                ' update the data to the database
                daApp.Update(dsAppDb.tblAppInputs)

                'delete the app inputs directory and all its content
                strWorkDir = txtAppTSLocation.Text
                ' This deletes the whole ApplicationsFolder and everything in it, not only the
                ' .dat files, unless another application scenario uses the same folder. If this
                ' throws, the input rows are already deleted in the database but the
                ' tblAppScenarios row is kept, because the Catch skips the steps below.
                If tbAppScenarios.Select("ApplicationsFolder = '" & Replace(strWorkDir, "'", "''") & "' AND AppScenarioID <> " & intAppScenarioID).Length = 0 Then
                    My.Computer.FileSystem.DeleteDirectory(strWorkDir, _
                                Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
                End If

                ' delete the record from tblAppScenarios
                strSQL = "DELETE AppScenarioID FROM tblAppScenarios WHERE AppScenarioID = " + _
                        CStr(intAppScenarioID) + ";"
                cmd = New OdbcCommand(strSQL, frmMain.cnApp)
                cmd.CommandTimeout = 30
                cmd.ExecuteNonQuery()

                UpdateLists()

            End If
        Catch eR As Exception
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try
    End Sub

    ''' <summary>
    ''' Switches the inputs to edit mode. A scenario whose time series already exist must pass two
    ''' confirmations, and then its .dat files are moved aside first. Declining either one leaves
    ''' the inputs read-only and points the user to Add instead.
    ''' </summary>
    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Try

            Dim strBUdir As String
            Dim strF As String
            Dim strFiles() As String

            If chkTS_Created.Checked Then
                If MsgBox("Pesticide application time series files have already been created for this scenario. Do you want to continue and overwrite the existing application " & _
                    "parameters and the time series files associated with this application scenario?", MsgBoxStyle.YesNo, "SWMM-AGRO") _
                    = vbYes Then

                    If MsgBox("OK, the existing pesticide application time series files will be copied into a backup folder, however the original " & _
                        "application scenario information in the SWMM-AGRO database will be lost." & _
                        " Sure you want to continue?", MsgBoxStyle.YesNo, "SWMM-AGRO") _
                        = vbYes Then

                        ' The folder path already ends in a backslash, so this makes a subfolder
                        ' such as C:\A\Backup_ followed by the current time in 100-nanosecond
                        ' ticks, which gives each backup its own name.
                        strBUdir = strAppScenarioPath & "Backup_" & Date.Now.ToFileTime()
                        My.Computer.FileSystem.CreateDirectory(strBUdir)
                        ' Only .dat files directly in the folder are matched, so earlier backup
                        ' subfolders are left alone; TS_Created and chkTS_Created are not changed
                        ' here.
                        strFiles = System.IO.Directory.GetFiles(strAppScenarioPath, "*.dat")
                        For Each strF In strFiles
                            My.Computer.FileSystem.MoveFile(strF, strBUdir & "\" & _
                                      FileName(strF, False))
                        Next

                        SetEditMode(True)
                    Else
                        MsgBox("OK, please add a new Pesticide Application Inputs Scenario based on the one you have selected, then modify the parameters and create new application time series files.", _
                              MsgBoxStyle.Information, "SWMM-AGRO")

                        SetEditMode(False)
                    End If
                Else
                    MsgBox("OK, please add a new Pesticide Application Inputs Scenario based on the one you have selected, then modify the parameters and create new application time series files.", _
                              MsgBoxStyle.Information, "SWMM-AGRO")

                    SetEditMode(False)


                End If
            Else
                ' A scenario with no time series written yet goes straight to edit mode without
                ' asking.
                SetEditMode(True)
            End If

        Catch eR As Exception
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try

            ' Drops pending edits on the current row before the table is filled again from the
            ' database.
            bsApp.CancelEdit()
            daApp.Fill(dsAppDb.tblAppInputs)
            SetEditMode(False)

        Catch eR As Exception
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the edited inputs back to tblAppInputs and leaves edit mode.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Try

            SetEditMode(False)
            ' The dates that cboNumApps set to 99/99 are written to the row as well.
            For Each dateBox As TextBox In {txtDate1, txtDate2, txtDate3, txtDate4, txtDate5, txtDate6, txtDate7, txtDate8}
                ' WriteValue pushes each box's current Text to its bound column directly, without
                ' waiting for the box to be validated.
                dateBox.DataBindings("Text").WriteValue()
            Next
            bsApp.EndEdit()
            ' Sends every changed row in tblAppInputs, not only the rows of the selected scenario.
            daApp.Update(dsAppDb.tblAppInputs)

            'now allow creation of the pesticide time series files.
            cmdCreateTS.Enabled = True

        Catch eR As Exception
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
        End Try
    End Sub

    ''' <summary>
    ''' Switches between viewing and editing. Both lists are locked while editing so the selection,
    ''' and with it bsApp's filter, cannot change during an edit. cmdEdit is not changed here, and
    ''' the date boxes' Enabled state is left to cboNumApps.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        txtAppRate.ReadOnly = Not (IsEdit)
        txtAppHr.ReadOnly = Not (IsEdit)
        cboNumApps.Enabled = IsEdit
        txtDate1.ReadOnly = Not (IsEdit)
        txtDate2.ReadOnly = Not (IsEdit)
        txtDate3.ReadOnly = Not (IsEdit)
        txtDate4.ReadOnly = Not (IsEdit)
        txtDate5.ReadOnly = Not (IsEdit)
        txtDate6.ReadOnly = Not (IsEdit)
        txtDate7.ReadOnly = Not (IsEdit)
        txtDate8.ReadOnly = Not (IsEdit)
        lstScenarios.Enabled = Not (IsEdit)
        lstPestApps.Enabled = Not (IsEdit)
        cmdCancel.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdDel.Enabled = Not (IsEdit)
        cmdAdd.Enabled = Not (IsEdit)
        cmdCreateTS.Enabled = Not (IsEdit)

    End Sub

    Private Sub EnableButtons(ByVal IsEnabled As Boolean)
        ' Add stays available for default scenarios as well.
        cmdAdd.Enabled = IsEnabled
        ' For default scenarios, Delete, Edit and Create stay disabled, so a default can only be
        ' copied with Add.
        If intIsDefault = 0 Then
            cmdDel.Enabled = IsEnabled
            cmdEdit.Enabled = IsEnabled
            cmdCreateTS.Enabled = IsEnabled
        Else
            cmdDel.Enabled = False
            cmdEdit.Enabled = False
            cmdCreateTS.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the pesticide time series files of the selected application scenario, calling
    ''' RunPestApp once for each of its input rows, then marks it TS_Created = 1 in tblAppScenarios.
    ''' </summary>
    Private Sub cmdCreateTS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreateTS.Click

        Dim adp As OdbcDataAdapter
        Dim cmd As OdbcCommand
        Dim intCnt As Integer
        Dim dblAppRate As Double
        Dim intAppMeth As Integer
        Dim intAppHr As Integer
        Dim intNumApps As Integer
        Dim intNumTS As Integer
        Dim intTSInt As Integer
        Dim strAppDates(7) As String
        Dim intCntDates As Integer
        Dim strPestTSFile As String
        Dim strPrecipTable As String
        Dim strPrecipFile As String
        Dim strScenario As String

        Dim drsScens() As DataRow
        Dim tbTemp As DataTable
        Dim strTemp As String

        Me.Cursor = Cursors.WaitCursor
        Try

            ' now get precip file info
            ' first find out what Scenario is connected to our app directory

            drsScens = tbAppScenarios.Select("AppScenarioID = " & intAppScenarioID)
            ' Throws when no row has this ID, and the Catch reports it.
            strScenario = drsScens(0)("ScenarioName")

            ' then get the location or tserr precip file
            drsScens = frmMain.tbScenarios.Select("ScenarioName = '" & Replace(strScenario, "'", "''") & "'")
            strTemp = drsScens(0)("HourlyPrecipTable")
            strPrecipFile = FileName(strTemp, False)
            ' Strips the file name and the separator before it from HourlyPrecipTable; if the
            ' value is C:\data\rain.dat and FileName returns rain.dat, 9 characters come off and
            ' C:\data remains.
            strPrecipTable = Strings.Left(drsScens(0)("HourlyPrecipTable"), Len(drsScens(0)("HourlyPrecipTable")) - (Len(strPrecipFile) + 1))


            ' create command to retrieve all app info for this scenario

            cmd = New OdbcCommand("SELECT * " & _
                                "FROM tblAppInputs " & _
                                "WHERE AppScenarioID = " & intAppScenarioID & ";", _
                                frmMain.cnApp)
            cmd.CommandTimeout = 30
            adp = New OdbcDataAdapter
            adp.SelectCommand = cmd
            tbTemp = New DataTable
            adp.Fill(tbTemp)

            For intCnt = 0 To tbTemp.Rows.Count - 1
                dblAppRate = tbTemp.Rows(intCnt)("AppRate")
                intAppMeth = tbTemp.Rows(intCnt)("CaMethod")
                intAppHr = tbTemp.Rows(intCnt)("AppHr")
                intNumApps = tbTemp.Rows(intCnt)("NumApps")
                intNumTS = tbTemp.Rows(intCnt)("NumTS")
                intTSInt = tbTemp.Rows(intCnt)("TSInterval")
                ' The same array is reused for every row, and all eight slots are overwritten each
                ' time from columns Date1 to Date8, including any "99/99" that cboNumApps set.
                For intCntDates = 0 To 7
                    strAppDates(intCntDates) = tbTemp.Rows(intCnt)("Date" & (intCntDates + 1))
                Next
                strPestTSFile = tbTemp.Rows(intCnt)("Outfile")
                ' Each call writes to the row's Outfile path, set by cmdAdd_Click; the last two
                ' arguments are the same for every row.
                RunPestApp(strPrecipTable, strPrecipFile, dblAppRate, intAppMeth, _
                          intAppHr, intNumApps, intNumTS, intTSInt, _
                          strAppDates, strPestTSFile, 0.0, 2)

            Next

            'set the has been created checkbox for the scenario
            cmd = New OdbcCommand("UPDATE tblAppScenarios SET TS_Created = 1 WHERE AppScenarioID = " & _
                    intAppScenarioID & ";", frmMain.cnApp)
            cmd.CommandTimeout = 30
            cmd.ExecuteNonQuery()

        Catch eR As Exception
            ' On an error the cursor is reset and the completion message is skipped; files already
            ' written for earlier rows stay, and TS_Created is not set.
            MsgBox(eR.Message, MsgBoxStyle.Information, "SWMM-AGRO")
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        ' Reached only when no error was reported.
        Me.Cursor = Cursors.Default
        ' Names the folder of the scenario that was selected when the button was clicked.
        MsgBox("Finihsed writing pesticide application time series to: " & strAppScenarioPath, _
                MsgBoxStyle.Information, "SWMM_AGRO")
    End Sub

    ''' <summary>
    ''' For a count N from 0 to 8, enables date boxes 1 to N and sets boxes N+1 to 8 to "99/99" and
    ''' disables them; with 3, Date1 to Date3 keep their text and Date4 to Date8 become "99/99". Any
    ''' other value changes nothing.
    ''' </summary>
    Private Sub cboNumApps_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNumApps.SelectedValueChanged
        Select Case cboNumApps.SelectedItem
            Case 0
                txtDate1.Text = "99/99"
                txtDate1.Enabled = False
                txtDate2.Text = "99/99"
                txtDate2.Enabled = False
                txtDate3.Text = "99/99"
                txtDate3.Enabled = False
                txtDate4.Text = "99/99"
                txtDate4.Enabled = False
                txtDate5.Text = "99/99"
                txtDate5.Enabled = False
                txtDate6.Text = "99/99"
                txtDate6.Enabled = False
                txtDate7.Text = "99/99"
                txtDate7.Enabled = False
                txtDate8.Text = "99/99"
                txtDate8.Enabled = False

            ' Enabled boxes keep their current text, so a date typed earlier stays after the count
            ' goes up.
            Case 1
                txtDate1.Enabled = True
                txtDate2.Text = "99/99"
                txtDate2.Enabled = False
                txtDate3.Text = "99/99"
                txtDate3.Enabled = False
                txtDate4.Text = "99/99"
                txtDate4.Enabled = False
                txtDate5.Text = "99/99"
                txtDate5.Enabled = False
                txtDate6.Text = "99/99"
                txtDate6.Enabled = False
                txtDate7.Text = "99/99"
                txtDate7.Enabled = False
                txtDate8.Text = "99/99"
                txtDate8.Enabled = False
            Case 2
                txtDate1.Enabled = True
                txtDate2.Enabled = True
                txtDate3.Text = "99/99"
                txtDate3.Enabled = False
                txtDate4.Text = "99/99"
                txtDate4.Enabled = False
                txtDate5.Text = "99/99"
                txtDate5.Enabled = False
                txtDate6.Text = "99/99"
                txtDate6.Enabled = False
                txtDate7.Text = "99/99"
                txtDate7.Enabled = False
                txtDate8.Text = "99/99"
                txtDate8.Enabled = False
            Case 3
                txtDate1.Enabled = True
                txtDate2.Enabled = True
                txtDate3.Enabled = True
                txtDate4.Text = "99/99"
                txtDate4.Enabled = False
                txtDate5.Text = "99/99"
                txtDate5.Enabled = False
                txtDate6.Text = "99/99"
                txtDate6.Enabled = False
                txtDate7.Text = "99/99"
                txtDate7.Enabled = False
                txtDate8.Text = "99/99"
                txtDate8.Enabled = False
            Case 4
                txtDate1.Enabled = True
                txtDate2.Enabled = True
                txtDate3.Enabled = True
                txtDate4.Enabled = True
                txtDate5.Text = "99/99"
                txtDate5.Enabled = False
                txtDate6.Text = "99/99"
                txtDate6.Enabled = False
                txtDate7.Text = "99/99"
                txtDate7.Enabled = False
                txtDate8.Text = "99/99"
                txtDate8.Enabled = False
            Case 5
                txtDate1.Enabled = True
                txtDate2.Enabled = True
                txtDate3.Enabled = True
                txtDate4.Enabled = True
                txtDate5.Enabled = True
                txtDate6.Text = "99/99"
                txtDate6.Enabled = False
                txtDate7.Text = "99/99"
                txtDate7.Enabled = False
                txtDate8.Text = "99/99"
                txtDate8.Enabled = False
            Case 6
                txtDate1.Enabled = True
                txtDate2.Enabled = True
                txtDate3.Enabled = True
                txtDate4.Enabled = True
                txtDate5.Enabled = True
                txtDate6.Enabled = True
                txtDate7.Text = "99/99"
                txtDate7.Enabled = False
                txtDate8.Text = "99/99"
                txtDate8.Enabled = False
            Case 7
                txtDate1.Enabled = True
                txtDate2.Enabled = True
                txtDate3.Enabled = True
                txtDate4.Enabled = True
                txtDate5.Enabled = True
                txtDate6.Enabled = True
                txtDate7.Enabled = True
                txtDate8.Text = "99/99"
                txtDate8.Enabled = False
            Case 8
                txtDate1.Enabled = True
                txtDate2.Enabled = True
                txtDate3.Enabled = True
                txtDate4.Enabled = True
                txtDate5.Enabled = True
                txtDate6.Enabled = True
                txtDate7.Enabled = True
                txtDate8.Enabled = True
        End Select


    End Sub
End Class
