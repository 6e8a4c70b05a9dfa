Public Class Form1
    ' Shown as dialogs, the soiled windows are only hidden by their close buttons, so their default
    ' instances keep the counts for the next opening.
    Private Sub FNAddSoiledbtn1_Click(sender As Object, e As EventArgs) Handles FNAddSoiledbtn1.Click
        soiled1.ShowDialog(Me)
    End Sub
    Private Sub FNAddSoiledbtn2_Click(sender As Object, e As EventArgs) Handles FNAddSoiledbtn2.Click
        soiled2.ShowDialog(Me)
    End Sub
    Public Sub FinalBlockCalc() 'to calculate totals
        FNSLSoiled1.Text = soiled1.FNSLTV1.Text
        FNSLSoiled2.Text = soiled2.FNSLTV2.Text
    End Sub
End Class
