Imports C3I.CodegenTools

''' <summary>Generate Output page (GenerateParameters, .gpr) and DB Layout Settings page (ConfigSettings, .dbs).</summary>
Partial Public Class frmMainApp

    ''' <summary>True while a page's file is put into the form, so that filling it is no edit.</summary>
    Private showingPage As Boolean
    ''' <summary>The database file that cboDBs lists.</summary>
    Private listedServer As DatabaseServer

    ''' <summary>Called at start: edits of the values and of the settings mark their page changed.</summary>
    Private Sub JoinPageEditors()
        ' Only controls placed directly on each page are joined, not controls inside nested
        ' containers. A non-empty string Tag marks a box that holds a value. cboDBs and
        ' cboProcessWhat are left out because their own handlers flag changes.
        For Each page As Control In {tabGenericSettings1, tabFieldSettings, tabGenericSettings, tabTableSettings, tabCodePage}
            For Each box As Control In page.Controls
                If Not TypeOf box.Tag Is String OrElse box.Tag = "" OrElse box Is cboDBs OrElse box Is cboProcessWhat Then Continue For
                ' Check boxes report edits through CheckedChanged rather than TextChanged, so they
                ' need their own handler.
                If TypeOf box Is CheckBox Then
                    AddHandler CType(box, CheckBox).CheckedChanged, AddressOf PageFieldChanged
                Else
                    AddHandler box.TextChanged, AddressOf PageFieldChanged
                End If
            Next
        Next
        AddHandler dgvFieldFunctions.CellValueChanged, AddressOf PageFieldChanged
        AddHandler dgvPropCustom.CellValueChanged, AddressOf PageFieldChanged
    End Sub

    Private Sub PageFieldChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Edits made while a file is being filled are ignored. Pages numbered below Generation are
        ' also ignored, because the template and database handlers flag their own edits.
        If showingPage Or selectedPage < DataEntry.Generation Then Exit Sub
        ' Page 3 is the settings page. The edit is copied into layoutConfig and the flags are
        ' shown again. showingPage is held true so that the re-display's own change events do not
        ' come back into this handler.
        If selectedPage = 3 Then
            showingPage = True
            UpdateConfigSettings()
            LoadFlagsWithConfigSettings()
            showingPage = False
        End If
        FlagDirty()
    End Sub

    ''' <summary>The flag labels and descriptions and the function code go back into PairValues.</summary>
    Public Sub UpdateConfigSettings()
        For Each page As Control In {tabFieldSettings, tabGenericSettings, tabTableSettings}
            For Each box As Control In page.Controls
                ' Only text boxes whose Tag is a key of PairValues are read. Item 0 takes a box
                ' named like FlagLabel and item 1 a box named like FlagDescr; boxes with other
                ' names are skipped.
                If TypeOf box Is TextBox AndAlso TypeOf box.Tag Is String AndAlso layoutConfig.PairValues.ContainsKey(box.Tag) Then
                    If box.Name.Contains("FlagLabel") Then layoutConfig.PairValues(box.Tag)(0) = box.Text
                    If box.Name.Contains("FlagDescr") Then layoutConfig.PairValues(box.Tag)(1) = box.Text
                End If
            Next
        Next
        ' PairValues must already hold a FunctionCode entry. GenerateFromForm reads this same slot
        ' as its script logic.
        layoutConfig.PairValues("FunctionCode")(1) = txtFunctionCode.Text
    End Sub

    ''' <summary>cboDBs lists the databases of the database file named on the page, when shown and when opened.</summary>
    Private Sub ListDatabases() Handles cboDBs.DropDown
        ' The typed name is kept so it can be put back after the list is rebuilt.
        Dim databaseName As String = cboDBs.Text
        ' Cleared first, so a missing or unreadable file leaves no server from an earlier list,
        ' and cboDBs_SelectedIndexChanged then lists no tables.
        listedServer = Nothing
        cboDBs.Items.Clear()
        clbTables.Items.Clear()
        If IO.File.Exists(txtDatabaseFile.Text) Then
            Try
                ' TryCast gives Nothing for a file holding another type, so the list stays empty.
                listedServer = TryCast(Utils.LoadSerializedFile(txtDatabaseFile.Text), DatabaseServer)
            Catch ex As Exception
                ' The error is shown and the method carries on with an empty list.
                ShowError("Can't read " & txtDatabaseFile.Text, ex.ToString)
            End Try
        End If
        If listedServer IsNot Nothing Then cboDBs.Items.AddRange(listedServer.Databases.Keys.ToArray)
        ' The old flag is restored rather than cleared, because this runs both inside
        ' ShowPageObject (already filling) and from a drop-down or browse (not filling).
        Dim wasShowing As Boolean = showingPage
        showingPage = True
        ' Setting the text or selection can raise SelectedIndexChanged, which fills clbTables.
        ' With showingPage true, that fill does not flag the page.
        cboDBs.Text = databaseName
        If cboDBs.Items.Contains(databaseName) Then cboDBs.SelectedItem = databaseName
        showingPage = wasShowing
    End Sub

    ''' <summary>clbTables shows the database's tables, checked where CheckedItems names them.</summary>
    Private Sub cboDBs_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboDBs.SelectedIndexChanged
        clbTables.Items.Clear()
        If listedServer Is Nothing OrElse Not listedServer.Databases.ContainsKey(cboDBs.Text) Then Exit Sub
        ' CheckedItems holds table names joined by "|". For example, "Orders|Customers" checks
        ' exactly those two tables when they exist.
        Dim checkedNames() As String = tgenerateParameters.Values("CheckedItems").Split("|"c)
        Dim wasShowing As Boolean = showingPage
        showingPage = True
        For Each tableName As String In listedServer.Databases(cboDBs.Text).TableLayouts.Keys
            clbTables.Items.Add(tableName, checkedNames.Contains(tableName))
        Next
        showingPage = wasShowing
        ' The user picking another database is an edit; a fill is not.
        If Not showingPage Then FlagDirty()
    End Sub

    Private Sub clbTables_ItemCheck(ByVal sender As Object, ByVal e As ItemCheckEventArgs) Handles clbTables.ItemCheck
        If Not showingPage Then FlagDirty()
    End Sub

    Private Sub clbTables_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles clbTables.SelectedIndexChanged
        If clbTables.SelectedItem Is Nothing Then Exit Sub
        ' Selecting a row, as opposed to checking it, stores that table as TableName. A cleared
        ' selection stores nothing.
        tgenerateParameters.Values("TableName") = clbTables.SelectedItem.ToString
        FlagDirty()
    End Sub

    Private Sub cboProcessWhat_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboProcessWhat.SelectedIndexChanged
        If Not showingPage Then FlagDirty()
    End Sub

    Private Sub cmdBrowseTemplateFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBrowseTemplateFile.Click
        BrowseFile(dlgOpenFile, DataEntry.Template, txtTemplateFile)
    End Sub

    Private Sub cmdBrowseDatabaseFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBrowseDatabaseFile.Click
        ' The databases are listed again only when a file was actually chosen.
        If BrowseFile(dlgOpenFile, DataEntry.Database, txtDatabaseFile) Then ListDatabases()
    End Sub

    Private Sub cmdBrowseOutputFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBrowseOutputFile.Click
        ' Unlike BrowseFile, the output may be any file type.
        dlgSaveFile.Filter = "All files (*.*)|*.*"
        dlgSaveFile.FileName = txtOutputFile.Text
        If dlgSaveFile.ShowDialog() = DialogResult.OK Then txtOutputFile.Text = dlgSaveFile.FileName
    End Sub

    Private Sub cmdBrowseOutputDirectory_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdBrowseOutputDirectory.Click
        dlgBrowseFolder.SelectedPath = txtOutputDirectory.Text
        If dlgBrowseFolder.ShowDialog() = DialogResult.OK Then txtOutputDirectory.Text = dlgBrowseFolder.SelectedPath
    End Sub

    ''' <summary>An open dialog for a file of the page's type; the chosen path goes into the box.</summary>
    Private Function BrowseFile(ByVal dialog As FileDialog, ByVal page As Integer, ByVal box As TextBox) As Boolean
        dialog.Filter = FileFilter(page)
        dialog.FileName = box.Text
        ' On cancel the box is left unchanged, and False tells the caller to skip its follow-up.
        If dialog.ShowDialog() <> DialogResult.OK Then Return False
        box.Text = dialog.FileName
        Return True
    End Function

    ''' <summary>Generate: the form's values, the settings' function code, GenerateCode.</summary>
    Public Sub GenerateFromForm()
        ' The form's values are copied into tgenerateParameters first, so generation uses what is
        ' on screen rather than what was last saved.
        UpdateGenericFieldsWithFormValues()
        Dim code As New GenerateCode With {.ScriptLogic = layoutConfig.PairValues("FunctionCode")(1), .GenerateParameters = tgenerateParameters}
        ' The steps run in this order. An exception in any step skips the rest and is reported.
        Try
            Cursor.Current = Cursors.WaitCursor
            code.LoadTemplate("")
            code.LoadDatabaseStructure("")
            code.GenerateOutput()
        Catch ex As Exception
            ShowError(BuildError(ex), ex.ToString)
        Finally
            ' The cursor is reset even when generation fails.
            Cursor.Current = Cursors.Default
        End Try
    End Sub
End Class
