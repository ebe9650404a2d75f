<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLicensing
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.labelStatus = New Label With {.Location = New Point(12, 12), .AutoSize = True}
        Me.textKey = New TextBox With {.Location = New Point(120, 38), .Width = 340}
        Me.buttonActivate = New Button With {.Location = New Point(385, 64), .Text = "&Activate"}
        Me.labelResult = New Label With {.Location = New Point(12, 94), .Size = New Size(448, 40)}
        Me.Controls.AddRange({Me.labelStatus, Me.textKey, Me.buttonActivate, Me.labelResult,
            New Label With {.Location = New Point(12, 41), .AutoSize = True, .Text = "Registration key:"}})
        Me.ClientSize = New Size(472, 140)
        Me.Text = "Licensing"
    End Sub

    Friend WithEvents labelStatus As Label
    Friend WithEvents textKey As TextBox
    Friend WithEvents buttonActivate As Button
    Friend WithEvents labelResult As Label
End Class
