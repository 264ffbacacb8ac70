Imports System.Data.Common

Namespace C3I.CodegenTools

    ''' <summary>
    ''' Reads one database server's databases, tables and columns. A reader sets the connection
    ''' fields, then for each table TableName / TableSchema, PopulateTableInfo and CheckIfView, and
    ''' reads the results from the properties.
    ''' </summary>
    Public MustInherit Class DataSchema
        ''' <summary>
        ''' The ConnectionString property calls BuildConnectionString before returning this field,
        ''' so the field holds whatever that override last wrote.
        ''' </summary>
        Protected _ConnectionString As String
        Protected _Server As String
        Protected _DatabaseName As String
        Protected _UserID As String
        Protected _Password As String
        Protected _Port As String
        Protected _UseAuthentication As Boolean
        Protected _TableName As String
        Protected _TableSchema As String
        Protected _IsView As Boolean
        ''' <summary>
        ''' Starts as an empty string, so ProviderName gives "" rather than Nothing until a subclass
        ''' assigns it.
        ''' </summary>
        Protected _ProviderName As String = ""
        ''' <summary>
        ''' One reader and one SQL text are held per instance, not per call. Any override that uses
        ''' them replaces what an earlier call left there.
        ''' </summary>
        Protected reader As DbDataReader
        Protected strSQL As String
        ''' <summary>
        ''' Each collection here is created once with the object. The read-only properties below
        ''' hand out that same instance, so a caller holding one sees the changes of later Populate
        ''' calls. Clearing them between tables is up to the overrides.
        ''' </summary>
        Protected _columnTypes As New Dictionary(Of String, String)
        Protected _columnDescriptions As New Dictionary(Of String, String)
        Protected _primaryKeys As New Dictionary(Of String, String)
        Protected _foreignKeys As New Dictionary(Of String, String())
        ''' <summary>
        ''' Has the same element type as TableLayout.ForeignTables.
        ''' </summary>
        Protected _foreignTables As New List(Of String())
        Protected _indexes As New Dictionary(Of String, Index)
        Protected _columnsList As New List(Of Dictionary(Of String, String))

        ''' <summary>Built from the server, database and credentials each time it is read.</summary>
        Public ReadOnly Property ConnectionString As String
            Get
                ' Because the override runs on every read, setting Server, DatabaseName or a
                ' credential and then reading this property needs no separate build step.
                BuildConnectionString()
                Return _ConnectionString
            End Get
        End Property

        Public Property Server As String
            Get
                Return _Server
            End Get
            Set(ByVal value As String)
                _Server = value
            End Set
        End Property

        Public Property DatabaseName As String
            Get
                Return _DatabaseName
            End Get
            Set(ByVal value As String)
                _DatabaseName = value
            End Set
        End Property

        Public Property UserID As String
            Get
                Return _UserID
            End Get
            Set(ByVal value As String)
                _UserID = value
            End Set
        End Property

        Public Property Password As String
            Get
                Return _Password
            End Get
            Set(ByVal value As String)
                _Password = value
            End Set
        End Property

        Public Property Port As String
            Get
                Return _Port
            End Get
            Set(ByVal value As String)
                _Port = value
            End Set
        End Property

        Public Property UseAuthentication As Boolean
            Get
                Return _UseAuthentication
            End Get
            Set(ByVal value As Boolean)
                _UseAuthentication = value
            End Set
        End Property

        Public Property TableName As String
            Get
                Return _TableName
            End Get
            Set(ByVal value As String)
                _TableName = value
            End Set
        End Property

        Public Property TableSchema As String
            Get
                Return _TableSchema
            End Get
            Set(ByVal value As String)
                _TableSchema = value
            End Set
        End Property

        ''' <summary>
        ''' An auto-property with no protected backing field, so subclasses reach it only through
        ''' the property.
        ''' </summary>
        Public Property BuildEntities As Boolean

        ''' <summary>
        ''' Only subclasses can change the value. Until CheckIfView runs for the current TableName
        ''' and TableSchema, it holds False or whatever an earlier call left.
        ''' </summary>
        Public ReadOnly Property IsView As Boolean
            Get
                Return _IsView
            End Get
        End Property

        Public ReadOnly Property ProviderName As String
            Get
                Return _ProviderName
            End Get
        End Property

        Public ReadOnly Property ColumnTypes As Dictionary(Of String, String)
            Get
                Return _columnTypes
            End Get
        End Property

        Public ReadOnly Property ColumnDescriptions As Dictionary(Of String, String)
            Get
                Return _columnDescriptions
            End Get
        End Property

        Public ReadOnly Property PrimaryKeys As Dictionary(Of String, String)
            Get
                Return _primaryKeys
            End Get
        End Property

        ''' <summary>Column name to {schema, table, key column, constraint name} of the referenced table.</summary>
        Public ReadOnly Property ForeignKeys As Dictionary(Of String, String())
            Get
                Return _foreignKeys
            End Get
        End Property

        Public ReadOnly Property ForeignTables As List(Of String())
            Get
                Return _foreignTables
            End Get
        End Property

        Public ReadOnly Property Indexes As Dictionary(Of String, Index)
            Get
                Return _indexes
            End Get
        End Property

        Public ReadOnly Property ColumnsList As List(Of Dictionary(Of String, String))
            Get
                Return _columnsList
            End Get
        End Property

        ''' <summary>
        ''' The ConnectionString getter calls this. An override must leave its result in
        ''' _ConnectionString, the field that getter returns.
        ''' </summary>
        Public MustOverride Sub BuildConnectionString()
        Public MustOverride Sub PopulateTableInfo()
        Public MustOverride Sub PopulateDataTypes()
        Public MustOverride Sub PopulateDescriptions()
        Public MustOverride Sub PopulatePrimaryKeys()
        Public MustOverride Sub PopulateForeignKeys()
        Public MustOverride Sub PopulateFields()
        Public MustOverride Sub PopulateParameters()
        Public MustOverride Sub PopulateIndexes()
        Public MustOverride Sub CheckIfView()
        ''' <summary>
        ''' Each DBObject returned by GetTables and GetStoredProcedures carries a Name and Schema,
        ''' the pair a caller can set as TableName and TableSchema before the per-table calls.
        ''' </summary>
        Public MustOverride Function GetDatabases() As List(Of String)
        Public MustOverride Function GetTables() As List(Of DBObject)
        Public MustOverride Function GetStoredProcedures() As List(Of DBObject)
        Public MustOverride Function GetDataType(ByVal strNativeType As String) As String
        Public MustOverride Function GetGenericColumnType(ByVal strNativeType As String) As String
    End Class

End Namespace
