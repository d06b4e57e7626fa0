<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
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
        Me.txtGuide = New System.Windows.Forms.TextBox()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtGuide
        '
        Me.txtGuide.Location = New System.Drawing.Point(12, 12)
        Me.txtGuide.Multiline = True
        Me.txtGuide.Name = "txtGuide"
        Me.txtGuide.ReadOnly = True
        Me.txtGuide.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtGuide.Size = New System.Drawing.Size(560, 380)
        Me.txtGuide.TabIndex = 0
        Me.txtGuide.Text = "SWMM-AGRO USER GUIDE" & vbCrLf & vbCrLf & _
            "Main window" & vbCrLf & _
            "1. Choose a residential scenario. Its pesticide application scenarios whose time series files have been created are listed." & vbCrLf & _
            "2. Choose a pesticide application scenario and a pesticide." & vbCrLf & _
            "3. Double-click the Output Folder box to pick the folder the run writes to." & vbCrLf & _
            "4. Type an output file prefix in place of (Required)." & vbCrLf & _
            "5. Tick Run SWMM and/or Run AGRO and click Run SWMM-AGRO. The SWMM step copies the scenario .inp with the pesticide's buildup and washoff, runs SWMM and writes the EXAMS files; the AGRO step puts the pesticide into the AGRO workbook and runs AGRO." & vbCrLf & _
            "File > Write Non-Zero Precip File keeps only the rain lines of each .txt file in a folder, leaving the originals as *_Zeros.txt. File > Exit closes the program." & vbCrLf & vbCrLf & _
            "Edit > Pesticide Properties" & vbCrLf & _
            "Pick a pesticide to see its properties. Edit unlocks the fields, Save Edits keeps them and Cancel Edits drops them. Add copies the current pesticide under a new name; Delete removes it. Changes are written to the database when the window closes." & vbCrLf & vbCrLf & _
            "Edit > Residential Scenarios" & vbCrLf & _
            "Pick a scenario to see its .inp file, use sites, irrigation and perimeter/garage options. Edit, then Save Edits or Cancel Edits. Add New copies the scenario and its .inp under a new name; Delete removes a scenario that is not a default one. Create Scenario File writes the raingages and treated loadings into the scenario .inp." & vbCrLf & vbCrLf & _
            "Edit > Pesticide Application Time Series" & vbCrLf & _
            "Pick a scenario, then an application scenario, to see its inputs per use site. Edit, then Save Edits or Cancel Edits; the number of applications sets which date boxes are used. Add New copies the application scenario into a chosen folder; Delete removes it with its folder. Create App. TS Files writes the application time series files."
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(497, 400)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 1
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 435)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.txtGuide)
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SWMM-AGRO User Manual"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtGuide As System.Windows.Forms.TextBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
