' Remote Command dialog: runs a command on the computer named and shows its standard output and
' standard error, or the error when the command cannot be run.
Imports ActiveXperts.ScriptingToolkit.Interop

Public Partial Class FormRemoteCommand
    Inherits Form

    Private objRemoteCommand As New RemoteCommand

    Private Sub buttonRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonRun.Click
        Try
            objRemoteCommand.Run(textComputer.Text, textCommand.Text)
            textStdOut.Text = objRemoteCommand.StdOut
            textStdErr.Text = objRemoteCommand.StdErr
        Catch ex As Exception
            textStdOut.Text = ""
            textStdErr.Text = ex.Message
        End Try
    End Sub
End Class
