Public Class frmListProperties

    Private Sub lstProperties_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstProperties.DoubleClick
        ' Focus must return to the editor first, because SendKeys types into whichever control has
        ' focus.
        mainForm.Select()
        selectedControl.Select()
        System.Windows.Forms.SendKeys.Send("<#" & lstProperties.SelectedItem.ToString & "#>")
    End Sub

    Private Sub lstProperties_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstProperties.SelectedIndexChanged

    End Sub
End Class
