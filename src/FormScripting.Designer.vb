<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormScripting
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.textFile = New TextBox With {.Location = New Point(140, 12), .Width = 320}
        Me.textFunction = New TextBox With {.Location = New Point(140, 38), .Width = 320}
        Me.textParameters = New TextBox With {.Location = New Point(140, 64), .Width = 320}
        Me.buttonRun = New Button With {.Location = New Point(385, 90), .Text = "&Run"}
        Me.textResult = New TextBox With {.Location = New Point(12, 120), .Size = New Size(448, 80), .Multiline = True, .ReadOnly = True}
        Me.Controls.AddRange({Me.textFile, Me.textFunction, Me.textParameters, Me.buttonRun, Me.textResult,
            New Label With {.Location = New Point(12, 15), .AutoSize = True, .Text = "Script file:"},
            New Label With {.Location = New Point(12, 41), .AutoSize = True, .Text = "Function:"},
            New Label With {.Location = New Point(12, 67), .AutoSize = True, .Text = "Parameters (a, b, ...):"},
            New Label With {.Location = New Point(12, 97), .AutoSize = True, .Text = "Result:"}})
        Me.ClientSize = New Size(472, 212)
        Me.Text = "VB Scripting"
    End Sub

    Friend WithEvents textFile As TextBox
    Friend WithEvents textFunction As TextBox
    Friend WithEvents textParameters As TextBox
    Friend WithEvents buttonRun As Button
    Friend WithEvents textResult As TextBox
End Class
