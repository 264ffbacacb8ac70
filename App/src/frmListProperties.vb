Public Class frmListProperties

    Private Sub lstProperties_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstProperties.DoubleClick
        ' Focus returns to the editor, and the marker goes into it at its caret, replacing its selection.
        mainForm.Select()
        selectedControl.Select()
        CType(selectedControl, TextBoxBase).SelectedText = "<#" & lstProperties.SelectedItem.ToString & "#>"
    End Sub

    Private Sub lstProperties_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstProperties.SelectedIndexChanged

    End Sub
End Class
