Imports System.Text
Imports System.Text.RegularExpressions

Namespace C3I.CodegenTools

    ''' <summary>
    ''' Writes code from a template layout and a database layout, as a generation file's Values
    ''' say: LoadTemplate, LoadDatabaseStructure, then GenerateOutput.
    ''' </summary>
    Public Class GenerateCode
        ''' <summary>
        ''' Must be set before any other call. Parameter, IsSet, ModifyProperty and LookUp all read
        ''' its Values, and a Nothing here throws NullReferenceException.
        ''' </summary>
        Public Property GenerateParameters As GenerateParameters
        ''' <summary>Python function code, executed once before the details' logic is evaluated.</summary>
        Public Property ScriptLogic As String

        ''' <summary>
        ''' LoadTemplate fills this and LoadDatabaseStructure fills _database. GenerateOutput reads
        ''' both, so both loads must come first.
        ''' </summary>
        Private _template As LayoutTemplate
        Private _database As DatabaseStructure
        ''' <summary>
        ''' A new engine is made on each GenerateOutput, so functions and globals from an earlier
        ''' run do not carry over.
        ''' </summary>
        Private _engine As PythonEngine
        ''' <summary>
        ''' Reset to 0 at the start of each section and raised when an applied detail has NextStep
        ''' 1. LookUp returns it for the name Ordinal.
        ''' </summary>
        Private _ordinal As Integer

        ''' <summary>
        ''' The indexer adds a missing key or replaces an existing one. The change shows in every
        ''' later Parameter, IsSet and LookUp, for example an OutputFile set before GenerateOutput.
        ''' </summary>
        Public Sub ModifyProperty(ByVal propertyName As String, ByVal value As String)
            GenerateParameters.Values(propertyName) = value
        End Sub

        Public Sub LoadTemplate(ByVal fileName As String)
            If fileName = "" Then fileName = Parameter("TemplateFile")
            _template = CType(LoadFile(fileName, "template"), LayoutTemplate)
            ' Only version 0 is upgraded. A layout with any other version is used as stored, so
            ' its MainLevels must already be filled. CType throws InvalidCastException if the file
            ' holds another type.
            If _template.Version = 0 Then UpgradeToVersion2(_template)
        End Sub

        Public Sub LoadDatabaseStructure(ByVal fileName As String)
            If fileName = "" Then fileName = Parameter("DatabaseFile")
            Dim server As DatabaseServer = CType(LoadFile(fileName, "database"), DatabaseServer)
            Dim databaseName As String = Parameter("DatabaseName")
            ' On failure TryGetValue leaves _database as Nothing and the exception stops the load,
            ' so a missing name never reaches GenerateOutput.
            If Not server.Databases.TryGetValue(databaseName, _database) Then
                Throw New CodeGenException("Database " & databaseName & " is not in database file " & fileName, Nothing)
            End If
        End Sub

        Public Sub GenerateOutput()
            _engine = New PythonEngine()
            ' The script runs once, before any table, so every function it defines is there for
            ' each detail's logic evaluated later in this run.
            _engine.Execute(ScriptLogic)
            Dim directory As String = Parameter("OutputDirectory")
            ' With an empty OutputDirectory nothing is created. Path.Combine below then returns
            ' the file name alone, so output lands relative to the current directory.
            If directory <> "" Then IO.Directory.CreateDirectory(directory)

            If IsSet("BuildSingleFile") Then
                ' In root-once mode the prefixes and postfixes are written once, with no table.
                ' Their placeholders resolve only against Ordinal, the generation values and the
                ' dates. TableName becomes "" from the default entry in GenerateParameters.Values.
                Dim rootOnce As Boolean = IsSet("BuildRootOnce")
                Dim text As New StringBuilder
                If rootOnce Then
                    For Each mainLevel As MainLevelTemplate In _template.MainLevels
                        text.Append(ReplaceNames(mainLevel.PrefixTemplate, Nothing, Nothing))
                    Next
                End If
                For Each table As TableLayout In SelectedTables()
                    text.Append(TableText(table, Not rootOnce))
                Next
                If rootOnce Then
                    For Each mainLevel As MainLevelTemplate In _template.MainLevels
                        text.Append(ReplaceNames(mainLevel.PostFixTemplate, Nothing, Nothing))
                    Next
                End If
                ' The file name is resolved without a table, so a table placeholder in OutputFile
                ' gives the generation value or stays as written.
                IO.File.WriteAllText(IO.Path.Combine(directory, ReplaceNames(Parameter("OutputFile"), Nothing, Nothing)), text.ToString)
            Else
                For Each table As TableLayout In SelectedTables()
                    ' OutputFile is resolved per table. For example, "<#TableName#>.vb" writes
                    ' Customer.vb for table Customer. Without a placeholder every table writes the
                    ' same path, and the last one written is what remains.
                    IO.File.WriteAllText(IO.Path.Combine(directory, ReplaceNames(Parameter("OutputFile"), Nothing, table)), TableText(table, True))
                Next
            End If
        End Sub

        Private Function LoadFile(ByVal fileName As String, ByVal kind As String) As Object
            ' A missing file gives a CodeGenException naming the kind. Errors from reading or
            ' deserializing an existing file pass up unchanged.
            If Not IO.File.Exists(fileName) Then
                Throw New CodeGenException("Can't find " & kind & " file " & fileName, Nothing)
            End If
            Return Utils.LoadSerializedFile(fileName)
        End Function

        Private Function Parameter(ByVal name As String) As String
            Dim value As String = Nothing
            GenerateParameters.Values.TryGetValue(name, value)
            ' A missing key or a Nothing value gives "". IsSet on an unknown name is therefore
            ' False (ConvBool of "") instead of an exception.
            Return If(value, "")
        End Function

        Private Function IsSet(ByVal name As String) As Boolean
            Return ConvBool(Parameter(name))
        End Function

        ''' <summary>The tables Process and CheckedItems choose, less those marked IgnoreTable.</summary>
        Private Function SelectedTables() As List(Of TableLayout)
            ' Pipe-separated names with empty entries dropped, so "A||B" gives A and B. An empty
            ' parameter gives an empty list, which turns the filter below off.
            Dim checkedNames As New List(Of String)(Parameter("CheckedItems").Split({"|"c}, StringSplitOptions.RemoveEmptyEntries))
            Dim process As String = Parameter("Process")
            Dim tables As New List(Of TableLayout)
            For Each table As TableLayout In _database.TableLayouts.Values
                Dim isView As Boolean = ConvBool(TableProperty(table, "IsView"))
                Dim wanted As Boolean
                Select Case process
                    Case "All Tables"
                        wanted = Not isView
                    Case "All Views"
                        wanted = isView
                    Case "Single Table or View"
                        ' Compares against table.Name, not the dictionary key, with a
                        ' case-sensitive equality.
                        wanted = table.Name = Parameter("TableName")
                    ' An unknown or empty Process takes every table and view.
                    Case Else
                        wanted = True
                End Select
                ' CheckedItems narrows every mode but Single. For example, "All Tables" with
                ' "Orders|Customers" yields only those two, and only if neither is a view.
                If wanted AndAlso process <> "Single Table or View" AndAlso checkedNames.Count > 0 Then
                    wanted = checkedNames.Contains(table.Name)
                End If
                ' IgnoreTable drops a table in every mode, even when it was named alone.
                If wanted AndAlso Not ConvBool(TableProperty(table, "IgnoreTable")) Then tables.Add(table)
            Next
            Return tables
        End Function

        Private Shared Function TableProperty(ByVal table As TableLayout, ByVal name As String) As String
            Dim value As PropertyValue = Nothing
            ' A missing name or a Nothing value gives "", so ConvBool never receives Nothing from
            ' here.
            If table.Properties.TryGetValue(name, value) AndAlso value.Value IsNot Nothing Then Return value.Value
            Return ""
        End Function

        ''' <summary>The text of one table: each main level with its sections, the root templates when withRoot.</summary>
        Private Function TableText(ByVal table As TableLayout, ByVal withRoot As Boolean) As String
            Dim text As New StringBuilder
            For Each mainLevel As MainLevelTemplate In _template.MainLevels
                If withRoot Then text.Append(ReplaceNames(mainLevel.PrefixTemplate, Nothing, table))
                For Each section As SectionTemplate In mainLevel.Sections
                    ' Section conditions get no column and anyOf False. All rows must hold, and
                    ' names resolve against the table, Ordinal and the generation values.
                    If ConditionsHold(section.Conditions, False, Nothing, table) Then text.Append(SectionText(section, table))
                Next
                If withRoot Then text.Append(ReplaceNames(mainLevel.PostFixTemplate, Nothing, table))
            Next
            Return text.ToString
        End Function

        Private Function SectionText(ByVal section As SectionTemplate, ByVal table As TableLayout) As String
            Dim text As New StringBuilder(ReplaceNames(section.PrefixTemplate, Nothing, table))
            Dim details As New List(Of DataType)
            ' Sorting by Level lets the loop below treat details of one level as alternatives.
            ' OrderBy is stable, so details with an equal level keep their template order.
            If section.DataTypes IsNot Nothing Then details = section.DataTypes.OrderBy(Function(detail) detail.Level).ToList
            _ordinal = 0
            For Each column As Column In table.Columns
                ' Ignored columns produce no text and do not advance Ordinal.
                If column.Ignore Then Continue For
                Dim applied As Boolean = False
                Dim nextStep As Integer = 0
                Dim doneLevel As Integer = Integer.MinValue
                For Each detail As DataType In details
                    ' Only the first detail that applies at a level is used. With levels 1, 1, 2,
                    ' a column matching both level-1 details gets the first one's text, and the
                    ' level-2 detail is still tried.
                    If applied AndAlso detail.Level = doneLevel Then Continue For
                    If Not DetailApplies(detail, column, table) Then Continue For
                    applied = True
                    doneLevel = detail.Level
                    ' An EmptyField detail still counts as applied. It writes nothing but
                    ' suppresses the section's Detail fallback for this column.
                    If Not detail.EmptyField Then text.Append(ReplaceNames(detail.Template, column, table))
                    ' nextStep keeps the value of the last applied detail and stays 0 if none
                    ' applied. At 1 it advances Ordinal and the loop goes on. At 2 or more it
                    ' stops this column's details.
                    nextStep = detail.NextStep
                    If nextStep = 1 Then _ordinal += 1
                    If nextStep >= 2 Then Exit For
                Next
                If Not applied Then text.Append(ReplaceNames(section.Detail, column, table))
                ' NextStep 3 also ends the section's columns. The postfix below is still appended.
                If nextStep = 3 Then Exit For
            Next
            text.Append(ReplaceNames(section.PostFixTemplate, Nothing, table))
            Return text.ToString
        End Function

        Private Function DetailApplies(ByVal detail As DataType, ByVal column As Column, ByVal table As TableLayout) As Boolean
            ' The cheap type and field checks run first, so the Python logic is evaluated only for
            ' columns that pass them.
            If Not TypeMatches(detail.Type, column) OrElse Not FieldTypeMatches(detail.FieldType, column) Then Return False
            If Not ConditionsHold(detail.Conditions, detail.OrField, column, table) Then Return False
            If String.IsNullOrWhiteSpace(detail.ScriptLogic) Then Return True
            SetColumnGlobals(_engine, column)
            _engine.Globals("tableLayout") = table
            ' Wrapping in bool() accepts any Python result by truthiness. A blank Width reaches
            ' Python as the integer 0 through GetValue, so logic of just "Width" is False for it.
            Return CBool(_engine.Evaluate("bool(" & detail.ScriptLogic & ")"))
        End Function

        Private Shared Function TypeMatches(ByVal type As String, ByVal column As Column) As Boolean
            If String.IsNullOrEmpty(type) OrElse type = "Any Data Type" Then Return True
            ' Matches the generic type or the DATA_TYPE value, ignoring case. Values must hold
            ' DATA_TYPE, or the indexer throws KeyNotFoundException.
            Return String.Equals(type, column.GenericType, StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(type, column.Values("DATA_TYPE").Value, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function FieldTypeMatches(ByVal fieldType As String, ByVal column As Column) As Boolean
            Select Case fieldType
                Case "All fields except primary keys"
                    Return Not column.IsKey
                Case "Primary keys only"
                    Return column.IsKey
                Case "Foreign keys only"
                    Return column.IsForeignKey
                Case "Associations"
                    Return ConvBool(column.Values("IsAssociation").Value)
                Case "Virtual fields"
                    Return column.IsVirtualField
                ' A Nothing or unrecognised field type places no restriction.
                Case Else
                    Return True
            End Select
        End Function

        ''' <summary>All rows hold, or any of them when anyOf; rows with no property name are left out.</summary>
        Private Function ConditionsHold(ByVal conditions As IEnumerable(Of Condition), ByVal anyOf As Boolean, ByVal column As Column, ByVal table As TableLayout) As Boolean
            If conditions Is Nothing Then Return True
            Dim rows As List(Of Condition) = conditions.Where(Function(row) Not String.IsNullOrEmpty(row.PropertyName)).ToList
            ' Needed for anyOf: Any over an empty list is False, but a detail with only blank rows
            ' must still apply.
            If rows.Count = 0 Then Return True
            If anyOf Then Return rows.Any(Function(row) ConditionHolds(row, column, table))
            Return rows.All(Function(row) ConditionHolds(row, column, table))
        End Function

        Private Function ConditionHolds(ByVal row As Condition, ByVal column As Column, ByVal table As TableLayout) As Boolean
            ' An unknown name or a Nothing value compares as "".
            Dim actual As String = If(LookUp(row.PropertyName, column, table), "")
            Dim expected As String = If(row.Value, "")
            Dim order As Integer
            If IsNumeric(actual) AndAlso IsNumeric(expected) Then
                ' Numbers compare by value: "10" > "9" holds here, while the text comparison below
                ' would put "10" first.
                order = CDbl(actual).CompareTo(CDbl(expected))
            Else
                order = String.Compare(actual, expected, StringComparison.OrdinalIgnoreCase)
            End If
            Select Case row.Operator
                Case "<>"
                    Return order <> 0
                Case ">"
                    Return order > 0
                Case "<"
                    Return order < 0
                Case "Contains"
                    ' Uses the raw texts, not the order. An empty expected value is contained in
                    ' every actual value.
                    Return actual.IndexOf(expected, StringComparison.OrdinalIgnoreCase) >= 0
                ' Covers "=" and any other or Nothing operator.
                Case Else
                    Return order = 0
            End Select
        End Function

        ''' <summary>
        ''' The value of a name: the column's (FieldName, then its Values), the table's (TableName,
        ''' then its Properties), Ordinal, the generation file's Values, then the date; Nothing
        ''' where none has it.
        ''' </summary>
        Private Function LookUp(ByVal name As String, ByVal column As Column, ByVal table As TableLayout) As String
            Dim value As PropertyValue = Nothing
            If column IsNot Nothing Then
                If name = "FieldName" Then Return column.Name
                ' A column value that exists but is Nothing returns Nothing here. The table and
                ' later sources are not consulted, and ReplaceNames leaves the placeholder as
                ' written.
                If column.Values.TryGetValue(name, value) Then Return value.Value
            End If
            If table IsNot Nothing Then
                If name = "TableName" Then Return table.Name
                If table.Properties.TryGetValue(name, value) Then Return value.Value
            End If
            If name = "Ordinal" Then Return _ordinal.ToString
            Dim parameterValue As String = Nothing
            ' GenerateParameters.Values always starts with a TableName entry of "", so with no
            ' table <#TableName#> becomes empty instead of staying as written.
            If GenerateParameters.Values.TryGetValue(name, parameterValue) Then Return parameterValue
            If name = "ShortDateTime" Then Return Now.ToShortDateString
            ' Both date forms use the current culture and the time of each replacement.
            If name = "LongDateTime" Then Return Now.ToString
            Return Nothing
        End Function

        Private Function ReplaceNames(ByVal template As String, ByVal column As Column, ByVal table As TableLayout) As String
            If template Is Nothing Then Return ""
            ' The lazy match takes each placeholder alone: "<#A#>x<#B#>" yields A and B. Since "."
            ' does not match a newline, a placeholder cannot span lines. Unknown names keep their
            ' markers.
            Return Regex.Replace(template, "<#(.+?)#>",
                                 Function(found) If(LookUp(found.Groups(1).Value, column, table), found.Value))
        End Function
    End Class

End Namespace
