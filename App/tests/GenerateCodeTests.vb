''' <summary>
''' Checks the code generator through shared helpers: each test builds a layout template of detail
''' rows (DataType values made by DetailOf) and tables of columns, generates text, and compares the
''' result. Several tests fix how a column picks its detail: by data type and field-type filter, by
''' conditions joined with AND or, with OrField, with OR, by a Python ScriptLogic expression, and by
''' Level and NextStep. The expected strings show a column that no detail writes as "[name]". The
''' other tests cover which tables and sections are processed, root wrapping per table or once, one
''' output file per table, the order in which placeholder values are looked up, CodeGenException for
''' a missing template or database, and a template built without main levels.
''' </summary>
Public Class GenerateCodeTests
    Private Shared Function DetailOf(ByVal text As String, Optional ByVal type As String = "", Optional ByVal fieldType As String = "",
                                   Optional ByVal level As Integer = 0, Optional ByVal nextStep As Integer = 2) As DataType
        ' The default NextStep of 2 ends the column after its detail. The tests below also use 1,
        ' which moves to the next level, and 3, which stops the section's remaining columns.
        Return New DataType With {.Template = text, .Type = type, .FieldType = fieldType, .Level = level, .NextStep = nextStep}
    End Function

    <Fact>
    Public Sub DetailsApplyByDataTypeAndFieldType()
        Dim key As Column = Col("id") : key.IsKey = True
        Dim foreign As Column = Col("customer_id") : foreign.IsForeignKey = True
        Dim virtualField As Column = Col("total", "", "") : virtualField.IsVirtualField = True
        Dim association As Column = Col("orders", "", "") : association.Values("IsAssociation").Value = "True"
        Dim layout As LayoutTemplate = LayoutOf(
            DetailOf("K<#FieldName#> ", fieldType:="Primary keys only"),
            DetailOf("F<#FieldName#> ", fieldType:="Foreign keys only"),
            DetailOf("V<#FieldName#> ", fieldType:="Virtual fields"),
            DetailOf("A<#FieldName#> ", fieldType:="Associations"),
            DetailOf("S<#FieldName#> ", type:="varchar"),
            DetailOf("D<#FieldName#> ", type:="Decimal Type", fieldType:="All fields except primary keys"),
            DetailOf("I<#FieldName#> ", type:="Any Data Type", fieldType:="All fields"))
        Dim tables = {TableOf("t", key, foreign, virtualField, association, Col("name", "varchar", "String Types"),
                            Col("price", "decimal", "Decimal Type"), Col("n"))}
        ' Each column takes only the first detail that matches. id gives "Kid" and not "Iid";
        ' price gives "D", since it is not a key; n matches only the final catch-all and gives "In
        ' ".
        Assert.Equal("Kid Fcustomer_id Vtotal Aorders Sname Dprice In ", Generated(layout, tables))

        ' Where no detail applies the section's Detail is the column's text.
        Assert.Equal("[name][price]", Generated(LayoutOf(DetailOf("K ", fieldType:="Primary keys only")),
                                                {TableOf("t", Col("name", "varchar", "String Types"), Col("price", "decimal", "Decimal Type"))}))
    End Sub

    <Fact>
    Public Sub ConditionsMustAllHoldOrAnyWithOr()
        Dim wide As Column = Col("wide", "varchar", "String Types") : wide.Values("Width").Value = "100"
        Dim narrow As Column = Col("narrow", "varchar", "String Types") : narrow.Values("Width").Value = "9"
        Dim number As Column = Col("number") : number.Values("Width").Value = "11"
        Dim allOf As DataType = DetailOf("<#FieldName#>&", nextStep:=2)
        allOf.Conditions = Conditions(Cond("Width", ">", "10"), Cond("DATA_TYPE", "=", "VARCHAR"))
        Dim tables = {TableOf("t", wide, narrow, number)}
        ' wide passes because 100 > 10 and its varchar type equals "VARCHAR" regardless of case.
        ' narrow fails on width, which shows a numeric comparison: as strings, "9" > "10" would
        ' hold.
        Assert.Equal("wide&[narrow][number]", Generated(LayoutOf(allOf), tables))

        Dim anyOf As DataType = DetailOf("<#FieldName#>|", nextStep:=2)
        anyOf.Conditions = Conditions(Cond("FieldName", "Contains", "arr"), Cond("Width", "<", "10"), Cond("DATA_TYPE", "<>", "varchar"))
        anyOf.OrField = True
        ' narrow contains "arr" and is narrower than 10. number is not varchar. wide meets none of
        ' the three conditions, so it falls back to "[wide]".
        Assert.Equal("[wide]narrow|number|", Generated(LayoutOf(anyOf), tables))
    End Sub

    <Fact>
    Public Sub ThePythonLogicOfADetailIsEvaluatedWithTheColumnsValues()
        Dim detail As DataType = DetailOf("<#FieldName#>! ")
        detail.ScriptLogic = "short(FieldName) and not IsPrimaryKey and Width < 50"
        Dim key As Column = Col("id") : key.IsKey = True
        Dim wide As Column = Col("ab") : wide.Values("Width").Value = "80"
        Dim narrow As Column = Col("cd") : narrow.Values("Width").Value = "8"
        ' id is short but is a key, ab has width 80, and long_name has 9 characters, so only cd
        ' passes. The function code needs the line feed and the indentation because Python syntax
        ' requires them.
        Assert.Equal("[id][ab]cd! [long_name]",
                     Generated(LayoutOf(detail), {TableOf("t", key, wide, narrow, Col("long_name"))},
                               functionCode:="def short(name):" & vbLf & "    return len(name) < 5"))
    End Sub

    <Fact>
    Public Sub LevelsAndNextStepsOrderTheDetails()
        ' Level 0 applies one detail (the first that matches) and goes on to level 1, counting the
        ' ordinal; level 1 ends the column.
        Dim layout As LayoutTemplate = LayoutOf(
            DetailOf("b<#Ordinal#> ", level:=1, nextStep:=2),
            DetailOf("a<#Ordinal#>", level:=0, nextStep:=1),
            DetailOf("never", level:=0, nextStep:=0),
            DetailOf("never", level:=2))
        ' For each column the first level-0 detail is written and step 1 moves to level 1. The
        ' other two details never appear: the first match wins, and no step reaches level 2.
        Assert.Equal("a0b1 a1b2 ", Generated(layout, {TableOf("t", Col("x"), Col("y"))}))

        ' An empty field writes nothing, and next step 3 ends the section's columns.
        Dim empty As DataType = DetailOf("hidden", fieldType:="Primary keys only", nextStep:=2)
        empty.EmptyField = True
        Dim key As Column = Col("id") : key.IsKey = True
        Dim last As Column = Col("stop") : last.Values("Description").Value = "last"
        Dim stopper As DataType = DetailOf("<#FieldName#>.", nextStep:=3)
        stopper.Conditions = Conditions(Cond("Description", "=", "last"))
        ' id matches the empty field and writes nothing. a matches no detail. stop writes "stop."
        ' and step 3 ends the section, so after is never reached.
        Assert.Equal("[a]stop.", Generated(LayoutOf(empty, stopper), {TableOf("t", key, Col("a"), last, Col("after"))}))
    End Sub

    <Fact>
    Public Sub SectionsAndTablesAreChosenByConditionsProcessAndCheckedItems()
        Dim layout As LayoutTemplate = LayoutOf()
        layout.MainLevels(0).Sections(0).PrefixTemplate = "<#TableName#>:"
        Dim viewOnly As New SectionTemplate With {.PrefixTemplate = "(view)", .Conditions = Conditions(Cond("IsView", "=", "true"))}
        layout.MainLevels(0).Sections.Add(viewOnly)
        Dim customers As TableLayout = TableOf("customers", Col("id"))
        Dim orders As TableLayout = TableOf("orders", Col("no"))
        Dim names As TableLayout = TableOf("names", Col("name"))
        names.Properties("IsView").Value = "True"
        Dim ignored As TableLayout = TableOf("ignored", Col("x"))
        ignored.Properties("IgnoreTable").Value = "True"
        Dim hidden As Column = Col("secret") : hidden.Ignore = True
        customers.Columns.Add(hidden)
        Dim tables = {customers, orders, names, ignored}

        ' names is a view and ignored has IgnoreTable, so only customers and orders remain. The
        ' ignored column secret is left out, and the view-only section writes nothing here.
        Assert.Equal("customers:[id]orders:[no]", Generated(layout, tables, New Dictionary(Of String, String) From {{"Process", "All Tables"}}))
        Assert.Equal("names:[name](view)", Generated(layout, tables, New Dictionary(Of String, String) From {{"Process", "All Views"}}))
        Assert.Equal("customers:[id]names:[name](view)",
                     Generated(layout, tables, New Dictionary(Of String, String) From {{"Process", "All Tables and Views"}, {"CheckedItems", "names|customers|ignored|"}}))
        Assert.Equal("orders:[no]",
                     Generated(layout, tables, New Dictionary(Of String, String) From {{"Process", "Single Table or View"}, {"TableName", "orders"}, {"CheckedItems", "names|"}}))
    End Sub

    <Fact>
    Public Sub RootTemplatesWrapEachTableOrAllTablesOnce()
        Dim layout As LayoutTemplate = LayoutOf()
        layout.MainLevels(0).PrefixTemplate = "<"
        layout.MainLevels(0).PostFixTemplate = ">"
        Dim tables = {TableOf("a", Col("x")), TableOf("b", Col("y"))}
        Assert.Equal("<[x]><[y]>", Generated(layout, tables))
        ' BuildRootOnce puts the root prefix and postfix once around all tables instead of around
        ' each table.
        Assert.Equal("<[x][y]>", Generated(layout, tables, New Dictionary(Of String, String) From {{"BuildRootOnce", "True"}}))

        ' When BuildSingleFile is False, the OutputFile template is expanded for each table, which
        ' gives one file per table.
        Dim folder As String = GenerateInto(layout, tables, New Dictionary(Of String, String) From {{"BuildSingleFile", "False"}, {"OutputFile", "<#TableName#>.txt"}})
        Assert.Equal({"a.txt", "b.txt"}, IO.Directory.GetFiles(folder).Select(Function(file) IO.Path.GetFileName(file)).OrderBy(Function(name) name).ToArray)
        Assert.Equal("<[y]>", IO.File.ReadAllText(IO.Path.Combine(folder, "b.txt")))
    End Sub

    <Fact>
    Public Sub PlaceholdersAreLookedUpInColumnTableGenerationFileAndDate()
        Dim layout As LayoutTemplate = LayoutOf(DetailOf("<#Width#>/<#TableAltName#>/<#AuthorName#>/<#Unknown#>/<#ShortDateTime#>"))
        Dim column As Column = Col("x")
        column.Values("Width").Value = "7"
        column.Values("AuthorName") = New PropertyValue("column author", True)
        Dim table As TableLayout = TableOf("t", column, Col("y"))
        table.Properties("TableAltName").Value = "alias"
        table.Properties("Width") = New PropertyValue("table width", True)
        Dim values As New Dictionary(Of String, String) From {{"AuthorName", "Ann"}, {"TableAltName", "file alias"}}
        ' Trace: for x, Width and AuthorName come from the column and TableAltName from the table,
        ' not from the file values. For y the Width segment is empty rather than "table width",
        ' and AuthorName falls back to "Ann". Unknown placeholders stay as written.
        Assert.Equal("7/alias/column author/<#Unknown#>/" & Now.ToShortDateString & "/alias/Ann/<#Unknown#>/" & Now.ToShortDateString,
                     Generated(layout, {table}, values))
    End Sub

    <Fact>
    Public Sub MissingFilesAndDatabasesRaiseCodeGenException()
        Dim code As New GenerateCode With {.GenerateParameters = New GenerateParameters}
        code.ModifyProperty("TemplateFile", "/nowhere/my.tld")
        ' The exception message must name the missing template path.
        Assert.Contains("/nowhere/my.tld", Assert.Throws(Of CodeGenException)(Sub() code.LoadTemplate("")).Message)

        Dim folder As String = NewFolder()
        Utils.SaveSerializedFile(IO.Path.Combine(folder, "my.dbd"), New DatabaseServer)
        code.ModifyProperty("DatabaseName", "shop")
        ' The saved server has no database called shop, and that is expected to raise
        ' CodeGenException.
        Assert.Throws(Of CodeGenException)(Sub() code.LoadDatabaseStructure(IO.Path.Combine(folder, "my.dbd")))
    End Sub

    <Fact>
    Public Sub AVersion0TemplateIsUpgradedWhenLoaded()
        Dim old As New LayoutTemplate With {.PrefixTemplate = "{", .PostFixTemplate = "}"}
        old.Sections.Add(New SectionTemplate With {.Detail = "<#FieldName#>;"})
        ' A template with its own prefix, postfix and sections, but no main levels, still
        ' generates: prefix, then each column's detail, then postfix.
        Assert.Equal("{x;}", Generated(old, {TableOf("t", Col("x"))}))
    End Sub
End Class
