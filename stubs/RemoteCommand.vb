' Stands in for the toolkit's RemoteCommand interface. Another computer cannot be reached here, so
' the command runs as a process on this machine, whatever computer is named.
Public Class RemoteCommand
    Public Property StdOut As String
    Public Property StdErr As String

    ''' <summary>
    ''' Runs command (the first word the program, the rest its arguments), waits for it and keeps
    ''' its standard output and standard error.
    ''' </summary>
    Public Sub Run(computer As String, command As String)
        Dim words = command.Trim().Split({" "c}, 2)
        Dim info As New ProcessStartInfo(words(0), If(words.Length > 1, words(1), "")) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using process = System.Diagnostics.Process.Start(info)
            Dim errorText = process.StandardError.ReadToEndAsync()
            StdOut = process.StandardOutput.ReadToEnd()
            process.WaitForExit()
            StdErr = errorText.Result
        End Using
    End Sub
End Class
