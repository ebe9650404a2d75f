' Stands in for the toolkit's VBScript interface. No VBScript engine runs here, so the script's
' text is compiled in memory as a Visual Basic module (Option Strict and Explicit off) and the
' named function is invoked from it.
Imports System.IO
Imports System.Reflection
Imports Microsoft.CodeAnalysis
Imports Microsoft.CodeAnalysis.VisualBasic

Public Class VBScript
    ''' <summary>
    ''' Runs function functionName of the script in scriptFile with the given parameters and
    ''' returns its result. Throws when the file is missing, the script does not compile, the
    ''' function is not in it or the script fails.
    ''' </summary>
    Public Function Run(scriptFile As String, functionName As String, ParamArray parameters() As Object) As Object
        Dim tree = VisualBasicSyntaxTree.ParseText("Public Module Script" & vbLf & File.ReadAllText(scriptFile) & vbLf & "End Module")
        Dim references = {GetType(Object), GetType(Uri), GetType(Constants)}.Select(Function(t) MetadataReference.CreateFromFile(t.Assembly.Location))
        Dim options = New VisualBasicCompilationOptions(OutputKind.DynamicallyLinkedLibrary, optionStrict:=OptionStrict.Off, optionExplicit:=False,
                                                        globalImports:=GlobalImport.Parse("Microsoft.VisualBasic", "System"))
        Dim compilation = VisualBasicCompilation.Create("Script" & Guid.NewGuid().ToString("N"), {tree}, references, options)
        Using image As New MemoryStream
            Dim emitted = compilation.Emit(image)
            If Not emitted.Success Then
                Throw New InvalidOperationException(String.Join(vbCrLf, emitted.Diagnostics.Where(Function(d) d.Severity = DiagnosticSeverity.Error)))
            End If
            Dim method = Assembly.Load(image.ToArray()).GetType("Script").GetMethod(functionName, BindingFlags.Public Or BindingFlags.Static Or BindingFlags.IgnoreCase)
            If method Is Nothing Then Throw New MissingMethodException("Function '" & functionName & "' is not in " & scriptFile & ".")
            Try
                Return method.Invoke(Nothing, parameters)
            Catch ex As TargetInvocationException
                Throw ex.InnerException
            End Try
        End Using
    End Function
End Class
