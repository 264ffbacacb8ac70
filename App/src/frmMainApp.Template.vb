Imports C3I.CodegenTools

''' <summary>Template Layout page: the tree of root levels, sections and data-type details.</summary>
Partial Public Class frmMainApp

    ''' <summary>The boxes of the root, section and detail panels and the property each edits.</summary>
    Private templateFields As Dictionary(Of Control, String)

    ''' <summary>Called at start: edits in the panels' boxes go into the selected node's object.</summary>
    Private Sub JoinTemplateEditors()
        ' Each box maps to the property name that CallByName sets. The same name can appear on
        ' different panels, such as PrefixTemplate on the root and section panels, so the object
        ' that receives it depends on the selected node.
        templateFields = New Dictionary(Of Control, String) From {
            {txtRootDescription, "LayoutName"}, {txtRootPreTemplate, "PrefixTemplate"}, {txtRootPostTemplate, "PostFixTemplate"},
            {txtDescription, "Description"}, {txtPreSection, "PrefixTemplate"}, {txtPostSection, "PostFixTemplate"},
            {txtSectionDetail, "Detail"}, {txtDetailType, "Description"}, {txtDetailTemplate, "Template"},
            {txtScriptLogic, "ScriptLogic"}, {chkIsEmpty, "EmptyField"}, {chkOr, "OrField"}}
        For Each box As Control In templateFields.Keys
            If TypeOf box Is CheckBox Then
                AddHandler CType(box, CheckBox).CheckedChanged, AddressOf TemplateFieldChanged
            Else
                AddHandler box.TextChanged, AddressOf TemplateFieldChanged
            End If
        Next
        For Each grid As DataGridView In {dgvConditions, dgvSecConditions}
            AddHandler grid.CellValueChanged, AddressOf TemplateGridChanged
            AddHandler grid.UserDeletedRow, AddressOf TemplateGridChanged
        Next
    End Sub

    ''' <summary>The kind of the node selected in a tree: root, sec, det; tl, col, db.</summary>
    Private Shared Function NodeKind(ByVal node As TreeNode) As String
        ' Node names are the kind, an underscore, then text. For example, "sec_New section" gives
        ' "sec". No selection gives "".
        Return If(node Is Nothing, "", node.Name.Split("_"c)(0))
    End Function

    Private Sub TemplateFieldChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim box As Control = CType(sender, Control)
        Dim node As TreeNode = tvwTemplateLO.SelectedNode
        Dim panelOfNode As Control = Nothing
        Select Case NodeKind(node)
            Case "root" : panelOfNode = pnlRoot
            Case "sec" : panelOfNode = SectionsPanel
            Case "det" : panelOfNode = pnlDetail
        End Select
        ' A box outside the panel for the selected node's kind changes nothing. With no node
        ' selected, panelOfNode is Nothing and every box exits here, so node.Tag is never used.
        If box.Parent IsNot panelOfNode Then Exit Sub
        If TypeOf box Is CheckBox Then
            ' The property is set late-bound by name, so it must exist on the type of node.Tag.
            CallByName(node.Tag, templateFields(box), CallType.Let, CType(box, CheckBox).Checked)
        Else
            CallByName(node.Tag, templateFields(box), CallType.Let, box.Text)
        End If
        ' Only the shown text follows the name box. node.Name keeps its original kind prefix, so
        ' NodeKind still works after a rename.
        If box Is txtRootDescription Or box Is txtDescription Or box Is txtDetailType Then node.Text = box.Text
        If box Is chkIsEmpty Then
            ' An empty detail has no template, so its template box and label are hidden.
            txtDetailTemplate.Visible = Not chkIsEmpty.Checked
            lblTemplate.Visible = Not chkIsEmpty.Checked
        End If
        FlagDirty()
    End Sub

    Private Sub TemplateGridChanged(ByVal sender As Object, ByVal e As EventArgs)
        FlagDirty()
    End Sub

    Private Sub DetailComboChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboDataTypes.SelectedIndexChanged,
            cboFieldType.SelectedIndexChanged, cboLevel.SelectedIndexChanged, cboNextStep.SelectedIndexChanged
        Dim node As TreeNode = tvwTemplateLO.SelectedNode
        ' These combos edit only data-type nodes; for other selections they are ignored.
        If NodeKind(node) <> "det" Then Exit Sub
        Dim detail As DataType = CType(node.Tag, DataType)
        If sender Is cboDataTypes Then detail.Type = cboDataTypes.Text
        If sender Is cboFieldType Then detail.FieldType = cboFieldType.Text
        ' Val reads the leading number, so "2 - child" gives 2. Text that does not start with a
        ' number gives 0.
        If sender Is cboLevel Then detail.Level = CInt(Val(cboLevel.Text))
        ' NextStep stores the position in the list, not the text; it is -1 when nothing is
        ' selected.
        If sender Is cboNextStep Then detail.NextStep = cboNextStep.SelectedIndex
        FlagDirty()
    End Sub

    ''' <summary>A template box takes the focus: the property list beside the window types into it.</summary>
    Private Sub TemplateBox_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtDetailTemplate.Enter,
            txtPostSection.Enter, txtPreSection.Enter, txtRootPostTemplate.Enter, txtRootPreTemplate.Enter, txtSectionDetail.Enter
        ' The focused box is remembered as the target for the property list.
        selectedControl = CType(sender, Control)
        ' The list is placed against the form's right edge only when it is opened, so a list the
        ' user has moved stays where it is.
        If Not listProperties.Visible Then
            listProperties.StartPosition = FormStartPosition.Manual
            listProperties.Location = New Point(Me.Right, Me.Top)
            listProperties.Show()
        End If
    End Sub

    Private Sub btnAddNewItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddNewItem2.Click
        Dim mainLevel As New MainLevelTemplate With {.LayoutName = "New Root Level"}
        ' tvwTemplateLO.Tag holds the layout being edited. The new level goes into its model and
        ' into a node named "root_…", so NodeKind sees it as a root.
        CType(tvwTemplateLO.Tag, LayoutTemplate).MainLevels.Add(mainLevel)
        Dim node As TreeNode = tvwTemplateLO.Nodes.Add("root_" & mainLevel.LayoutName, mainLevel.LayoutName, "templatelayout", "templatelayout")
        node.Tag = mainLevel
        tvwTemplateLO.SelectedNode = node
        FlagDirty()
    End Sub

    ''' <summary>A new section under a root level, or a new data type under a section.</summary>
    Private Sub AddTemplateItem()
        Dim node As TreeNode = tvwTemplateLO.SelectedNode
        Dim added As TreeNode
        Select Case NodeKind(node)
            Case "root"
                Dim section As New SectionTemplate With {.Description = "New section"}
                CType(node.Tag, MainLevelTemplate).Sections.Add(section)
                ' The model object and the tree node are added together and linked through Tag,
                ' which keeps the tree and the layout in step.
                added = node.Nodes.Add("sec_" & section.Description, section.Description, "section", "section")
                added.Tag = section
            Case "sec"
                ' AddDataType_Click is expected to append a node under the selected section. The
                ' last child is taken as the new one and its DataType is added to the section
                ' here.
                AddDataType_Click(btnAddNewItem, EventArgs.Empty)
                added = node.Nodes(node.Nodes.Count - 1)
                added.ImageKey = "script"
                added.SelectedImageKey = "script"
                CType(node.Tag, SectionTemplate).DataTypes.Add(CType(added.Tag, DataType))
            ' Data-type nodes and empty selections cannot take children.
            Case Else
                Exit Sub
        End Select
        tvwTemplateLO.SelectedNode = added
        FlagDirty()
    End Sub

    ''' <summary>Removes the selected section or data type, or a root level when another remains.</summary>
    Private Sub DeleteTemplateItem()
        Dim node As TreeNode = tvwTemplateLO.SelectedNode
        Select Case NodeKind(node)
            Case "sec"
                ' The model is updated through the parent node's Tag before node.Remove() detaches
                ' the node.
                CType(node.Parent.Tag, MainLevelTemplate).Sections.Remove(CType(node.Tag, SectionTemplate))
            Case "det"
                CType(node.Parent.Tag, SectionTemplate).DataTypes.Remove(CType(node.Tag, DataType))
            Case "root"
                ' At least one root level is kept, matching the Delete button's rule in
                ' RefreshAddDeleteButtons.
                If tvwTemplateLO.Nodes.Count < 2 Then Exit Sub
                CType(tvwTemplateLO.Tag, LayoutTemplate).MainLevels.Remove(CType(node.Tag, MainLevelTemplate))
            Case Else
                Exit Sub
        End Select
        node.Remove()
        FlagDirty()
        ' The Add and Delete buttons are re-evaluated for whatever node is selected after the
        ' removal.
        RefreshAddDeleteButtons()
    End Sub
End Class
