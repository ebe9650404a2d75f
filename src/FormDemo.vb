' Main window of the demo. Main runs it as the application's form, its Load handler creates one
' instance of each of the three dialogs, and each button shows its dialog modally. Dialogs shown
' with ShowDialog are hidden rather than disposed when closed, so each click reopens the same
' instance with its earlier state.
Imports ActiveXperts.ScriptingToolkit.Interop

Public Partial Class FormDemo
    Inherits Form

    ''' <summary>
    ''' These are set in FormDemo_Load. The click handlers depend on Load having run first, or
    ''' ShowDialog would be called on Nothing.
    ''' </summary>
    Private objFormScripting As FormScripting
    Private objFormRemoteCommand As FormRemoteCommand
    Private objFormLicensing As FormLicensing

	Public Sub New()
		'
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		'
		Me.InitializeComponent()
	End Sub
	
    ''' <summary>
    ''' Windows Forms needs the UI thread to run in a single-threaded apartment.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Run the FormDemo
        Application.Run(My.Forms.FormDemo)
    End Sub

    Private Sub FormDemo_Load( sender As Object,  e As EventArgs) Handles MyBase.Load
        ' Create FormScripting object
        objFormScripting = New FormScripting

        ' Create FormRemoteCommand object
        objFormRemoteCommand = New FormRemoteCommand

        ' Create FormLicensing object
        objFormLicensing = New FormLicensing
    End Sub

    Private Sub buttonScripting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonScripting.Click
        ' Show the Scripting dialog
        objFormScripting.ShowDialog
    End Sub

    Private Sub buttonRemoteCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonRemoteCommand.Click
        ' Show the Remote Command dialog
        objFormRemoteCommand.ShowDialog
    End Sub

    Private Sub buttonLicensing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonLicensing.Click
        ' Show the Licensing dialog
        objFormLicensing.ShowDialog
    End Sub
End Class
