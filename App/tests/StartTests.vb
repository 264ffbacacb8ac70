<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub WindowOpensWithItsFourPagesAndTheDefaultSettings()
        Dim settings As New ConfigSettings
        ' A default.dbs beside the test binaries relabels Flag1, and a freshly opened window is
        ' expected to show that label.
        settings.PairValues("Flag1") = {"Shipped", "from default.dbs"}
        Dim path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.dbs")
        Utils.SaveSerializedFile(path, settings)
        Try
            ' Clearing the default instance makes the next access build a new window, so its
            ' startup runs again even after earlier tests have used one.
            My.MyProject.Forms.frmMainApp = Nothing
            Dim form As frmMainApp = My.MyProject.Forms.frmMainApp
            form.Show()
            Application.DoEvents()
            Assert.Equal({"Template Layout", "Database Layout", "Generate Output", "DB Layout Settings"},
                         form.tabLayout.TabPages.Cast(Of TabPage).Select(Function(page) page.Text).ToArray)
            Assert.Equal("Shipped", form.chkFlag1.Text)
            Assert.Equal("Root Level", form.tvwTemplateLO.Nodes(0).Text)
            Assert.IsType(Of LayoutTemplate)(pageObjects(0))
            Assert.Equal(3, form.dgvConditions.Columns.Count)
            form.Close()
        Finally
            ' The file is deleted in Finally, so it goes even when an assertion fails.
            IO.File.Delete(path)
        End Try
    End Sub
End Class
