' Reads schema metadata from a MySQL server for code generation. A connection string built from
' the server, database and credentials feeds PopulateTableInfo, which opens one shared connection.
' On it, PopulateTableInfo fills column types, primary keys, foreign keys and per-column details
' from a one-row select and information_schema queries. These fill steps and CheckIfView all run
' on that field-held connection, and CheckIfView closes it. GetDatabases and GetTables open their
' own local connections instead. GetDataType and GetGenericColumnType map native type names to
' .NET type names and type groups without touching the database.
Imports C3I.CodegenTools
Imports System.Text
Imports MySql.Data.MySqlClient

''' <summary>
''' MySQL implementation of DataSchema. It reads one table's column types, primary and foreign keys and
''' column details over a single connection that PopulateTableInfo opens and CheckIfView closes.
''' </summary>
Public Class MySQLDataSchema
    Inherits DataSchema

    ''' <summary>
    ''' Replaced on every query by the Populate methods and CheckIfView.
    ''' </summary>
    Private cmd As MySqlCommand
    ''' <summary>
    ''' Set only by PopulateTableInfo, so the instance queries have no open connection to run on
    ''' before it or after CheckIfView.
    ''' </summary>
    Private conn As MySqlConnection

    Public Overrides Sub BuildConnectionString()

        ' Rebuilt from the current fields on each call, so a change to server, database or
        ' credentials takes effect at the next PopulateTableInfo.
        _ConnectionString = "Data Source=" & _Server & _
                            ";Database=" & _DatabaseName & _
                            ";User ID=" & _UserID & _
                            ";Password=" & _Password

    End Sub


    Public Overrides Sub PopulateTableInfo()
        conn = New MySqlConnection
  
        ' Built before Open so the connection reflects the current database and credentials.
        BuildConnectionString()

        conn.ConnectionString = Me._ConnectionString
        conn.Open()

        ' These four share conn and the reader field, and each closes its reader before the next
        ' query starts, because a connection can hold only one open reader.
        PopulateDataTypes()
        PopulatePrimaryKeys()
        PopulateForeignKeys()
        PopulateFields()

    End Sub

    Public Overrides Sub PopulateDataTypes()

        ' Limit 1 keeps the query cheap, because only the result's column metadata is used and no
        ' row is read. Backticks in the name are doubled so it stays one quoted identifier: a`b
        ' becomes `a``b`.
        cmd = New MySqlCommand("select * from `" & Replace(_TableName, "`", "``") & "` limit 1", conn)
        reader = cmd.ExecuteReader()

        _columnTypes.Clear()

        For nF = 0 To reader.FieldCount - 1
            ' Keys are column names and values the provider's short .NET type name, such as Int32
            ' or String.
            _columnTypes.Add(reader.GetName(nF), reader.GetFieldType(nF).Name)
        Next

        reader.Close()
    End Sub

    Public Overrides Sub PopulateDescriptions()
        cmd = New MySqlCommand("SELECT objname,value FROM ::fn_listextendedproperty ('MS_Description', 'user', 'dbo', 'table', @table, 'column', default)", conn)
        cmd.Parameters.AddWithValue("@table", _TableName)
        reader = cmd.ExecuteReader()
        _columnDescriptions.Clear()

        While reader.Read()
            ' Column names map to description text; both values are read as strings.
            _columnDescriptions.Add(reader.GetString(0), reader.GetString(1))
        End While
        reader.Close()
    End Sub

    Public Overrides Sub PopulatePrimaryKeys()

        strSQL = "Select k.column_name " & vbCrLf
        strSQL = strSQL & "FROM information_schema.table_constraints t " & vbCrLf
        strSQL = strSQL & "                      JOIN information_schema.key_column_usage k " & vbCrLf
        strSQL = strSQL & "                      USING(constraint_name,table_schema,table_name) " & vbCrLf
        ' USING joins on constraint, schema and table name together, so a same-named constraint in
        ' another table or schema does not match.
        strSQL = strSQL & "WHERE t.constraint_type='PRIMARY KEY' AND t.table_schema=@schema AND t.table_name=@table; "

        cmd = New MySqlCommand(strSQL, conn)
        cmd.Parameters.AddWithValue("@schema", Me.DatabaseName)
        cmd.Parameters.AddWithValue("@table", Me.TableName)
        reader = cmd.ExecuteReader()
        _primaryKeys.Clear()
        While reader.Read()
            ' The column name is both key and value, so the dictionary works as a set of key
            ' columns; a composite key adds one entry per column.
            _primaryKeys.Add(reader.GetString(0), reader.GetString(0))
        End While
        reader.Close()

    End Sub

    Public Overrides Sub PopulateForeignKeys()


        strSQL = "Select k.column_name, k.referenced_table_name, k.referenced_column_name, k.constraint_name, k.referenced_table_schema " & vbCrLf
        strSQL = strSQL & "FROM information_schema.table_constraints t " & vbCrLf
        strSQL = strSQL & "                      JOIN information_schema.key_column_usage k " & vbCrLf
        strSQL = strSQL & "                      USING(constraint_name,table_schema,table_name) " & vbCrLf
        strSQL = strSQL & "WHERE t.constraint_type='FOREIGN KEY' AND t.table_schema=@schema AND t.table_name=@table; "

        cmd = New MySqlCommand(strSQL, conn)
        cmd.Parameters.AddWithValue("@schema", Me.DatabaseName)
        cmd.Parameters.AddWithValue("@table", Me.TableName)

        reader = cmd.ExecuteReader()
        _foreignKeys.Clear()

        While reader.Read()
            ' A column that is in several foreign keys keeps only the first row returned; later
            ' rows are skipped rather than making Add throw.
            If ForeignKeys.ContainsKey(reader.GetString(0)) = False Then
                ' Slots are 0 referenced schema, 1 referenced table, 2 referenced column and 3
                ' constraint name, reordered from the select's column order.
                Dim references(3) As String
                references(0) = reader.GetString(4)
                references(1) = reader.GetString(1)
                references(2) = reader.GetString(2)
                references(3) = reader.GetString(3)
                _foreignKeys.Add(reader.GetString(0), references)
            End If
        End While
        reader.Close()

    End Sub


    Public Overrides Sub PopulateFields()

        strSQL = "SELECT     COLUMN_NAME, ORDINAL_POSITION, DATA_TYPE, CHARACTER_MAXIMUM_LENGTH, NUMERIC_PRECISION, NUMERIC_SCALE,  " & vbCrLf
        ' ISIDENTITY is a constant column, so every row dictionary gets that key with the value
        ' False.
        strSQL = strSQL & "        COLLATION_NAME, COLUMN_DEFAULT, IS_NULLABLE, 'False' As ISIDENTITY " & vbCrLf
        strSQL = strSQL & "FROM         INFORMATION_SCHEMA.COLUMNS AS COLS " & vbCrLf
        strSQL = strSQL & "WHERE     (TABLE_NAME = @table) AND  table_schema=@schema ORDER BY ORDINAL_POSITION" & vbCrLf


        cmd = New MySqlCommand(strSQL, conn)
        cmd.Parameters.AddWithValue("@table", _TableName)
        cmd.Parameters.AddWithValue("@schema", Me.DatabaseName)
        reader = cmd.ExecuteReader()
        _columnsList.Clear()

        While reader.Read()
            Dim newItem As New Dictionary(Of String, String)
            For nF As Integer = 0 To reader.FieldCount - 1
                ' Each value is stored as text. A database NULL, such as COLLATION_NAME on an int
                ' column, becomes an empty string through DBNull.ToString.
                newItem.Add(reader.GetName(nF), reader.GetValue(nF).ToString())
            Next

            ' One dictionary per column, added in ORDINAL_POSITION order.
            _columnsList.Add(newItem)
        End While

        reader.Close()

    End Sub

    Public Overrides Function GetDatabases() As List(Of String)
        Dim conn As New MySqlConnection
        Dim sqlReader As MySqlDataReader = Nothing
        Dim aryDatabases As New List(Of String)

        conn.ConnectionString = Me.ConnectionString

        ' A failure while opening or querying leaves sqlReader Nothing, so the caller gets an
        ' empty list rather than an exception.
        Try
            conn.Open()
            Dim cmd As New MySqlCommand("SHOW DATABASES;", conn)
            sqlReader = cmd.ExecuteReader()
        Catch ex As Exception

        End Try

        aryDatabases.Clear()
        If sqlReader Is Nothing Then Return aryDatabases
        While sqlReader.Read()
            Dim item As String = sqlReader.Item(0).ToString()

            ' Hides only these two system schemas; others such as performance_schema pass through.
            If item <> "information_schema" And item <> "mysql" Then
                aryDatabases.Add(item)
            End If

        End While
        sqlReader.Close()
        conn.Close()

        Return aryDatabases
    End Function

    Public Overrides Function GetTables() As List(Of DBObject)
        Dim conn As New MySqlConnection
        Dim aryTables As New List(Of DBObject)

        conn.ConnectionString = Me.ConnectionString
        ' Uses its own connection from the ConnectionString property, not the shared conn, so it
        ' can run before PopulateTableInfo.
        conn.Open()

        Dim command As New MySqlCommand("show tables", conn)
        Dim reader As MySqlDataReader = command.ExecuteReader()

        aryTables.Clear()

        While reader.Read()
            ' Schema comes from the configured database, because show tables lists names only from
            ' the connection's current database.
            aryTables.Add(New DBObject With {.Name = reader.GetString(0), .Schema = _DatabaseName})
        End While

        conn.Close()

        Return aryTables
    End Function


    Public Overrides Sub PopulateParameters()

    End Sub

    Public Overrides Function GetStoredProcedures() As List(Of DBObject)
        Dim aryStoredProcedures As New List(Of DBObject)

        Return aryStoredProcedures


    End Function

    Public Overrides Sub PopulateIndexes()

    End Sub

    ''' <summary>The .NET type of a MySQL column type, "Object" for one not listed.</summary>
    Public Overrides Function GetDataType(ByVal strNativeType As String) As String
        ' LCase makes matching case-insensitive, so INT and int both give Int32. A full type text
        ' such as int(11) falls to Case Else.
        Select Case LCase(strNativeType)
            Case "tinyint" : Return "SByte"
            Case "smallint" : Return "Int16"
            Case "mediumint", "int", "integer", "year" : Return "Int32"
            Case "bigint" : Return "Int64"
            ' A MySQL bit column holds up to 64 bits, hence the unsigned 64-bit type.
            Case "bit" : Return "UInt64"
            Case "float" : Return "Single"
            Case "double", "real" : Return "Double"
            Case "decimal", "numeric" : Return "Decimal"
            Case "date", "datetime", "timestamp" : Return "DateTime"
            Case "time" : Return "TimeSpan"
            Case "char", "varchar", "tinytext", "text", "mediumtext", "longtext", "enum", "set", "json" : Return "String"
            Case "binary", "varbinary", "tinyblob", "blob", "mediumblob", "longblob" : Return "Byte[]"
            Case Else : Return "Object"
        End Select
    End Function

    ''' <summary>The group of cboDataTypes a MySQL column type belongs to, "" for none.</summary>
    Public Overrides Function GetGenericColumnType(ByVal strNativeType As String) As String
        ' Types with no group, such as the binary and blob types, return an empty string.
        Select Case LCase(strNativeType)
            Case "char", "varchar", "tinytext", "text", "mediumtext", "longtext", "enum", "set", "json" : Return "String Types"
            Case "tinyint", "smallint", "mediumint", "int", "integer", "bigint", "year" : Return "Integer Types"
            Case "decimal", "numeric", "float", "double", "real" : Return "Decimal Type"
            Case "date", "datetime", "timestamp", "time" : Return "Date Types"
            Case Else : Return ""
        End Select
    End Function


    ''' <summary>Marks the table a view when information_schema lists it among the views; uses PopulateTableInfo's connection, then closes it.</summary>
    Public Overrides Sub CheckIfView()
        cmd = New MySqlCommand("SELECT COUNT(*) FROM information_schema.VIEWS WHERE TABLE_SCHEMA=@schema AND TABLE_NAME=@table", conn)
        cmd.Parameters.AddWithValue("@schema", Me.DatabaseName)
        cmd.Parameters.AddWithValue("@table", Me.TableName)
        ' COUNT(*) is 0 or 1 here, since a view name is unique within a schema; CInt converts the
        ' scalar to compare it.
        _IsView = CInt(cmd.ExecuteScalar()) > 0
        ' Closes the connection PopulateTableInfo opened, so a later instance query needs
        ' PopulateTableInfo to run again first.
        conn.Close()
    End Sub

End Class
