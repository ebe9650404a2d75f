' Scripting dialog: runs a function of a VBScript file with the parameters typed, separated by
' commas, and shows its result, or the error when the script cannot be run.
Imports ActiveXperts.ScriptingToolkit.Interop

Public Partial Class FormScripting
    Inherits Form

    Private objVBScript As New VBScript

    Private Sub buttonRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonRun.Click
        Try
            Dim parameters = textParameters.Text.Split({","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(p) CObj(p.Trim())).ToArray()
            textResult.Text = CStr(objVBScript.Run(textFile.Text, textFunction.Text, parameters))
        Catch ex As Exception
            textResult.Text = ex.Message
        End Try
    End Sub
End Class
