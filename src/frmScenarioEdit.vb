' A form for browsing and maintaining the scenarios stored in tblScenarios, together with their
' per-use-site rows in tblScenarioAppExtents. Load fills the scenario list and binds the use-site
' controls to bsApp, which is filtered so it shows no rows. Choosing a scenario caches its ID,
' name and flags in fields and filters bsApp to that ID. The Save, Delete and Add handlers rely on
' those cached fields, write through ODBC commands on frmMain.cnApp, and then reload tbScenarios.
' Create rewrites the scenario's .inp file section by section into a temporary file, swaps it in,
' and sets Scenario_Created to 1.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Data.Odbc

Public Class frmScenarioEdit

    ''' <summary>
    ''' Typed dataset whose tblScenarioAppExtents table backs bsApp; daApp fills it at load, on
    ''' cancel and after a copy, and writes it back on save and delete.
    ''' </summary>
    Private dsAppDb As New dsChem
    Private daApp As dsChemTableAdapters.tblScenarioAppExtentsTableAdapter
    Private bsApp As BindingSource
    ''' <summary>
    ''' Full copy of tblScenarios ordered by ScenarioID, used to look up rows by name or ID. cmdAdd
    ''' briefly replaces it with a one-row table, and UpdateLists restores the full copy.
    ''' </summary>
    Private tbScenarios As DataTable
    Private tbAppScenarios As DataTable
    Private tbScenariosAppExtents As DataTable
    ''' <summary>
    ''' Shared by most queries in this form and overwritten by each one, so neither holds anything
    ''' meaningful between calls.
    ''' </summary>
    Private adp As OdbcDataAdapter
    Private cmd As OdbcCommand

    ''' <summary>
    ''' Both are copied from the selected scenario row. intIsCA = 1 shows the "sometimes treated"
    ''' input, and any nonzero intIsDefault locks the delete, edit and create buttons.
    ''' </summary>
    Private intIsCA As Integer
    Private intIsDefault As Integer
    Private intMaxScenarioID As Integer
    ''' <summary>
    ''' ID and name of the selected scenario. They stay unchanged while cmdAdd copies data, so they
    ''' name the source scenario there.
    ''' </summary>
    Private intScenarioID As Integer
    Private strScenarioName As String
    Private strAppScenarioPath As String

    ''' <summary>
    ''' bolIsLoaded becomes True only after the bindings exist. bolUseSiteLoaded is cleared around
    ''' filter changes, refills and row removals, so the use-site handler ignores the selection
    ''' events those operations raise.
    ''' </summary>
    Private bolIsLoaded As Boolean = False
    Private bolUseSiteLoaded As Boolean = False

    ''' <summary>
    ''' ParentScenario of the selected use-site row; it keys the tbSurfArea lookup when the .inp
    ''' file is generated.
    ''' </summary>
    Private strParentScenario As String

    Const cntBindings As Integer = 8

    Private Sub frmAppExtentsEdit_Load(sender As Object, e As EventArgs) Handles Me.Load

        UpdateLists()
        'Establish connections to databases
        daApp = New dsChemTableAdapters.tblScenarioAppExtentsTableAdapter
        ' The adapter uses the same connection as every ODBC command here, so bound-row updates
        ' and direct SQL go to the same database.
        daApp.Connection = frmMain.cnApp
        bsApp = New BindingSource(dsAppDb, "tblScenarioAppExtents")

        daApp.Fill(dsAppDb.tblScenarioAppExtents)

        ' With bsApp as the list's data source, the selected use-site row is also bsApp's current
        ' row, and the three text boxes follow it.
        lstUseSite.DataSource = bsApp
        lstUseSite.DisplayMember = "UseSite"

        lstUseSite.DataBindings.Add("Text", bsApp, "UseSite")
        txtHousehold_Frac.DataBindings.Add("Text", bsApp, "Household_Frac")
        txtUseSite_TreatedFracAlwy.DataBindings.Add("Text", bsApp, "UseSite_TreatedFracAlwy")
        txtUseSite_TreatedFracSome.DataBindings.Add("Text", bsApp, "UseSite_TreatedFracSome")

        ' No ScenarioID has this value, so the use-site list stays empty until a scenario is
        ' selected and the filter is replaced.
        bsApp.Filter = "ScenarioID = -9999999"

        bolIsLoaded = True

        SetToolTips()

    End Sub

    Private Sub SetToolTips()

        ToolTip1.SetToolTip(cmdAdd, "A new scenario will be created based on the currently selected scenario.")
        ToolTip1.SetToolTip(cmdDel, "The currently selected scenario will be deleted. A default scenario cannot be deleted.")

    End Sub

    Private Sub frmAppExtentsEdit_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        frmMain.RefreshScenarioList()

    End Sub

    ''' <summary>
    ''' The list is filled in the same ScenarioID order as tbScenarios, so list index i shows row i.
    ''' On an empty table, Rows.Count - 1 is -1 and the lookup throws. The message box then appears
    ''' and the list is not cleared.
    ''' </summary>
    Private Sub UpdateLists()

        Try

            cmd = New OdbcCommand("SELECT * FROM tblScenarios ORDER BY ScenarioID", frmMain.cnApp)
            cmd.CommandTimeout = 30
            adp = New OdbcDataAdapter
            adp.SelectCommand = cmd

            tbScenarios = New DataTable
            adp.Fill(tbScenarios)
            ' Because of the ORDER BY, the last row holds the largest ScenarioID.
            intMaxScenarioID = tbScenarios.Rows(tbScenarios.Rows.Count - 1)("ScenarioID")

            lstScenarios.Items.Clear()
            For i As Integer = 0 To tbScenarios.Rows.Count - 1
                lstScenarios.Items.Add(tbScenarios.Rows(i)("ScenarioName"))
            Next

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")

        End Try

    End Sub

    Private Sub lstScenarios_SelectedValueChanged(sender As Object, e As EventArgs) Handles lstScenarios.SelectedValueChanged

        Try

            If lstScenarios.SelectedItems.Count >= 1 Then

                ' Single quotes are doubled for the filter expression, so O'Neil becomes
                ' 'O''Neil'. If names repeat, only the first match is used.
                Dim drTemp() As DataRow = tbScenarios.Select("ScenarioName = '" & Replace(lstScenarios.SelectedItem, "'", "''") & "'")
                Dim strFile, strDir As String

                strFile = FileName(drTemp(0)("ScenarioFile"), False)
                txtScenarioFile.Text = strFile

                ' This keeps all but the last Len(strFile)+1 characters, which removes strFile and
                ' one separator when strFile is the end of the path. For example, "C:\a\b.inp" (10
                ' chars) with "b.inp" (5) keeps 10-6=4 characters, giving "C:\a".
                strDir = Strings.Left(drTemp(0)("ScenarioFile"), Len(drTemp(0)("ScenarioFile")) - (Len(strFile) + 1))
                txtScenarioLocation.Text = strDir

                ' These cached values are read later by EnableButtons, the use-site handler and
                ' the Save, Delete, Add and Create handlers.
                strScenarioName = drTemp(0)("ScenarioName")
                intScenarioID = drTemp(0)("ScenarioID")
                intIsCA = drTemp(0)("Is_CA")
                intIsDefault = drTemp(0)("Is_Default")

                If drTemp(0)("Scenario_Created") = 1 Then
                    chkScenario_Created.Checked = True
                Else
                    chkScenario_Created.Checked = False
                End If

                ' The flag is cleared while the filter changes, so selection events raised as the
                ' use-site list repopulates are skipped.
                bsApp.RemoveFilter()
                bolUseSiteLoaded = False
                bsApp.Filter = "ScenarioID = " & intScenarioID
                bolUseSiteLoaded = True

                ' Irrigation codes: 1 selects radIrrOv, 2 selects radIrr, and any other value
                ' selects radNoIrr. cmdSave writes 3 for that last choice.
                If drTemp(0)("Irrigation") = 1 Then
                    radIrrOv.Checked = True
                ElseIf drTemp(0)("Irrigation") = 2 Then
                    radIrr.Checked = True
                Else
                    radNoIrr.Checked = True
                End If

                cboFPOut.SelectedItem = drTemp(0)("FP_Out")
                cboGWUp.SelectedItem = drTemp(0)("GD_Up")
                cboGWSurf.SelectedItem = drTemp(0)("GD_Surface")

                ' This runs after intIsDefault is set, because EnableButtons reads it. In the Else
                ' branch, the value left from the previous selection is used.
                EnableButtons(True)

            Else

                EnableButtons(False)

            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")

        End Try

    End Sub

    ''' <summary>
    ''' cmdAdd always follows IsEnabled, so even a default scenario can be copied. The other three
    ''' buttons follow IsEnabled only when intIsDefault is 0.
    ''' </summary>
    Private Sub EnableButtons(ByVal IsEnabled As Boolean)

        cmdAdd.Enabled = IsEnabled

        ' For a default scenario, these three buttons stay disabled.
        If intIsDefault = 0 Then

            cmdDel.Enabled = IsEnabled
            cmdEdit.Enabled = IsEnabled
            cmdCreateScenario.Enabled = IsEnabled

        Else

            cmdDel.Enabled = False
            cmdEdit.Enabled = False
            cmdCreateScenario.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' The scenario list is locked during an edit so the selection and bsApp's filter cannot change
    ''' under pending edits. cmdEdit is not touched here.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)

        txtHousehold_Frac.ReadOnly = Not IsEdit
        txtUseSite_TreatedFracAlwy.ReadOnly = Not IsEdit
        txtUseSite_TreatedFracSome.ReadOnly = Not IsEdit
        grpIrr.Enabled = IsEdit
        grpFP.Enabled = IsEdit

        lstScenarios.Enabled = Not IsEdit
        cmdCancel.Enabled = IsEdit
        cmdSave.Enabled = IsEdit
        cmdDel.Enabled = Not IsEdit
        cmdAdd.Enabled = Not IsEdit
        cmdCreateScenario.Enabled = Not IsEdit

    End Sub

    Private Sub lstUseSite_SelectedValueChanged(sender As Object, e As EventArgs) Handles lstUseSite.SelectedValueChanged

        Try

            ' Both flags must be set. This skips events from the initial binding and from filter
            ' changes or refills made while bolUseSiteLoaded is False.
            If bolIsLoaded And bolUseSiteLoaded Then

                ' No ValueMember is set, so SelectedValue returns the bound DataRowView itself.
                Dim drvTemp As DataRowView = lstUseSite.SelectedValue
                Dim strTemp As String

                strTemp = drvTemp.Item("UseSite")
                ' Stored for cmdCreateScenario, which reads the value again from the selected row
                ' before using it.
                strParentScenario = drvTemp.Item("ParentScenario")

                If strTemp = "LN" Then
                    lblHousehold_Frac.Text = "(Lawn/Garden Applications)"

                Else
                    lblHousehold_Frac.Text = "(Non-Plant Applications)"

                End If

                If intIsCA = 1 Then
                    lblSometimesApp.Visible = True
                    txtUseSite_TreatedFracSome.Visible = True

                Else
                    lblSometimesApp.Visible = False
                    txtUseSite_TreatedFracSome.Visible = False

                End If

            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")

        End Try

    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click

        Try

            ' CancelEdit drops pending edits on the current row, and the refill reloads the
            ' table's rows from the database.
            bsApp.CancelEdit()
            bolUseSiteLoaded = False
            daApp.Fill(dsAppDb.tblScenarioAppExtents)
            bolUseSiteLoaded = False
            ' Clearing and then restoring the same index raises the selection handler again. That
            ' handler reapplies the filter, reloads the scenario fields and sets bolUseSiteLoaded
            ' back to True.
            Dim intSelect As Integer = lstScenarios.SelectedIndex
            lstScenarios.ClearSelected()
            lstScenarios.SelectedIndex = intSelect
            SetEditMode(False)

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")

        End Try

    End Sub

    Private Sub cmdEdit_Click(sender As Object, e As EventArgs) Handles cmdEdit.Click

        ' The warning is needed because saving resets Scenario_Created to 0, so an already written
        ' .inp file will need regenerating.
        If chkScenario_Created.Checked Then

            If MsgBox("Editing will overwrite this existing scenario. Do you want to continue?", MsgBoxStyle.YesNo, "SWMM-AGRO") = MsgBoxResult.No Then
                SetEditMode(False)
            Else
                SetEditMode(True)
            End If

        Else
            SetEditMode(True)
        End If

    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click

        Dim strTemp As String
        Dim intIrr As Integer

        Try

            ' Reverses the mapping used when a scenario is selected: 1 = radIrrOv, 2 = radIrr, 3 =
            ' no irrigation.
            If radIrrOv.Checked Then
                intIrr = 1

            ElseIf radIrr.Checked Then
                intIrr = 2

            Else
                intIrr = 3

            End If

            ' Setting Scenario_Created to 0 marks the .inp file as out of date until Create runs
            ' again.
            strTemp = "UPDATE tblScenarios SET Irrigation = " & intIrr & ", Scenario_Created = 0 WHERE ScenarioID = " & intScenarioID & ";"
            cmd = New OdbcCommand(strTemp, frmMain.cnApp)
            cmd.CommandTimeout = 30
            cmd.ExecuteNonQuery()

            ' ODBC binds ? markers by position, so the order of the parameters, not their names,
            ' must match the SQL.
            strTemp = "UPDATE tblScenarios SET FP_Out = ?, GD_Up = ?, GD_Surface = ? WHERE ScenarioID = " & intScenarioID & ";"
            cmd = New OdbcCommand(strTemp, frmMain.cnApp)
            cmd.Parameters.AddWithValue("@FP_Out", cboFPOut.Text)
            cmd.Parameters.AddWithValue("@GD_Up", cboGWUp.Text)
            cmd.Parameters.AddWithValue("@GD_Surface", cboGWSurf.Text)
            cmd.CommandTimeout = 30
            cmd.ExecuteNonQuery()

            ' tbScenarios is reloaded so Create reads the newly saved Irrigation value when it
            ' looks the row up by ID.
            cmd = New OdbcCommand("SELECT * FROM tblScenarios ORDER BY ScenarioID", frmMain.cnApp)
            cmd.CommandTimeout = 30
            adp = New OdbcDataAdapter
            adp.SelectCommand = cmd
            tbScenarios = New DataTable
            adp.Fill(tbScenarios)

            chkScenario_Created.Checked = False

            SetEditMode(False)
            ' EndEdit commits the bound text box values to the current row, and Update writes
            ' every changed row. The tblScenarios updates above have already run by this point, so
            ' they are not undone if this step throws.
            bolUseSiteLoaded = False
            bsApp.EndEdit()
            daApp.Update(dsAppDb.tblScenarioAppExtents)
            bolUseSiteLoaded = True

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")

        End Try

    End Sub

    Private Sub cmdDel_Click(sender As Object, e As EventArgs) Handles cmdDel.Click

        ' A second guard besides the disabled button, because intIsDefault may describe a scenario
        ' selected earlier.
        If intIsDefault = 1 Then
            MsgBox("You cannot delete any of the default scenarios.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")
            Exit Sub
        End If

        Try

            If MsgBox("Are you sure you want to delete the current scenario?", MsgBoxStyle.YesNo, "SWMM-AGRO") = MsgBoxResult.Yes Then

                ' The file on disk is removed only when the flag says it exists. Its path is
                ' rebuilt from the two text boxes.
                If chkScenario_Created.Checked Then
                    File.Delete(txtScenarioLocation.Text & "\" & txtScenarioFile.Text)
                    txtScenarioLocation.Text = ""
                    txtScenarioFile.Text = ""
                End If

                ' The count is taken before the loop because the list shrinks with each removal.
                ' Index 0 is reselected each time, so every row in the filtered view is removed.
                Dim intCount As Integer = lstUseSite.Items.Count
                Dim strSQL As String

                bolUseSiteLoaded = False

                For i As Integer = 0 To intCount - 1
                    lstUseSite.SelectedIndex = 0
                    bsApp.RemoveCurrent()
                    bsApp.EndEdit()
                Next

                ' Sends the removals as deletes, and only after the loop has finished.
                daApp.Update(dsAppDb.tblScenarioAppExtents)

                strSQL = "DELETE ScenarioID FROM tblScenarios WHERE ScenarioID = " & intScenarioID & ";"
                cmd = New OdbcCommand(strSQL, frmMain.cnApp)
                cmd.CommandTimeout = 30
                cmd.ExecuteNonQuery()

                ' Application-scenario rows are keyed by scenario name, so strScenarioName must
                ' still hold the deleted scenario's name here.
                strSQL = "DELETE ScenarioName FROM tblAppScenarios WHERE ScenarioName = ?;"
                cmd = New OdbcCommand(strSQL, frmMain.cnApp)
                cmd.Parameters.AddWithValue("@ScenarioName", strScenarioName)
                cmd.CommandTimeout = 30
                cmd.ExecuteNonQuery()

                bolUseSiteLoaded = True

                UpdateLists()


            End If

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")

        End Try

    End Sub

    Private Sub cmdAdd_Click(sender As Object, e As EventArgs) Handles cmdAdd.Click

        Try

            ' InputBox returns an empty string both on Cancel and on empty input, and both cases
            ' stop here.
            Dim strNewScenario As String = InputBox("Enter a name for the new scenario:", "Scenario Name")
            If strNewScenario = "" Then
                Exit Sub
            End If

            ' Spaces are stripped, so "My Plot 2" becomes "MyPlot2.inp". Different names can map
            ' to the same file, which the File.Exists check below catches.
            Dim strScenarioFileNew As String = Replace(Trim(strNewScenario), " ", "") & ".inp"

            ' The new scenario copies the currently selected one. Its file goes in the folder that
            ' FileDir returns for the source file.
            Dim drTemp() As DataRow = tbScenarios.Select("ScenarioName = '" & Replace(lstScenarios.SelectedItem, "'", "''") & "'")

            Dim strFilePath As String = FileDir(drTemp(0)("ScenarioFile"))
            Dim strFileNew As String = strFilePath & "\" & strScenarioFileNew

            ' Scenarios are found by name, and the copy must not overwrite another scenario's file.
            If tbScenarios.Select("ScenarioName = '" & Replace(strNewScenario, "'", "''") & "'").Length > 0 Then
                MsgBox("A scenario named " & strNewScenario & " already exists. Please enter another name.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")
                Exit Sub
            End If
            If File.Exists(strFileNew) Then
                MsgBox("The file " & strFileNew & " already exists. Please enter another name.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")
                Exit Sub
            End If

            ' The file is copied before any insert, so a failed insert leaves the copied file in
            ' place.
            FileCopy(drTemp(0)("ScenarioFile"), strFileNew)

            ' Scenario_Created and Is_Default are fixed at 0. The remaining settings are copied
            ' from the source row.
            Dim strSQL As String = "INSERT INTO tblScenarios (ScenarioName, ScenarioFile, WeatherFolder, DailyMetFile, HourlyPrecipTable, " & _
                "SedimentTSTable, Scenario_Created, Is_CA, Is_Default, Irrigation, FP_Out, GD_Up, GD_Surface) VALUES (" & _
                "?, ?, ?, ?, ?, ?, 0, ?, 0, ?, ?, ?, ?);"
            cmd = New OdbcCommand(strSQL, frmMain.cnApp)
            cmd.Parameters.AddWithValue("@ScenarioName", strNewScenario)
            cmd.Parameters.AddWithValue("@ScenarioFile", strFileNew)
            cmd.Parameters.AddWithValue("@WeatherFolder", drTemp(0)("WeatherFolder"))
            cmd.Parameters.AddWithValue("@DailyMetFile", drTemp(0)("DailyMetFile"))
            cmd.Parameters.AddWithValue("@HourlyPrecipTable", drTemp(0)("HourlyPrecipTable"))
            cmd.Parameters.AddWithValue("@SedimentTSTable", drTemp(0)("SedimentTSTable"))
            cmd.Parameters.AddWithValue("@Is_CA", drTemp(0)("Is_CA"))
            cmd.Parameters.AddWithValue("@Irrigation", drTemp(0)("Irrigation"))
            cmd.Parameters.AddWithValue("@FP_Out", drTemp(0)("FP_Out"))
            cmd.Parameters.AddWithValue("@GD_Up", drTemp(0)("GD_Up"))
            cmd.Parameters.AddWithValue("@GD_Surface", drTemp(0)("GD_Surface"))
            cmd.CommandTimeout = 30
            cmd.ExecuteNonQuery()

            ' tbScenarios temporarily holds only the new row, which is read to get the ScenarioID
            ' the database assigned. UpdateLists later restores the full table.
            cmd = New OdbcCommand("SELECT * FROM tblScenarios WHERE ScenarioName = ?;", frmMain.cnApp)
            cmd.Parameters.AddWithValue("@ScenarioName", strNewScenario)
            cmd.CommandTimeout = 30
            adp = New OdbcDataAdapter
            adp.SelectCommand = cmd
            tbScenarios = New DataTable
            adp.Fill(tbScenarios)
            intScenarioID = tbScenarios.Rows(0)("ScenarioID")

            ' strScenarioName still names the source scenario here, so its rows are copied under
            ' the new name with the same IDs and flags.
            cmd = New OdbcCommand("SELECT * FROM tblAppScenarios WHERE ScenarioName = ? ORDER BY AppScenarioID", frmMain.cnApp)
            cmd.Parameters.AddWithValue("@ScenarioName", strScenarioName)
            cmd.CommandTimeout = 30
            adp = New OdbcDataAdapter
            adp.SelectCommand = cmd
            tbAppScenarios = New DataTable
            adp.Fill(tbAppScenarios)
            For i As Integer = 0 To tbAppScenarios.Rows.Count - 1
                cmd = New OdbcCommand("INSERT INTO tblAppScenarios (AppScenarioID, AppScenarioName, ScenarioName, ApplicationsFolder, TS_Created, Is_Default) VALUES (" & _
                                      "?, ?, ?, ?, ?, ?);", frmMain.cnApp)
                cmd.Parameters.AddWithValue("@AppScenarioID", tbAppScenarios.Rows(i)("AppScenarioID"))
                cmd.Parameters.AddWithValue("@AppScenarioName", tbAppScenarios.Rows(i)("AppScenarioName"))
                cmd.Parameters.AddWithValue("@ScenarioName", strNewScenario)
                cmd.Parameters.AddWithValue("@ApplicationsFolder", tbAppScenarios.Rows(i)("ApplicationsFolder"))
                cmd.Parameters.AddWithValue("@TS_Created", tbAppScenarios.Rows(i)("TS_Created"))
                cmd.Parameters.AddWithValue("@Is_Default", tbAppScenarios.Rows(i)("Is_Default"))
                cmd.CommandTimeout = 30
                cmd.ExecuteNonQuery()
            Next

            ' The new scenario's ID is placed directly in the SQL text, and the remaining values
            ' are bound as ? parameters in order.
            cmd = New OdbcCommand("SELECT * FROM tblScenarioAppExtents WHERE ScenarioName = ? ORDER BY ScenarioAppExtentID", frmMain.cnApp)
            cmd.Parameters.AddWithValue("@ScenarioName", strScenarioName)
            cmd.CommandTimeout = 30
            adp = New OdbcDataAdapter
            adp.SelectCommand = cmd
            tbScenariosAppExtents = New DataTable
            adp.Fill(tbScenariosAppExtents)
            For i As Integer = 0 To tbScenariosAppExtents.Rows.Count - 1
                cmd = New OdbcCommand("INSERT INTO tblScenarioAppExtents (ScenarioID, ScenarioName, ParentScenario, UseSite, Household_Frac, " & _
                                      "UseSite_TreatedFracAlwy, UseSite_TreatedFracSome) VALUES (" & _
                                      intScenarioID & ", ?, ?, ?, ?, ?, ?);", frmMain.cnApp)
                cmd.Parameters.AddWithValue("@ScenarioName", strNewScenario)
                cmd.Parameters.AddWithValue("@ParentScenario", tbScenariosAppExtents.Rows(i)("ParentScenario"))
                cmd.Parameters.AddWithValue("@UseSite", tbScenariosAppExtents.Rows(i)("UseSite"))
                cmd.Parameters.AddWithValue("@Household_Frac", tbScenariosAppExtents.Rows(i)("Household_Frac"))
                cmd.Parameters.AddWithValue("@UseSite_TreatedFracAlwy", tbScenariosAppExtents.Rows(i)("UseSite_TreatedFracAlwy"))
                cmd.Parameters.AddWithValue("@UseSite_TreatedFracSome", tbScenariosAppExtents.Rows(i)("UseSite_TreatedFracSome"))
                cmd.CommandTimeout = 30
                cmd.ExecuteNonQuery()
            Next

            UpdateLists()
            ' The list is ordered by ScenarioID, so the last item is the new scenario whenever its
            ' ID is the largest. Selecting it runs the selection handler, which updates the cached
            ' fields and the filter.
            lstScenarios.SelectedIndex = lstScenarios.Items.Count - 1

            bolUseSiteLoaded = False
            ' A refill is needed because the rows were inserted with direct SQL, outside the
            ' dataset that bsApp shows.
            daApp.Fill(dsAppDb.tblScenarioAppExtents)
            bolUseSiteLoaded = True

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")

        End Try

    End Sub

    Private Sub cmdCreateScenario_Click(sender As Object, e As EventArgs) Handles cmdCreateScenario.Click

        If chkScenario_Created.Checked Then
            If MsgBox("The scenario .inp file has already been created. Do you want to overwrite the existing file?", MsgBoxStyle.YesNo, "SWMM-AGRO") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Try
            ' ParentScenario is taken from whichever use-site row is currently selected.
            Dim drv As DataRowView = lstUseSite.SelectedValue
            strParentScenario = drv.Item("ParentScenario")

            Dim cmdTemp As OdbcCommand
            Dim adpTemp As OdbcDataAdapter

            cmdTemp = New OdbcCommand("SELECT * FROM tblScenarioSurfAreaTreated;", frmMain.cnApp)
            cmdTemp.CommandTimeout = 30
            adpTemp = New OdbcDataAdapter
            adpTemp.SelectCommand = cmdTemp
            Dim tbSurfArea As New DataTable
            adpTemp.Fill(tbSurfArea)

            ' Extents are read from the database, so values edited in the form but not yet saved
            ' are ignored.
            cmdTemp = New OdbcCommand("SELECT * FROM tblScenarioAppExtents;", frmMain.cnApp)
            cmdTemp.CommandTimeout = 30
            adpTemp = New OdbcDataAdapter
            adpTemp.SelectCommand = cmdTemp
            Dim tbAppExt As New DataTable
            adpTemp.Fill(tbAppExt)

            ' The FP and groundwater lookups use the current combo text, while the raingage lookup
            ' uses the Irrigation value saved in tbScenarios.
            cmdTemp = New OdbcCommand("SELECT * FROM tblFP_OutData WHERE FP_Out = ?;", frmMain.cnApp)
            cmdTemp.Parameters.AddWithValue("@FP_Out", cboFPOut.Text)
            Dim tbFP As New DataTable
            cmdTemp.CommandTimeout = 30
            adpTemp = New OdbcDataAdapter
            adpTemp.SelectCommand = cmdTemp
            adpTemp.Fill(tbFP)

            cmdTemp = New OdbcCommand("SELECT * FROM tblGD_Param WHERE GD_Up = ? AND GD_Surface = ?;", frmMain.cnApp)
            cmdTemp.Parameters.AddWithValue("@GD_Up", cboGWUp.Text)
            cmdTemp.Parameters.AddWithValue("@GD_Surface", cboGWSurf.Text)
            cmdTemp.CommandTimeout = 30
            adpTemp = New OdbcDataAdapter
            Dim tbGWParam As New DataTable
            adpTemp.SelectCommand = cmdTemp
            adpTemp.Fill(tbGWParam)

            Dim drTemp() As DataRow = tbScenarios.Select("ScenarioID = " & intScenarioID)
            Dim intIrr As Integer = drTemp(0)("Irrigation")
            cmdTemp = New OdbcCommand("SELECT * FROM tblLandscapeRaingage WHERE IrrigationType = " & intIrr & ";", frmMain.cnApp)
            cmdTemp.CommandTimeout = 30
            adpTemp = New OdbcDataAdapter
            adpTemp.SelectCommand = cmdTemp
            Dim tbRaingage As New DataTable
            adpTemp.Fill(tbRaingage)

            ' Every ".inp" is replaced regardless of case, so "Farm.inp" becomes "Farm_tmp.inp".
            ' FileOpen in Append mode creates the file if it is missing, and the StreamWriter
            ' below then overwrites it.
            Dim strFileNew As String = txtScenarioLocation.Text & "\" & Replace(txtScenarioFile.Text, ".inp", "_tmp.inp", 1, -1, CompareMethod.Text)
            FileOpen(1, strFileNew, OpenMode.Append)
            FileClose(1)

            ' The whole original file is read into memory, so it can be deleted and replaced after
            ' the rewrite.
            Dim strLines() As String = System.IO.File.ReadAllLines(txtScenarioLocation.Text & "\" & txtScenarioFile.Text)
            Dim i As Integer
            Dim j As Integer = 0
            Dim intspot As Integer
            Dim strTempSplit() As String
            Dim strTemp, strTemp2 As String
            Dim strAppName As String
            Dim strApp As String
            Dim strUseSite As String
            Dim strLandscapeArea As String
            Dim dblAppFrac As Double
            Dim dblAppExtent As Double

            Dim dblNeverTrt As Double
            Dim dblAlwaysTrt As Double
            Dim dblSomeTrt As Double

            Dim dblAppExtentSome As Double
            Dim dblAppCheck As Double

            Dim drTempAppExt() As DataRow

            Using writer As New System.IO.StreamWriter(strFileNew)
                'First, write everything until [SUBCATCHMENTS]
                While strLines(j) <> "[SUBCATCHMENTS]"
                    writer.WriteLine(strLines(j))
                    j += 1
                End While
                intspot = j
                'Second, populate [SUBCATCHMENTS] lines
                For j = intspot To intspot + 3
                    writer.WriteLine(strLines(j))
                Next
                ' Splitting on single spaces turns runs of spaces into empty strings, which the
                ' inner loops skip. For example, "A1  RG1   Out" gives
                ' ["A1","","RG1","","","Out"]. The second token is replaced by the raingage for
                ' the first token's LandscapeArea, and it throws when no raingage row matches.
                While strLines(j) <> "[SUBAREAS]" And strLines(j) <> ""
                    strTemp = strLines(j)
                    strTempSplit = strTemp.Split(" ")
                    strLandscapeArea = strTempSplit(0)
                    drTempAppExt = tbRaingage.Select("LandscapeArea = '" & strLandscapeArea & "'")
                    strTempSplit(0) = StringLeft(strTempSplit(0), 17)
                    i = 1
                    While strTempSplit(i) = ""
                        i += 1
                    End While
                    strTempSplit(i) = StringLeft(Trim(drTempAppExt(0)("Raingage")), 17)
                    i += 1
                    While strTempSplit(i) = ""
                        i += 1
                    End While
                    strTempSplit(i) = StringLeft(Trim(strTempSplit(i)), 17)
                    intspot = i
                    strTemp2 = ""
                    ' Tokens up to the third are used as already passed through StringLeft(…, 17),
                    ' and later non-empty tokens go through StringLeft(…, 9). They are joined with
                    ' no separator, so any spacing between columns comes from StringLeft's output.
                    For i = 0 To strTempSplit.Length - 1
                        If strTempSplit(i) <> "" Then
                            If i <= intspot Then
                                strTemp2 = strTemp2 & strTempSplit(i)
                            Else
                                strTemp2 = strTemp2 & StringLeft(Trim(strTempSplit(i)), 9)
                            End If
                        End If
                    Next
                    writer.WriteLine(strTemp2)
                    j += 1
                End While
                intspot = j
                'Third, write lines from [SUBAREAS] until [COVERAGES]
                Do While strLines(j) <> "[COVERAGES]"
                    writer.WriteLine(strLines(j))
                    j += 1
                Loop
                intspot = j
                'Fourth, write lines from [COVERAGES] until [LOADINGS]
                For j = intspot To intspot + 2
                    writer.WriteLine(strLines(j))
                Next

                While strLines(j) <> "[LOADINGS]" And strLines(j) <> ""
                    strTemp = strLines(j)
                    strTempSplit = strTemp.Split(" ")
                    strLandscapeArea = strTempSplit(0)
                    ' Keeps everything from the first underscore, so "LA12_DW_GW" gives "_DW_GW".
                    ' A name with no underscore makes InStr return 0, and Mid then throws.
                    strAppName = Mid(strLandscapeArea, InStr(strLandscapeArea, "_"))
                    i = 1
                    While strTempSplit(i) = ""
                        i += 1
                    End While
                    strApp = strTempSplit(i)
                    strLandscapeArea = StringLeft(strLandscapeArea, 16)
                    strApp = StringLeft(strApp, 16)

                    ' strParentScenario and strAppName go into the filter unescaped, and a missing
                    ' row throws at index 0.
                    drTempAppExt = tbSurfArea.Select("ParentScenario = '" & strParentScenario & "' AND LandscapeArea = '" & strAppName & "'")
                    strUseSite = drTempAppExt(0)("UseSite")
                    dblNeverTrt = drTempAppExt(0)("NeverAreaTreated_Frac")
                    dblAlwaysTrt = drTempAppExt(0)("AlwaysAreaTreated_Frac")
                    dblSomeTrt = drTempAppExt(0)("SomeAreaTreated_Frac")

                    ' For FP use sites, the "always" fraction comes from the groundwater
                    ' parameters for "_DW_GW" and from tbFP otherwise. The "some" fraction takes
                    ' the same value only if it was positive, so a zero stays zero.
                    If StrComp(strUseSite, "FP") = 0 Then

                        If StrComp(strAppName, "_DW_GW") = 0 Then
                            dblAlwaysTrt = tbGWParam.Rows(0)("FP_Out_Frac")
                            If dblSomeTrt > 0 Then
                                dblSomeTrt = dblAlwaysTrt
                            End If
                        Else
                            drTempAppExt = tbFP.Select("LandscapeArea = '" & strAppName & "'")
                            dblAlwaysTrt = drTempAppExt(0)("FP_Out_Frac")
                            If dblSomeTrt > 0 Then
                                dblSomeTrt = dblAlwaysTrt
                            End If
                        End If

                    End If

                    If StrComp(strUseSite, "None") <> 0 Then
                        drTempAppExt = tbAppExt.Select("ScenarioName = '" & Replace(strScenarioName, "'", "''") & "' AND UseSite = '" & strUseSite & "'")
                        dblAppFrac = drTempAppExt(0)("Household_Frac")
                        dblAppExtent = drTempAppExt(0)("UseSite_TreatedFracAlwy")
                        dblAppExtentSome = drTempAppExt(0)("UseSite_TreatedFracSome")

                    End If

                    ' With f=Household_Frac, a=Alwy*AlwaysTrt and s=Some*SomeTrt, Always=100fa,
                    ' Some=100fs and Never=100(1-f(a+s)), and the three sum to 100. Example:
                    ' f=0.5, a=0.4*0.8, s=0.2*0.5 gives 16, 5 and 79. If strApp contains none of
                    ' the three words, the previous line's value is reused.
                    If StrComp(strUseSite, "None") = 0 Then
                        dblAppCheck = 100
                    Else
                        If InStr(strApp, "Never") <> 0 Then
                            dblAppCheck = 100 * (1 - dblAppFrac * (dblAppExtent * dblAlwaysTrt + dblAppExtentSome * dblSomeTrt))

                        ElseIf InStr(strApp, "Some") <> 0 Then
                            dblAppCheck = 100 * (dblAppFrac * (dblAppExtentSome * dblSomeTrt))

                        ElseIf InStr(strApp, "Always") <> 0 Then
                            dblAppCheck = 100 * (dblAppFrac * (dblAppExtent * dblAlwaysTrt))

                        End If

                    End If
                    ' Rounds through a one-decimal string and back to Double, so a trailing .0
                    ' disappears when written. For example, 78.96 becomes "79.0" and is written as
                    ' 79.
                    dblAppCheck = Format(dblAppCheck, "##0.0")

                    writer.WriteLine(strLandscapeArea & " " & strApp & " " & dblAppCheck)
                    j += 1

                End While

                intspot = j
                'Fifth, write all the rest with no changes
                For j = intspot To strLines.Length - 1
                    writer.WriteLine(strLines(j))
                Next

            End Using

            ' The original is deleted only after the temporary file is fully written and closed by
            ' the Using block.
            File.Delete(txtScenarioLocation.Text & "\" & txtScenarioFile.Text)
            File.Move(strFileNew, txtScenarioLocation.Text & "\" & txtScenarioFile.Text)

            ' Marks the file as generated. The Edit and Save handlers rely on this flag to warn
            ' the user and to reset it.
            cmdTemp = New OdbcCommand("UPDATE tblScenarios SET Scenario_Created = 1 WHERE ScenarioID = " & intScenarioID & ";", frmMain.cnApp)
            cmdTemp.CommandTimeout = 30
            cmdTemp.ExecuteNonQuery()

            UpdateLists()

            MsgBox("Done writing .inp file.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")
            chkScenario_Created.Checked = True

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "SWMM-AGRO")

        End Try

    End Sub

End Class
