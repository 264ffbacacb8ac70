Imports C3I.CodegenTools

''' <summary>The toolbar, acting on the page shown: its file (New, Load, Save) and its tree (Add, Delete).</summary>
Partial Public Class frmMainApp

    Private Sub tabLayout_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tabLayout.SelectedIndexChanged
        ' Page numbers are tab positions, so the DataEntry values and 3 must follow the tab order.
        selectedPage = tabLayout.SelectedIndex
        ' A page gets a new file the first time it is shown.
        If pageObjects(selectedPage) Is Nothing Then NewPageFile(selectedPage)
        ' fileTypes holds three entries per page: a display name, a file pattern and a type name.
        ' For example, page 1 uses entries 3, 4 and 5.
        btnNewFile.Text = "New " & fileTypes(selectedPage * 3)
        btnLoadFile.Text = "Load " & fileTypes(selectedPage * 3)
        btnSaveFile.Text = "Save " & fileTypes(selectedPage * 3)
        RefreshAddDeleteButtons()
        ' The save button follows this page's own changed flag.
        btnSaveFile.Enabled = idDirty(selectedPage)
        ShowTitle()
    End Sub

    Private Sub ShowTitle()
        Me.Text = "YAC Gen" & If(String.IsNullOrEmpty(titleBar(selectedPage)), "", " - " & titleBar(selectedPage))
    End Sub

    ''' <summary>The open and save dialogs' filter for the page's file type, e.g. "Template File (*.tld)|*.tld".</summary>
    Private Function FileFilter(ByVal page As Integer) As String
        Return fileTypes(page * 3) & " (" & fileTypes(page * 3 + 1) & ")|" & fileTypes(page * 3 + 1)
    End Function

    Private Sub btnNewFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewFile.Click
        NewPageFile(selectedPage)
    End Sub

    Private Sub btnLoadFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoadFile.Click
        dlgOpenFile.Filter = FileFilter(selectedPage)
        ' The name is cleared so no earlier file is preselected.
        dlgOpenFile.FileName = ""
        If dlgOpenFile.ShowDialog() = DialogResult.OK Then LoadPageFile(selectedPage, dlgOpenFile.FileName)
    End Sub

    Private Sub btnSaveFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveFile.Click
        dlgSaveFile.Filter = FileFilter(selectedPage)
        ' The current file path is offered as the default; a new file offers an empty name.
        dlgSaveFile.FileName = titleBar(selectedPage)
        If dlgSaveFile.ShowDialog() = DialogResult.OK Then SavePageFile(selectedPage, dlgSaveFile.FileName)
    End Sub

    ''' <summary>A new, unsaved file of the page's kind, shown on the page.</summary>
    Public Sub NewPageFile(ByVal page As Integer)
        Select Case page
            Case DataEntry.Template
                Dim layout As New LayoutTemplate With {.LayoutName = "New Layout", .Version = 2}
                ' A new template starts with one root level, since DeleteTemplateItem never
                ' removes the last one.
                layout.MainLevels.Add(New MainLevelTemplate With {.LayoutName = "Root Level"})
                ShowPageObject(page, layout, "")
            Case DataEntry.Database
                ShowPageObject(page, New DatabaseServer With {.Name = "localhost", .DatabaseType = "MySQL"}, "")
            Case DataEntry.Generation
                ShowPageObject(page, New GenerateParameters, "")
            Case 3
                ShowPageObject(page, New ConfigSettings, "")
        End Select
    End Sub

    ''' <summary>Reads a file of the page's type (fileTypes) and shows it on the page.</summary>
    Public Sub LoadPageFile(ByVal page As Integer, ByVal fileName As String)
        Dim loaded As Object
        Try
            ' If the read fails, the page keeps its current file.
            loaded = Utils.LoadSerializedFile(fileName)
        Catch ex As Exception
            ShowError("Can't read " & fileName, ex.ToString)
            Exit Sub
        End Try
        ' The short type name must match the page's third fileTypes entry, so a file of another
        ' kind is refused before it replaces the page's object.
        If loaded.GetType.Name <> fileTypes(page * 3 + 2) Then
            ShowError(fileName & " is not a " & fileTypes(page * 3), loaded.GetType.FullName)
            Exit Sub
        End If
        ShowPageObject(page, loaded, fileName)
    End Sub

    ''' <summary>
    ''' Makes the object the page's file and shows it. The page starts clean, but a loaded file
    ''' that the page had to complete (PopulateGenericFields) stays marked as changed.
    ''' </summary>
    Public Sub ShowPageObject(ByVal page As Integer, ByVal item As Object, ByVal fileName As String)
        pageObjects(page) = item
        ' The page starts clean, and showingPage keeps this file's change handlers quiet while it
        ' is filled.
        idDirty(page) = False
        showingPage = True
        Select Case page
            Case DataEntry.Template
                CreateTreeView(tvwTemplateLO, item)
            Case DataEntry.Database
                ' dbServer, tgenerateParameters and layoutConfig are the objects the rest of the
                ' form edits and reads. GenerateFromForm uses the last two.
                dbServer = item
                CreateDBLayoutTreeView(tvwDatabaseLO, dbServer)
            Case DataEntry.Generation
                tgenerateParameters = item
                PopulateGenericFields()
                ' The databases are listed after the parameters are set, so the table checks come
                ' from the new CheckedItems.
                ListDatabases()
            Case 3
                layoutConfig = item
                LoadConfigSettingsFlags()
                LoadFlagsWithConfigSettings()
        End Select
        showingPage = False
        titleBar(page) = fileName
        ' A new, unnamed file is clean even if filling it flagged a change.
        If fileName = "" Then idDirty(page) = False
        ' The button follows the shown page, which can differ from page. At start, for example,
        ' settings are loaded while another page may be shown.
        btnSaveFile.Enabled = idDirty(selectedPage)
        RefreshAddDeleteButtons()
        ShowTitle()
    End Sub

    ''' <summary>Takes the page's values back from the form and writes its file.</summary>
    Public Sub SavePageFile(ByVal page As Integer, ByVal fileName As String)
        ' Only these two pages hold values in form boxes. Template and database edits go straight
        ' into their objects.
        If page = DataEntry.Generation Then UpdateGenericFieldsWithFormValues()
        If page = 3 Then UpdateConfigSettings()
        Utils.SaveSerializedFile(fileName, pageObjects(page))
        titleBar(page) = fileName
        idDirty(page) = False
        btnSaveFile.Enabled = idDirty(selectedPage)
        ShowTitle()
    End Sub

    Private Sub btnAddNewItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddNewItem.Click
        ' Add and Delete are shown only on the template and database pages, so any other page here
        ' means the database tree.
        If selectedPage = DataEntry.Template Then AddTemplateItem() Else AddVirtualField()
    End Sub

    Private Sub btnDeleteItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDeleteItem.Click
        If selectedPage = DataEntry.Template Then DeleteTemplateItem() Else DeleteVirtualField()
    End Sub

    Private Sub btnGeneratePopulate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGeneratePopulate.Click
        ' The button is shown only on the database and generation pages.
        If selectedPage = DataEntry.Database Then PopulateFromServer() Else GenerateFromForm()
    End Sub
End Class
