<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPestEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPestEdit))
        Me.txtChemID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPropTemp = New System.Windows.Forms.TextBox()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lstChemName = New System.Windows.Forms.ListBox()
        Me.txtMelt = New System.Windows.Forms.TextBox()
        Me.txtSolubility = New System.Windows.Forms.TextBox()
        Me.txtMass = New System.Windows.Forms.TextBox()
        Me.txtLKow = New System.Windows.Forms.TextBox()
        Me.txtWhl = New System.Windows.Forms.TextBox()
        Me.txtVP = New System.Windows.Forms.TextBox()
        Me.txtKoc = New System.Windows.Forms.TextBox()
        Me.txtShl = New System.Windows.Forms.TextBox()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdDel = New System.Windows.Forms.Button()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtKp_i = New System.Windows.Forms.TextBox()
        Me.txtD_i = New System.Windows.Forms.TextBox()
        Me.txts_i = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txts_p = New System.Windows.Forms.TextBox()
        Me.txtD_p = New System.Windows.Forms.TextBox()
        Me.txtKp_p = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtChemID
        '
        Me.txtChemID.Location = New System.Drawing.Point(484, 33)
        Me.txtChemID.Name = "txtChemID"
        Me.txtChemID.Size = New System.Drawing.Size(64, 22)
        Me.txtChemID.TabIndex = 5
        Me.txtChemID.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 17)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Chem Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 17)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Property Temp. (C)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(179, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(162, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Molecular Mass (g/mole)"
        '
        'txtPropTemp
        '
        Me.txtPropTemp.Location = New System.Drawing.Point(14, 41)
        Me.txtPropTemp.Name = "txtPropTemp"
        Me.txtPropTemp.Size = New System.Drawing.Size(162, 22)
        Me.txtPropTemp.TabIndex = 19
        '
        'txtType
        '
        Me.txtType.Location = New System.Drawing.Point(554, 33)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(74, 22)
        Me.txtType.TabIndex = 20
        Me.txtType.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(347, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 17)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Melting Point (C)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 17)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Solubility (mg/l)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(179, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(138, 17)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Vapor Pressure (Pa)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(347, 125)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 17)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Koc"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(179, 125)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(146, 17)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Sediment Half-Life (h)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 123)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 17)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Water Half-Life (h)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(347, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 17)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Log Kow"
        '
        'lstChemName
        '
        Me.lstChemName.FormattingEnabled = True
        Me.lstChemName.ItemHeight = 16
        Me.lstChemName.Location = New System.Drawing.Point(16, 29)
        Me.lstChemName.Name = "lstChemName"
        Me.lstChemName.Size = New System.Drawing.Size(151, 356)
        Me.lstChemName.TabIndex = 35
        '
        'txtMelt
        '
        Me.txtMelt.Location = New System.Drawing.Point(350, 41)
        Me.txtMelt.Name = "txtMelt"
        Me.txtMelt.Size = New System.Drawing.Size(162, 22)
        Me.txtMelt.TabIndex = 38
        '
        'txtSolubility
        '
        Me.txtSolubility.Location = New System.Drawing.Point(14, 92)
        Me.txtSolubility.Name = "txtSolubility"
        Me.txtSolubility.Size = New System.Drawing.Size(162, 22)
        Me.txtSolubility.TabIndex = 37
        '
        'txtMass
        '
        Me.txtMass.Location = New System.Drawing.Point(182, 41)
        Me.txtMass.Name = "txtMass"
        Me.txtMass.Size = New System.Drawing.Size(162, 22)
        Me.txtMass.TabIndex = 36
        '
        'txtLKow
        '
        Me.txtLKow.Location = New System.Drawing.Point(350, 92)
        Me.txtLKow.Name = "txtLKow"
        Me.txtLKow.Size = New System.Drawing.Size(162, 22)
        Me.txtLKow.TabIndex = 41
        '
        'txtWhl
        '
        Me.txtWhl.Location = New System.Drawing.Point(14, 143)
        Me.txtWhl.Name = "txtWhl"
        Me.txtWhl.Size = New System.Drawing.Size(162, 22)
        Me.txtWhl.TabIndex = 40
        '
        'txtVP
        '
        Me.txtVP.Location = New System.Drawing.Point(182, 92)
        Me.txtVP.Name = "txtVP"
        Me.txtVP.Size = New System.Drawing.Size(162, 22)
        Me.txtVP.TabIndex = 39
        '
        'txtKoc
        '
        Me.txtKoc.Location = New System.Drawing.Point(350, 143)
        Me.txtKoc.Name = "txtKoc"
        Me.txtKoc.Size = New System.Drawing.Size(162, 22)
        Me.txtKoc.TabIndex = 44
        '
        'txtShl
        '
        Me.txtShl.Location = New System.Drawing.Point(182, 143)
        Me.txtShl.Name = "txtShl"
        Me.txtShl.Size = New System.Drawing.Size(162, 22)
        Me.txtShl.TabIndex = 42
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(16, 399)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(65, 31)
        Me.cmdAdd.TabIndex = 45
        Me.cmdAdd.Text = "Add"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdDel
        '
        Me.cmdDel.Location = New System.Drawing.Point(102, 399)
        Me.cmdDel.Name = "cmdDel"
        Me.cmdDel.Size = New System.Drawing.Size(65, 31)
        Me.cmdDel.TabIndex = 46
        Me.cmdDel.Text = "Delete"
        Me.cmdDel.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(182, 29)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(65, 31)
        Me.cmdEdit.TabIndex = 47
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(260, 29)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(99, 31)
        Me.cmdCancel.TabIndex = 48
        Me.cmdCancel.Text = "Cancel Edits"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(374, 29)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(99, 31)
        Me.cmdSave.TabIndex = 49
        Me.cmdSave.Text = "Save Edits"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txts_i)
        Me.GroupBox1.Controls.Add(Me.txtD_i)
        Me.GroupBox1.Controls.Add(Me.txtKp_i)
        Me.GroupBox1.Location = New System.Drawing.Point(182, 256)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(520, 84)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Impervious Washoff"
        '
        'txtKp_i
        '
        Me.txtKp_i.Location = New System.Drawing.Point(14, 43)
        Me.txtKp_i.Name = "txtKp_i"
        Me.txtKp_i.Size = New System.Drawing.Size(162, 22)
        Me.txtKp_i.TabIndex = 0
        '
        'txtD_i
        '
        Me.txtD_i.Location = New System.Drawing.Point(182, 43)
        Me.txtD_i.Name = "txtD_i"
        Me.txtD_i.Size = New System.Drawing.Size(159, 22)
        Me.txtD_i.TabIndex = 1
        '
        'txts_i
        '
        Me.txts_i.Location = New System.Drawing.Point(350, 43)
        Me.txts_i.Name = "txts_i"
        Me.txts_i.Size = New System.Drawing.Size(162, 22)
        Me.txts_i.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 17)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Kp(0)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtWhl)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtPropTemp)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtKoc)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtShl)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtLKow)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtMass)
        Me.GroupBox2.Controls.Add(Me.txtVP)
        Me.GroupBox2.Controls.Add(Me.txtSolubility)
        Me.GroupBox2.Controls.Add(Me.txtMelt)
        Me.GroupBox2.Location = New System.Drawing.Point(182, 66)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(520, 184)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Environmental Fate"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.txts_p)
        Me.GroupBox3.Controls.Add(Me.txtD_p)
        Me.GroupBox3.Controls.Add(Me.txtKp_p)
        Me.GroupBox3.Location = New System.Drawing.Point(182, 346)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(520, 84)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pervious Washoff"
        '
        'txts_p
        '
        Me.txts_p.Location = New System.Drawing.Point(350, 43)
        Me.txts_p.Name = "txts_p"
        Me.txts_p.Size = New System.Drawing.Size(162, 22)
        Me.txts_p.TabIndex = 2
        '
        'txtD_p
        '
        Me.txtD_p.Location = New System.Drawing.Point(182, 43)
        Me.txtD_p.Name = "txtD_p"
        Me.txtD_p.Size = New System.Drawing.Size(159, 22)
        Me.txtD_p.TabIndex = 1
        '
        'txtKp_p
        '
        Me.txtKp_p.Location = New System.Drawing.Point(14, 43)
        Me.txtKp_p.Name = "txtKp_p"
        Me.txtKp_p.Size = New System.Drawing.Size(162, 22)
        Me.txtKp_p.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(179, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 17)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "D*(0) "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(347, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 17)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "s"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(347, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 17)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "s"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(179, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 17)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "D*(0) "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(11, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 17)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "Kp(0)"
        '
        'frmPestEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 446)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdEdit)
        Me.Controls.Add(Me.cmdDel)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.lstChemName)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtChemID)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPestEdit"
        Me.Text = "Pesticide Properties Editor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtChemID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPropTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lstChemName As System.Windows.Forms.ListBox
    Friend WithEvents txtMelt As System.Windows.Forms.TextBox
    Friend WithEvents txtSolubility As System.Windows.Forms.TextBox
    Friend WithEvents txtMass As System.Windows.Forms.TextBox
    Friend WithEvents txtLKow As System.Windows.Forms.TextBox
    Friend WithEvents txtWhl As System.Windows.Forms.TextBox
    Friend WithEvents txtVP As System.Windows.Forms.TextBox
    Friend WithEvents txtKoc As System.Windows.Forms.TextBox
    Friend WithEvents txtShl As System.Windows.Forms.TextBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdDel As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txts_i As System.Windows.Forms.TextBox
    Friend WithEvents txtD_i As System.Windows.Forms.TextBox
    Friend WithEvents txtKp_i As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txts_p As System.Windows.Forms.TextBox
    Friend WithEvents txtD_p As System.Windows.Forms.TextBox
    Friend WithEvents txtKp_p As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
