<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppScenarioEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppScenarioEdit))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkTS_Created = New System.Windows.Forms.CheckBox()
        Me.cmdCreateTS = New System.Windows.Forms.Button()
        Me.cmdDel = New System.Windows.Forms.Button()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.txtAppTSLocation = New System.Windows.Forms.TextBox()
        Me.lstPestApps = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstScenarios = New System.Windows.Forms.ListBox()
        Me.grpAppInputs = New System.Windows.Forms.GroupBox()
        Me.cboNumApps = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtDate8 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDate7 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtDate6 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtDate5 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtDate4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDate3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDate2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDate1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lstUseSite = New System.Windows.Forms.ListBox()
        Me.txtAppHr = New System.Windows.Forms.TextBox()
        Me.txtAppRate = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.grpAppInputs.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkTS_Created)
        Me.GroupBox1.Controls.Add(Me.cmdCreateTS)
        Me.GroupBox1.Controls.Add(Me.cmdDel)
        Me.GroupBox1.Controls.Add(Me.cmdAdd)
        Me.GroupBox1.Controls.Add(Me.cmdSave)
        Me.GroupBox1.Controls.Add(Me.cmdEdit)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmdCancel)
        Me.GroupBox1.Controls.Add(Me.txtAppTSLocation)
        Me.GroupBox1.Controls.Add(Me.lstPestApps)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lstScenarios)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(709, 223)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Application Time Series"
        '
        'chkTS_Created
        '
        Me.chkTS_Created.AutoSize = True
        Me.chkTS_Created.Enabled = False
        Me.chkTS_Created.Location = New System.Drawing.Point(447, 150)
        Me.chkTS_Created.Name = "chkTS_Created"
        Me.chkTS_Created.Size = New System.Drawing.Size(208, 21)
        Me.chkTS_Created.TabIndex = 56
        Me.chkTS_Created.Text = "Application TS Files Created"
        Me.chkTS_Created.UseVisualStyleBackColor = True
        '
        'cmdCreateTS
        '
        Me.cmdCreateTS.Enabled = False
        Me.cmdCreateTS.Location = New System.Drawing.Point(447, 113)
        Me.cmdCreateTS.Name = "cmdCreateTS"
        Me.cmdCreateTS.Size = New System.Drawing.Size(166, 31)
        Me.cmdCreateTS.TabIndex = 55
        Me.cmdCreateTS.Text = "Create App. TS Files"
        Me.cmdCreateTS.UseVisualStyleBackColor = True
        '
        'cmdDel
        '
        Me.cmdDel.Enabled = False
        Me.cmdDel.Location = New System.Drawing.Point(447, 77)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(65, 31)
        Me.cmdDel.TabIndex = 54
        Me.cmdDel.Text = "Delete"
        Me.cmdDel.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Enabled = False
        Me.cmdAdd.Location = New System.Drawing.Point(518, 77)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(95, 31)
        Me.cmdAdd.TabIndex = 53
        Me.cmdAdd.Text = "Add New"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(619, 40)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(84, 31)
        Me.cmdSave.TabIndex = 52
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Enabled = False
        Me.cmdEdit.Location = New System.Drawing.Point(447, 40)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(65, 31)
        Me.cmdEdit.TabIndex = 50
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 175)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(141, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Time Series Location"
        '
        'cmdCancel
        '
        Me.cmdCancel.Enabled = False
        Me.cmdCancel.Location = New System.Drawing.Point(518, 40)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(95, 31)
        Me.cmdCancel.TabIndex = 51
        Me.cmdCancel.Text = "Cancel Edits"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtAppTSLocation
        '
        Me.txtAppTSLocation.Enabled = False
        Me.txtAppTSLocation.Location = New System.Drawing.Point(6, 195)
        Me.txtAppTSLocation.Name = "txtAppTSLocation"
        Me.txtAppTSLocation.Size = New System.Drawing.Size(697, 22)
        Me.txtAppTSLocation.TabIndex = 8
        '
        'lstPestApps
        '
        Me.lstPestApps.FormattingEnabled = True
        Me.lstPestApps.ItemHeight = 16
        Me.lstPestApps.Location = New System.Drawing.Point(204, 40)
        Me.lstPestApps.Name = "lstPestApps"
        Me.lstPestApps.Size = New System.Drawing.Size(231, 132)
        Me.lstPestApps.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(201, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Pesticide Application Inputs"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Residential Scenario"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(139, -15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Choose Residential Scenario"
        '
        'lstScenarios
        '
        Me.lstScenarios.FormattingEnabled = True
        Me.lstScenarios.ItemHeight = 16
        Me.lstScenarios.Location = New System.Drawing.Point(6, 40)
        Me.lstScenarios.Name = "lstScenarios"
        Me.lstScenarios.Size = New System.Drawing.Size(187, 132)
        Me.lstScenarios.TabIndex = 4
        '
        'grpAppInputs
        '
        Me.grpAppInputs.Controls.Add(Me.cboNumApps)
        Me.grpAppInputs.Controls.Add(Me.Label21)
        Me.grpAppInputs.Controls.Add(Me.Label20)
        Me.grpAppInputs.Controls.Add(Me.Label19)
        Me.grpAppInputs.Controls.Add(Me.Label18)
        Me.grpAppInputs.Controls.Add(Me.Label17)
        Me.grpAppInputs.Controls.Add(Me.Label13)
        Me.grpAppInputs.Controls.Add(Me.txtDate8)
        Me.grpAppInputs.Controls.Add(Me.Label14)
        Me.grpAppInputs.Controls.Add(Me.txtDate7)
        Me.grpAppInputs.Controls.Add(Me.Label15)
        Me.grpAppInputs.Controls.Add(Me.txtDate6)
        Me.grpAppInputs.Controls.Add(Me.Label16)
        Me.grpAppInputs.Controls.Add(Me.txtDate5)
        Me.grpAppInputs.Controls.Add(Me.Label12)
        Me.grpAppInputs.Controls.Add(Me.txtDate4)
        Me.grpAppInputs.Controls.Add(Me.Label11)
        Me.grpAppInputs.Controls.Add(Me.txtDate3)
        Me.grpAppInputs.Controls.Add(Me.Label10)
        Me.grpAppInputs.Controls.Add(Me.txtDate2)
        Me.grpAppInputs.Controls.Add(Me.Label9)
        Me.grpAppInputs.Controls.Add(Me.txtDate1)
        Me.grpAppInputs.Controls.Add(Me.Label8)
        Me.grpAppInputs.Controls.Add(Me.Label6)
        Me.grpAppInputs.Controls.Add(Me.Label5)
        Me.grpAppInputs.Controls.Add(Me.lstUseSite)
        Me.grpAppInputs.Controls.Add(Me.txtAppHr)
        Me.grpAppInputs.Controls.Add(Me.txtAppRate)
        Me.grpAppInputs.Location = New System.Drawing.Point(12, 241)
        Me.grpAppInputs.Name = "grpAppInputs"
        Me.grpAppInputs.Size = New System.Drawing.Size(714, 220)
        Me.grpAppInputs.TabIndex = 1
        Me.grpAppInputs.TabStop = False
        Me.grpAppInputs.Text = "Application Inputs"
        '
        'cboNumApps
        '
        Me.cboNumApps.Enabled = False
        Me.cboNumApps.FormattingEnabled = True
        Me.cboNumApps.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cboNumApps.Location = New System.Drawing.Point(204, 87)
        Me.cboNumApps.Name = "cboNumApps"
        Me.cboNumApps.Size = New System.Drawing.Size(178, 24)
        Me.cboNumApps.TabIndex = 32
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 180)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(118, 17)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "All = All Use Sites"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(7, 163)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(149, 17)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "LN = Lawn/Landsacpe"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 146)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(137, 17)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "PW = Patio/Walkway"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 129)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 17)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "DW = Driveway"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(177, 17)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "FP = Foundation Perimeter"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(554, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 17)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Date 8 (MM/DD)"
        '
        'txtDate8
        '
        Me.txtDate8.Location = New System.Drawing.Point(554, 180)
        Me.txtDate8.Name = "txtDate8"
        Me.txtDate8.ReadOnly = True
        Me.txtDate8.Size = New System.Drawing.Size(110, 22)
        Me.txtDate8.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(438, 160)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 17)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Date 7 (MM/DD)"
        '
        'txtDate7
        '
        Me.txtDate7.Location = New System.Drawing.Point(438, 180)
        Me.txtDate7.Name = "txtDate7"
        Me.txtDate7.ReadOnly = True
        Me.txtDate7.Size = New System.Drawing.Size(110, 22)
        Me.txtDate7.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(322, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 17)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Date 6 (MM/DD)"
        '
        'txtDate6
        '
        Me.txtDate6.Location = New System.Drawing.Point(322, 180)
        Me.txtDate6.Name = "txtDate6"
        Me.txtDate6.ReadOnly = True
        Me.txtDate6.Size = New System.Drawing.Size(110, 22)
        Me.txtDate6.TabIndex = 21
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(204, 160)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 17)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Date 5 (MM/DD)"
        '
        'txtDate5
        '
        Me.txtDate5.Location = New System.Drawing.Point(204, 180)
        Me.txtDate5.Name = "txtDate5"
        Me.txtDate5.ReadOnly = True
        Me.txtDate5.Size = New System.Drawing.Size(110, 22)
        Me.txtDate5.TabIndex = 19
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(554, 117)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 17)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Date 4 (MM/DD)"
        '
        'txtDate4
        '
        Me.txtDate4.Location = New System.Drawing.Point(554, 137)
        Me.txtDate4.Name = "txtDate4"
        Me.txtDate4.ReadOnly = True
        Me.txtDate4.Size = New System.Drawing.Size(110, 22)
        Me.txtDate4.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(438, 117)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 17)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Date 3 (MM/DD)"
        '
        'txtDate3
        '
        Me.txtDate3.Location = New System.Drawing.Point(438, 137)
        Me.txtDate3.Name = "txtDate3"
        Me.txtDate3.ReadOnly = True
        Me.txtDate3.Size = New System.Drawing.Size(110, 22)
        Me.txtDate3.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(322, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 17)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Date 2 (MM/DD)"
        '
        'txtDate2
        '
        Me.txtDate2.Location = New System.Drawing.Point(322, 137)
        Me.txtDate2.Name = "txtDate2"
        Me.txtDate2.ReadOnly = True
        Me.txtDate2.Size = New System.Drawing.Size(110, 22)
        Me.txtDate2.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(204, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 17)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Date 1 (MM/DD)"
        '
        'txtDate1
        '
        Me.txtDate1.Location = New System.Drawing.Point(204, 137)
        Me.txtDate1.Name = "txtDate1"
        Me.txtDate1.ReadOnly = True
        Me.txtDate1.Size = New System.Drawing.Size(110, 22)
        Me.txtDate1.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(204, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 17)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Apps per Year"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(201, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "App Rate (lb/ac)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Use Site"
        '
        'lstUseSite
        '
        Me.lstUseSite.FormattingEnabled = True
        Me.lstUseSite.ItemHeight = 16
        Me.lstUseSite.Location = New System.Drawing.Point(9, 41)
        Me.lstUseSite.Name = "lstUseSite"
        Me.lstUseSite.Size = New System.Drawing.Size(187, 68)
        Me.lstUseSite.TabIndex = 5
        '
        'txtAppHr
        '
        Me.txtAppHr.Location = New System.Drawing.Point(391, 41)
        Me.txtAppHr.Name = "txtAppHr"
        Me.txtAppHr.ReadOnly = True
        Me.txtAppHr.Size = New System.Drawing.Size(181, 22)
        Me.txtAppHr.TabIndex = 1
        Me.txtAppHr.Visible = False
        '
        'txtAppRate
        '
        Me.txtAppRate.Location = New System.Drawing.Point(204, 41)
        Me.txtAppRate.Name = "txtAppRate"
        Me.txtAppRate.ReadOnly = True
        Me.txtAppRate.Size = New System.Drawing.Size(181, 22)
        Me.txtAppRate.TabIndex = 0
        '
        'frmAppScenarioEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 482)
        Me.Controls.Add(Me.grpAppInputs)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAppScenarioEdit"
        Me.Text = "Pesticide Application Inputs Editor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpAppInputs.ResumeLayout(False)
        Me.grpAppInputs.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstScenarios As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAppTSLocation As System.Windows.Forms.TextBox
    Friend WithEvents lstPestApps As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grpAppInputs As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lstUseSite As System.Windows.Forms.ListBox
    Friend WithEvents txtAppHr As System.Windows.Forms.TextBox
    Friend WithEvents txtAppRate As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDate8 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtDate7 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtDate6 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtDate5 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDate4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDate3 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDate2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDate1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdDel As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmdCreateTS As System.Windows.Forms.Button
    Friend WithEvents chkTS_Created As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cboNumApps As System.Windows.Forms.ComboBox
End Class
