Imports System.ComponentModel

Namespace C3I.CodegenTools

    ''' <summary>
    ''' One value of a column or table. The flag tells whether the value was read from the database
    ''' server (True) or set by a field function (False).
    ''' </summary>
    <Serializable()>
    Public Class PropertyValue
        ''' <summary>
        ''' Set only by the constructor. As a field of a Serializable class it is written to and
        ''' read back from the layout file with the value.
        ''' </summary>
        Private _fromDatabase As Boolean

        Public Sub New(ByVal value As String, ByVal fromDatabase As Boolean)
            Me.Value = value
            _fromDatabase = fromDatabase
        End Sub

        ''' <summary>
        ''' May be Nothing. TableProperty maps that to "", while LookUp passes it on.
        ''' </summary>
        Public Property Value As String

        ''' <summary>An empty value for each name.</summary>
        Friend Shared Function Blank(ByVal names As IEnumerable(Of String)) As Dictionary(Of String, PropertyValue)
            ' Each call builds new objects, so every column or table gets its own values. The keys
            ' compare case-sensitively, and a repeated name in the list makes ToDictionary throw
            ' ArgumentException.
            Return names.ToDictionary(Function(name) name, Function(name) New PropertyValue("", False))
        End Function
    End Class

    ''' <summary>
    ''' One row of the settings grids: a field function (PropertyID, Type Table/Field, Python
    ''' expression in Value, Custom All/New only/Existing) or a property customization.
    ''' </summary>
    <Serializable()>
    Public Class PairValue
        Public Property PropertyID As String
        Public Property Type As String
        Public Property Value As String
        Public Property Custom As String
    End Class

    <Serializable()>
    Public Class Column
        ''' <summary>The keys the column pages (tabColumnInfo, tabColumnInfo2) show, plus FKTableSchema.</summary>
        Public Shared ReadOnly ValueNames() As String = {
            "AssociationType", "FKDirectStatement", "FKPopulateLocal", "Flag1", "Flag2", "Flag3", "Flag4", "Flag5",
            "Flag6", "Flag7", "Flag8", "Flag9", "Flag10", "Flag11", "Flag12", "Flag13", "Flag14", "Flag15", "Flag16",
            "Flag17", "Flag18", "Flag19", "Flag20", "Index", "IsAssociation", "ISIDENTITY", "AltFieldName",
            "Description", "COLLATION_NAME", "COLUMN_DEFAULT", "DATA_TYPE", "DefaultValue", "FKDropDownEmptyMessage",
            "FKConstraintName", "FKDataSource", "FKPopulateLocalField", "FKSelectMethod", "FKTABLE_NAME", "FixedName",
            "FKTFieldNameAlias", "FKTNetDataType", "FTKEY", "FKTFieldName", "FKTABLE_ALIAS", "FKTableSchema", "Format",
            "Format2", "IS_NULLABLE", "Message", "NETDataType", "NUMERIC_PRECISION", "NUMERIC_SCALE",
            "ORDINAL_POSITION", "Validation1", "Validation2", "ValidationMessage", "Width", "MultiLine", "MultiLine2",
            "MultiLine3", "CharRows", "CharRows2", "CharRows3", "CharWidth", "CharWidth2", "CharWidth3", "ControlType",
            "Custom1", "Custom2", "Custom3", "Custom4", "PixelHeight", "PixelHeight2", "PixelHeight3", "PixelWidth",
            "PixelWidth2", "PixelWidth3", "Snippet1", "Snippet2", "TabStop", "XCoord", "XCoord2", "XCoord3", "YCoord",
            "YCoord2", "YCoord3"}

        Public Property Name As String
        ''' <summary>
        ''' The initializer gives new columns every name in ValueNames, which SetColumnGlobals and
        ''' TypeMatches index directly. BinaryFormatter runs no initializers, so a deserialized
        ''' column has only the keys stored in its file.
        ''' </summary>
        Public Property Values As Dictionary(Of String, PropertyValue) = PropertyValue.Blank(ValueNames)
        ''' <summary>
        ''' FieldTypeMatches reads this and the next two flags, and SectionText skips a column with
        ''' Ignore set.
        ''' </summary>
        Public Property IsKey As Boolean
        Public Property IsForeignKey As Boolean
        Public Property IsVirtualField As Boolean
        Public Property Ignore As Boolean
        Public Property BaseDataType As String
        Public Property GenericType As String
        Public Property NativeFieldType As String
    End Class

    <Serializable()>
    Public Class TableLayout
        ''' <summary>The keys the table pages (tabTableTabPage1, tabTableTabPage2) show, plus IsView.</summary>
        Public Shared ReadOnly PropertyNames() As String = {
            "TableSchema", "IsView", "IgnoreTable", "TableFlag1", "TableFlag2", "TableFlag3", "TableFlag4", "TableFlag5",
            "TableFlag6", "TableFlag7", "TableFlag8", "TableFlag9", "TableFlag10", "TableFlag11", "TableFlag12",
            "TableFlag13", "TableFlag14", "TableFlag15", "TableFlag16", "TableFlag17", "TableFlag18", "TableFlag19",
            "TableFlag20", "TableAltName", "TableAltNameB", "TableMessage1", "TableMessage2", "TableMessage3",
            "TableMessage4", "SQLFromStatement", "SQLSelectFields", "SelectSQL", "TableBLClassName",
            "TableBLClassNamespace", "TableClassName", "TableClassNamespace", "TablePixelHeight", "TablePixelHeight2",
            "TablePixelWidth", "TablePixelWidth2", "TableRowCount", "TableSnippet1", "TableSnippet2", "TableXCoord",
            "TableXCoord2", "TableYCoord", "TableYCoord2"}

        Public Property Name As String
        ''' <summary>
        ''' GenerateCode reads IsView and IgnoreTable from here through ConvBool. A missing key or
        ''' Nothing value counts as False there.
        ''' </summary>
        Public Property Properties As Dictionary(Of String, PropertyValue) = PropertyValue.Blank(PropertyNames)
        ''' <summary>
        ''' The list order is the order in which SectionText writes the columns.
        ''' </summary>
        Public Property Columns As New List(Of Column)
        Public Property ForeignTables As New List(Of String())
    End Class

    <Serializable()>
    Public Class Index
        Public Property Name As String
        Public Property IsUnique As Boolean
    End Class

    ''' <summary>A table or view as a schema reader lists it.</summary>
    Public Class DBObject
        Public Property Name As String
        Public Property Schema As String
    End Class

    <Serializable()>
    Public Class DatabaseStructure
        Public Property Name As String
        Public Property ConnectionString As String
        Public Property Server As String
        ''' <summary>
        ''' GenerateCode walks only the Values. Its Single mode compares each layout's Name, not the
        ''' key.
        ''' </summary>
        Public Property TableLayouts As New Dictionary(Of String, TableLayout)
    End Class

    <Serializable()>
    Public Class DatabaseServer
        Public Property Name As String
        Public Property DatabaseType As String
        Public Property UserName As String
        Public Property Password As String
        Public Property UseNTAuthentication As Boolean
        Public Property Port As String
        ''' <summary>
        ''' LoadDatabaseStructure looks up the DatabaseName generation value among these keys.
        ''' </summary>
        Public Property Databases As New Dictionary(Of String, DatabaseStructure)
    End Class

End Namespace
