''' <summary>
''' On the cmdRun click, passes the txtInFolder path to WriteNonZeroLines, then reports completion.
''' </summary>
Public Class frmUtilities

    Private Sub cmdRun_Click(sender As System.Object, e As System.EventArgs) Handles cmdRun.Click
        SWMM2AGRO_Functions.WriteNonZeroLines(txtInFolder.Text)
        MsgBox("Done!")
    End Sub
End Class
