Imports C3I.CodegenTools

''' <summary>Database Layout page: the server's databases, tables and columns read by Populate.</summary>
Partial Public Class frmMainApp

    ''' <summary>Called at start: edits of the panels go back into the selected node's object.</summary>
    Private Sub JoinDatabaseEditors()
        ' Only the direct children of these six containers are visited, so a control nested one
        ' level deeper gets no handler.
        For Each panel As Control In {pnlServerInfo, pnlDatabaseInfo, tabTableTabPage1, tabTableTabPage2, tabColumnInfo, tabColumnInfo2}
            For Each box As Control In panel.Controls
                ' The two combo boxes write back through their own SelectedIndexChanged handlers.
                ' txtDatabaseName gets no handler, so editing it never changes the database
                ' object.
                If box Is cboDatabaseType OrElse box Is cboAssociationType OrElse box Is txtDatabaseName OrElse TypeOf box Is Label Then Continue For
                ' Check boxes report through CheckedChanged and text boxes through TextChanged.
                ' Any other kind of control is left without a handler.
                If TypeOf box Is CheckBox Then
                    AddHandler CType(box, CheckBox).CheckedChanged, AddressOf DatabaseFieldChanged
                ElseIf TypeOf box Is TextBox Then
                    AddHandler box.TextChanged, AddressOf DatabaseFieldChanged
                End If
            Next
        Next
    End Sub

    ''' <summary>Shows the panel of the node's kind, filled from its object through the controls' Tags.</summary>
    Private Sub tvwDatabaseLO_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles tvwDatabaseLO.AfterSelect
        ' NodeKind gives "root", "db", "tl" or "col" here. Any other value hides all four panels
        ' and fills nothing.
        Dim kind As String = NodeKind(e.Node)
        Dim wasShowing As Boolean = showingPage
        ' While showingPage is set, the change events raised by filling the controls are ignored
        ' by DatabaseFieldChanged and both combo handlers, so a fill writes nothing back and
        ' doesn't flag the project dirty. The earlier value is restored afterwards rather than
        ' cleared, in case a fill was already under way.
        showingPage = True
        pnlServerInfo.Visible = kind = "root"
        pnlDatabaseInfo.Visible = kind = "db"
        pnlTableInfo.Visible = kind = "tl"
        pnlColumnInfo.Visible = kind = "col"
        Select Case kind
            Case "root"
                Dim server As DatabaseServer = CType(e.Node.Tag, DatabaseServer)
                txtServerName.Text = server.Name
                txtServerUserID.Text = server.UserName
                txtServerPassword.Text = server.Password
                txtServerPort.Text = server.Port
                chkUseNTAuthentication.Checked = server.UseNTAuthentication
                cboDatabaseType.Text = server.DatabaseType
            Case "db"
                Dim database As DatabaseStructure = CType(e.Node.Tag, DatabaseStructure)
                txtDatabaseName.Text = database.Name
                txtDBConnectionString.Text = database.ConnectionString
                txtDataSourceName.Text = database.Server
            Case "tl"
                Dim table As TableLayout = CType(e.Node.Tag, TableLayout)
                txtTableName.Text = table.Name
                ' Both tab pages read the same Properties dictionary, each filling only the boxes
                ' it holds.
                ShowValues(tabTableTabPage1, table.Properties)
                ShowValues(tabTableTabPage2, table.Properties)
            Case "col"
                Dim column As Column = CType(e.Node.Tag, Column)
                ShowValues(tabColumnInfo, column.Values)
                ShowValues(tabColumnInfo2, column.Values)
                txtFieldName.Text = column.Name
                ' Only a virtual field's name can be edited; a column read from the database keeps
                ' its name.
                txtFieldName.ReadOnly = Not column.IsVirtualField
                txtBaseDataType.Text = column.BaseDataType
                txtGenericType.Text = column.GenericType
                chkKey.Checked = column.IsKey
                chkColForeignKey.Checked = column.IsForeignKey
                chkIgnore.Checked = column.Ignore
                chkIsVirtualField.Checked = column.IsVirtualField
                ' The grid is cleared first so rows of the previously selected column don't stay.
                valsgrid.Rows.Clear()
                For Each value As KeyValuePair(Of String, PropertyValue) In column.Values
                    valsgrid.Rows.Add(value.Key, value.Value.Value)
                Next
        End Select
        showingPage = wasShowing
        RefreshAddDeleteButtons()
    End Sub

    ''' <summary>Each tagged box shows the value its Tag names; check boxes show it as a boolean.</summary>
    Private Shared Sub ShowValues(ByVal panel As Control, ByVal values As Dictionary(Of String, PropertyValue))
        For Each box As Control In panel.Controls
            If Not TypeOf box.Tag Is String OrElse box.Tag = "" OrElse TypeOf box Is Label Then Continue For
            ' A Tag with no entry shows "", so a box doesn't keep the value of the node shown
            ' before.
            Dim value As String = If(values.ContainsKey(box.Tag), values(box.Tag).Value, "")
            If TypeOf box Is CheckBox Then
                ' A missing value reaches ConvBool as "" rather than Nothing.
                CType(box, CheckBox).Checked = ConvBool(If(value, ""))
            Else
                box.Text = value
            End If
        Next
    End Sub

    Private Sub DatabaseFieldChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim node As TreeNode = tvwDatabaseLO.SelectedNode
        ' Edits are ignored while a page is being filled or when no node is selected.
        If showingPage OrElse node Is Nothing Then Exit Sub
        Dim box As Control = CType(sender, Control)
        ' A check box's state is passed on as "True" or "False".
        Dim text As String = If(TypeOf box Is CheckBox, CType(box, CheckBox).Checked.ToString, box.Text)
        Select Case NodeKind(node)
            Case "root"
                ' The handlers are shared by every panel, so a box outside the selected node's
                ' panel is ignored rather than written into the wrong kind of object.
                If box.Parent IsNot pnlServerInfo Then Exit Sub
                Dim server As DatabaseServer = CType(node.Tag, DatabaseServer)
                ' Renaming the server also renames its tree node; both statements run only when
                ' the box matches.
                If box Is txtServerName Then server.Name = text : node.Text = text
                If box Is txtServerUserID Then server.UserName = text
                If box Is txtServerPassword Then server.Password = text
                If box Is txtServerPort Then server.Port = text
                If box Is chkUseNTAuthentication Then server.UseNTAuthentication = CType(box, CheckBox).Checked
            Case "db"
                If box.Parent IsNot pnlDatabaseInfo Then Exit Sub
                If box Is txtDBConnectionString Then CType(node.Tag, DatabaseStructure).ConnectionString = text
                If box Is txtDataSourceName Then CType(node.Tag, DatabaseStructure).Server = text
            Case "tl"
                If box.Parent IsNot tabTableTabPage1 And box.Parent IsNot tabTableTabPage2 Then Exit Sub
                If Not TypeOf box.Tag Is String OrElse box.Tag = "" Then Exit Sub
                ' SetValue adds the Tag's entry when the table doesn't have one yet.
                SetValue(CType(node.Tag, TableLayout).Properties, box.Tag, text)
            Case "col"
                If box.Parent IsNot tabColumnInfo And box.Parent IsNot tabColumnInfo2 Then Exit Sub
                Dim column As Column = CType(node.Tag, Column)
                ' chkIgnore has its own property and txtFieldName renames both the column and its
                ' node. Any other tagged box goes into Values, and an untagged one exits without
                ' flagging dirty.
                If box Is chkIgnore Then
                    column.Ignore = chkIgnore.Checked
                ElseIf box Is txtFieldName Then
                    column.Name = text
                    node.Text = text
                ElseIf TypeOf box.Tag Is String AndAlso box.Tag <> "" Then
                    SetValue(column.Values, box.Tag, text)
                Else
                    Exit Sub
                End If
            Case Else
                Exit Sub
        End Select
        ' Reached only after a value was written; every Exit Sub above leaves the project
        ' unflagged.
        FlagDirty()
    End Sub

    Private Shared Sub SetValue(ByVal values As Dictionary(Of String, PropertyValue), ByVal name As String, ByVal value As String)
        ' An existing PropertyValue is updated in place. A missing one is created with False as
        ' its second argument.
        If values.ContainsKey(name) Then values(name).Value = value Else values.Add(name, New PropertyValue(value, False))
    End Sub

    Private Sub cboDatabaseType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboDatabaseType.SelectedIndexChanged
        If showingPage OrElse NodeKind(tvwDatabaseLO.SelectedNode) <> "root" Then Exit Sub
        CType(tvwDatabaseLO.SelectedNode.Tag, DatabaseServer).DatabaseType = cboDatabaseType.Text
        FlagDirty()
    End Sub

    Private Sub cboAssociationType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboAssociationType.SelectedIndexChanged
        If showingPage OrElse NodeKind(tvwDatabaseLO.SelectedNode) <> "col" Then Exit Sub
        ' The association type is kept in the column's Values under "AssociationType", next to the
        ' tagged boxes' values.
        SetValue(CType(tvwDatabaseLO.SelectedNode.Tag, Column).Values, "AssociationType", cboAssociationType.Text)
        FlagDirty()
    End Sub

    ''' <summary>Populate: the server's databases in PopulateOptions; the checked ones are read.</summary>
    Private Sub PopulateFromServer()
        Dim databases As List(Of String)
        Try
            ' If the list can't be read, the error is shown and nothing else changes.
            databases = GetDatabaseList(dbServer)
        Catch ex As Exception
            ShowError("Can't reach server " & dbServer.Name, ex.ToString)
            Exit Sub
        End Try
        Dim options As New PopulateOptions
        For Each database As String In databases
            ' Databases already held in dbServer.Databases start out checked.
            options.lstTableList.Items.Add(database, dbServer.Databases.ContainsKey(database))
        Next
        ' Cancelling leaves the script options and the server's objects unchanged.
        If options.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        ' The first checked option wins; with none checked the setting is NoItems. Tables are
        ' resolved the same way below.
        processFieldScripts = If(options.optAllFields.Checked, ProcessScripts.AllItems, If(options.optNewFieldsOnly.Checked, ProcessScripts.NewItemsOnly,
                              If(options.optExistingFieldsOnly.Checked, ProcessScripts.ExistingOnly, ProcessScripts.NoItems)))
        processTableScripts = If(options.optAllTables.Checked, ProcessScripts.AllItems, If(options.optNewTablesOnly.Checked, ProcessScripts.NewItemsOnly,
                              If(options.optExistingTablesOnly.Checked, ProcessScripts.ExistingOnly, ProcessScripts.NoItems)))
        addEntities = options.chkBuildEntityFields.Checked
        ' Only the databases left checked in the dialog are read.
        PopulateServerObjects(dbServer, options.lstTableList.CheckedItems.Cast(Of String).ToList)
        FlagDirty()
    End Sub

    ''' <summary>A virtual field (a column the database doesn't hold) added to the selected table.</summary>
    Private Sub AddVirtualField()
        Dim node As TreeNode = tvwDatabaseLO.SelectedNode
        If NodeKind(node) <> "tl" Then Exit Sub
        Dim table As TableLayout = CType(node.Tag, TableLayout)
        ' The name comes from the column count, e.g. a table with 5 columns gets "VirtualField6".
        Dim column As New Column With {.Name = "VirtualField" & (table.Columns.Count + 1), .IsVirtualField = True}
        table.Columns.Add(column)
        ' Selecting the new node raises AfterSelect, which shows the column panel for it.
        Dim added As TreeNode = node.Nodes.Add("col_" & column.Name, column.Name, "field", "field")
        added.Tag = column
        tvwDatabaseLO.SelectedNode = added
        FlagDirty()
    End Sub

    Private Sub DeleteVirtualField()
        Dim node As TreeNode = tvwDatabaseLO.SelectedNode
        ' Only virtual fields can be deleted; database columns stay.
        If NodeKind(node) <> "col" OrElse Not CType(node.Tag, Column).IsVirtualField Then Exit Sub
        ' The column is removed from its table before the node is removed, because node.Parent is
        ' Nothing once the node is out of the tree.
        CType(node.Parent.Tag, TableLayout).Columns.Remove(CType(node.Tag, Column))
        node.Remove()
        FlagDirty()
        ' The buttons are refreshed because the deleted node is no longer selected.
        RefreshAddDeleteButtons()
    End Sub
End Class
