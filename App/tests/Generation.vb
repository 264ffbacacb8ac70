''' <summary>Builds layouts and database files for the generator tests and runs GenerateCode on them.</summary>
Friend Module Generation
    Friend Function NewFolder() As String
        ' The GUID in "N" format is 32 hex digits with no hyphens, so each call gets its own
        ' folder name and runs cannot mix output.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "codegen-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>One root level with one section whose Detail is "[FieldName]" and these details.</summary>
    Friend Function LayoutOf(ByVal ParamArray details() As DataType) As LayoutTemplate
        ' A column named a1 comes out of this detail as "[a1]".
        Dim section As New SectionTemplate With {.Detail = "[<#FieldName#>]"}
        section.DataTypes.AddRange(details)
        Dim root As New MainLevelTemplate
        root.Sections.Add(section)
        ' Version 2 is the version an older layout is expected to reach when it is loaded, so this
        ' layout is built directly in that shape.
        Dim template As New LayoutTemplate With {.Version = 2}
        template.MainLevels.Add(root)
        Return template
    End Function

    Friend Function TableOf(ByVal name As String, ByVal ParamArray columns() As Column) As TableLayout
        Dim result As New TableLayout With {.Name = name}
        result.Columns.AddRange(columns)
        Return result
    End Function

    ''' <summary>
    ''' With the defaults, a column is an "int" of the "Integer Types" group. Conditions such as
    ''' DATA_TYPE = varchar test the DATA_TYPE value set here.
    ''' </summary>
    Friend Function Col(ByVal name As String, Optional ByVal dataType As String = "int", Optional ByVal genericType As String = "Integer Types") As Column
        Dim result As New Column With {.Name = name, .GenericType = genericType}
        result.Values("DATA_TYPE").Value = dataType
        Return result
    End Function

    Friend Function Cond(ByVal propertyName As String, ByVal op As String, ByVal value As String) As Condition
        Return New Condition With {.PropertyName = propertyName, .Operator = op, .Value = value}
    End Function

    Friend Function Conditions(ByVal ParamArray rows() As Condition) As ComponentModel.BindingList(Of Condition)
        ' ToList copies the rows into a new list, and the BindingList wraps that list rather than
        ' the array that was passed in.
        Return New ComponentModel.BindingList(Of Condition)(rows.ToList)
    End Function

    ''' <summary>
    ''' Saves the layout and a database "shop" of the tables, generates into a new folder (one file
    ''' out.txt unless the values say otherwise) and returns that folder.
    ''' </summary>
    Friend Function GenerateInto(ByVal template As LayoutTemplate, ByVal tables As IEnumerable(Of TableLayout),
                                 Optional ByVal values As Dictionary(Of String, String) = Nothing,
                                 Optional ByVal functionCode As String = "") As String
        Dim folder As String = NewFolder()
        Dim database As New DatabaseStructure With {.Name = "shop"}
        For Each item As TableLayout In tables
            ' Tables are keyed by their Name, so two tables with the same name make Add throw.
            database.TableLayouts.Add(item.Name, item)
        Next
        Dim server As New DatabaseServer
        server.Databases.Add("shop", database)
        Utils.SaveSerializedFile(IO.Path.Combine(folder, "my.tld"), template)
        Utils.SaveSerializedFile(IO.Path.Combine(folder, "my.dbd"), server)
        ' ScriptLogic carries the function code, and an empty string means no script text.
        Dim code As New GenerateCode With {.GenerateParameters = New GenerateParameters, .ScriptLogic = functionCode}
        code.ModifyProperty("TemplateFile", IO.Path.Combine(folder, "my.tld"))
        code.ModifyProperty("DatabaseFile", IO.Path.Combine(folder, "my.dbd"))
        code.ModifyProperty("DatabaseName", "shop")
        code.ModifyProperty("OutputDirectory", IO.Path.Combine(folder, "out"))
        code.ModifyProperty("OutputFile", "out.txt")
        ' These defaults write every table into one file, out.txt, which is the file Generated
        ' reads.
        code.ModifyProperty("BuildSingleFile", "True")
        If values IsNot Nothing Then
            ' The caller's values are applied after the defaults, so a key such as OutputFile or
            ' BuildSingleFile overrides them.
            For Each pair As KeyValuePair(Of String, String) In values
                code.ModifyProperty(pair.Key, pair.Value)
            Next
        End If
        ' Loading runs only after every property has been set: first the template, then the
        ' database structure, and only then generation.
        code.LoadTemplate("")
        code.LoadDatabaseStructure("")
        code.GenerateOutput()
        Return IO.Path.Combine(folder, "out")
    End Function

    ''' <summary>The text of out.txt after generating the tables with the layout.</summary>
    Friend Function Generated(ByVal template As LayoutTemplate, ByVal tables As IEnumerable(Of TableLayout),
                              Optional ByVal values As Dictionary(Of String, String) = Nothing,
                              Optional ByVal functionCode As String = "") As String
        ' If the values turn off the single file or rename it and no out.txt is written,
        ' ReadAllText throws FileNotFoundException.
        Return IO.File.ReadAllText(IO.Path.Combine(GenerateInto(template, tables, values, functionCode), "out.txt"))
    End Function
End Module
