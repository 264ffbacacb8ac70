''' <summary>
''' Dialog form that closes with Cancel or OK as its DialogResult and lets the user check or clear
''' every entry of lstTableList at once.
''' </summary>
Public Class PopulateOptions
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Setting DialogResult before Close lets a ShowDialog caller tell a cancel from a populate
        ' request.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub cmdPopulate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPopulate.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub cmdSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectAll.Click
        ' With an empty list the upper bound is -1, so the loop runs zero times.
        For i As Integer = 0 To lstTableList.Items.Count - 1
            lstTableList.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub cmdUnselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUnselectAll.Click
        For i As Integer = 0 To lstTableList.Items.Count - 1
            lstTableList.SetItemChecked(i, False)
        Next
    End Sub
End Class
