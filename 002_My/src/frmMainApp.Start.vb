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
        Dim defaultSettings As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.dbs")
        If IO.File.Exists(defaultSettings) Then
            ShowPageObject(3, Utils.LoadSerializedFile(defaultSettings), defaultSettings)
        Else
            ShowPageObject(3, layoutConfig, "")
        End If
        NewPageFile(0)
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
        Dim node As TreeNode = If(selectedPage = 0, TreeView1.SelectedNode, If(selectedPage = 1, tvwDatabaseLO.SelectedNode, Nothing))
        Dim kind As String = If(node Is Nothing, "", node.Name.Split("_"c)(0))
        btnAddNewItem.Visible = selectedPage <= 1
        btnDeleteItem.Visible = selectedPage <= 1
        btnAddNewItem2.Visible = selectedPage = 0
        btnGeneratePopulate.Visible = selectedPage = 1 Or selectedPage = 2
        btnGeneratePopulate.Text = If(selectedPage = 1, "Populate", "Generate")
        btnAddNewItem.Enabled = If(selectedPage = 0, kind = "root" Or kind = "sec", kind = "tl")
        btnDeleteItem.Enabled = If(selectedPage = 0, kind = "sec" Or kind = "det" Or (kind = "root" And TreeView1.Nodes.Count > 1),
                                   kind = "col" AndAlso CType(node.Tag, Column).IsVirtualField)
    End Sub
End Class
