Imports System.Diagnostics
Imports System.IO
Imports System.Threading
Imports Xunit

''' <summary>
''' Starts the built program in its own process on the test's display and clicks it with xdotool,
''' for what would end or block the test host: 終了 runs End, and the link's error box.
''' </summary>
Public Class ProgramTests
    Private Shared Function Run(file As String, arguments As String) As Process
        Return Process.Start(New ProcessStartInfo(file, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
    End Function

    Private Shared Function Xdotool(arguments As String) As String
        Using tool = Run("xdotool", arguments)
            Dim output = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>
    ''' Mono names each control's X window by its text. A search by a Japanese name finds nothing,
    ''' so every visible window's name is compared.
    ''' </summary>
    Private Shared Function FindWindow(name As String) As String
        For attempt As Integer = 1 To 20
            For Each window In Xdotool("search --onlyvisible --name .").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
                If Xdotool("getwindowname " & window).Trim() = name Then Return window
            Next
            Thread.Sleep(500)
        Next
        Throw New Exception("no window named " & name)
    End Function

    Private Shared Sub Click(window As String, Optional x As Integer = 20)
        Xdotool("mousemove --window " & window & " " & x & " 10 click 1")
        Thread.Sleep(1000)
    End Sub

    ''' <summary>
    ''' Starts the program, opens the 情報 dialog and hands it to the test; ends the program after.
    ''' </summary>
    Private Shared Sub WithDialog(test As Action(Of Process))
        ' Beside the test assembly, not its shadow copy, so the .config and its assemblies come along.
        Dim program = Run("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Lot6Ataru.exe") & """")
        Try
            FindWindow("終了")
            ' The main window takes a few seconds before clicks take.
            Thread.Sleep(3000)
            Click(FindWindow("ポチットな！"))
            FindWindow("情報")
            test(program)
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub OkGivesBackTheMainWindowAndEndExits()
        WithDialog(Sub(program)
                       Click(FindWindow("OK"))
                       Click(FindWindow("終了"))
                       Assert.True(program.WaitForExit(20000), "終了 did not end the program")
                       Assert.Equal(0, program.ExitCode)
                   End Sub)
    End Sub

    <Fact>
    Public Sub MailLinkWithoutMailProgramShowsTheError()
        WithDialog(Sub(program)
                       Dim link = FindWindow("author@mail.example")
                       ' The link answers only on its text, which stands in the middle of the label.
                       Dim width = Xdotool("getwindowgeometry --shell " & link).Split({vbLf}, StringSplitOptions.None).First(Function(line) line.StartsWith("WIDTH=")).Substring(6)
                       Click(link, CInt(width) \ 2)
                       ' The handler's catch shows the exception under the dialog's name.
                       FindWindow("frmDialog001")
                   End Sub)
    End Sub
End Class
