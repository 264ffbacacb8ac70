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

    ''' <summary>Types a row into the grid's new row as a user does, cell by cell, then moves off the row.</summary>
    Friend Sub TypeRow(ByVal grid As DataGridView, ByVal ParamArray texts() As String)
        Dim row As Integer = grid.NewRowIndex
        For column As Integer = 0 To texts.Length - 1
            grid.CurrentCell = grid.Rows(row).Cells(column)
            grid.BeginEdit(True)
            grid.EditingControl.Text = texts(column)
            Application.DoEvents()
        Next
        grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(0)
        Application.DoEvents()
    End Sub
End Module
