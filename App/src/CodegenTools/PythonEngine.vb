Imports Microsoft.Scripting.Hosting

Namespace C3I.CodegenTools

    ''' <summary>
    ''' One IronPython engine and scope: the settings' function code is executed into the scope and
    ''' field functions and detail logic are evaluated against it. Modules are looked up in the lib
    ''' folder beside the program.
    ''' </summary>
    Public Class PythonEngine
        Private ReadOnly _engine As ScriptEngine
        Private ReadOnly _scope As ScriptScope

        Public Sub New()
            _engine = IronPython.Hosting.Python.CreateEngine()
            Dim paths As ICollection(Of String) = _engine.GetSearchPaths()
            paths.Add(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(PythonEngine).Assembly.Location), "lib"))
            _engine.SetSearchPaths(paths)
            _scope = _engine.CreateScope()
        End Sub

        Public Sub Import(ByVal moduleName As String)
            _engine.Execute("import " & moduleName, _scope)
        End Sub

        Public Sub Execute(ByVal code As String)
            _engine.Execute(If(code, ""), _scope)
        End Sub

        Public Function Evaluate(ByVal expression As String) As Object
            Return _engine.CreateScriptSourceFromString(expression, Microsoft.Scripting.SourceCodeKind.Expression).Execute(_scope)
        End Function

        Public Property Globals(ByVal name As String) As Object
            Get
                Return _scope.GetVariable(name)
            End Get
            Set(ByVal value As Object)
                _scope.SetVariable(name, value)
            End Set
        End Property
    End Class

End Namespace
