''' <summary>The program's window as the program opens it (its default instance), on the page asked for.</summary>
Friend Module Window
    Friend Function OpenOnPage(ByVal page As Integer) As frmMainApp
        Dim form As frmMainApp = My.MyProject.Forms.frmMainApp
        form.Show()
        form.tabLayout.SelectedIndex = page
        Application.DoEvents()
        Return form
    End Function

    Friend Function NodeNamed(ByVal nodes As TreeNodeCollection, ByVal text As String) As TreeNode
        Return nodes.Cast(Of TreeNode).Single(Function(node) node.Text = text)
    End Function
End Module
