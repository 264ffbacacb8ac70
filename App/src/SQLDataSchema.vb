Imports C3I.CodegenTools
Imports System.Data.SqlClient

''' <summary>
''' SQL Server implementation of DataSchema, the twin of MySQLDataSchema. PopulateTableInfo opens
''' one connection and reads the table's types, keys, fields, descriptions, indexes and the tables
''' that refer to it.
''' </summary>
Public Class SQLDataSchema
    Inherits DataSchema

    Private cmd As SqlCommand
    Private conn As SqlConnection

    Public Sub New()
        _ProviderName = "System.Data.SqlClient"
    End Sub

    Public Overrides Sub BuildConnectionString()
        Dim builder As New SqlConnectionStringBuilder
        ' SQL Server takes the port after a comma in the data source. For example, server "db1"
        ' with port "1433" gives "db1,1433", and an empty port leaves just "db1".
        builder.DataSource = _Server & If(String.IsNullOrEmpty(_Port), "", "," & _Port)
        ' With no database name the catalog is left unset, so the connection opens in the login's
        ' default database.
        If Not String.IsNullOrEmpty(_DatabaseName) Then builder.InitialCatalog = _DatabaseName
        ' Integrated security uses the Windows login and sets no user ID or password. Otherwise a
        ' null user or password becomes "", so the builder is never given Nothing.
        If _UseAuthentication Then
            builder.IntegratedSecurity = True
        Else
            builder.UserID = If(_UserID, "")
            builder.Password = If(_Password, "")
        End If
        _ConnectionString = builder.ConnectionString
    End Sub

    Public Overrides Sub PopulateTableInfo()
        conn = New SqlConnection(ConnectionString)
        ' One connection serves all seven reads. Each step closes its reader before the next step
        ' runs, because a SqlConnection without MARS allows only one open reader at a time.
        conn.Open()
        Try
            PopulateDataTypes()
            PopulatePrimaryKeys()
            PopulateForeignKeys()
            PopulateFields()
            PopulateDescriptions()
            PopulateIndexes()
            PopulateForeignTables()
        Finally
            ' The connection is closed even when a step throws. Steps that already finished keep
            ' the collections they filled, since each step clears only its own collection.
            conn.Close()
        End Try
    End Sub

    ''' <summary>A command on the open connection with the table's schema and name as parameters.</summary>
    Private Function TableCommand(ByVal sql As String) As SqlCommand
        cmd = New SqlCommand(sql, conn)
        ' A table with no schema is read from dbo.
        cmd.Parameters.AddWithValue("@schema", If(_TableSchema, "dbo"))
        cmd.Parameters.AddWithValue("@table", _TableName)
        ' @object is the quoted two-part name that OBJECT_ID resolves in the queries on the sys
        ' views. For example, schema "dbo" and table "Order Lines" give "[dbo].[Order Lines]".
        cmd.Parameters.AddWithValue("@object", QuotedName(If(_TableSchema, "dbo")) & "." & QuotedName(_TableName))
        Return cmd
    End Function

    Private Shared Function QuotedName(ByVal name As String) As String
        ' A closing bracket inside the name is doubled so it can't end the quoted identifier
        ' early, e.g. "a]b" becomes "[a]]b]".
        Return "[" & name.Replace("]", "]]") & "]"
    End Function

    Public Overrides Sub PopulateDataTypes()
        ' A table name can't be a parameter in a FROM clause, so it is quoted into the SQL. TOP 1
        ' keeps the read small. The types come from the result's metadata, so they are found even
        ' when the table has no rows.
        reader = TableCommand("select top 1 * from " & QuotedName(If(_TableSchema, "dbo")) & "." & QuotedName(_TableName)).ExecuteReader()
        _columnTypes.Clear()
        For nF As Integer = 0 To reader.FieldCount - 1
            ' Keys are column names and values are .NET type names such as "Int32" or "String".
            _columnTypes.Add(reader.GetName(nF), reader.GetFieldType(nF).Name)
        Next
        reader.Close()
    End Sub

    Public Overrides Sub PopulateDescriptions()
        ' ep.value is sql_variant, so it is cast to nvarchar for GetString. Joining minor_id to
        ' column_id keeps only column descriptions; a table-level description has minor_id 0 and
        ' matches no column.
        reader = TableCommand("SELECT c.name, CAST(ep.value AS nvarchar(4000)) FROM sys.extended_properties ep " &
                              "JOIN sys.columns c ON ep.major_id = c.object_id AND ep.minor_id = c.column_id " &
                              "WHERE ep.name = 'MS_Description' AND ep.major_id = OBJECT_ID(@object)").ExecuteReader()
        _columnDescriptions.Clear()
        While reader.Read()
            ' The indexer is used rather than Add, so a repeated column name keeps the last
            ' description instead of throwing.
            _columnDescriptions(reader.GetString(0)) = reader.GetString(1)
        End While
        reader.Close()
    End Sub

    Public Overrides Sub PopulatePrimaryKeys()
        ' Matching the constraint schema as well as its name keeps same-named constraints in other
        ' schemas apart.
        reader = TableCommand("SELECT k.COLUMN_NAME FROM INFORMATION_SCHEMA.TABLE_CONSTRAINTS t " &
                              "JOIN INFORMATION_SCHEMA.KEY_COLUMN_USAGE k ON k.CONSTRAINT_NAME = t.CONSTRAINT_NAME AND k.CONSTRAINT_SCHEMA = t.CONSTRAINT_SCHEMA " &
                              "WHERE t.CONSTRAINT_TYPE = 'PRIMARY KEY' AND t.TABLE_SCHEMA = @schema AND t.TABLE_NAME = @table").ExecuteReader()
        _primaryKeys.Clear()
        While reader.Read()
            ' Key and value are both the column name. A table without a primary key leaves the
            ' dictionary empty.
            _primaryKeys.Add(reader.GetString(0), reader.GetString(0))
        End While
        reader.Close()
    End Sub

    ''' <summary>
    ''' Each row pairs a referencing column (k) with the referenced column (u) at the same
    ''' ORDINAL_POSITION, so a two-column key gives two rows. Filtering on k gives this table's
    ''' outgoing keys, and filtering on u gives the tables that point at it.
    ''' </summary>
    Private Const ForeignKeySQL As String =
        "SELECT k.COLUMN_NAME, u.TABLE_SCHEMA, u.TABLE_NAME, u.COLUMN_NAME, r.CONSTRAINT_NAME, k.TABLE_SCHEMA, k.TABLE_NAME " &
        "FROM INFORMATION_SCHEMA.REFERENTIAL_CONSTRAINTS r " &
        "JOIN INFORMATION_SCHEMA.KEY_COLUMN_USAGE k ON k.CONSTRAINT_NAME = r.CONSTRAINT_NAME AND k.CONSTRAINT_SCHEMA = r.CONSTRAINT_SCHEMA " &
        "JOIN INFORMATION_SCHEMA.KEY_COLUMN_USAGE u ON u.CONSTRAINT_NAME = r.UNIQUE_CONSTRAINT_NAME AND u.CONSTRAINT_SCHEMA = r.UNIQUE_CONSTRAINT_SCHEMA AND u.ORDINAL_POSITION = k.ORDINAL_POSITION "

    ''' <summary>Each foreign key column with {schema, table, key column, constraint} of the table it refers to.</summary>
    Public Overrides Sub PopulateForeignKeys()
        reader = TableCommand(ForeignKeySQL & "WHERE k.TABLE_SCHEMA = @schema AND k.TABLE_NAME = @table").ExecuteReader()
        _foreignKeys.Clear()
        While reader.Read()
            ' A column that belongs to more than one foreign key keeps only the first row read.
            If Not _foreignKeys.ContainsKey(reader.GetString(0)) Then
                _foreignKeys.Add(reader.GetString(0), {reader.GetString(1), reader.GetString(2), reader.GetString(3), reader.GetString(4)})
            End If
        End While
        reader.Close()
    End Sub

    ''' <summary>The tables that refer to this one: {schema, table, column, constraint} each.</summary>
    Private Sub PopulateForeignTables()
        reader = TableCommand(ForeignKeySQL & "WHERE u.TABLE_SCHEMA = @schema AND u.TABLE_NAME = @table").ExecuteReader()
        _foreignTables.Clear()
        While reader.Read()
            ' Each row read is added, so a composite key from one referring table gives one entry
            ' per column.
            _foreignTables.Add({reader.GetString(5), reader.GetString(6), reader.GetString(0), reader.GetString(4)})
        End While
        reader.Close()
    End Sub

    Public Overrides Sub PopulateFields()
        ' ISIDENTITY turns the COLUMNPROPERTY result into the text "True" or "False". The ORDER BY
        ' keeps the columns in table order.
        reader = TableCommand("SELECT COLUMN_NAME, ORDINAL_POSITION, DATA_TYPE, CHARACTER_MAXIMUM_LENGTH, NUMERIC_PRECISION, NUMERIC_SCALE, " &
                              "COLLATION_NAME, COLUMN_DEFAULT, IS_NULLABLE, " &
                              "CASE COLUMNPROPERTY(OBJECT_ID(@object), COLUMN_NAME, 'IsIdentity') WHEN 1 THEN 'True' ELSE 'False' END AS ISIDENTITY " &
                              "FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_SCHEMA = @schema AND TABLE_NAME = @table ORDER BY ORDINAL_POSITION").ExecuteReader()
        _columnsList.Clear()
        While reader.Read()
            Dim newItem As New Dictionary(Of String, String)
            For nF As Integer = 0 To reader.FieldCount - 1
                ' Every value is kept as a string under its result column name. DBNull becomes "",
                ' as with CHARACTER_MAXIMUM_LENGTH on an int column.
                newItem.Add(reader.GetName(nF), reader.GetValue(nF).ToString())
            Next
            _columnsList.Add(newItem)
        End While
        reader.Close()
    End Sub

    Public Overrides Sub PopulateIndexes()
        reader = TableCommand("SELECT c.name, i.name, i.is_unique FROM sys.indexes i " &
                              "JOIN sys.index_columns ic ON ic.object_id = i.object_id AND ic.index_id = i.index_id " &
                              "JOIN sys.columns c ON c.object_id = ic.object_id AND c.column_id = ic.column_id " &
                              "WHERE i.object_id = OBJECT_ID(@object)").ExecuteReader()
        _indexes.Clear()
        While reader.Read()
            ' A column in several indexes keeps only the first row read. The query has no ORDER
            ' BY, so which index that is isn't fixed.
            If Not _indexes.ContainsKey(reader.GetString(0)) Then
                _indexes.Add(reader.GetString(0), New Index With {.Name = reader.GetString(1), .IsUnique = reader.GetBoolean(2)})
            End If
        End While
        reader.Close()
    End Sub

    Public Overrides Sub PopulateParameters()

    End Sub

    Public Overrides Function GetDatabases() As List(Of String)
        ' database_id above 4 leaves out the system databases master, tempdb, model and msdb.
        Return ReadRows("SELECT name FROM sys.databases WHERE database_id > 4 ORDER BY name", Function(row) row.GetString(0))
    End Function

    Public Overrides Function GetTables() As List(Of DBObject)
        ' INFORMATION_SCHEMA.TABLES lists views as well, so views appear here alongside tables.
        Return ReadRows("SELECT TABLE_NAME, TABLE_SCHEMA FROM INFORMATION_SCHEMA.TABLES ORDER BY TABLE_NAME",
                        Function(row) New DBObject With {.Name = row.GetString(0), .Schema = row.GetString(1)})
    End Function

    ''' <summary>Each row of a query on a connection of its own, made into an item.</summary>
    Private Function ReadRows(Of T)(ByVal sql As String, ByVal item As Func(Of SqlDataReader, T)) As List(Of T)
        Dim rows As New List(Of T)
        ' ReadRows opens its own connection instead of using conn, so it can run before any table
        ' is chosen. The Using blocks close the reader and then the connection even when the item
        ' function throws.
        Using connection As New SqlConnection(ConnectionString)
            connection.Open()
            Using sqlReader As SqlDataReader = New SqlCommand(sql, connection).ExecuteReader()
                While sqlReader.Read()
                    rows.Add(item(sqlReader))
                End While
            End Using
        End Using
        Return rows
    End Function

    Public Overrides Function GetStoredProcedures() As List(Of DBObject)
        Return New List(Of DBObject)
    End Function

    Public Overrides Sub CheckIfView()
        Using connection As New SqlConnection(ConnectionString)
            connection.Open()
            ' TableCommand builds on the conn field, so the new connection is stored there before
            ' the command is made.
            conn = connection
            ' COUNT(*) comes back as an Int32 boxed in an Object. Any match means the name belongs
            ' to a view.
            _IsView = CInt(TableCommand("SELECT COUNT(*) FROM INFORMATION_SCHEMA.VIEWS WHERE TABLE_SCHEMA = @schema AND TABLE_NAME = @table").ExecuteScalar()) > 0
        End Using
    End Sub

    ''' <summary>The .NET type of a SQL Server column type, "Object" for one not listed.</summary>
    Public Overrides Function GetDataType(ByVal strNativeType As String) As String
        ' LCase makes the match case-insensitive, so "NVARCHAR" maps like "nvarchar". A type not
        ' listed, such as "datetimeoffset", maps to "Object".
        Select Case LCase(strNativeType)
            Case "bigint" : Return "Int64"
            Case "int" : Return "Int32"
            Case "smallint" : Return "Int16"
            Case "tinyint" : Return "Byte"
            Case "bit" : Return "Boolean"
            Case "decimal", "numeric", "money", "smallmoney" : Return "Decimal"
            Case "float" : Return "Double"
            Case "real" : Return "Single"
            Case "datetime", "smalldatetime", "date", "datetime2" : Return "DateTime"
            Case "char", "nchar", "varchar", "nvarchar", "text", "ntext", "xml" : Return "String"
            Case "binary", "varbinary", "image", "timestamp" : Return "Byte[]"
            Case "uniqueidentifier" : Return "Guid"
            Case Else : Return "Object"
        End Select
    End Function

    ''' <summary>The group of cboDataTypes a SQL Server column type belongs to, "" for none.</summary>
    Public Overrides Function GetGenericColumnType(ByVal strNativeType As String) As String
        ' Groups don't follow GetDataType's .NET types. For example, "float" is in "Decimal Type"
        ' but maps to Double, and "money" is in "Currency Types" but maps to Decimal. Types such
        ' as bit, binary or uniqueidentifier get "".
        Select Case LCase(strNativeType)
            Case "char", "nchar", "varchar", "nvarchar", "text", "ntext", "xml" : Return "String Types"
            Case "bigint", "int", "smallint", "tinyint" : Return "Integer Types"
            Case "decimal", "numeric", "float", "real" : Return "Decimal Type"
            Case "datetime", "smalldatetime", "date", "datetime2" : Return "Date Types"
            Case "money", "smallmoney" : Return "Currency Types"
            Case Else : Return ""
        End Select
    End Function

End Class
