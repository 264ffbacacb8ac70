' Builds and refreshes an in-memory model of a database server (databases, table layouts and
' columns) from live schema queries, and renders that model and layout templates as tree views.
' InitDBSchema picks a schema provider by database type and stores it in the shared databaseSchema
' field, which GetDatabaseList, PopulateServerObjects, PopulateDatabaseObject and PopulateTable
' all use in turn. PopulateServerObjects sets the provider's DatabaseName and then calls
' PopulateDatabaseObject for each database. That call runs PopulateTable for each table, drops
' tables that have disappeared, and then evaluates IronPython expressions from layoutConfig to
' fill table and column properties. IsDirty flags decide which of those expressions run.
Option Explicit On
Imports C3I.CodegenTools
Imports System.Drawing
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports IronPython.Hosting


Module basSupportCode

    Public Const MaxProperties As Integer = 50
    ''' <summary>
    ''' Arrays declared with (MAX_PAGES) have an upper bound of 4, so idDirty, pageObjects and
    ''' titleBar each hold five slots, indexes 0 to 4.
    ''' </summary>
    Public Const MAX_PAGES As Integer = 4

    Public Enum ProcessScripts
        NewItemsOnly
        AllItems
        ExistingOnly
        NoItems
    End Enum

    ''' <summary>
    ''' These values are used as indexes into pageObjects, so Database (1) selects the slot that
    ''' PopulateServerObjects fills.
    ''' </summary>
    Public Enum DataEntry
        Template
        Database
        Generation
    End Enum

    Public selectedPage As Integer
    Public dbServer As DatabaseServer
    Public tgenerateParameters As New GenerateParameters
    ''' <summary>
    ''' Shared by every schema call in this module. Its DatabaseName, TableName and TableSchema
    ''' settings carry over between calls, so callers must set them before querying.
    ''' </summary>
    Private databaseSchema As DataSchema
    Public selectedLevel As Integer
    Public selectedControl As Control
    Public mainForm As Form
    Public idDirty(MAX_PAGES) As Boolean
    Public pageObjects(MAX_PAGES) As Object
    Public titleBar(MAX_PAGES) As String
    ''' <summary>
    ''' Holds the name that CompString compares against, because a List.Find predicate cannot take
    ''' an extra argument. It must be set just before each Find.
    ''' </summary>
    Private findString As String
    ''' <summary>
    ''' Created anew for each PopulateDatabaseObject call, so script globals and loaded functions
    ''' apply to one database pass.
    ''' </summary>
    Private engine As PythonEngine
    ''' <summary>
    ''' The database currently being populated. It is read by every later step of
    ''' PopulateDatabaseObject.
    ''' </summary>
    Private newDatabase As DatabaseStructure
    Public addEntities As Boolean
    Public listProperties As New frmListProperties
    Public layoutConfig As New ConfigSettings
    Public processFieldScripts As ProcessScripts
    Public processTableScripts As ProcessScripts

    Public columnExpressions As New Dictionary(Of String, String)
    ''' <summary>
    ''' Entries come in groups of three: a description, a file pattern and a type name. The twelve
    ''' entries form four groups.
    ''' </summary>
    Public fileTypes() As String = {"Template File", "*.tld", "LayoutTemplate", "Database File",
                                    "*.dbd", "DatabaseServer", "Generation Properties", "*.gpr", "GenerateParameters",
                                    "Database Settings", "*.dbs", "ConfigSettings"}

    ''' <summary>
    ''' Clears the tree and rebuilds it as server, then databases, then tables, then columns. Each
    ''' node's Tag holds the model object it shows, and its Name gets a prefix of db_, tl_ or col_
    ''' followed by the object name.
    ''' </summary>
    Public Sub CreateDBLayoutTreeView(ByVal treeView As TreeView, ByVal server As DatabaseServer)

        treeView.Nodes.Clear()
        Dim node As TreeNode
        Dim node2 As TreeNode
        Dim col As Column
        Dim cNode As TreeNode
        Dim serverNode As TreeNode = treeView.Nodes.Add("root", server.Name, "server", "server")
        serverNode.Tag = server
        For Each database As KeyValuePair(Of String, DatabaseStructure) In server.Databases
            Dim db As DatabaseStructure = database.Value
            node = serverNode.Nodes.Add("db_" + db.Name, db.Name, "app_data", "app_data")
            node.Tag = db

            ' Generate nodes for tables in current database
            For Each table As KeyValuePair(Of String, TableLayout) In db.TableLayouts
                Dim strNodeImage As String
                Dim tableLayout As TableLayout = table.Value
                ' IsView is stored as the text of a Boolean by PopulateTable, so only the exact
                ' string "True" gives the view image.
                strNodeImage = If(tableLayout.Properties.ContainsKey("IsView") AndAlso tableLayout.Properties("IsView").Value = "True", "view", "table")
                cNode = node.Nodes.Add("tl_" + tableLayout.Name, tableLayout.Name, strNodeImage, strNodeImage)
                cNode.Tag = tableLayout
                With tableLayout
                    If Not .Columns Is Nothing Then
                        For Each col In .Columns
                            node2 = New TreeNode()
                            node2.Text = col.Name
                            node2.Name = "col_" + col.Name
                            node2.Tag = col
                            ' The key image wins over association images. A column flagged
                            ' IsAssociation "True" must also carry AssociationType, because that
                            ' key is read directly; any type other than "One to Many" shows the
                            ' one-to-one image.
                            If col.IsKey Then
                                node2.ImageKey = "key"
                                node2.SelectedImageKey = "key"
                            ElseIf col.Values.ContainsKey("IsAssociation") AndAlso col.Values("IsAssociation").Value = "True" Then
                                If col.Values("AssociationType").Value = "One to Many" Then
                                    node2.ImageKey = "1tomany"
                                    node2.SelectedImageKey = "1tomany"
                                Else
                                    node2.ImageKey = "1toOne"
                                    node2.SelectedImageKey = "1toOne"
                                End If
                            Else
                                node2.ImageKey = "field"
                                node2.SelectedImageKey = "field"
                            End If
                            cNode.Nodes.Add(node2)

                        Next
                    End If
                End With
            Next

        Next
        ' Nodes(0) always exists here because the server node was added at the start.
        treeView.Select()
        treeView.SelectedNode = treeView.Nodes(0)
    End Sub

    ''' <summary>
    ''' Upgrades version 0 layouts first, then adds one root node per main level. Under each root it
    ''' adds a node per section and, under each section, a script node per data type, with every Tag
    ''' holding the model object.
    ''' </summary>
    Public Sub CreateTreeView(ByVal treeView As TreeView, ByVal layout As LayoutTemplate)

        treeView.Nodes.Clear()
        Dim node As TreeNode
        Dim sectNode As TreeNode
        Dim detNode As TreeNode
        Dim secCount As Integer
        Dim detCount As Integer

        ' The upgrade runs before any reading, so the MainLevels walked below are filled in even
        ' for old layouts.
        If layout.Version = 0 Then

            ' This is a version 0 layout, convert to Version 2
            UpgradeToVersion2(layout)

        End If

        If True Then
            treeView.Tag = layout
            For Each mainLevel In layout.MainLevels

                node = treeView.Nodes.Add("root_" + mainLevel.LayoutName, mainLevel.LayoutName,
                                          "templatelayout", "templatelayout")
                node.Tag = mainLevel

                For secCount = 0 To mainLevel.Sections.Count - 1
                    sectNode = node.Nodes.Add("sec_" + mainLevel.Sections(secCount).Description,
                                              mainLevel.Sections(secCount).Description,
                                              "section", "section")
                    sectNode.Tag = (mainLevel.Sections(secCount))

                    ' Load in datatypes
                    With mainLevel.Sections(secCount)
                        ' A section may have no DataTypes collection at all; in that case it gets
                        ' no child nodes.
                        If Not .DataTypes Is Nothing Then
                            For detCount = 0 To .DataTypes.Count - 1

                                ' Load in template(script) files
                                detNode = New TreeNode
                                detNode.Text = .DataTypes(detCount).Description
                                ' The node text uses Description, while its Name is keyed on Type
                                ' with a det_ prefix.
                                detNode.Name = "det_" + .DataTypes(detCount).Type
                                detNode.Tag = .DataTypes(detCount)
                                detNode.ImageKey = "script"
                                detNode.SelectedImageKey = "script"
                                sectNode.Nodes.Add(detNode)
                            Next
                        End If
                    End With
                Next

            Next
        Else

            node = treeView.Nodes.Add("root", layout.LayoutName, "templatelayout", "templatelayout")
            node.Tag = layout

            For secCount = 0 To layout.Sections.Count - 1
                sectNode = node.Nodes.Add("sec_" + layout.Sections(secCount).Description, layout.Sections(secCount).Description,
                                          "section", "section")
                sectNode.Tag = (layout.Sections(secCount))

                ' Load in datatypes
                With layout.Sections(secCount)
                    If Not .DataTypes Is Nothing Then
                        For detCount = 0 To .DataTypes.Count - 1

                            ' Load in template(script) files
                            detNode = New TreeNode
                            detNode.Text = .DataTypes(detCount).Description
                            detNode.Name = "det_" + .DataTypes(detCount).Type
                            detNode.Tag = .DataTypes(detCount)
                            detNode.ImageKey = "script"
                            detNode.SelectedImageKey = "script"
                            sectNode.Nodes.Add(detNode)
                        Next
                    End If
                End With
            Next
        End If
        treeView.Select()
        treeView.SelectedNode = treeView.Nodes(0)
    End Sub

    ''' <summary>
    ''' Shows the message and details in a modal dialog, so the caller waits until the user closes
    ''' it.
    ''' </summary>
    Public Sub ShowError(ByVal strMessage As String, ByVal strDetails As String)

        Dim errorDialog As New frmErrorForm
        errorDialog.txtMessage.Text = strMessage
        errorDialog.txtExceptionDetails.Text = strDetails
        errorDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Refreshes each selected database into dbServer behind a progress form, then rebuilds the
    ''' database tree and stores the server in the Database page slot.
    ''' </summary>
    Public Sub PopulateServerObjects(ByVal dbServer As DatabaseServer, ByVal databaseList As List(Of String))

        Dim frmProgress As New frmProgressBar
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' The provider must exist before the loop, because each iteration sets its DatabaseName.
        InitDBSchema(dbServer)
        frmProgress.Show()
        ' One PerformStep per database, so the bar fills when every database in the list has been
        ' processed.
        frmProgress.ProgressMax = databaseList.Count


        For Each database As String In databaseList
            Try
                frmProgress.Message = "Processing database " + database
                ' PopulateDatabaseObject reads tables from the provider's current DatabaseName, so
                ' this assignment must come first.
                databaseSchema.DatabaseName = database
                PopulateDatabaseObject(database, dbServer)
                frmProgress.ProgressBar.PerformStep()
                frmProgress.ProgressBar.Refresh()
            Catch ex As Exception
                ' The first failure ends the loop. Databases already processed stay in dbServer
                ' and still appear in the tree built below.
                ShowError("Error processing database " + database + " Terminating processing ", ex.StackTrace)
                Exit For
            End Try
        Next

        ' Now create the tree view from the generated objects
        frmProgress.Close()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Arrow

        ' The tree shows every database held in dbServer, including ones loaded by earlier runs
        ' and not in databaseList.
        CreateDBLayoutTreeView(frmMainApp.tvwDatabaseLO, dbServer)
        pageObjects(DataEntry.Database) = dbServer
        frmMainApp.tvwDatabaseLO.Select()
        frmMainApp.tvwDatabaseLO.SelectedNode = frmMainApp.tvwDatabaseLO.Nodes(0)
    End Sub

    ''' <summary>
    ''' Rebuilds the provider from dbServer's current settings on every call, then asks it for
    ''' database names.
    ''' </summary>
    Public Function GetDatabaseList(ByVal dbServer As DatabaseServer) As List(Of String)

        InitDBSchema(dbServer)
        Return databaseSchema.GetDatabases
    End Function

    ''' <summary>
    ''' Replaces the shared provider, so any database or table selection made on the previous
    ''' instance is lost. Connection details are copied from dbServer on each call.
    ''' </summary>
    Public Sub InitDBSchema(ByVal dbServer As DatabaseServer)

        Select Case dbServer.DatabaseType
            Case "MySQL"
                databaseSchema = New MySQLDataSchema
            Case "SQL Server"
                databaseSchema = New SQLDataSchema
            Case "PostgreSQL"

        End Select

        databaseSchema.UserID = dbServer.UserName
        databaseSchema.Password = dbServer.Password
        databaseSchema.UseAuthentication = dbServer.UseNTAuthentication
        databaseSchema.Server = dbServer.Name
        databaseSchema.Port = dbServer.Port

    End Sub

    ''' <summary>
    ''' Turns an exception into user text. IronPython syntax, tab and indentation errors get the
    ''' script line number, other IronPython errors get a compile prefix, and all other exceptions
    ''' return their bare message.
    ''' </summary>
    Public Function BuildError(ByVal ex As Exception) As String

        Dim exc As Object
        Dim exceptionType As String

        If ex.Source = "IronPython" Then
            exceptionType = ex.GetType.AssemblyQualifiedName
            If exceptionType.Contains("TabError") Or exceptionType.Contains("IndentationError") Or exceptionType.Contains("SyntaxErrorException") Then
                ' Holding the exception in an Object lets the Line member be resolved late-bound
                ' at run time, whichever of the matched Python error types it is.
                exc = Convert.ChangeType(ex, Type.GetType(exceptionType))
                Return "Error processing Python script on line " & exc.Line & vbCrLf & ex.Message
            Else
                Return "Error compiling Python script" & vbCrLf & ex.Message
            End If
        Else
            Return ex.Message
        End If

    End Function

#Region " Object Population Functions "

    ''' <summary>
    ''' Fills one database in dbServer. It creates or reuses the DatabaseStructure, adds or
    ''' refreshes a TableLayout per table via PopulateTable, and removes layouts whose tables are
    ''' gone. It then evaluates configured Python expressions to set table properties and, depending
    ''' on processFieldScripts, column properties.
    ''' </summary>
    Public Sub PopulateDatabaseObject(ByVal dbName As String, ByVal dbServer As DatabaseServer)

        ' A database seen before keeps its layouts and stored property values, and they are
        ' refreshed in place.
        If Not dbServer.Databases.ContainsKey(dbName) Then
            ' Database does not exist yet, populate from template
            newDatabase = New DatabaseStructure
            newDatabase.Name = dbName
            dbServer.Databases.Add(newDatabase.Name, newDatabase)
            newDatabase.ConnectionString = databaseSchema.ConnectionString
        Else
            ' Database already exists, only populate it with values that are missing from the database
            newDatabase = dbServer.Databases(dbName)
        End If

        ' Build tables for new database
        If databaseSchema Is Nothing Then
            ' Covers direct calls made without a prior InitDBSchema, pointing the new provider at
            ' this database.
            InitDBSchema(dbServer)
            databaseSchema.DatabaseName = dbName
        End If

        Dim tables As List(Of DBObject)
        Dim tableLayout As TableLayout

        tables = databaseSchema.GetTables
        engine = New PythonEngine()
        engine.Import("Site")
        Try
            ' Runs the second value of the FunctionCode pair so that its definitions are available
            ' to the later Evaluate calls. If it fails, the method returns before any table is
            ' read, although a newly created database has already been added to dbServer.
            engine.Execute(layoutConfig.PairValues("FunctionCode")(1))   ' Load in functions
            engine.Globals("BuildAssociations") = addEntities
        Catch ex As Exception
            ShowError(BuildError(ex), ex.StackTrace)
            Exit Sub
        End Try

        For Each table As DBObject In tables

            If Not newDatabase.TableLayouts.ContainsKey(table.Name) Then
                tableLayout = New TableLayout
                tableLayout.Name = table.Name
                ' Assigning through the indexer requires that a new TableLayout already contains a
                ' TableSchema property.
                tableLayout.Properties("TableSchema").Value = table.Schema
                newDatabase.ConnectionString = databaseSchema.ConnectionString
                newDatabase.Server = databaseSchema.ConnectionString
                newDatabase.TableLayouts.Add(table.Name, tableLayout)
            Else
                tableLayout = newDatabase.TableLayouts(table.Name)

            End If

            tableLayout = PopulateTable(table.Name, table.Schema, tableLayout)
        Next

        ' delete any tables from database that are no longer in dbase
        Dim keyArray() As String
        ' Keys are copied to an array because removing from the dictionary while enumerating its
        ' keys would throw. With no layouts the bounds are 0 To -1, which gives an empty array.
        ReDim keyArray(0 To newDatabase.TableLayouts.Count - 1)
        newDatabase.TableLayouts.Keys.CopyTo(keyArray, 0)

        Dim element As String
        For Each element In keyArray
            findString = element
            ' A layout whose name matches no table returned by the provider is deleted.
            Dim entry As DBObject = tables.Find(AddressOf CompString)
            If entry Is Nothing Then
                newDatabase.TableLayouts.Remove(findString)
            End If
        Next
        databaseSchema.BuildEntities = addEntities
        ' These globals let the expressions below read the whole database and the provider name.
        engine.Globals("database") = newDatabase
        engine.Globals("DBProviderName") = databaseSchema.ProviderName

        ' Table pass: for each layout, the expressions in FieldFunctions with Type "Table" run,
        ' gated by the table's IsDirty flag.
        For Each item As KeyValuePair(Of String, TableLayout) In newDatabase.TableLayouts
            ' Now apply scripts for fields
            Dim tableFuncs As Boolean
            Dim setDirty As Boolean
            tableLayout = item.Value
            engine.Globals("tableLayout") = tableLayout
            ' A layout without IsDirty gets it set to "True", so it counts as dirty on this pass.
            If Not tableLayout.Properties.ContainsKey("IsDirty") Then
                tableLayout.Properties.Add("IsDirty", New PropertyValue("True", True))
                setDirty = True
            Else
                setDirty = CBool(tableLayout.Properties("IsDirty").Value)
            End If
            ' set table level properties
            For Each propFunc As PairValue In layoutConfig.FieldFunctions
                Try
                    If propFunc.Type = "Table" Then

                        ' Evaluate custom flag
                        tableFuncs = True
                        ' If NEW ONLY set then don't process existing layouts
                        If propFunc.Custom = "New only" And setDirty Then
                            tableFuncs = False
                        ElseIf propFunc.Custom = "Existing" And Not setDirty Then
                            ' Process only new types
                            tableFuncs = False
                        End If

                        ' Process function if flag set accordingly
                        If tableFuncs = True Then
                            If tableLayout.Properties.ContainsKey(propFunc.PropertyID) Then
                                ' The expression result is stored as text. Existing properties are
                                ' overwritten; new ones are added with a False flag, unlike the
                                ' True flag used for schema values.
                                tableLayout.Properties(propFunc.PropertyID).Value = engine.Evaluate(propFunc.Value).ToString
                            Else
                                tableLayout.Properties.Add(propFunc.PropertyID, New PropertyValue(engine.Evaluate(propFunc.Value).ToString, False))
                            End If
                        End If
                    End If
                Catch ex As Exception
                    ' Each failing expression shows its own dialog, and the loop goes on with the
                    ' next expression and table.
                    ShowError("Error evaluating function when assigning value to table property :" & propFunc.PropertyID & vbCrLf & BuildError(ex), ex.ToString)
                End Try
            Next
            ' Set after the pass, so on the next run this table counts as dirty unless something
            ' else clears the flag.
            tableLayout.Properties("IsDirty").Value = "True"
            If processTableScripts = ProcessScripts.AllItems Then

            End If
        Next

        ' Field expressions run only for AllItems or ExistingOnly; NewItemsOnly and NoItems skip
        ' the whole column pass.
        If processFieldScripts = ProcessScripts.AllItems Or processFieldScripts = ProcessScripts.ExistingOnly Then
            For Each item As KeyValuePair(Of String, TableLayout) In newDatabase.TableLayouts


                tableLayout = item.Value
                engine.Globals("tableLayout") = tableLayout

                For Each column As Column In tableLayout.Columns
                    Dim fieldFuncs As Boolean
                    Dim setDirty As Boolean
                    If Not column.Values.ContainsKey("IsDirty") Then
                        column.Values.Add("IsDirty", New PropertyValue("True", True))
                        setDirty = True
                    Else
                        setDirty = CBool(column.Values("IsDirty").Value)
                    End If
                    SetColumnGlobals(engine, column)
                    ' Execute field level scripts
                    For Each propFunc As PairValue In layoutConfig.FieldFunctions
                        If propFunc.Type = "Field" Then
                            ' Evaluate custom flag
                            fieldFuncs = True
                            ' If NEW ONLY set then don't process existing layouts
                            If propFunc.Custom = "New only" And setDirty Then
                                fieldFuncs = False
                            ElseIf propFunc.Custom = "Existing" And Not setDirty Then
                                ' Process only new types
                                fieldFuncs = False
                            End If

                            ' Process function if flag set accordingly
                            If fieldFuncs = True Then
                                If column.Values.ContainsKey(propFunc.PropertyID) Then
                                    column.Values(propFunc.PropertyID).Value = engine.Evaluate(propFunc.Value).ToString
                                Else
                                    column.Values.Add(propFunc.PropertyID, New PropertyValue(engine.Evaluate(propFunc.Value).ToString, False))
                                End If
                            End If
                        End If
                    Next
                    ' Marked after its expressions have run, the same way as tables.
                    column.Values("IsDirty").Value = "True"
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' Predicate for List.Find that matches on the table name held in findString.
    ''' </summary>
    Public Function CompString(ByVal tableOb As DBObject) As Boolean
        Return tableOb.Name = findString
    End Function

    ''' <summary>
    ''' Merges the live schema of one table into tableLayout and returns the same instance. Columns
    ''' are added, refreshed or removed, and key, index, foreign key, description and width values
    ''' are set on each column.
    ''' </summary>
    Public Function PopulateTable(ByVal strTable As String, ByVal tableSchema As String, ByVal tableLayout As TableLayout) As TableLayout
        Dim strCurrentColumn As String
        Dim columnList As New Dictionary(Of String, String)
        Dim newColumns As New List(Of Dictionary(Of String, String))
        Dim colVals As Dictionary(Of String, String)
        Dim colIndex As Int16 = 0
        Dim columnInfo As New Dictionary(Of String, String)
        Dim columnIDs As New Dictionary(Of String, String)
        Dim keyFields As New Dictionary(Of String, String())
        Dim tableIndexes As New Dictionary(Of String, Index)

        Dim primaryKeys As New Dictionary(Of String, String)
        Dim bIsKey As Boolean
        Dim intRecordCount As Integer = 0
        Dim col As Column

        tableLayout.Name = strTable

        ' Set the Schema name so the schema object can bind initial by table
        databaseSchema.TableName = strTable
        databaseSchema.TableSchema = tableSchema

        ' Get schema for current table from database
        databaseSchema.PopulateTableInfo()
        databaseSchema.CheckIfView()
        columnInfo = databaseSchema.ColumnTypes
        ' Stored as "True" or "False", the strings that CreateDBLayoutTreeView compares against.
        tableLayout.Properties("IsView").Value = databaseSchema.IsView.ToString

        'Get foreign table information
        tableLayout.ForeignTables.Clear()
        For Each foreignTable() As String In databaseSchema.ForeignTables
            tableLayout.ForeignTables.Add(foreignTable)

        Next

        ' Get Column descriptions from extended properties table
        If Not databaseSchema.IsView Then
            columnIDs = databaseSchema.ColumnDescriptions

            ' Get primary key information
            primaryKeys = databaseSchema.PrimaryKeys
            keyFields = databaseSchema.ForeignKeys
            tableIndexes = databaseSchema.Indexes
        End If

        'For each column in the table 

        Try
            newColumns = databaseSchema.ColumnsList
            ' Compare new columns with original and add in any not already in the list

            For Each colVals In newColumns

                ' Compare Column to existing layout.  If it exists update, otherwise add to layout
                strCurrentColumn = colVals("COLUMN_NAME")

                bIsKey = False

                ' Add column
                columnList.Add(strCurrentColumn, strCurrentColumn)
                Dim columnExist As Boolean = False
                ' Linear search; colIndex ends at the matching column's position.
                colIndex = 0
                For Each ent As Column In tableLayout.Columns
                    If ent.Name = strCurrentColumn Then
                        columnExist = True
                        Exit For
                    End If
                    colIndex = colIndex + 1
                Next

                'Column does not exist, add it
                If Not columnExist Then
                    col = New Column
                    col.Ignore = False
                    col.Name = strCurrentColumn
                    ' Inserting at the count of columns processed so far keeps database order. For
                    ' example, with a layout of [A, C] and live columns A, B, C, A is matched, B
                    ' is inserted at 1, and the result is [A, B, C].
                    tableLayout.Columns.Insert(intRecordCount, col)
                    'Assign initial values
                    For Each de In colVals
                        If Not col.Values.ContainsKey(de.Key) Then
                            col.Values.Add(de.Key, New PropertyValue(de.Value, True))
                        Else
                            col.Values(de.Key).Value = de.Value
                        End If
                    Next
                    With col.Values
                        .Item("NETDataType").Value = columnInfo(strCurrentColumn)
                    End With
                Else

                    'Column exists, update values
                    col = tableLayout.Columns(colIndex)
                    If Not bIsKey Then
                        col.IsKey = False
                        col.IsForeignKey = False
                    End If
                    For Each value As String In colVals.Keys
                        If col.Values.ContainsKey(value) Then
                            ' Every schema key gets a fresh PropertyValue flagged True; properties
                            ' not returned by the schema, such as script results, are kept.
                            col.Values(value) = New PropertyValue(colVals(value), True)
                        Else
                            col.Values.Add(value, New PropertyValue(colVals(value), True))
                        End If
                    Next

                    'Now add in the native data type information
                    col.Values.Item("NETDataType").Value = columnInfo(strCurrentColumn)

                End If

                ' Normalises the nullable flag through ConvBool to "True" or "False".
                col.Values.Item("IS_NULLABLE").Value = ConvBool(col.Values.Item("IS_NULLABLE").Value).ToString
                ' Key status is reset, then set only from the primary key list, so a key removed
                ' in the database is cleared here.
                col.IsKey = False

                col.BaseDataType = databaseSchema.GetDataType(col.Values.Item("DATA_TYPE").Value)
                col.GenericType = databaseSchema.GetGenericColumnType(col.Values.Item("DATA_TYPE").Value)
                If primaryKeys.ContainsKey(strCurrentColumn) Then col.IsKey = True

                col.IsForeignKey = False
                ' Primary key columns are never marked as indexed, even when they appear in the
                ' index list.
                If tableIndexes.ContainsKey(strCurrentColumn) And col.IsKey = False Then
                    col.Values.Item("Index").Value = "true"
                Else
                    col.Values.Item("Index").Value = "false"
                End If
                If keyFields.ContainsKey(strCurrentColumn) Then
                    col.IsForeignKey = True
                    ' Each foreign key entry holds the schema, table, key and constraint name at
                    ' positions 0, 1, 2 and 3.
                    col.Values.Item("FKTABLE_NAME").Value = keyFields(strCurrentColumn)(1)
                    col.Values.Item("FTKEY").Value = keyFields(strCurrentColumn)(2)
                    col.Values.Item("FKConstraintName").Value = keyFields(strCurrentColumn)(3)
                    col.Values.Item("FKTableSchema").Value = keyFields(strCurrentColumn)(0)
                Else

                End If
                If columnIDs.ContainsKey(strCurrentColumn) Then col.Values.Item("Description").Value = columnIDs(strCurrentColumn)
                ' Width falls back from character length to numeric precision to "10". For
                ' example, a varchar(50) gives "50", and a column with neither value gives "10".
                If Not String.IsNullOrEmpty(colVals("CHARACTER_MAXIMUM_LENGTH")) Then
                    col.Values.Item("Width").Value = colVals("CHARACTER_MAXIMUM_LENGTH")
                Else
                    If Not String.IsNullOrEmpty(colVals("NUMERIC_PRECISION")) Then
                        col.Values.Item("Width").Value = colVals("NUMERIC_PRECISION")
                    Else
                        col.Values.Item("Width").Value = "10"
                    End If
                End If
                intRecordCount = intRecordCount + 1
            Next

            'Delete any remaining columns in tablelayout colllection
            Dim arr(0 To tableLayout.Columns.Count - 1) As Column

            tableLayout.Columns.CopyTo(arr)
            For Each col In arr
                ' Columns no longer in the database are dropped unless they are virtual fields,
                ' which exist only in the layout.
                If Not columnList.ContainsKey(col.Name) And
                    Not col.IsVirtualField Then
                    tableLayout.Columns.Remove(col)
                End If
            Next

        Finally

        End Try

        Return tableLayout
    End Function



#End Region


End Module
