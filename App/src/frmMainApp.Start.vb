Imports C3I.CodegenTools

Partial Public Class frmMainApp

    Private Shared ReadOnly ConditionOperators() As String = {"=", "<>", ">", "<", "Contains"}

    Public Sub New()
        InitializeComponent()
        mainForm = Me
        selectedPage = tabLayout.SelectedIndex
        propertyDict = New Dictionary(Of String, Control)
        For Each grid As DataGridView In {dgvConditions, dgvSecConditions}
            AddColumn("PropertyName", grid, New DataGridViewTextBoxColumn, Nothing, 140, "Property")
            AddColumn("Operator", grid, New DataGridViewComboBoxColumn, ConditionOperators, 70, "Operator")
            AddColumn("Value", grid, New DataGridViewTextBoxColumn, Nothing, 140, "Value")
        Next
        AddColumn("PropertyID", dgvFieldFunctions, New DataGridViewTextBoxColumn, Nothing, 130, "Property")
        AddColumn("Type", dgvFieldFunctions, New DataGridViewComboBoxColumn, {"Table", "Field"}, 60, "Type")
        AddColumn("Value", dgvFieldFunctions, New DataGridViewTextBoxColumn, Nothing, 320, "Python expression")
        AddColumn("Custom", dgvFieldFunctions, New DataGridViewComboBoxColumn, {"All", "New only", "Existing"}, 80, "Apply to")
        AddColumn("PropertyID", dgvPropCustom, New DataGridViewComboBoxColumn, {}, 150, "Property")
        AddColumn("Type", dgvPropCustom, New DataGridViewTextBoxColumn, Nothing, 150, "Caption")
        AddColumn("Value", dgvPropCustom, New DataGridViewTextBoxColumn, Nothing, 200, "Value")
        For Each page As Control In {tabColumnInfo, tabColumnInfo2, tabTableTabPage1, tabTableTabPage2}
            PopulateToolTips(page, True)
        Next
        JoinTemplateEditors()
        JoinPageEditors()
        JoinDatabaseEditors()
        JoinGridLists()
        Dim defaultSettings As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.dbs")
        If IO.File.Exists(defaultSettings) Then
            ShowPageObject(3, Utils.LoadSerializedFile(defaultSettings), defaultSettings)
        Else
            ShowPageObject(3, layoutConfig, "")
        End If
        NewPageFile(DataEntry.Template)
    End Sub

    ''' <summary>The list each of the four grids shows and writes its rows into.</summary>
    Private ReadOnly gridLists As New Dictionary(Of DataGridView, IList)

    ''' <summary>
    ''' Mono's DataGridView ends the program when a user types a new row into a grid bound to a
    ''' BindingList, so a list given as a grid's DataSource is taken off it: the grid shows the
    ''' list's items as its own rows and writes them back into that list as the user edits.
    ''' </summary>
    Private Sub JoinGridLists()
        For Each grid As DataGridView In {dgvConditions, dgvSecConditions, dgvFieldFunctions, dgvPropCustom}
            AddHandler grid.DataSourceChanged, AddressOf ShowGridList
            AddHandler grid.CellValueChanged, AddressOf WriteGridList
            AddHandler grid.UserAddedRow, AddressOf WriteGridList
            AddHandler grid.UserDeletedRow, AddressOf WriteGridList
        Next
    End Sub

    Private Sub ShowGridList(ByVal sender As Object, ByVal e As EventArgs)
        Dim grid As DataGridView = sender
        Dim list As IList = TryCast(grid.DataSource, IList)
        If list Is Nothing Then Exit Sub
        gridLists.Remove(grid)
        grid.DataSource = Nothing
        grid.Rows.Clear()
        For Each item As Object In list
            Dim row As New DataGridViewRow With {.Tag = item}
            row.CreateCells(grid, grid.Columns.Cast(Of DataGridViewColumn).Select(Function(column) CallByName(item, column.DataPropertyName, CallType.Get)).ToArray)
            grid.Rows.Add(row)
        Next
        gridLists(grid) = list
    End Sub

    ''' <summary>The grid's rows go back into its list in order, a row the user added as a new item.</summary>
    Private Sub WriteGridList(ByVal sender As Object, ByVal e As EventArgs)
        Dim grid As DataGridView = sender
        If Not gridLists.ContainsKey(grid) Then Exit Sub
        Dim list As IList = gridLists(grid)
        list.Clear()
        For Each row As DataGridViewRow In grid.Rows
            If row.IsNewRow Then Continue For
            If row.Tag Is Nothing Then row.Tag = Activator.CreateInstance(list.GetType.GetGenericArguments(0))
            For Each column As DataGridViewColumn In grid.Columns
                CallByName(row.Tag, column.DataPropertyName, CallType.Let, row.Cells(column.Index).Value)
            Next
            list.Add(row.Tag)
        Next
    End Sub

    ''' <summary>Marks the page shown as changed since its file was loaded or saved.</summary>
    Public Sub FlagDirty()
        idDirty(selectedPage) = True
        btnSaveFile.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the toolbar buttons of the page and enables Add and Delete for the node selected:
    ''' on the template tree a root level or section takes an item and a section or data type
    ''' (or a root level beside another) goes; on the database tree a table takes a virtual
    ''' field and a virtual field goes.
    ''' </summary>
    Public Sub RefreshAddDeleteButtons()
        Dim node As TreeNode = If(selectedPage = DataEntry.Template, tvwTemplateLO.SelectedNode, If(selectedPage = DataEntry.Database, tvwDatabaseLO.SelectedNode, Nothing))
        Dim kind As String = NodeKind(node)
        btnAddNewItem.Visible = selectedPage <= DataEntry.Database
        btnDeleteItem.Visible = selectedPage <= DataEntry.Database
        btnAddNewItem2.Visible = selectedPage = DataEntry.Template
        btnGeneratePopulate.Visible = selectedPage = DataEntry.Database Or selectedPage = DataEntry.Generation
        btnGeneratePopulate.Text = If(selectedPage = DataEntry.Database, "Populate", "Generate")
        btnAddNewItem.Enabled = If(selectedPage = DataEntry.Template, kind = "root" Or kind = "sec", kind = "tl")
        btnDeleteItem.Enabled = If(selectedPage = DataEntry.Template, kind = "sec" Or kind = "det" Or (kind = "root" And tvwTemplateLO.Nodes.Count > 1),
                                   kind = "col" AndAlso CType(node.Tag, Column).IsVirtualField)
    End Sub
End Class
