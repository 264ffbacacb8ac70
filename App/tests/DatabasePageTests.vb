Imports MySql.Data.MySqlClient

Public Class DatabasePageTests
    ''' <summary>The MariaDB server and user that run-tests.sh sets up (App/tests/setup.sql).</summary>
    Private Shared Function TestServer() As DatabaseServer
        ' A fresh instance is built on every call, so databases that one test populates into it
        ' never carry over into another test.
        Return New DatabaseServer With {.Name = "127.0.0.1", .DatabaseType = "MySQL", .UserName = "codegen", .Password = "codegen"}
    End Function

    Private Shared Sub RunSql(ByVal database As String, ByVal sql As String)
        ' This connection goes straight to an existing database without the application's code, so
        ' a test can reshape tables between two populate calls. Using closes it even when the
        ' statement throws.
        Using connection As New MySqlConnection("Data Source=127.0.0.1;Database=" & database & ";User ID=codegen;Password=codegen")
            connection.Open()
            ' Call is needed to invoke a method on a new object without keeping it. The SQL text
            ' may hold several statements separated by semicolons, and they are sent as one
            ' command.
            Call New MySqlCommand(sql, connection).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function ColumnNamed(ByVal table As TableLayout, ByVal name As String) As Column
        ' Single throws when no column or more than one column has the name, so a missing or
        ' duplicated column fails the test at this lookup.
        Return table.Columns.Single(Function(column) column.Name = name)
    End Function

    <Fact>
    Public Sub PopulateReadsTablesViewsKeysTypesAndFieldFunctions()
        Dim form As frmMainApp = OpenOnPage(1)
        Dim settings As New ConfigSettings
        ' The value is a Python expression that uses column values as variables. The expected
        ' captions below trace it: "id" is a key, so the caption is "ID!", and "name" is not, so
        ' it is "NAME".
        settings.FieldFunctions.Add(New PairValue With {.PropertyID = "Caption", .Type = "Field", .Value = "FieldName.upper() + ('!' if IsPrimaryKey else '')", .Custom = "All"})
        form.ShowPageObject(3, settings, "")
        ' This is set before populating because the test expects the field functions to be applied
        ' while the server objects are read.
        processFieldScripts = ProcessScripts.AllItems
        Dim server As DatabaseServer = TestServer()
        ' The database must appear in the server's list before it is populated. A connection
        ' problem therefore shows up here first.
        Assert.Contains("codegen_test", GetDatabaseList(server))
        PopulateServerObjects(server, New List(Of String) From {"codegen_test"})

        Dim database As DatabaseStructure = server.Databases("codegen_test")
        ' The keys are sorted before comparing, so dictionary order does not matter. The view
        ' customer_names is expected alongside the two tables.
        Assert.Equal({"customer_names", "customers", "orders"}, database.TableLayouts.Keys.OrderBy(Function(key) key).ToArray)
        ' IsView is stored as the strings "True" and "False", not as a Boolean.
        Assert.Equal({"True", "False"}, {database.TableLayouts("customer_names").Properties("IsView").Value, database.TableLayouts("customers").Properties("IsView").Value})
        Dim customers As TableLayout = database.TableLayouts("customers")
        ' The names are not sorted, so the order in which the populated columns appear is part of
        ' what is checked.
        Assert.Equal({"id", "name", "balance", "since"}, customers.Columns.Select(Function(column) column.Name).ToArray)
        Dim id As Column = ColumnNamed(customers, "id")
        ' BaseDataType holds the .NET type name and GenericType holds the group. IsKey is a
        ' Boolean, so ToString gives "True".
        Assert.Equal({"True", "Int32", "Integer Types", "ID!"}, {id.IsKey.ToString, id.BaseDataType, id.GenericType, id.Values("Caption").Value})
        Dim name As Column = ColumnNamed(customers, "name")
        ' Width and IS_NULLABLE are kept as strings in Values, so the width is compared as "50"
        ' and nullability as "False".
        Assert.Equal({"False", "String Types", "50", "False", "NAME"}, {name.IsKey.ToString, name.GenericType, name.Values("Width").Value, name.Values("IS_NULLABLE").Value, name.Values("Caption").Value})
        Assert.Equal({"Decimal Type", "Date Types"}, {ColumnNamed(customers, "balance").GenericType, ColumnNamed(customers, "since").GenericType})
        Dim customerId As Column = ColumnNamed(database.TableLayouts("orders"), "customer_id")
        Assert.True(customerId.IsForeignKey)
        ' For MySQL the referenced schema is expected to be the database name itself. The table,
        ' column and constraint name follow.
        Assert.Equal({"codegen_test", "customers", "id", "fk_orders_customer"},
                     {customerId.Values("FKTableSchema").Value, customerId.Values("FKTABLE_NAME").Value, customerId.Values("FTKEY").Value, customerId.Values("FKConstraintName").Value})
        ' The populated server must be the same object held as page 1's object, not a copy.
        Assert.Same(server, pageObjects(1))
        ' The tree nests server, then database, then table or view. A view node is expected to use
        ' the "view" image key.
        Assert.Equal("view", NodeNamed(form.tvwDatabaseLO.Nodes(0).Nodes(0).Nodes, "customer_names").ImageKey)
    End Sub

    <Fact>
    Public Sub PopulatingAgainKeepsVirtualFieldsAndEditsAndDropsRemovedColumns()
        ' Dropping and recreating the table gives every run the same three columns, whatever an
        ' earlier run left behind.
        RunSql("codegen_repop", "DROP TABLE IF EXISTS items; CREATE TABLE items (a INT PRIMARY KEY, b INT, c INT)")
        Dim form As frmMainApp = OpenOnPage(1)
        Dim server As DatabaseServer = TestServer()
        PopulateServerObjects(server, New List(Of String) From {"codegen_repop"})
        Dim table As TreeNode = form.tvwDatabaseLO.Nodes(0).Nodes(0).Nodes(0)
        form.tvwDatabaseLO.SelectedNode = table
        ' With a table node selected, Add New Item creates a column. Typing its name into
        ' txtFieldName is expected to name it, which makes it a virtual field.
        form.btnAddNewItem.PerformClick()
        form.txtFieldName.Text = "total"
        ' Selecting column b moves editing to that column, so the description typed next is
        ' written to b.
        form.tvwDatabaseLO.SelectedNode = NodeNamed(table.Nodes, "b")
        form.txtColDescription.Text = "the b"
        ' Column c is removed between the two populate calls, so the second call must notice that
        ' the column is gone.
        RunSql("codegen_repop", "ALTER TABLE items DROP COLUMN c")

        PopulateServerObjects(server, New List(Of String) From {"codegen_repop"})
        Dim items As TableLayout = server.Databases("codegen_repop").TableLayouts("items")
        ' a and b come from the database, the virtual field total is kept after them, and c is
        ' dropped.
        Assert.Equal({"a", "b", "total"}, items.Columns.Select(Function(column) column.Name).ToArray)
        Assert.True(ColumnNamed(items, "total").IsVirtualField)
        Assert.Equal("the b", ColumnNamed(items, "b").Values("Description").Value)
    End Sub

    <Fact>
    Public Sub EachNodeKindShowsItsPanelAndALayoutIsSavedAndLoaded()
        Dim server As DatabaseServer = TestServer()
        ' The layout is built in memory and saved to a file, so this test needs no database
        ' connection.
        Dim database As New DatabaseStructure With {.Name = "shop", .ConnectionString = "Data Source=127.0.0.1"}
        Dim table As TableLayout = TableOf("orders", Col("no"))
        table.Properties("TableAltName").Value = "Order"
        table.Columns(0).IsKey = True
        table.Columns(0).Values("Flag1").Value = "True"
        database.TableLayouts.Add("orders", table)
        server.Databases.Add("shop", database)
        Dim file As String = IO.Path.Combine(NewFolder(), "my.dbd")
        ' The file is written here and read by the form, so the layout goes through serialization
        ' in both directions.
        Utils.SaveSerializedFile(file, server)
        Dim form As frmMainApp = OpenOnPage(1)
        form.LoadPageFile(1, file)

        Dim root As TreeNode = form.tvwDatabaseLO.Nodes(0)
        Dim panels() As Control = {form.pnlServerInfo, form.pnlDatabaseInfo, form.pnlTableInfo, form.pnlColumnInfo}
        ' Single throws unless exactly one panel is visible, so each selection must hide the other
        ' three panels.
        Dim shown = Function() panels.Where(Function(panel) panel.Visible).Single
        form.tvwDatabaseLO.SelectedNode = root
        Assert.Same(form.pnlServerInfo, shown())
        Assert.Equal({"127.0.0.1", "MySQL"}, {form.txtServerName.Text, form.cboDatabaseType.Text})
        form.tvwDatabaseLO.SelectedNode = root.Nodes(0)
        Assert.Same(form.pnlDatabaseInfo, shown())
        Assert.Equal("Data Source=127.0.0.1", form.txtDBConnectionString.Text)
        form.tvwDatabaseLO.SelectedNode = root.Nodes(0).Nodes(0)
        Assert.Same(form.pnlTableInfo, shown())
        Assert.Equal("Order", form.txtAltTableName.Text)
        form.tvwDatabaseLO.SelectedNode = root.Nodes(0).Nodes(0).Nodes(0)
        Assert.Same(form.pnlColumnInfo, shown())
        Assert.True(form.chkKey.Checked And form.chkFlag1.Checked)
        ' Right after the file is loaded, with no edit made, the save button is expected to be
        ' disabled.
        Assert.False(form.btnSaveFile.Enabled)

        form.chkIgnore.Checked = True
        form.cboAssociationType.SelectedItem = "One to Many"
        ' The checkbox and combo edits must already be on the selected column when the page is
        ' saved, because the check below reads them back from disk.
        form.SavePageFile(1, file)
        Dim saved As Column = CType(Utils.LoadSerializedFile(file), DatabaseServer).Databases("shop").TableLayouts("orders").Columns(0)
        ' Ignore is a Boolean property, while AssociationType is kept as a string in Values.
        Assert.Equal({"True", "One to Many"}, {saved.Ignore.ToString, saved.Values("AssociationType").Value})
    End Sub

    <Fact>
    Public Sub BothReadersMapNativeTypesToDotNetTypesAndGroups()
        Dim mySql As New MySQLDataSchema
        Assert.Equal({"Int32", "String", "Decimal", "DateTime", "Byte[]"}, {"int", "varchar", "decimal", "datetime", "blob"}.Select(Function(type) mySql.GetDataType(type)).ToArray)
        ' blob has a .NET type, Byte[], but belongs to no group, so its group is the empty string.
        Assert.Equal({"Integer Types", "String Types", "Decimal Type", "Date Types", ""}, {"bigint", "text", "double", "timestamp", "blob"}.Select(Function(type) mySql.GetGenericColumnType(type)).ToArray)
        Dim sqlServer As New SQLDataSchema
        ' Integer width matters here: bigint gives Int64, while MySQL int gives Int32. money gives
        ' Decimal even though the money types have their own group below.
        Assert.Equal({"Int64", "String", "Decimal", "DateTime", "Guid", "Boolean"}, {"bigint", "nvarchar", "money", "smalldatetime", "uniqueidentifier", "bit"}.Select(Function(type) sqlServer.GetDataType(type)).ToArray)
        Assert.Equal({"Integer Types", "String Types", "Decimal Type", "Date Types", "Currency Types", ""}, {"tinyint", "ntext", "real", "datetime", "smallmoney", "image"}.Select(Function(type) sqlServer.GetGenericColumnType(type)).ToArray)
    End Sub

    ''' <summary>The SQL Server stand-in (stubs/sqlserver) that run-tests.sh starts on port 11433 over PostgreSQL (sqlserver-setup.sql).</summary>
    Private Shared Function SqlServerTestServer(ByVal password As String) As DatabaseServer
        ' The password is a parameter so that the login-failure test can build the same server
        ' with a wrong password.
        Return New DatabaseServer With {.Name = "127.0.0.1", .DatabaseType = "SQL Server", .Port = "11433", .UserName = "codegen", .Password = password}
    End Function

    <Fact>
    Public Sub PopulateReadsASqlServerDatabase()
        Dim form As frmMainApp = OpenOnPage(1)
        form.ShowPageObject(3, New ConfigSettings, "")
        Dim server As DatabaseServer = SqlServerTestServer("codegen")
        Assert.Contains("codegen_sqlserver", GetDatabaseList(server))
        ' The list is expected to leave out the database named postgres.
        Assert.DoesNotContain("postgres", GetDatabaseList(server))
        PopulateServerObjects(server, New List(Of String) From {"codegen_sqlserver"})

        Dim database As DatabaseStructure = server.Databases("codegen_sqlserver")
        Assert.Equal({"customer_names", "customers", "orders"}, database.TableLayouts.Keys.OrderBy(Function(key) key).ToArray)
        ' Unlike the MySQL case, the table schema here is "dbo".
        Assert.Equal({"True", "False", "dbo"}, {database.TableLayouts("customer_names").Properties("IsView").Value, database.TableLayouts("customers").Properties("IsView").Value, database.TableLayouts("customers").Properties("TableSchema").Value})
        Dim customers As TableLayout = database.TableLayouts("customers")
        Assert.Equal({"id", "name", "email", "balance", "since"}, customers.Columns.Select(Function(column) column.Name).ToArray)
        Dim id As Column = ColumnNamed(customers, "id")
        ' Index is stored in lower case ("false"), while ISIDENTITY is compared as "True".
        Assert.Equal({"True", "True", "Int32", "Int32", "Integer Types", "false"}, {id.IsKey.ToString, id.Values("ISIDENTITY").Value, id.Values("NETDataType").Value, id.BaseDataType, id.GenericType, id.Values("Index").Value})
        Dim name As Column = ColumnNamed(customers, "name")
        ' ISIDENTITY is lower-cased before comparing, so this check passes whatever case it was
        ' stored in.
        Assert.Equal({"Full name", "50", "String", "String Types", "False", "false"}, {name.Values("Description").Value, name.Values("Width").Value, name.BaseDataType, name.GenericType, name.Values("IS_NULLABLE").Value, name.Values("ISIDENTITY").Value.ToLower})
        Assert.Equal("true", ColumnNamed(customers, "email").Values("Index").Value)
        Assert.Equal({"Decimal", "Decimal Type", "DateTime", "Date Types"}, {ColumnNamed(customers, "balance").Values("NETDataType").Value, ColumnNamed(customers, "balance").GenericType, ColumnNamed(customers, "since").Values("NETDataType").Value, ColumnNamed(customers, "since").GenericType})
        ' The referenced table holds one ForeignTables entry with four fields: the referencing
        ' schema, the referencing table, the referencing column and the constraint name.
        Assert.Equal({"dbo", "orders", "customer_id", "fk_orders_customer"}, customers.ForeignTables.Single)
        Dim orders As TableLayout = database.TableLayouts("orders")
        ' A bigint key maps to Int64 in both BaseDataType and NETDataType.
        Assert.Equal({"Int64", "Int64"}, {ColumnNamed(orders, "id").BaseDataType, ColumnNamed(orders, "id").Values("NETDataType").Value})
        Dim customerId As Column = ColumnNamed(orders, "customer_id")
        Assert.True(customerId.IsForeignKey)
        Assert.Equal({"dbo", "customers", "id", "fk_orders_customer"},
                     {customerId.Values("FKTableSchema").Value, customerId.Values("FKTABLE_NAME").Value, customerId.Values("FTKEY").Value, customerId.Values("FKConstraintName").Value})
    End Sub

    <Fact>
    Public Sub AWrongSqlServerPasswordEndsInTheLoginError()
        ' Assert.Throws accepts only this exact exception type, not a derived one. The lambda's
        ' return value is ignored.
        Dim refused As Data.SqlClient.SqlException = Assert.Throws(Of Data.SqlClient.SqlException)(Function() GetDatabaseList(SqlServerTestServer("wrong")))
        ' 18456 is the error number SQL Server reports for a failed login, which the message
        ' checked next confirms.
        Assert.Equal(18456, refused.Number)
        Assert.StartsWith("Login failed for user 'codegen'.", refused.Message)
    End Sub
End Class
