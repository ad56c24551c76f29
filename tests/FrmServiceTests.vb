Imports System.Diagnostics
Imports CleanMen
Imports Xunit

Public Class FrmServiceTests

    ' Shown in this process, whose first argument stands for the process name; disposed before any
    ' message is pumped, as Timer1_Tick's End would end this process too.
    <Fact>
    Public Sub ShowsTheFirstArgumentAndStartsTheTimer()
        Using form As New Frm_service()
            form.Show()
            Assert.Equal(Environment.GetCommandLineArgs()(1), form.Label1.Text)
            Assert.True(form.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EndsByItselfWhenStartedWithNoArgument()
        ' CodeBase, not Location: the runner loads a shadow copy without the program's config file.
        Dim program_path As String = New Uri(GetType(Frm_service).Assembly.CodeBase).LocalPath
        Dim start As New ProcessStartInfo("mono", """" & program_path & """") With {.UseShellExecute = False}
        Using program As Process = Process.Start(start)
            Assert.True(program.WaitForExit(30000))
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

End Class
