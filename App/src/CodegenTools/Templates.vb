Imports System.ComponentModel

Namespace C3I.CodegenTools

    ''' <summary>
    ''' A template layout (.tld). Version 0 layouts keep one level in LayoutName, the templates and
    ''' Sections; UpgradeToVersion2 moves them into MainLevels.
    ''' </summary>
    <Serializable()>
    Public Class LayoutTemplate
        ''' <summary>
        ''' These three fields and Sections below are what UpgradeToVersion2 moves. GenerateCode
        ''' reads only MainLevels.
        ''' </summary>
        Public Property LayoutName As String
        Public Property PrefixTemplate As String
        Public Property PostFixTemplate As String
        ''' <summary>
        ''' After the upgrade the main level holds this same list object, not a copy.
        ''' </summary>
        Public Property Sections As New List(Of SectionTemplate)
        ''' <summary>
        ''' GenerateCode upgrades only when this is 0.
        ''' </summary>
        Public Property Version As Integer
        ''' <summary>
        ''' The initializer does not run on deserialization. The upgrade replaces this list anyway.
        ''' </summary>
        Public Property MainLevels As New List(Of MainLevelTemplate)
    End Class

    <Serializable()>
    Public Class MainLevelTemplate
        Public Property LayoutName As String
        Public Property PrefixTemplate As String
        Public Property PostFixTemplate As String
        Public Property Sections As New List(Of SectionTemplate)
    End Class

    <Serializable()>
    Public Class SectionTemplate
        Public Property Description As String
        Public Property PrefixTemplate As String
        Public Property PostFixTemplate As String
        Public Property Detail As String
        ''' <summary>
        ''' No initializer, so this may be Nothing. ConditionsHold then returns True.
        ''' </summary>
        Public Property Conditions As BindingList(Of Condition)
        ''' <summary>
        ''' SectionText treats a Nothing list as no details, so every column gets the section's
        ''' Detail.
        ''' </summary>
        Public Property DataTypes As New List(Of DataType)
    End Class

    ''' <summary>A detail of a section: the text one column gets when it matches.</summary>
    <Serializable()>
    Public Class DataType
        Public Property Description As String
        Public Property Template As String
        Public Property Type As String
        Public Property FieldType As String
        ''' <summary>
        ''' Details are tried in ascending Level. Within one level only the first that applies is
        ''' used.
        ''' </summary>
        Public Property Level As Integer
        ''' <summary>
        ''' 1 advances Ordinal, 2 stops the column's details, and 3 also stops the section's
        ''' columns. Any value above 3 acts like 2.
        ''' </summary>
        Public Property NextStep As Integer
        Public Property ScriptLogic As String
        Public Property EmptyField As Boolean
        ''' <summary>
        ''' Passed as anyOf, so one holding row is enough when set.
        ''' </summary>
        Public Property OrField As Boolean
        Public Property Conditions As BindingList(Of Condition)
    End Class

    ''' <summary>One row of a conditions grid: PropertyName Operator Value.</summary>
    <Serializable()>
    Public Class Condition
        Public Property PropertyName As String
        ''' <summary>
        ''' Bracketed because Operator is a keyword. GenerateCode knows "&lt;&gt;", "&gt;", "&lt;"
        ''' and "Contains" and treats anything else as equality.
        ''' </summary>
        Public Property [Operator] As String
        Public Property Value As String
    End Class

    <Serializable()>
    Public Class CheckListItems
    End Class

    ''' <summary>A generation file (.gpr): the values of the Generate Output page.</summary>
    <Serializable()>
    Public Class GenerateParameters
        ''' <summary>
        ''' The TableName entry lets LookUp resolve TableName to "" where no table is given.
        ''' </summary>
        Public Property Values As New Dictionary(Of String, String) From {{"TableName", ""}}
    End Class

    ''' <summary>Database layout settings (.dbs): flag captions, Python function code, field functions.</summary>
    <Serializable()>
    Public Class ConfigSettings
        Public Property PairValues As New Dictionary(Of String, String()) From {{"FunctionCode", {"FunctionCode", ""}}}
        Public Property FieldFunctions As New BindingList(Of PairValue)
        Public Property PropertyCustomizations As New BindingList(Of PairValue)
    End Class

    Public Class CodeGenException
        Inherits Exception

        ''' <summary>
        ''' inner may be Nothing, as GenerateCode passes when it raises its own errors.
        ''' </summary>
        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class Utils
        Public Shared Function LoadSerializedFile(ByVal fileName As String) As Object
            Using stream As New IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read)
                ' Returns whatever object graph the file holds, and callers cast it. Using closes
                ' the stream even when Deserialize throws.
                Return New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(stream)
            End Using
        End Function

        Public Shared Sub SaveSerializedFile(ByVal fileName As String, ByVal data As Object)
            ' FileMode.Create truncates an existing file before writing.
            Using stream As New IO.FileStream(fileName, IO.FileMode.Create, IO.FileAccess.Write)
                Call New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter().Serialize(stream, data)
            End Using
        End Sub
    End Class

End Namespace
