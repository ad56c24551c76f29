' Shows a small notice near the bottom-right corner of the primary screen, then exits. The process
' name comes from the first command-line argument after the program path. The form collects
' garbage, then asks Windows to trim the working set of itself and of every running process with
' that name. Without an argument it shows a red error text instead. The timer then ends the
' application in either case.
Imports System.Runtime.InteropServices

Public Class Frm_service

    Inherits System.Windows.Forms.Form
    Private executavelstring As String

    <DllImport("kernel32.dll", EntryPoint:="SetProcessWorkingSetSize", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function SetProcessWorkingSetSize(ByVal process As IntPtr, _
        ByVal minimumWorkingSetSize As IntPtr, ByVal maximumWorkingSetSize As IntPtr) As Integer
    End Function

    Public Sub FlushMemory(ByVal executavel As String)
        Try
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
            If (Environment.OSVersion.Platform = PlatformID.Win32NT) Then
                ' Passing -1 for both sizes asks Windows to page out as much of the working set as
                ' it can.
                SetProcessWorkingSetSize(System.Diagnostics.Process.GetCurrentProcess().Handle, -1, -1)
                ' The name is matched without an ".exe" extension, and no match gives an empty
                ' array, so the loop does nothing.
                Dim Procura_proc As System.Diagnostics.Process() = System.Diagnostics.Process.GetProcessesByName(executavel)
                Dim proc As System.Diagnostics.Process
                For Each proc In Procura_proc
                    SetProcessWorkingSetSize(proc.Handle, -1, -1)
                Next
            End If

        Catch excpt As Exception

        End Try
    End Sub

    Private Sub Frm_service_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim args() As String
        args = System.Environment.GetCommandLineArgs()

        ' A transparent label paints its parent's background, so the labels are parented to the
        ' form itself.
        Me.Label1.Parent = Me
        Me.Label1.BackColor = System.Drawing.Color.Transparent

        Me.Label2.Parent = Me
        Me.Label2.BackColor = System.Drawing.Color.Transparent

        Me.Label3.Parent = Me
        Me.Label3.BackColor = System.Drawing.Color.Transparent

        Me.Left = Screen.PrimaryScreen.Bounds.Width - Me.Width - 10
        Me.Top = Screen.PrimaryScreen.Bounds.Height - Me.Height - 50

        ' Element 0 is the program's own path, so "app.exe notepad" makes Lines(1) equal
        ' "notepad".
        If System.Environment.GetCommandLineArgs.Length > 1 Then
            Me.TextBox1.Lines = args
            executavelstring = TextBox1.Lines(1)
            Me.Label1.Text = executavelstring
            FlushMemory(executavelstring)
            Me.Timer1.Enabled = True
        Else
            Me.Label1.ForeColor = System.Drawing.Color.Red
            Me.Label1.Text = "Erro 3350 - Invalido acesso !!!"
            Me.Timer1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' End stops the whole process at once, so the form is visible only for one timer interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        End
    End Sub

End Class
