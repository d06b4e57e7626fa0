<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScenarioEdit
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScenarioEdit))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtScenarioFile = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.chkScenario_Created = New System.Windows.Forms.CheckBox
        Me.cmdCreateScenario = New System.Windows.Forms.Button
        Me.cmdDel = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtScenarioLocation = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstScenarios = New System.Windows.Forms.ListBox
        Me.grpAppInputs = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblSometimesApp = New System.Windows.Forms.Label
        Me.lblHousehold_Frac = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtUseSite_TreatedFracAlwy = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lstUseSite = New System.Windows.Forms.ListBox
        Me.txtUseSite_TreatedFracSome = New System.Windows.Forms.TextBox
        Me.txtHousehold_Frac = New System.Windows.Forms.TextBox
        Me.cboGWUp = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cboGWSurf = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboFPOut = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpIrr = New System.Windows.Forms.GroupBox
        Me.radNoIrr = New System.Windows.Forms.RadioButton
        Me.radIrr = New System.Windows.Forms.RadioButton
        Me.radIrrOv = New System.Windows.Forms.RadioButton
        Me.grpFP = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.grpAppInputs.SuspendLayout()
        Me.grpIrr.SuspendLayout()
        Me.grpFP.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtScenarioFile)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.chkScenario_Created)
        Me.GroupBox1.Controls.Add(Me.cmdCreateScenario)
        Me.GroupBox1.Controls.Add(Me.cmdDel)
        Me.GroupBox1.Controls.Add(Me.cmdAdd)
        Me.GroupBox1.Controls.Add(Me.cmdSave)
        Me.GroupBox1.Controls.Add(Me.cmdEdit)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmdCancel)
        Me.GroupBox1.Controls.Add(Me.txtScenarioLocation)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lstScenarios)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(643, 223)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Residential Scenarios"
        '
        'txtScenarioFile
        '
        Me.txtScenarioFile.Enabled = False
        Me.txtScenarioFile.Location = New System.Drawing.Point(466, 195)
        Me.txtScenarioFile.Name = "txtScenarioFile"
        Me.txtScenarioFile.Size = New System.Drawing.Size(162, 22)
        Me.txtScenarioFile.TabIndex = 58
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(463, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 17)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Scenario File (.inp)"
        '
        'chkScenario_Created
        '
        Me.chkScenario_Created.AutoSize = True
        Me.chkScenario_Created.Enabled = False
        Me.chkScenario_Created.Location = New System.Drawing.Point(204, 150)
        Me.chkScenario_Created.Name = "chkScenario_Created"
        Me.chkScenario_Created.Size = New System.Drawing.Size(166, 21)
        Me.chkScenario_Created.TabIndex = 56
        Me.chkScenario_Created.Text = "Scenario File Created"
        Me.chkScenario_Created.UseVisualStyleBackColor = True
        '
        'cmdCreateScenario
        '
        Me.cmdCreateScenario.Enabled = False
        Me.cmdCreateScenario.Location = New System.Drawing.Point(204, 113)
        Me.cmdCreateScenario.Name = "cmdCreateScenario"
        Me.cmdCreateScenario.Size = New System.Drawing.Size(166, 31)
        Me.cmdCreateScenario.TabIndex = 55
        Me.cmdCreateScenario.Text = "Create Scenario File"
        Me.cmdCreateScenario.UseVisualStyleBackColor = True
        '
        'cmdDel
        '
        Me.cmdDel.Enabled = False
        Me.cmdDel.Location = New System.Drawing.Point(204, 77)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(65, 31)
        Me.cmdDel.TabIndex = 54
        Me.cmdDel.Text = "Delete"
        Me.cmdDel.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Enabled = False
        Me.cmdAdd.Location = New System.Drawing.Point(275, 77)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(95, 31)
        Me.cmdAdd.TabIndex = 53
        Me.cmdAdd.Text = "Add New"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(376, 40)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(84, 31)
        Me.cmdSave.TabIndex = 52
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Enabled = False
        Me.cmdEdit.Location = New System.Drawing.Point(204, 40)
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
        Me.Label4.Size = New System.Drawing.Size(108, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Scenario Folder"
        '
        'cmdCancel
        '
        Me.cmdCancel.Enabled = False
        Me.cmdCancel.Location = New System.Drawing.Point(275, 40)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(95, 31)
        Me.cmdCancel.TabIndex = 51
        Me.cmdCancel.Text = "Cancel Edits"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtScenarioLocation
        '
        Me.txtScenarioLocation.Enabled = False
        Me.txtScenarioLocation.Location = New System.Drawing.Point(6, 195)
        Me.txtScenarioLocation.Name = "txtScenarioLocation"
        Me.txtScenarioLocation.Size = New System.Drawing.Size(454, 22)
        Me.txtScenarioLocation.TabIndex = 8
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
        Me.grpAppInputs.Controls.Add(Me.Label20)
        Me.grpAppInputs.Controls.Add(Me.Label19)
        Me.grpAppInputs.Controls.Add(Me.Label18)
        Me.grpAppInputs.Controls.Add(Me.Label17)
        Me.grpAppInputs.Controls.Add(Me.lblSometimesApp)
        Me.grpAppInputs.Controls.Add(Me.lblHousehold_Frac)
        Me.grpAppInputs.Controls.Add(Me.Label8)
        Me.grpAppInputs.Controls.Add(Me.txtUseSite_TreatedFracAlwy)
        Me.grpAppInputs.Controls.Add(Me.Label6)
        Me.grpAppInputs.Controls.Add(Me.Label5)
        Me.grpAppInputs.Controls.Add(Me.lstUseSite)
        Me.grpAppInputs.Controls.Add(Me.txtUseSite_TreatedFracSome)
        Me.grpAppInputs.Controls.Add(Me.txtHousehold_Frac)
        Me.grpAppInputs.Location = New System.Drawing.Point(12, 241)
        Me.grpAppInputs.Name = "grpAppInputs"
        Me.grpAppInputs.Size = New System.Drawing.Size(643, 215)
        Me.grpAppInputs.TabIndex = 2
        Me.grpAppInputs.TabStop = False
        Me.grpAppInputs.Text = "Application Extent Inputs"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(7, 163)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(149, 17)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "LN = Lawn/Landsacpe"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 146)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(137, 17)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "PW = Patio/Walkway"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 129)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 17)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "DW = Driveway"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(177, 17)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "FP = Foundation Perimeter"
        '
        'lblSometimesApp
        '
        Me.lblSometimesApp.Location = New System.Drawing.Point(438, 121)
        Me.lblSometimesApp.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblSometimesApp.Name = "lblSometimesApp"
        Me.lblSometimesApp.Size = New System.Drawing.Size(199, 53)
        Me.lblSometimesApp.TabIndex = 12
        Me.lblSometimesApp.Text = "Fraction of Use Sites Treated for Households Receiving Applications (alternate vi" & _
            "sits)"
        '
        'lblHousehold_Frac
        '
        Me.lblHousehold_Frac.AutoSize = True
        Me.lblHousehold_Frac.Location = New System.Drawing.Point(410, 90)
        Me.lblHousehold_Frac.Name = "lblHousehold_Frac"
        Me.lblHousehold_Frac.Size = New System.Drawing.Size(161, 17)
        Me.lblHousehold_Frac.TabIndex = 11
        Me.lblHousehold_Frac.Text = "(Non-Plant Applications)"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(224, 121)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(197, 53)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Fraction of Use Sites Treated for Households Receiving Applications (every visit)"
        '
        'txtUseSite_TreatedFracAlwy
        '
        Me.txtUseSite_TreatedFracAlwy.Location = New System.Drawing.Point(227, 177)
        Me.txtUseSite_TreatedFracAlwy.Name = "txtUseSite_TreatedFracAlwy"
        Me.txtUseSite_TreatedFracAlwy.ReadOnly = True
        Me.txtUseSite_TreatedFracAlwy.Size = New System.Drawing.Size(181, 22)
        Me.txtUseSite_TreatedFracAlwy.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(224, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(309, 40)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Fraction of Neighborhood Households Receiveing Outdoor Pesticide Treatments"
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
        'txtUseSite_TreatedFracSome
        '
        Me.txtUseSite_TreatedFracSome.Location = New System.Drawing.Point(441, 177)
        Me.txtUseSite_TreatedFracSome.Name = "txtUseSite_TreatedFracSome"
        Me.txtUseSite_TreatedFracSome.ReadOnly = True
        Me.txtUseSite_TreatedFracSome.Size = New System.Drawing.Size(186, 22)
        Me.txtUseSite_TreatedFracSome.TabIndex = 1
        '
        'txtHousehold_Frac
        '
        Me.txtHousehold_Frac.Location = New System.Drawing.Point(227, 87)
        Me.txtHousehold_Frac.Name = "txtHousehold_Frac"
        Me.txtHousehold_Frac.ReadOnly = True
        Me.txtHousehold_Frac.Size = New System.Drawing.Size(177, 22)
        Me.txtHousehold_Frac.TabIndex = 0
        '
        'cboGWUp
        '
        Me.cboGWUp.FormattingEnabled = True
        Me.cboGWUp.Items.AddRange(New Object() {"1 ft.", "2 ft."})
        Me.cboGWUp.Location = New System.Drawing.Point(441, 44)
        Me.cboGWUp.Name = "cboGWUp"
        Me.cboGWUp.Size = New System.Drawing.Size(186, 24)
        Me.cboGWUp.TabIndex = 41
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(438, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 17)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "Garage Door/Wall: Ft. Up"
        '
        'cboGWSurf
        '
        Me.cboGWSurf.FormattingEnabled = True
        Me.cboGWSurf.Items.AddRange(New Object() {"None", "Door & Wall", "Wall Only"})
        Me.cboGWSurf.Location = New System.Drawing.Point(227, 46)
        Me.cboGWSurf.Name = "cboGWSurf"
        Me.cboGWSurf.Size = New System.Drawing.Size(186, 24)
        Me.cboGWSurf.TabIndex = 39
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(224, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(179, 17)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "Garage Door/Wall: Surface"
        '
        'cboFPOut
        '
        Me.cboFPOut.FormattingEnabled = True
        Me.cboFPOut.Items.AddRange(New Object() {"Pyreth. Hist. (5 ft.)", "Pyreth. Curr. (Crack/Crevice)", "Pin Spray (2-in)", "1 ft.", "2 ft.", "3 ft.", "4 ft.", "5 ft."})
        Me.cboFPOut.Location = New System.Drawing.Point(10, 44)
        Me.cboFPOut.Name = "cboFPOut"
        Me.cboFPOut.Size = New System.Drawing.Size(192, 24)
        Me.cboFPOut.TabIndex = 37
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(195, 17)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Foundation Perimeter: Ft. Out"
        '
        'grpIrr
        '
        Me.grpIrr.Controls.Add(Me.radNoIrr)
        Me.grpIrr.Controls.Add(Me.radIrr)
        Me.grpIrr.Controls.Add(Me.radIrrOv)
        Me.grpIrr.Enabled = False
        Me.grpIrr.Location = New System.Drawing.Point(12, 544)
        Me.grpIrr.Name = "grpIrr"
        Me.grpIrr.Size = New System.Drawing.Size(643, 57)
        Me.grpIrr.TabIndex = 3
        Me.grpIrr.TabStop = False
        Me.grpIrr.Text = "Irrigation"
        '
        'radNoIrr
        '
        Me.radNoIrr.AutoSize = True
        Me.radNoIrr.Location = New System.Drawing.Point(521, 21)
        Me.radNoIrr.Name = "radNoIrr"
        Me.radNoIrr.Size = New System.Drawing.Size(106, 21)
        Me.radNoIrr.TabIndex = 2
        Me.radNoIrr.TabStop = True
        Me.radNoIrr.Text = "No Irrigation"
        Me.radNoIrr.UseVisualStyleBackColor = True
        '
        'radIrr
        '
        Me.radIrr.AutoSize = True
        Me.radIrr.Location = New System.Drawing.Point(302, 21)
        Me.radIrr.Name = "radIrr"
        Me.radIrr.Size = New System.Drawing.Size(176, 21)
        Me.radIrr.TabIndex = 1
        Me.radIrr.TabStop = True
        Me.radIrr.Text = "Irrigaion, No Overspray"
        Me.radIrr.UseVisualStyleBackColor = True
        '
        'radIrrOv
        '
        Me.radIrrOv.AutoSize = True
        Me.radIrrOv.Location = New System.Drawing.Point(73, 21)
        Me.radIrrOv.Name = "radIrrOv"
        Me.radIrrOv.Size = New System.Drawing.Size(186, 21)
        Me.radIrrOv.TabIndex = 0
        Me.radIrrOv.TabStop = True
        Me.radIrrOv.Text = "Irrigaion, With Overspray"
        Me.radIrrOv.UseVisualStyleBackColor = True
        '
        'grpFP
        '
        Me.grpFP.Controls.Add(Me.cboGWUp)
        Me.grpFP.Controls.Add(Me.cboGWSurf)
        Me.grpFP.Controls.Add(Me.Label10)
        Me.grpFP.Controls.Add(Me.Label7)
        Me.grpFP.Controls.Add(Me.cboFPOut)
        Me.grpFP.Controls.Add(Me.Label9)
        Me.grpFP.Enabled = False
        Me.grpFP.Location = New System.Drawing.Point(12, 462)
        Me.grpFP.Name = "grpFP"
        Me.grpFP.Size = New System.Drawing.Size(643, 76)
        Me.grpFP.TabIndex = 4
        Me.grpFP.TabStop = False
        Me.grpFP.Text = "Custom Foundation Perimeter Extent"
        '
        'frmScenarioEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 610)
        Me.Controls.Add(Me.grpFP)
        Me.Controls.Add(Me.grpIrr)
        Me.Controls.Add(Me.grpAppInputs)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmScenarioEdit"
        Me.Text = "Residential Scenario Editor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpAppInputs.ResumeLayout(False)
        Me.grpAppInputs.PerformLayout()
        Me.grpIrr.ResumeLayout(False)
        Me.grpIrr.PerformLayout()
        Me.grpFP.ResumeLayout(False)
        Me.grpFP.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkScenario_Created As System.Windows.Forms.CheckBox
    Friend WithEvents cmdCreateScenario As System.Windows.Forms.Button
    Friend WithEvents cmdDel As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtScenarioLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstScenarios As System.Windows.Forms.ListBox
    Friend WithEvents grpAppInputs As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtUseSite_TreatedFracAlwy As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lstUseSite As System.Windows.Forms.ListBox
    Friend WithEvents txtUseSite_TreatedFracSome As System.Windows.Forms.TextBox
    Friend WithEvents txtHousehold_Frac As System.Windows.Forms.TextBox
    Friend WithEvents lblHousehold_Frac As System.Windows.Forms.Label
    Friend WithEvents lblSometimesApp As System.Windows.Forms.Label
    Friend WithEvents txtScenarioFile As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents grpIrr As System.Windows.Forms.GroupBox
    Friend WithEvents radNoIrr As System.Windows.Forms.RadioButton
    Friend WithEvents radIrr As System.Windows.Forms.RadioButton
    Friend WithEvents radIrrOv As System.Windows.Forms.RadioButton
    Friend WithEvents cboGWUp As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboGWSurf As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboFPOut As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents grpFP As System.Windows.Forms.GroupBox
End Class
