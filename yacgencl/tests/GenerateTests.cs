/*
 * Builds a template, a database description and a parameter file in a fresh temporary folder,
 * saves each with Utils.SaveSerializedFile, runs the command line on the parameter file, then
 * compares the file written for the single table with the expected text.
 */
using System;
using System.IO;
using C3I.CodegenTools;
using Xunit;

public class GenerateTests
{
    [Fact]
    public void TheCommandLineWritesTheCodeOfEachTable()
    {
        string folder = Path.Combine(Path.GetTempPath(), "yacgencl-" + Guid.NewGuid().ToString("N"));
        Directory.CreateDirectory(folder);
        var template = new LayoutTemplate { Version = 2 };
        var root = new MainLevelTemplate { PrefixTemplate = "class <#TableName#>:\n", PostFixTemplate = "# by <#AuthorName#>\n" };
        var section = new SectionTemplate { Detail = "    <#FieldName#> = None\n" };
        // The key integer column id matches this data type and gets its line, while name falls
        // back to the section's Detail line.
        section.DataTypes.Add(new DataType { Type = "Integer Types", FieldType = "Primary keys only", Template = "    <#FieldName#> = 0  # key\n" });
        root.Sections.Add(section);
        template.MainLevels.Add(root);
        Utils.SaveSerializedFile(Path.Combine(folder, "my.tld"), template);

        var table = new TableLayout { Name = "customers" };
        table.Columns.Add(new Column { Name = "id", IsKey = true, GenericType = "Integer Types" });
        table.Columns.Add(new Column { Name = "name", GenericType = "String Types" });
        var database = new DatabaseStructure { Name = "shop" };
        database.TableLayouts.Add(table.Name, table);
        var server = new DatabaseServer { Name = "127.0.0.1", DatabaseType = "MySQL" };
        server.Databases.Add(database.Name, database);
        Utils.SaveSerializedFile(Path.Combine(folder, "my.dbd"), server);

        var parameters = new GenerateParameters();
        parameters.Values["TemplateFile"] = Path.Combine(folder, "my.tld");
        parameters.Values["DatabaseFile"] = Path.Combine(folder, "my.dbd");
        parameters.Values["DatabaseName"] = "shop";
        // The placeholder makes the file name come from the table, here customers.py.
        parameters.Values["OutputFile"] = "<#TableName#>.py";
        parameters.Values["AuthorName"] = "Ann";
        Utils.SaveSerializedFile(Path.Combine(folder, "my.gpr"), parameters);
        // Main reads default.dbs from its own directory, which is this test's base directory.
        Utils.SaveSerializedFile(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.dbs"), new ConfigSettings());

        // The last key, without a value, is left out.
        CommandLineTests.RunCommandLine(Path.Combine(folder, "my.gpr"), "OutputDirectory", Path.Combine(folder, "out"), "AuthorName");

        // Because the trailing AuthorName has no value, Ann from the parameter file still appears
        // in the last line.
        Assert.Equal("class customers:\n    id = 0  # key\n    name = None\n# by Ann\n",
                     File.ReadAllText(Path.Combine(folder, "out", "customers.py")));
    }
}
