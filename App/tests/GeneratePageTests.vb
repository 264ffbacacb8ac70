''' <summary>
''' Drives the window's Generate Output page (index 2) and DB Layout Settings page (index 3) through
''' their controls, the way a user would. MakeFiles writes two serialized files into a fresh folder:
''' a layout whose root prefix is "&lt;#TableName#&gt;:", and a server holding database "shop" with
''' tables a, b and c, each with one column named after its table plus "1". The generation tests
''' point the page's text boxes at those two files. Each test fills the page, saves it with
''' SavePageFile, resets it with btnNewFile, reads it back with LoadPageFile, and then asserts on
''' control texts or on the shared objects tgenerateParameters and layoutConfig.
''' </summary>
Public Class GeneratePageTests
    ''' <summary>A template (.tld) and a database file (.dbd) with database "shop" of tables a, b, c in the folder.</summary>
    Private Shared Function MakeFiles(ByVal folder As String) As String()
        Dim template As LayoutTemplate = LayoutOf()
        template.MainLevels(0).PrefixTemplate = "<#TableName#>:"
        Dim database As New DatabaseStructure With {.Name = "shop"}
        For Each name As String In {"a", "b", "c"}
            database.TableLayouts.Add(name, TableOf(name, Col(name & "1")))
        Next
        Dim server As New DatabaseServer
        server.Databases.Add("shop", database)
        Dim files() As String = {IO.Path.Combine(folder, "my.tld"), IO.Path.Combine(folder, "my.dbd")}
        Utils.SaveSerializedFile(files(0), template)
        Utils.SaveSerializedFile(files(1), server)
        Return files
    End Function

    <Fact>
    Public Sub AGenerationFileIsFilledSavedAndGeneratedFromTheWindow()
        Dim folder As String = NewFolder()
        Dim files() As String = MakeFiles(folder)
        Dim form As frmMainApp = OpenOnPage(2)
        form.btnNewFile.PerformClick()
        form.txtTemplateFile.Text = files(0)
        form.txtDatabaseFile.Text = files(1)
        form.txtOutputDirectory.Text = IO.Path.Combine(folder, "out")
        form.txtOutputFile.Text = "<#TableName#>.txt"
        form.cboProcessWhat.SelectedItem = "All Tables"
        ' Expects the save and load to read the .dbd file named in txtDatabaseFile, so that cboDBs
        ' lists its single database, "shop".
        form.SavePageFile(2, IO.Path.Combine(folder, "my.gpr"))
        form.LoadPageFile(2, IO.Path.Combine(folder, "my.gpr"))
        Assert.Equal({"shop"}, form.cboDBs.Items.Cast(Of String).ToArray)
        form.cboDBs.SelectedItem = "shop"
        ' Choosing the database is expected to list its tables in the order they were added to
        ' TableLayouts.
        Assert.Equal({"a", "b", "c"}, form.clbTables.Items.Cast(Of String).ToArray)
        form.clbTables.SetItemChecked(0, True)
        form.clbTables.SetItemChecked(2, True)
        Assert.True(form.btnSaveFile.Enabled)
        ' This second save records the database choice and the checked tables made since the first
        ' save.
        form.SavePageFile(2, IO.Path.Combine(folder, "my.gpr"))
        Dim saved As GenerateParameters = CType(Utils.LoadSerializedFile(IO.Path.Combine(folder, "my.gpr")), GenerateParameters)
        ' CheckedItems puts a "|" after each checked name, so checking indexes 0 and 2 of a, b, c
        ' gives "a|c|".
        Assert.Equal({"shop", "a|c|", "All Tables"}, {saved.Values("DatabaseName"), saved.Values("CheckedItems"), saved.Values("Process")})

        form.btnGeneratePopulate.PerformClick()
        ' Process stays "All Tables", yet only the checked tables a and c are expected to get
        ' files. OutputFile "<#TableName#>.txt" names each file after its table.
        Assert.Equal({"a.txt", "c.txt"}, IO.Directory.GetFiles(IO.Path.Combine(folder, "out")).Select(Function(file) IO.Path.GetFileName(file)).OrderBy(Function(name) name).ToArray)
        ' The root prefix "<#TableName#>:" gives "a:", and the section detail "[<#FieldName#>]"
        ' wraps the one column a1, which gives "a:[a1]".
        Assert.Equal("a:[a1]", IO.File.ReadAllText(IO.Path.Combine(folder, "out", "a.txt")))
    End Sub

    <Fact>
    Public Sub TheSelectedTableAndMissingKeysGoIntoTheValues()
        Dim folder As String = NewFolder()
        Dim files() As String = MakeFiles(folder)
        ' A parameters file holding only DatabaseFile and DatabaseName, so that loading it has to
        ' supply every other key.
        Dim old As New GenerateParameters
        old.Values.Add("DatabaseFile", files(1))
        old.Values.Add("DatabaseName", "shop")
        Utils.SaveSerializedFile(IO.Path.Combine(folder, "old.gpr"), old)
        Dim form As frmMainApp = OpenOnPage(2)
        form.LoadPageFile(2, IO.Path.Combine(folder, "old.gpr"))
        ' Save is expected to be enabled straight after this load, unlike the settings page, which
        ' loads as unchanged.
        Assert.True(form.btnSaveFile.Enabled)
        ' The keys the file lacked are expected with defaults: empty text for OutputFile and
        ' CheckedItems, and "False" for BuildSingleFile.
        Assert.Equal({"", "False", ""}, {tgenerateParameters.Values("OutputFile"), tgenerateParameters.Values("BuildSingleFile"), tgenerateParameters.Values("CheckedItems")})
        ' Selecting a row (not checking it) is what is expected to write TableName: index 1 of a,
        ' b, c is "b".
        form.clbTables.SelectedIndex = 1
        Assert.Equal("b", tgenerateParameters.Values("TableName"))
    End Sub

    <Fact>
    Public Sub ASettingsFileRenamesTheFlagsOfTheColumnAndTablePages()
        Dim form As frmMainApp = OpenOnPage(3)
        form.btnNewFile.PerformClick()
        form.txtFlagLabel1.Text = "Searchable"
        form.txtTableFlagLabel1.Text = "Audited"
        form.txtFunctionCode.Text = "def twice(x): return x * 2"
        ' The label text is expected to rename the checkbox on the column page at once, before any
        ' save.
        Assert.Equal("Searchable", form.chkFlag1.Text)
        Dim file As String = IO.Path.Combine(NewFolder(), "my.dbs")
        form.SavePageFile(3, file)
        form.btnNewFile.PerformClick()
        ' A new settings file is expected to bring back the default label "Flag1".
        Assert.Equal("Flag1", form.chkFlag1.Text)
        form.LoadPageFile(3, file)
        ' FunctionCode is stored as a pair, and the code text is its second element.
        Assert.Equal({"Searchable", "Audited", "def twice(x): return x * 2"}, {form.chkFlag1.Text, form.chkTableFlag1.Text, layoutConfig.PairValues("FunctionCode")(1)})
        Assert.False(form.btnSaveFile.Enabled)
    End Sub

    <Fact>
    Public Sub GenericFlag15KeepsItsOwnLabelAndDescription()
        Dim form As frmMainApp = OpenOnPage(3)
        form.btnNewFile.PerformClick()
        ' A new settings file is expected to start generic flag 15 with the label "GFlag15".
        Assert.Equal("GFlag15", form.txtGFlagLabel15.Text)
        ' Field flag 15 and generic flag 15 get different descriptions, so the round trip shows
        ' whether each one is stored in its own slot.
        form.txtFlagDescription15.Text = "field fifteen"
        form.txtGFlagDescription15.Text = "generic fifteen"
        Dim file As String = IO.Path.Combine(NewFolder(), "my.dbs")
        form.SavePageFile(3, file)
        form.btnNewFile.PerformClick()
        form.LoadPageFile(3, file)
        Assert.Equal({"GFlag15", "generic fifteen", "field fifteen", "GFlag15"}, {form.txtGFlagLabel15.Text, form.txtGFlagDescription15.Text, form.txtFlagDescription15.Text, form.chkGFlag15.Text})
    End Sub

    <Fact>
    Public Sub FieldFunctionsAndCaptionsTypedIntoTheGridsAreSavedAndShown()
        Dim form As frmMainApp = OpenOnPage(3)
        form.btnNewFile.PerformClick()
        ' Each field-function row has four cells, typed in the order PropertyID, Type, Value,
        ' Custom, as checked after loading.
        TypeRow(form.dgvFieldFunctions, "Width", "Field", "len(FieldName)", "All")
        ' Each caption row has three cells: the property, the caption to show, and the property
        ' again.
        TypeRow(form.dgvPropCustom, "FixedName", "Class name", "FixedName")
        TypeRow(form.dgvPropCustom, "Index", "Indexed", "Index")
        TypeRow(form.dgvPropCustom, "Description", "Summary", "Description")
        TypeRow(form.dgvPropCustom, "TableSchema", "Owner", "TableSchema")
        Assert.True(form.btnSaveFile.Enabled)
        Dim file As String = IO.Path.Combine(NewFolder(), "my.dbs")
        form.SavePageFile(3, file)
        form.btnNewFile.PerformClick()
        form.LoadPageFile(3, file)
        ' Single throws unless exactly one field function survives the round trip, so a blank new
        ' row must not be saved as a second entry.
        Dim typed As PairValue = layoutConfig.FieldFunctions.Single
        Assert.Equal({"Width", "Field", "len(FieldName)", "All"}, {typed.PropertyID, typed.Type, typed.Value, typed.Custom})
        ' The captions are expected on the column page's controls: FixedName on lblFixedName,
        ' Index on the chkIndex checkbox inside tabColumnInfo, and Description on
        ' lblColDescription.
        Assert.Equal({"Class name", "Indexed", "Summary"}, {form.lblFixedName.Text, form.tabColumnInfo.Controls("chkIndex").Text, form.lblColDescription.Text})
    End Sub
End Class
