Public Class frmPestEdit
    Private dsChemDb As New dsChem

    Private daChem As dsChemTableAdapters.tblChemicalTableAdapter
    Private bsChem As BindingSource
    ''' <summary>
    ''' Number of bound fields (18). It sets how many columns cmdAdd_Click copies into a new row.
    ''' </summary>
    Private Const cntBindings = 18
    Private Sub frmChemEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        daChem = New WindowsApplication1.dsChemTableAdapters.tblChemicalTableAdapter

        ' Uses the main form's connection, so the adapter reads and writes the same database.
        daChem.Connection = frmMain.cnApp

        bsChem = New BindingSource(dsChemDb, "tblChemical")
        daChem.Fill(dsChemDb.tblChemical)
        'the row will be the value ChemID of the last row in the Chem table
        ' the column will always be column 0 
        Dim chemRow() = dsChemDb.tblChemical.Select("ChemID >= 0", "ChemID ASC")
        If chemRow.Length > 0 Then
            ' Seeds ChemID from the highest existing ID, taken from column 0 of the last row in
            ' ascending order. An empty table leaves the seed unchanged.
            dsChemDb.tblChemical.ChemIDColumn.AutoIncrementSeed = chemRow(chemRow.Length - 1).Item(0)
        End If

        lstChemName.DataSource = bsChem
        lstChemName.DisplayMember = ("ChemName")

        lstChemName.DataBindings.Add("Text", bsChem, "ChemName")
        txtChemID.DataBindings.Add("Text", bsChem, "ChemID")
        txtType.DataBindings.Add("Text", bsChem, "Type")
        txtPropTemp.DataBindings.Add("Text", bsChem, "PropTemperature")
        txtMass.DataBindings.Add("Text", bsChem, "MolMass")
        txtMelt.DataBindings.Add("Text", bsChem, "MeltingPoint")
        txtSolubility.DataBindings.Add("Text", bsChem, "Solubility")
        txtVP.DataBindings.Add("Text", bsChem, "VaporPressure")
        txtLKow.DataBindings.Add("Text", bsChem, "LKOW")
        txtWhl.DataBindings.Add("Text", bsChem, "HL_Water")
        txtShl.DataBindings.Add("Text", bsChem, "HL_Sed")
        txtKoc.DataBindings.Add("Text", bsChem, "Koc")

        txtKp_i.DataBindings.Add("Text", bsChem, "Kp_i")
        txtD_i.DataBindings.Add("Text", bsChem, "D_i")
        txts_i.DataBindings.Add("Text", bsChem, "s_i")

        txtKp_p.DataBindings.Add("Text", bsChem, "Kp_p")
        txtD_p.DataBindings.Add("Text", bsChem, "D_p")
        txts_p.DataBindings.Add("Text", bsChem, "s_p")

        SetEditMode(False)

    End Sub

    ''' <summary>
    ''' The list is disabled while editing, so the current row cannot change with uncommitted edits.
    ''' </summary>
    Private Sub SetEditMode(ByVal IsEdit As Boolean)
        lstChemName.Enabled = Not IsEdit
        txtChemID.ReadOnly = Not IsEdit
        txtType.ReadOnly = Not IsEdit
        txtPropTemp.ReadOnly = Not IsEdit
        txtMass.ReadOnly = Not IsEdit
        txtMelt.ReadOnly = Not IsEdit
        txtSolubility.ReadOnly = Not IsEdit
        txtVP.ReadOnly = Not IsEdit
        txtLKow.ReadOnly = Not IsEdit
        txtWhl.ReadOnly = Not IsEdit
        txtShl.ReadOnly = Not IsEdit
        txtKoc.ReadOnly = Not IsEdit

        txtKp_i.ReadOnly = Not IsEdit
        txtD_i.ReadOnly = Not IsEdit
        txts_i.ReadOnly = Not IsEdit

        txtKp_p.ReadOnly = Not IsEdit
        txtD_p.ReadOnly = Not IsEdit
        txts_p.ReadOnly = Not IsEdit

        cmdAdd.Enabled = Not IsEdit
        cmdDel.Enabled = Not IsEdit
        cmdEdit.Enabled = Not IsEdit
        cmdSave.Enabled = IsEdit
        cmdCancel.Enabled = IsEdit
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        CType(bsChem.Current, DataRowView)?.BeginEdit()
        SetEditMode(True)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        bsChem.CancelEdit()
        SetEditMode(False)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Commits only to the DataSet. The database is written when the form closes.
        SetEditMode(False)
        bsChem.EndEdit()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub cmdDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDel.Click
        Dim chemRow() As DataRow
        If bsChem.Current IsNot Nothing AndAlso MsgBox("Are you sure you want to delete the current chemical?", MsgBoxStyle.YesNo, "SWMM-AGRO") = MsgBoxResult.Yes Then
            bsChem.RemoveCurrent()

            ' Reseeds from the rows left after the removal, so later adds follow the current
            ' highest ID.
            chemRow = dsChemDb.tblChemical.Select("ChemID >= 0", "ChemID ASC")

            If chemRow.Length > 0 Then
                dsChemDb.tblChemical.ChemIDColumn.AutoIncrementSeed = chemRow(chemRow.Length - 1).Item(0)
            End If
            bsChem.EndEdit()
        End If

    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Captured before AddNew, because the new row is then made the current one.
        Dim rowView As DataRowView = bsChem.Current
        bsChem.Position = bsChem.IndexOf(bsChem.AddNew())



        ' Set the new item's values to the values of the previously selected
        ' item so that that item's values get used automatically.
        Dim newRowView As DataRowView = bsChem.Current
        ' Copies columns 1 to cntBindings - 1 (1 to 17) from the previous row, so column 0,
        ' ChemID, keeps its auto-incremented value. This assumes columns 1 to 17 are the bound
        ' data fields. An empty list has no previous row, and the new row starts blank.
        If rowView IsNot Nothing Then
            For i As Integer = 1 To cntBindings - 1
                newRowView(i) = rowView(i)
            Next
        End If


        ' Prompt the user for the new item's description.
        Dim newDescription As String = InputBox("Enter the new Chemical name:", "Chemical Name", "NewPest")
        ' Cancel returns "", and the new row is dropped.
        If newDescription = "" Then
            bsChem.CancelEdit()
            Exit Sub
        End If

        ' Use the entered description.
        newRowView("ChemName") = newDescription

        ' Update the BindingSource to display the correct values.
        bsChem.ResetCurrentItem()

        bsChem.EndEdit()

    End Sub

    Private Sub frmPestEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        bsChem.EndEdit()
        ' Every close writes all added, edited and deleted rows, and the main form's chemical list
        ' is then refreshed.
        daChem.Update(dsChemDb.tblChemical)
        frmMain.RefreshChemList()

    End Sub

End Class
