''' <summary>
''' Drives the window's Template Layout page (index 0), where a layout is edited as a tree. Root
''' levels hold sections, and sections hold details. btnAddNewItem2 adds a root level. btnAddNewItem
''' adds a child under the selected node: a section under a root, a detail under a section, and
''' nothing under a detail. Each edit is expected to change both the tree and the LayoutTemplate
''' held in pageObjects(0), and to enable Save only for the page that was edited. Saved layouts are
''' read back with LoadPageFile or Utils.LoadSerializedFile, and one test also passes a saved layout
''' to Generated.
''' </summary>
Public Class TemplatePageTests
    <Fact>
    Public Sub ALayoutBuiltInTheTreeIsSavedAndLoadedAgain()
        Dim form As frmMainApp = OpenOnPage(0)
        form.btnNewFile.PerformClick()
        form.btnAddNewItem2.PerformClick()
        form.txtRootDescription.Text = "Classes"
        form.txtRootPreTemplate.Text = "class <#TableName#>"
        form.btnAddNewItem.PerformClick()
        form.txtDescription.Text = "Fields"
        form.txtSectionDetail.Text = "<#FieldName#>"
        ' The section node is kept so it can be selected again later, which makes the next add
        ' create a second detail beside the first rather than fail on a detail.
        Dim section As TreeNode = form.tvwTemplateLO.SelectedNode
        form.btnAddNewItem.PerformClick()
        form.txtDetailType.Text = "Keys"
        form.cboFieldType.SelectedItem = "Primary keys only"
        ' The NextStep index chosen here comes back from the file as the number 2.
        form.cboNextStep.SelectedIndex = 2
        form.tvwTemplateLO.SelectedNode = section
        form.btnAddNewItem.PerformClick()
        form.cboLevel.SelectedItem = "1"
        form.chkIsEmpty.Checked = True
        Assert.True(form.btnSaveFile.Enabled)
        Dim file As String = IO.Path.Combine(NewFolder(), "my.tld")
        form.SavePageFile(0, file)
        ' Saving is expected to clear the changed state, so Save turns off.
        Assert.False(form.btnSaveFile.Enabled)

        form.btnNewFile.PerformClick()
        ' A new file is expected to leave only the default root node.
        Assert.Equal(1, form.tvwTemplateLO.Nodes.Count)
        form.LoadPageFile(0, file)
        Dim root As TreeNode = NodeNamed(form.tvwTemplateLO.Nodes, "Classes")
        Dim fields As TreeNode = NodeNamed(root.Nodes, "Fields")
        ' A detail added without any edits is expected to keep the default text "New type".
        Assert.Equal({"Keys", "New type"}, fields.Nodes.Cast(Of TreeNode).Select(Function(node) node.Text).ToArray)
        Dim keys As DataType = CType(fields.Nodes(0).Tag, DataType)
        Assert.Equal({"Primary keys only", "2"}, {keys.FieldType, keys.NextStep.ToString})
        Dim second As DataType = CType(fields.Nodes(1).Tag, DataType)
        Assert.Equal({"1", "True"}, {second.Level.ToString, second.EmptyField.ToString})
        form.tvwTemplateLO.SelectedNode = root
        Assert.Equal("class <#TableName#>", form.txtRootPreTemplate.Text)
        form.tvwTemplateLO.SelectedNode = fields
        Assert.Equal("<#FieldName#>", form.txtSectionDetail.Text)
        Assert.False(form.btnSaveFile.Enabled)
        ' After loading, the window title is expected to end with the loaded file's path.
        Assert.Equal("YAC Gen - " & file, form.Text)
    End Sub

    <Fact>
    Public Sub AddAndDeleteFollowTheKindOfNodeSelected()
        Dim form As frmMainApp = OpenOnPage(0)
        form.btnNewFile.PerformClick()
        Dim layout As LayoutTemplate = CType(pageObjects(0), LayoutTemplate)
        Dim root As TreeNode = form.tvwTemplateLO.Nodes(0)
        ' The default root level cannot be deleted.
        Assert.False(form.btnDeleteItem.Enabled)
        form.btnAddNewItem.PerformClick()
        Dim section As TreeNode = form.tvwTemplateLO.SelectedNode
        Assert.Equal("section", section.ImageKey)
        form.btnAddNewItem.PerformClick()
        Dim detail As TreeNode = form.tvwTemplateLO.SelectedNode
        Assert.Same(detail.Tag, layout.MainLevels(0).Sections(0).DataTypes.Single)
        ' A detail can have no children, so Add is expected to be disabled while one is selected.
        Assert.False(form.btnAddNewItem.Enabled)

        form.btnDeleteItem.PerformClick()
        ' Delete is expected to remove the item from both the layout model and the tree.
        Assert.Empty(layout.MainLevels(0).Sections(0).DataTypes)
        Assert.Equal(0, section.Nodes.Count)
        form.tvwTemplateLO.SelectedNode = section
        form.btnDeleteItem.PerformClick()
        Assert.Empty(layout.MainLevels(0).Sections)

        form.btnAddNewItem2.PerformClick()
        Assert.Equal(2, layout.MainLevels.Count)
        ' The new root level is selected right after it is added, so this Delete removes it,
        ' leaving one root level again.
        form.btnDeleteItem.PerformClick()
        form.tvwTemplateLO.SelectedNode = root
        Assert.False(form.btnDeleteItem.Enabled)
        Assert.Equal(1, layout.MainLevels.Count)
    End Sub

    <Fact>
    Public Sub AVersion0LayoutIsUpgradedWhenLoaded()
        ' An old-style layout keeps its sections and prefix directly on the LayoutTemplate rather
        ' than on a MainLevels entry, and its Version is left unset.
        Dim old As New LayoutTemplate With {.LayoutName = "Old", .PrefixTemplate = "{"}
        old.Sections.Add(New SectionTemplate With {.Description = "Body"})
        Dim file As String = IO.Path.Combine(NewFolder(), "old.tld")
        Utils.SaveSerializedFile(file, old)
        Dim form As frmMainApp = OpenOnPage(0)
        form.LoadPageFile(0, file)
        Assert.Equal(2, CType(pageObjects(0), LayoutTemplate).Version)
        ' After the upgrade, the layout's name is expected as a root node in the tree, with the
        ' old section listed under it.
        Assert.Equal("Body", NodeNamed(form.tvwTemplateLO.Nodes, "Old").Nodes(0).Text)
        Assert.Equal("{", form.txtRootPreTemplate.Text)
    End Sub

    <Fact>
    Public Sub EditsMarkOnlyTheirPageChanged()
        Dim form As frmMainApp = OpenOnPage(0)
        form.btnNewFile.PerformClick()
        form.btnAddNewItem.PerformClick()
        ' Starting a new file is expected to drop the unsaved add, so Save turns off again.
        form.btnNewFile.PerformClick()
        Assert.False(form.btnSaveFile.Enabled)
        form.tvwTemplateLO.SelectedNode = form.tvwTemplateLO.Nodes(0)
        form.txtRootPostTemplate.Text = "}"
        Assert.True(form.btnSaveFile.Enabled)
        ' A new file on the Generate Output page must leave the Template Layout page's change in
        ' place.
        form.tabLayout.SelectedIndex = 2
        form.btnNewFile.PerformClick()
        ' The Save button's text and enabled state follow the selected page.
        Assert.Equal("Save Generation Properties", form.btnSaveFile.Text)
        Assert.False(form.btnSaveFile.Enabled)
        form.tabLayout.SelectedIndex = 0
        Assert.True(form.btnSaveFile.Enabled)
        Assert.Equal("}", CType(pageObjects(0), LayoutTemplate).MainLevels(0).PostFixTemplate)
    End Sub

    <Fact>
    Public Sub AConditionTypedIntoTheGridIsSavedAndFiltersTheDetail()
        Dim form As frmMainApp = OpenOnPage(0)
        form.btnNewFile.PerformClick()
        form.btnAddNewItem.PerformClick()
        form.btnAddNewItem.PerformClick()
        form.txtDetailTemplate.Text = "<#FieldName#> is text;"
        ' Each condition row is property, operator and value, and all of a detail's conditions are
        ' expected to apply together.
        TypeRow(form.dgvConditions, "DATA_TYPE", "=", "varchar")
        TypeRow(form.dgvConditions, "FieldName", "<>", "code")
        Dim detail As DataType = CType(form.tvwTemplateLO.SelectedNode.Tag, DataType)
        Assert.Equal({"DATA_TYPE = varchar", "FieldName <> code"}, detail.Conditions.Select(Function(row) row.PropertyName & " " & row.Operator & " " & row.Value).ToArray)
        Assert.True(form.btnSaveFile.Enabled)
        Dim file As String = IO.Path.Combine(NewFolder(), "my.tld")
        form.SavePageFile(0, file)
        Dim saved As LayoutTemplate = CType(Utils.LoadSerializedFile(file), LayoutTemplate)
        ' The table has columns id (int), name (varchar) and code (varchar). id fails DATA_TYPE =
        ' varchar, and code fails FieldName <> code, so only "name is text;" is left.
        Assert.Equal("name is text;", Generated(saved, {TableOf("t", Col("id"), Col("name", "varchar"), Col("code", "varchar"))}))
    End Sub

    <Fact>
    Public Sub APropertyDoubleClickedInTheListGoesIntoTheEnteredBoxAtItsSelection()
        Dim form As frmMainApp = OpenOnPage(0)
        form.btnNewFile.PerformClick()
        form.btnAddNewItem2.PerformClick()
        ' The box gets focus first, so it is the box the property list inserts into.
        form.txtRootPreTemplate.Select()
        Application.DoEvents()
        form.txtRootPreTemplate.Text = "class Xx : Base"
        ' Start 6 and length 2 select "Xx" in "class Xx : Base".
        form.txtRootPreTemplate.Select(6, 2)
        listProperties.lstProperties.SelectedItem = "TableName"
        ' OnDoubleClick is protected, so it is called through reflection to raise DoubleClick as a
        ' user's double-click would.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(listProperties.lstProperties, {EventArgs.Empty})
        Application.DoEvents()
        Assert.Equal("class <#TableName#> : Base", form.txtRootPreTemplate.Text)
        Dim file As String = IO.Path.Combine(NewFolder(), "my.tld")
        form.SavePageFile(0, file)
        ' btnAddNewItem2 added a second root level after the default one, so the edited prefix
        ' belongs to the last entry of MainLevels.
        Assert.Equal("class <#TableName#> : Base", CType(Utils.LoadSerializedFile(file), LayoutTemplate).MainLevels.Last.PrefixTemplate)
    End Sub
End Class
