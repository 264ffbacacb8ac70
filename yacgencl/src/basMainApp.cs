using System;
using C3I.CodegenTools;

[Microsoft.VisualBasic.CompilerServices.StandardModule]
internal static class basMainApp
{
    [STAThread]
    public static void Main()
    {
        GenerateParameters g = null;
        string PropertyName;
        int i;

        string FileName;

        GenerateCode Code = new GenerateCode();
        ConfigSettings Config = new ConfigSettings();
        if (My.MyProject.Application.CommandLineArgs.Count == 0)
        {
            Console.WriteLine("YACGENCL - Yet another code generator command line ");
            Console.WriteLine("yacgencl gprfile.gpr (key1 value1, key2, value2 , keyn, valuen)");
            Environment.Exit(0);
        }
        FileName = My.MyProject.Application.CommandLineArgs[0];

        if (My.MyProject.Computer.FileSystem.FileExists(FileName))
            g = (GenerateParameters)Utils.LoadSerializedFile(FileName);
        else
        {
            // The process exits with code 0 here, the same as a successful run.
            Console.WriteLine("Can't find property file {0} . Exiting", FileName);
            Environment.Exit(0);
        }

        // find config settings
        if (My.MyProject.Computer.FileSystem.FileExists(My.MyProject.Application.Info.DirectoryPath + "\\default.dbs"))
        {
            // default.dbs is looked up in the program's own directory, not the working directory.
            Config = (ConfigSettings)Utils.LoadSerializedFile(My.MyProject.Application.Info.DirectoryPath + "\\default.dbs");
        }
        else
        {
            Console.WriteLine("Can't find file default.dbs in current directory. Exiting");
            Environment.Exit(0);
        }
        // Takes the second element of the FunctionCode entry from the default configuration as the
        // script logic.
        Code.ScriptLogic = Config.PairValues["FunctionCode"][1];

        //======================================================
        //  for console, the first argument is a .gpr file
        //  with property values.  All other values are pairs
        //  of keyword and value. The property file is loaded
        //  first, then the command line parameters are loaded
        //  and overwrite specific values from that file
        //======================================================
        Code.GenerateParameters = g;
        if (My.MyProject.Application.CommandLineArgs.Count > 0)
        {
            // Arguments after the parameter file are read as key then value, two at a time,
            // starting at index 1; a last key without a value is left out.
            for (i = 1; i < My.MyProject.Application.CommandLineArgs.Count - 1; i += 2)
            {
                PropertyName = My.MyProject.Application.CommandLineArgs[i];
                Console.Write(PropertyName + ":  " + My.MyProject.Application.CommandLineArgs[i + 1] + "\r\n");
                // Runs after GenerateParameters is assigned, so command line values overwrite
                // those loaded from the file.
                Code.ModifyProperty(PropertyName, My.MyProject.Application.CommandLineArgs[i + 1]);
            }
        }
        try
        {
            // Template and database structure must both be loaded before output is generated.
            Code.LoadTemplate("");
            Code.LoadDatabaseStructure("");
            Code.GenerateOutput();
        }
        catch (CodeGenException CodeGenEx)
        {
            Console.WriteLine("****************Error************");
            Console.WriteLine(CodeGenEx.Message);
            Console.WriteLine("Source " + (CodeGenEx.InnerException != null ? CodeGenEx.InnerException.Source : ""));
            Console.WriteLine("Source " + CodeGenEx.Source);
        }
        catch (Exception GenEx)
        {
            Console.WriteLine("****************Error************");
            Console.WriteLine(GenEx.Message);
            Console.WriteLine(GenEx.Source);
            Console.WriteLine(GenEx.ToString());
        }
    }
}
