' Loads and stores the settings behind a code-generation form, using each control's string Tag as
' its lookup key. Flag labels and descriptions from layoutConfig.PairValues are pushed into text
' boxes and check boxes, and generic parameters move both ways between tabGenericSettings1 and
' tgenerateParameters.Values. PopulateToolTips, with addControls set, fills propertyDict and the
' customization combo column, and LoadConfigSettingsFlags later reads property customizations
' through propertyDict. Selecting a node in the template tree shows the panel for its section,
' detail or root object and binds its condition list, while AddDataType_Click adds nodes that the
' selection handler recognizes by name prefix.
Imports C3I.CodegenTools
Imports Microsoft.Scripting.Hosting
Imports Microsoft.Scripting.Runtime


Partial Public Class frmMainApp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the flag label and description text boxes on three settings tabs from
    ''' layoutConfig.PairValues, where element 0 of an entry is the label and element 1 the
    ''' description. It then binds the function and property customization grids to their lists.
    ''' </summary>
    Public Sub LoadConfigSettingsFlags()
        Dim flagControl As Control

        For Each flagControl In tabFieldSettings.Controls
            If Not flagControl.Tag Is Nothing Then
                ' Only text boxes with a string Tag take part; the Tag is the PairValues key, and
                ' the name prefix picks the element, so "txtFlagLabel…" shows element 0 and
                ' "txtFlagDescr…" shows element 1.
                If ((flagControl.Tag.GetType.ToString = "System.String") And TypeOf (flagControl) Is TextBox) Then
                    Try
                        If (flagControl.Name.Substring(0, 12) = "txtFlagLabel") Then
                            flagControl.Text = layoutConfig.PairValues(flagControl.Tag.ToString)(0)
                        ElseIf flagControl.Name.ToString.Substring(0, 12) = "txtFlagDescr" Then
                            flagControl.Text = layoutConfig.PairValues(flagControl.Tag.ToString)(1)
                        End If
                    Catch ex As Exception
                        ' When the lookup fails, a new entry is stored with the key as its own
                        ' label and an empty description, so later reads of this key find an
                        ' entry.
                        layoutConfig.PairValues.Add(flagControl.Tag.ToString, {flagControl.Tag.ToString, ""})
                    End Try
                End If
            End If
        Next
        ' Same as above for the generic tab, where the prefixes are the 13 characters
        ' "txtGFlagLabel" and "txtGFlagDescr".
        For Each flagControl In tabGenericSettings.Controls
            If Not flagControl.Tag Is Nothing Then
                If ((flagControl.Tag.GetType.ToString = "System.String") And TypeOf (flagControl) Is TextBox) Then
                    Try
                        If (flagControl.Name.Substring(0, 13) = "txtGFlagLabel") Then
                            flagControl.Text = layoutConfig.PairValues(flagControl.Tag.ToString)(0)
                        ElseIf flagControl.Name.ToString.Substring(0, 13) = "txtGFlagDescr" Then
                            flagControl.Text = layoutConfig.PairValues(flagControl.Tag.ToString)(1)
                        End If
                    Catch ex As Exception
                        layoutConfig.PairValues.Add(flagControl.Tag.ToString, {flagControl.Tag.ToString, ""})
                    End Try
                End If
            End If
        Next
        For Each flagControl In tabTableSettings.Controls
            If Not flagControl.Tag Is Nothing Then
                If ((flagControl.Tag.GetType.ToString = "System.String") And TypeOf (flagControl) Is TextBox) Then
                    Try
                        ' Names that do not start with "txtTable" fall into this empty branch and
                        ' are left untouched; only the rest are compared against the 17-character
                        ' label and description prefixes.
                        If (flagControl.Name.Substring(0, 8) <> "txtTable") Then
                        ElseIf (flagControl.Name.Substring(0, 17) = "txtTableFlagLabel") Then
                            flagControl.Text = layoutConfig.PairValues(flagControl.Tag.ToString)(0)
                        ElseIf flagControl.Name.ToString.Substring(0, 17) = "txtTableFlagDescr" Then
                            flagControl.Text = layoutConfig.PairValues(flagControl.Tag.ToString)(1)
                        End If
                    Catch ex As Exception
                        layoutConfig.PairValues.Add(flagControl.Tag.ToString, {flagControl.Tag.ToString, ""})
                    End Try
                End If
            End If
        Next
        ' Read without the fallback used in the loops, so a "FunctionCode" entry must already
        ' exist in PairValues.
        txtFunctionCode.Text = layoutConfig.PairValues("FunctionCode")(1)
        dgvFieldFunctions.DataSource = layoutConfig.FieldFunctions

        'load property customizations
        Dim currentPropCustomization As PairValue
        Dim currentPropControl As Control
        Dim captionControl As Control
        ' With no customization list in the config, an empty BindingList is created so the grid
        ' below is bound to a list it can add rows to.
        If Not layoutConfig.PropertyCustomizations Is Nothing Then
            For Each currentPropCustomization In layoutConfig.PropertyCustomizations
                ' PropertyID is looked up among the controls that PopulateToolTips registered
                ' under their Tags.
                currentPropControl = propertyDict.Item(currentPropCustomization.PropertyID)
                ' The label's name comes from the control's name with its first three characters
                ' replaced, e.g. "txtAlign" becomes "lblAlign". A check box takes the caption as its
                ' own text, and a control with no such label takes none. After this, the control's
                ' Tag holds the customization Value instead of its property ID.
                captionControl = currentPropControl.Parent.Controls("lbl" + currentPropControl.Name.Substring(3))
                If TypeOf (currentPropControl) Is CheckBox Then captionControl = currentPropControl
                If Not captionControl Is Nothing Then captionControl.Text = currentPropCustomization.Type
                propertyDict.Item(currentPropCustomization.PropertyID).Tag = currentPropCustomization.Value
            Next
        Else
            layoutConfig.PropertyCustomizations = New System.ComponentModel.BindingList(Of PairValue)
        End If
        dgvPropCustom.DataSource = layoutConfig.PropertyCustomizations
    End Sub

    ''' <summary>
    ''' Sets each flag check box's caption from element 0 of its PairValues entry and gives it a
    ''' tooltip made of the key and element 1. A single ToolTip instance serves all three tabs.
    ''' </summary>
    Public Sub LoadFlagsWithConfigSettings()
        Dim flagControl As Control
        Dim toolTipper As New ToolTip

        For Each flagControl In tabColumnInfo.Controls
            If Not flagControl.Tag Is Nothing Then
                If ((flagControl.Tag.GetType.ToString = "System.String") And TypeOf (flagControl) Is CheckBox) Then
                    ' Tag prefixes select the flags per tab: "Flag" here, "TableFlag" on the table
                    ' tab and "GFlag" on the generic tab; a Tag "Flag3" passes, while "Width" does
                    ' not.
                    If flagControl.Tag.ToString.Substring(0, 4) = "Flag" Then
                        Try
                            flagControl.Text = layoutConfig.PairValues(flagControl.Tag.ToString)(0)
                        Catch ex As Exception
                            ' A missing key leaves the key itself as the caption and adds an entry
                            ' with an empty description, so the tooltip line below still finds an
                            ' entry.
                            flagControl.Text = flagControl.Tag.ToString
                            layoutConfig.PairValues.Add(flagControl.Tag.ToString, {flagControl.Tag.ToString, ""})
                        End Try
                        ' With Tag "Flag3" and description "Primary key", the tooltip reads "Flag3
                        ' Primary key".
                        toolTipper.SetToolTip(flagControl, flagControl.Tag & " " & layoutConfig.PairValues(flagControl.Tag.ToString)(1))
                    End If
                End If
            End If
        Next

        For Each flagControl In tabTableTabPage1.Controls
            If Not flagControl.Tag Is Nothing Then
                If ((flagControl.Tag.GetType.ToString = "System.String") And TypeOf (flagControl) Is CheckBox) Then
                    If flagControl.Tag.ToString.Substring(0, 9) = "TableFlag" Then
                        Try
                            flagControl.Text = layoutConfig.PairValues(flagControl.Tag.ToString)(0)
                        Catch ex As Exception
                            flagControl.Text = flagControl.Tag.ToString
                            layoutConfig.PairValues.Add(flagControl.Tag.ToString, {flagControl.Tag.ToString, ""})
                        End Try
                        toolTipper.SetToolTip(flagControl, flagControl.Tag & " " & layoutConfig.PairValues(flagControl.Tag.ToString)(1))
                    End If
                End If
            End If
        Next

        For Each flagControl In tabGenericSettings1.Controls
            If Not flagControl.Tag Is Nothing Then
                If ((flagControl.Tag.GetType.ToString = "System.String") And TypeOf (flagControl) Is CheckBox) Then
                    If flagControl.Tag.ToString.Substring(0, 5) = "GFlag" Then
                        Try
                            flagControl.Text = layoutConfig.PairValues(flagControl.Tag.ToString)(0)
                        Catch ex As Exception
                            flagControl.Text = flagControl.Tag.ToString
                            layoutConfig.PairValues.Add(flagControl.Tag.ToString, {flagControl.Tag.ToString, ""})
                        End Try
                        toolTipper.SetToolTip(flagControl, flagControl.Tag & " " & layoutConfig.PairValues(flagControl.Tag.ToString)(1))
                    End If
                End If
            End If
        Next
        ' Repeats the FunctionCode load that LoadConfigSettingsFlags also performs.
        txtFunctionCode.Text = layoutConfig.PairValues("FunctionCode")(1)
    End Sub


    ''' <summary>
    ''' Gives each control in controlPanel whose Tag is a non-empty string a tooltip showing that
    ''' Tag. With addControls True it also registers the control as a customizable property: the Tag
    ''' becomes a choice in the first grid column and a propertyDict key mapped to the control.
    ''' </summary>
    Public Sub PopulateToolTips(ByVal controlPanel As Control, ByVal addControls As Boolean)
        Dim flagControl As Control
        Dim toolTipper As New ToolTip
        ' Column 0 of dgvPropCustom must be a DataGridViewComboBoxColumn for this assignment to
        ' succeed.
        Dim combocol As DataGridViewComboBoxColumn = dgvPropCustom.Columns(0)

        For Each flagControl In controlPanel.Controls
            If flagControl.Tag IsNot Nothing AndAlso flagControl.Tag.GetType.ToString = "System.String" And flagControl.Tag <> "" Then
                toolTipper.SetToolTip(flagControl, flagControl.Tag)
                If addControls Then
                    ' Controls named "chkFlag…" get only the tooltip and are kept out of the
                    ' property list.
                    If Not flagControl.Name.StartsWith("chkFlag") Then
                        combocol.Items.Add(flagControl.Tag)
                        propertyDict.Add(flagControl.Tag, flagControl)
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Takes the column as a late-bound Object, sets its width and header, then sets its name and
    ''' bound property by type before appending it to the grid. For a combo column each string in
    ''' values becomes a choice; other column types never read values.
    ''' </summary>
    Public Sub AddColumn(ByVal name As String, ByVal datagridview As DataGridView, ByVal control As Object, ByVal values As String(), ByVal Width As Integer, ByVal headerText As String)
        control.Width = Width
        control.HeaderText = headerText

        ' A column of any other type is still added, but with only width and header set.
        If TypeOf (control) Is DataGridViewComboBoxColumn Then
            With control
                .DataPropertyName = name
                For Each item As String In values
                    .Items.Add(item)
                Next
                .Name = name
            End With
        ElseIf TypeOf (control) Is DataGridViewTextBoxColumn Then
            With control
                .Name = name
                .DataPropertyName = name
            End With
        End If
        datagridview.Columns.Add(control)
    End Sub

    ''' <summary>
    ''' The node's name prefix ("sec_", "det_" or "root") chooses which of the three panels is
    ''' shown; the node's Tag holds the object whose fields are loaded into it.
    ''' </summary>
    Private Sub tvwTemplateLO_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwTemplateLO.AfterSelect
        Dim controlNode As TreeNode = Me.tvwTemplateLO.SelectedNode
        Dim templateNode As C3I.CodegenTools.SectionTemplate
        Dim wasDirty As Boolean

        ' The dirty flag is read before the fields are filled, because filling them can enable the
        ' save button; the check at the end relies on this earlier value.
        wasDirty = idDirty(selectedPage)

        selectedLevel = controlNode.Level

        If controlNode.Name.Substring(0, 4) = "sec_" Then
            templateNode = controlNode.Tag
            SectionsPanel.Visible = True
            txtDescription.Text = templateNode.Description
            txtPostSection.Text = templateNode.PostFixTemplate
            txtPreSection.Text = templateNode.PrefixTemplate
            txtSectionDetail.Text = templateNode.Detail
            pnlRoot.Visible = False
            pnlDetail.Visible = False

            ' A section without a condition list gets one stored on its Tag, so grid edits persist
            ' with the node. It gets a blank Condition only if cboFieldType has text, and this
            ' branch does not set that combo, so its text is whatever the previous detail node
            ' left there.
            If controlNode.Tag.Conditions Is Nothing Then
                Dim condnCur As New C3I.CodegenTools.Condition
                conditionArray = New System.ComponentModel.BindingList(Of C3I.CodegenTools.Condition)

                If cboFieldType.Text <> "" Then
                    conditionArray.Add(condnCur)
                End If
                controlNode.Tag.Conditions = conditionArray
            End If
            dgvSecConditions.DataSource = controlNode.Tag.Conditions

        ElseIf controlNode.Name.Substring(0, 4) = "det_" Then
            pnlDetail.Visible = True
            txtDetailTemplate.Text = controlNode.Tag.Template
            txtDetailType.Text = controlNode.Tag.Description
            cboDataTypes.Text = controlNode.Tag.Type
            cboFieldType.Text = controlNode.Tag.FieldType
            cboLevel.Text = controlNode.Tag.Level
            ' NextStep is used directly as the combo index, so it must lie within the combo's item
            ' range.
            cboNextStep.SelectedIndex = controlNode.Tag.NextStep
            txtScriptLogic.Text = controlNode.Tag.ScriptLogic
            chkIsEmpty.Checked = controlNode.Tag.EmptyField
            ' An empty field has no template, so the template box and its label are hidden
            ' together.
            txtDetailTemplate.Visible = Not chkIsEmpty.Checked
            chkOr.Checked = controlNode.Tag.OrField
            lblTemplate.Visible = Not chkIsEmpty.Checked
            pnlRoot.Visible = False
            SectionsPanel.Visible = False
            If controlNode.Tag.Conditions Is Nothing Then

                Dim condnCur As New C3I.CodegenTools.Condition
                conditionArray = New System.ComponentModel.BindingList(Of C3I.CodegenTools.Condition)

                ' Here cboFieldType was just set from the node's FieldType, so a detail with a
                ' field type starts with one blank condition row.
                If cboFieldType.Text <> "" Then
                    conditionArray.Add(condnCur)
                End If
                controlNode.Tag.Conditions = conditionArray
            End If
            dgvConditions.DataSource = controlNode.Tag.Conditions

        ElseIf controlNode.Name.Substring(0, 4) = "root" Then
            SectionsPanel.Visible = False
            pnlDetail.Visible = False
            pnlRoot.Visible = True
            txtRootDescription.Text = controlNode.Tag.LayoutName
            txtRootPostTemplate.Text = controlNode.Tag.PostFixTemplate
            txtRootPreTemplate.Text = controlNode.Tag.PreFixTemplate
        End If

        'preserve saved state of save button and idDirty flag
        If btnSaveFile.Enabled = True And wasDirty = False Then

            ' If the page was clean before selection but loading enabled the save button, both are
            ' reset, so merely selecting a node does not mark the page as changed.
            btnSaveFile.Enabled = False
            idDirty(selectedPage) = False
        End If
        RefreshAddDeleteButtons()

    End Sub

    ''' <summary>
    ''' Copies tgenerateParameters.Values into the generic tab: check boxes take CBool of the stored
    ''' value, and other string-tagged controls take it as text. A missing key is added with a
    ''' default of "False" or "" and the page is marked dirty through FlagDirty.
    ''' </summary>
    Public Sub PopulateGenericFields()
        Dim dataControl As Control
        Dim flagsCheckbox As CheckBox


        For Each dataControl In tabGenericSettings1.Controls
            If dataControl.Tag IsNot Nothing AndAlso dataControl.Tag.GetType.ToString = "System.String" And TypeOf (dataControl) Is CheckBox Then
                flagsCheckbox = CType(dataControl, CheckBox)
                Try
                    ' A stored "True" checks the box and "False" clears it.
                    flagsCheckbox.Checked = CBool(tgenerateParameters.Values(CStr(dataControl.Tag)))
                Catch ex As Exception
                    tgenerateParameters.Values.Add(CStr(dataControl.Tag), "False")
                    FlagDirty()
                End Try
            ElseIf dataControl.Tag IsNot Nothing AndAlso dataControl.Tag.GetType.ToString = "System.String" Then
                Try
                    dataControl.Text = tgenerateParameters.Values(CStr(dataControl.Tag))
                Catch ex As Exception
                    tgenerateParameters.Values.Add(CStr(dataControl.Tag), "")
                    FlagDirty()
                End Try
            End If
        Next
        ' CheckedItems defaults to the stored TableName value; UpdateGenericFieldsWithFormValues
        ' later overwrites it with the checked table list.
        If Not tgenerateParameters.Values.ContainsKey("CheckedItems") Then
            tgenerateParameters.Values.Add("CheckedItems", tgenerateParameters.Values("TableName"))
            FlagDirty()
        End If
    End Sub

    ''' <summary>
    ''' Writes the generic tab back into tgenerateParameters.Values, the reverse of
    ''' PopulateGenericFields, and stores the checked tables under "CheckedItems".
    ''' </summary>
    Public Sub UpdateGenericFieldsWithFormValues()
        Dim dataControl As Control
        Dim flagsCheckbox As CheckBox

        For Each dataControl In tabGenericSettings1.Controls
            If dataControl.Tag IsNot Nothing AndAlso dataControl.Tag.GetType.ToString = "System.String" Then
                ' Every string-tagged control writes its Text first; for a check box the next
                ' block then replaces that with its Checked Boolean.
                tgenerateParameters.Values(CStr(dataControl.Tag)) = dataControl.Text
            End If

            If dataControl.Tag IsNot Nothing AndAlso dataControl.Tag.GetType.ToString = "System.String" And TypeOf (dataControl) Is CheckBox Then
                flagsCheckbox = CType(dataControl, CheckBox)
                tgenerateParameters.Values(CStr(dataControl.Tag)) = flagsCheckbox.Checked

            End If
        Next
        ' Each checked name is followed by "|": checking "Orders" and "Items" gives
        ' "Orders|Items|", and checking none gives "".
        Dim checkedTables As String = ""
        For Each checkedTable As String In clbTables.CheckedItems
            checkedTables = checkedTables & checkedTable & "|"
        Next
        tgenerateParameters.Values("CheckedItems") = checkedTables


    End Sub

    ''' <summary>
    ''' Appends a child node to the selected tree node whose Tag is a new DataType described "New
    ''' type"; selecting it then opens the detail panel.
    ''' </summary>
    Private Sub AddDataType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim controlNode As TreeNode = Me.tvwTemplateLO.SelectedNode
        Dim nodeNew As New TreeNode
        Dim templateNode As C3I.CodegenTools.SectionTemplate
        Dim detailNode As New C3I.CodegenTools.DataType
        templateNode = controlNode.Tag
        detailNode.Description = "New type"
        nodeNew.Tag = detailNode
        nodeNew.Text = "New Datatype"
        ' The "det_" prefix makes tvwTemplateLO_AfterSelect open this node in the detail panel.
        nodeNew.Name = "det_New datatype"
        controlNode.Nodes.Add(nodeNew)

    End Sub
End Class
