' Each job through its dialog, as the program itself joins them. A modal dialog is closed from a
' Timer, which ticks while ShowDialog runs.
Imports System.IO
Imports Demo

''' <summary>
''' Each test fills a dialog's fields, presses its button through Click and checks the boxes or
''' labels it fills. The main-window test runs the real startup, while a timer closes each modal
''' dialog so the next click can go on.
''' </summary>
Public Class DialogTests
    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, so its form is shown first.
    ''' </summary>
    Private Shared Sub Click(form As Form, button As Button)
        form.Show()
        button.PerformClick()
    End Sub

    <Fact>
    Public Sub MainWindowOpensEachDialog()
        Dim opened As New List(Of String)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' The last modal open form is the dialog whose ShowDialog is
                                    ' running.
                                    Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                    If dialog IsNot Nothing Then opened.Add(dialog.GetType().Name) : dialog.Close()
                                End Sub
        AddHandler Demo.My.MyProject.Forms.FormDemo.Shown, Sub(sender, e)
                                                closer.Start()
                                                ' The assertion expects the dialog names in this
                                                ' same order.
                                                For Each name In {"buttonScripting", "buttonRemoteCommand", "buttonLicensing"}
                                                    Click(Demo.My.MyProject.Forms.FormDemo, Demo.My.MyProject.Forms.FormDemo.Controls.Find(name, True)(0))
                                                Next
                                                ' Closing the main form ends Main, so the test goes
                                                ' on past it.
                                                Demo.My.MyProject.Forms.FormDemo.Close()
                                            End Sub
        FormDemo.Main()
        closer.Stop()
        Assert.Equal({"FormScripting", "FormRemoteCommand", "FormLicensing"}, opened)
    End Sub

    <Fact>
    Public Sub ScriptingShowsResultOrError()
        Dim script = Path.GetTempFileName()
        ' With Option Strict off, a * b turns "6" and "7" into numbers, giving 42.
        File.WriteAllText(script, "Function Multiply(a, b)" & vbLf & "Multiply = a * b" & vbLf & "End Function")
        Dim form As New FormScripting
        form.textFile.Text = script
        ' Lowercase still finds Multiply because the lookup ignores case.
        form.textFunction.Text = "multiply"
        form.textParameters.Text = "6, 7"
        Click(form, form.buttonRun)
        Assert.Equal("42", form.textResult.Text)
        form.textFunction.Text = "Divide"
        Click(form, form.buttonRun)
        ' The missing-function message names Divide.
        Assert.Contains("Divide", form.textResult.Text)
    End Sub

    <Fact>
    Public Sub RemoteCommandShowsBothOutputs()
        Dim form As New FormRemoteCommand
        ' Split at the first space: program sh, the rest its arguments; the empty computer name is
        ' ignored.
        form.textCommand.Text = "sh -c ""echo out; echo err >&2"""
        Click(form, form.buttonRun)
        Assert.Equal("out", form.textStdOut.Text.Trim())
        Assert.Equal("err", form.textStdErr.Text.Trim())
        ' Starting a missing program throws, so StdOut is cleared and the message goes to StdErr.
        form.textCommand.Text = "no-such-program"
        Click(form, form.buttonRun)
        Assert.Equal("", form.textStdOut.Text)
        Assert.NotEqual("", form.textStdErr.Text)
    End Sub

    <Fact>
    Public Sub LicensingRefusesKey()
        Dim form As New FormLicensing
        form.Show()
        ' Show raises Load, which sets this status.
        Dim status = form.labelStatus.Text
        form.textKey.Text = "ABCD-1234"
        Click(form, form.buttonActivate)
        Assert.Contains("refused", form.labelResult.Text)
        Assert.Equal(status, form.labelStatus.Text)
    End Sub
End Class
