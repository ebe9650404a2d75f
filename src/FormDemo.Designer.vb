<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDemo
	''' <summary>
	''' Required designer variable.
	''' </summary>
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Clean up any resources being used.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(disposing As Boolean)
		Try
			If disposing AndAlso (components IsNot Nothing) Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	#Region "Windows Form Designer generated code"

	''' <summary>
	''' Required method for Designer support - do not modify
	''' the contents of this method with the code editor.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.buttonLicensing = New System.Windows.Forms.Button
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.label2 = New System.Windows.Forms.Label
        Me.buttonRemoteCommand = New System.Windows.Forms.Button
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.label1 = New System.Windows.Forms.Label
        Me.buttonScripting = New System.Windows.Forms.Button
        Me.groupBox2.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'buttonLicensing
        '
        Me.buttonLicensing.Location = New System.Drawing.Point(442, 201)
        Me.buttonLicensing.Name = "buttonLicensing"
        Me.buttonLicensing.Size = New System.Drawing.Size(116, 26)
        Me.buttonLicensing.TabIndex = 2
        Me.buttonLicensing.Text = "&Licensing..."
        Me.buttonLicensing.UseVisualStyleBackColor = True
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.label2)
        Me.groupBox2.Controls.Add(Me.buttonRemoteCommand)
        Me.groupBox2.Location = New System.Drawing.Point(12, 108)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(546, 85)
        Me.groupBox2.TabIndex = 1
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Remote Command"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(193, 21)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(342, 50)
        Me.label2.TabIndex = 1
        Me.label2.Text = "The RemoteCommand interface can be used to run processes on remote- and local Win" & _
            "dows computers. Standard output and standard error are stored as variables and ca" & _
            "n be used anywhere in your code."
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'buttonRemoteCommand
        '
        Me.buttonRemoteCommand.Location = New System.Drawing.Point(21, 34)
        Me.buttonRemoteCommand.Name = "buttonRemoteCommand"
        Me.buttonRemoteCommand.Size = New System.Drawing.Size(155, 26)
        Me.buttonRemoteCommand.TabIndex = 0
        Me.buttonRemoteCommand.Text = "Run Command..."
        Me.buttonRemoteCommand.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Controls.Add(Me.buttonScripting)
        Me.groupBox1.Location = New System.Drawing.Point(12, 12)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(546, 90)
        Me.groupBox1.TabIndex = 0
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "VB Scripting"
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(193, 19)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(342, 58)
        Me.label1.TabIndex = 1
        Me.label1.Text = "The VBScript interface can be used to run VBScript functions from your own applic" & _
            "ation. Function results are stored as variables and can be used anywhere in your" & _
            " code."
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'buttonScripting
        '
        Me.buttonScripting.Location = New System.Drawing.Point(21, 35)
        Me.buttonScripting.Name = "buttonScripting"
        Me.buttonScripting.Size = New System.Drawing.Size(155, 26)
        Me.buttonScripting.TabIndex = 0
        Me.buttonScripting.Text = "Run VBScript Function..."
        Me.buttonScripting.UseVisualStyleBackColor = True
        '
        'FormDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 236)
        Me.Controls.Add(Me.buttonLicensing)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormDemo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ActiveXperts Scripting Toolkit - Visual Basic.Net Demo Application"
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

	End Sub

	#End Region

    Private WithEvents buttonLicensing As System.Windows.Forms.Button
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents buttonRemoteCommand As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents buttonScripting As System.Windows.Forms.Button
End Class
