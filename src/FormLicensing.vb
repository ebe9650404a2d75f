' Licensing dialog: shows the toolkit's licence status and tries to activate a registration key.
Imports ActiveXperts.ScriptingToolkit.Interop

Public Partial Class FormLicensing
    Inherits Form

    Private objLicense As New License

    Private Sub FormLicensing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        labelStatus.Text = "Licence status: " & objLicense.Status
    End Sub

    Private Sub buttonActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonActivate.Click
        If objLicense.Activate(textKey.Text) Then labelResult.Text = "The key is activated." Else labelResult.Text = objLicense.LastError
        labelStatus.Text = "Licence status: " & objLicense.Status
    End Sub
End Class
