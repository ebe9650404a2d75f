<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRemoteCommand
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.textComputer = New TextBox With {.Location = New Point(110, 12), .Width = 350, .Text = "localhost"}
        Me.textCommand = New TextBox With {.Location = New Point(110, 38), .Width = 350}
        Me.buttonRun = New Button With {.Location = New Point(385, 64), .Text = "&Run"}
        Me.textStdOut = New TextBox With {.Location = New Point(12, 94), .Size = New Size(448, 100), .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both}
        Me.textStdErr = New TextBox With {.Location = New Point(12, 218), .Size = New Size(448, 60), .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both}
        Me.Controls.AddRange({Me.textComputer, Me.textCommand, Me.buttonRun, Me.textStdOut, Me.textStdErr,
            New Label With {.Location = New Point(12, 15), .AutoSize = True, .Text = "Computer:"},
            New Label With {.Location = New Point(12, 41), .AutoSize = True, .Text = "Command:"},
            New Label With {.Location = New Point(12, 74), .AutoSize = True, .Text = "Standard output:"},
            New Label With {.Location = New Point(12, 200), .AutoSize = True, .Text = "Standard error:"}})
        Me.ClientSize = New Size(472, 290)
        Me.Text = "Remote Command"
    End Sub

    Friend WithEvents textComputer As TextBox
    Friend WithEvents textCommand As TextBox
    Friend WithEvents buttonRun As Button
    Friend WithEvents textStdOut As TextBox
    Friend WithEvents textStdErr As TextBox
End Class
