<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lstScenarios = New System.Windows.Forms.ListBox()
        Me.lstPestApps = New System.Windows.Forms.ListBox()
        Me.cmdRun = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtOutputFolder = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSuffix = New System.Windows.Forms.TextBox()
        Me.lstPestProps = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteNonZeroPrecipFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PesticideUseSiteAreasTreatedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PesticideApplicationTimeSeriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PesticidePropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutSWMMAGROToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.chkRunSWMM = New System.Windows.Forms.CheckBox()
        Me.chkRunAGRO = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.UserManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Choose Residential Scenario"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(211, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(232, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Choose Pesticide Application Inputs"
        '
        'lstScenarios
        '
        Me.lstScenarios.FormattingEnabled = True
        Me.lstScenarios.ItemHeight = 16
        Me.lstScenarios.Location = New System.Drawing.Point(16, 58)
        Me.lstScenarios.Name = "lstScenarios"
        Me.lstScenarios.Size = New System.Drawing.Size(187, 164)
        Me.lstScenarios.TabIndex = 2
        '
        'lstPestApps
        '
        Me.lstPestApps.Enabled = False
        Me.lstPestApps.FormattingEnabled = True
        Me.lstPestApps.ItemHeight = 16
        Me.lstPestApps.Location = New System.Drawing.Point(212, 58)
        Me.lstPestApps.Name = "lstPestApps"
        Me.lstPestApps.Size = New System.Drawing.Size(231, 164)
        Me.lstPestApps.TabIndex = 3
        '
        'cmdRun
        '
        Me.cmdRun.Enabled = False
        Me.cmdRun.Location = New System.Drawing.Point(467, 310)
        Me.cmdRun.Name = "cmdRun"
        Me.cmdRun.Size = New System.Drawing.Size(143, 31)
        Me.cmdRun.TabIndex = 4
        Me.cmdRun.Text = "Run SWMM-AGRO"
        Me.cmdRun.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 244)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Output Folder"
        '
        'txtOutputFolder
        '
        Me.txtOutputFolder.Location = New System.Drawing.Point(137, 244)
        Me.txtOutputFolder.Name = "txtOutputFolder"
        Me.txtOutputFolder.Size = New System.Drawing.Size(306, 22)
        Me.txtOutputFolder.TabIndex = 6
        Me.txtOutputFolder.Text = "Double Click to Select Output Folder"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 275)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Output File Prefix"
        '
        'txtSuffix
        '
        Me.txtSuffix.Location = New System.Drawing.Point(137, 272)
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.Size = New System.Drawing.Size(306, 22)
        Me.txtSuffix.TabIndex = 8
        Me.txtSuffix.Text = "(Required)"
        '
        'lstPestProps
        '
        Me.lstPestProps.FormattingEnabled = True
        Me.lstPestProps.ItemHeight = 16
        Me.lstPestProps.Location = New System.Drawing.Point(449, 58)
        Me.lstPestProps.Name = "lstPestProps"
        Me.lstPestProps.Size = New System.Drawing.Size(161, 164)
        Me.lstPestProps.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(449, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 17)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Choose a Pesticide"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(631, 26)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WriteNonZeroPrecipFileToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(40, 22)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'WriteNonZeroPrecipFileToolStripMenuItem
        '
        Me.WriteNonZeroPrecipFileToolStripMenuItem.Name = "WriteNonZeroPrecipFileToolStripMenuItem"
        Me.WriteNonZeroPrecipFileToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.WriteNonZeroPrecipFileToolStripMenuItem.Text = "Write Non-Zero Precip File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PesticideUseSiteAreasTreatedToolStripMenuItem, Me.PesticideApplicationTimeSeriesToolStripMenuItem, Me.PesticidePropertiesToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(43, 22)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'PesticideUseSiteAreasTreatedToolStripMenuItem
        '
        Me.PesticideUseSiteAreasTreatedToolStripMenuItem.Name = "PesticideUseSiteAreasTreatedToolStripMenuItem"
        Me.PesticideUseSiteAreasTreatedToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
        Me.PesticideUseSiteAreasTreatedToolStripMenuItem.Text = "Residential Scenarios"
        '
        'PesticideApplicationTimeSeriesToolStripMenuItem
        '
        Me.PesticideApplicationTimeSeriesToolStripMenuItem.Name = "PesticideApplicationTimeSeriesToolStripMenuItem"
        Me.PesticideApplicationTimeSeriesToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
        Me.PesticideApplicationTimeSeriesToolStripMenuItem.Text = "Pesticide Application Time Series"
        '
        'PesticidePropertiesToolStripMenuItem
        '
        Me.PesticidePropertiesToolStripMenuItem.Name = "PesticidePropertiesToolStripMenuItem"
        Me.PesticidePropertiesToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
        Me.PesticidePropertiesToolStripMenuItem.Text = "Pesticide Properties"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutSWMMAGROToolStripMenuItem, Me.UserManualToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(48, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutSWMMAGROToolStripMenuItem
        '
        Me.AboutSWMMAGROToolStripMenuItem.Name = "AboutSWMMAGROToolStripMenuItem"
        Me.AboutSWMMAGROToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.AboutSWMMAGROToolStripMenuItem.Text = "About SWMM-AGRO"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'chkRunSWMM
        '
        Me.chkRunSWMM.AutoSize = True
        Me.chkRunSWMM.Checked = True
        Me.chkRunSWMM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRunSWMM.Location = New System.Drawing.Point(467, 244)
        Me.chkRunSWMM.Name = "chkRunSWMM"
        Me.chkRunSWMM.Size = New System.Drawing.Size(104, 21)
        Me.chkRunSWMM.TabIndex = 12
        Me.chkRunSWMM.Text = "Run SWMM"
        Me.chkRunSWMM.UseVisualStyleBackColor = True
        '
        'chkRunAGRO
        '
        Me.chkRunAGRO.AutoSize = True
        Me.chkRunAGRO.Checked = True
        Me.chkRunAGRO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRunAGRO.Location = New System.Drawing.Point(467, 272)
        Me.chkRunAGRO.Name = "chkRunAGRO"
        Me.chkRunAGRO.Size = New System.Drawing.Size(101, 21)
        Me.chkRunAGRO.TabIndex = 13
        Me.chkRunAGRO.Text = "Run AGRO"
        Me.chkRunAGRO.UseVisualStyleBackColor = True
        '
        'UserManualToolStripMenuItem
        '
        Me.UserManualToolStripMenuItem.Name = "UserManualToolStripMenuItem"
        Me.UserManualToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.UserManualToolStripMenuItem.Text = "User Manual"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(631, 353)
        Me.Controls.Add(Me.chkRunAGRO)
        Me.Controls.Add(Me.chkRunSWMM)
        Me.Controls.Add(Me.lstPestApps)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lstPestProps)
        Me.Controls.Add(Me.txtOutputFolder)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdRun)
        Me.Controls.Add(Me.txtSuffix)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lstScenarios)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "SWMM-AGRO"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstScenarios As System.Windows.Forms.ListBox
    Friend WithEvents lstPestApps As System.Windows.Forms.ListBox
    Friend WithEvents cmdRun As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtOutputFolder As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSuffix As System.Windows.Forms.TextBox
    Friend WithEvents lstPestProps As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteNonZeroPrecipFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PesticidePropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PesticideApplicationTimeSeriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PesticideUseSiteAreasTreatedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkRunSWMM As System.Windows.Forms.CheckBox
    Friend WithEvents chkRunAGRO As System.Windows.Forms.CheckBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutSWMMAGROToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents UserManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
