Imports System.Drawing
Imports System.Threading

''' <summary>Start game and close end the process with End, so these start the built launcher as a child
''' on the test's display and drive it as a user would, with xdotool.</summary>
Public Class EndingTests
    Implements IDisposable

    Private Const StandInLine = "socket-C.config.lnk stand-in: game started"

    <Fact>
    Sub Start_game_after_admin_login_starts_the_game_and_ends_the_launcher()
        Dim child = StartLauncher()
        Using layout As New GarleTix.BELVOZOLauncher(), loginLayout As New GarleTix.login_admin()
            Dim window = FindWindow("BELVOZOLauncher")
            Click(window, layout.admin_panel_login)
            Click(FindWindow("Login"), loginLayout.txtUsername)
            Xdo("type", "--delay", "30", "launcheradmin")
            Xdo("key", "Tab")
            Xdo("type", "--delay", "30", "PASSWORD_PLACEHOLDER")
            Xdo("key", "Return")
            ' The start-game button shows once the connect bar (about 34 s) and the blue bar are full.
            Dim clock = Stopwatch.StartNew()
            Do Until child.WaitForExit(1000) OrElse clock.Elapsed.TotalSeconds > 90
                Click(window, layout.start_game)
            Loop
            Assert.True(child.HasExited, "the launcher did not end")
            Assert.Equal(0, child.ExitCode)
            Assert.Contains(StandInLine, child.StandardOutput.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Sub Close_asks_first_then_cancel_keeps_and_ok_ends_the_launcher()
        Dim child = StartLauncher()
        Using layout As New GarleTix.BELVOZOLauncher()
            Dim window = FindWindow("BELVOZOLauncher")
            Click(window, layout.close_btn)
            FindWindow("Admin Panel - BELVOZO Zalrilix Launcher")
            Xdo("key", "Escape")
            Assert.False(child.WaitForExit(2000))

            Click(window, layout.close_btn)
            FindWindow("Admin Panel - BELVOZO Zalrilix Launcher")
            Xdo("key", "Return")
            Assert.True(child.WaitForExit(10000), "the launcher did not end")
            Assert.Equal(0, child.ExitCode)
            Assert.DoesNotContain(StandInLine, child.StandardOutput.ReadToEnd())
        End Using
    End Sub

    Private ReadOnly children As New List(Of Process)

    Private Function StartLauncher() As Process
        ' The built program itself, not the copy that the test runner loads.
        Dim exe = New Uri(GetType(GarleTix.BELVOZOLauncher).Assembly.CodeBase).LocalPath
        children.Add(Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}))
        Return children.Last()
    End Function

    ''' <summary>Ends a launcher that a failed test left running, so that no later test finds its window.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each child In children.Where(Function(c) Not c.HasExited)
            child.Kill()
        Next
    End Sub

    Private Shared Function Xdo(ParamArray args As String()) As String
        Dim info As New ProcessStartInfo("xdotool", String.Join(" ", args.Select(Function(a) """" & a & """"))) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using xdotool = Process.Start(info)
            Dim output = xdotool.StandardOutput.ReadToEnd()
            xdotool.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>The screen bounds of the shown window with this title, waiting up to 20 s for it.</summary>
    Private Shared Function FindWindow(title As String) As Rectangle
        Dim id = ""
        Dim clock = Stopwatch.StartNew()
        Do While id = "" AndAlso clock.Elapsed.TotalSeconds < 20
            Thread.Sleep(200)
            id = Xdo("search", "--onlyvisible", "--name", "^" & title & "$").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault()
        Loop
        Assert.True(id <> "", title & " did not show")
        Dim geometry = Xdo("getwindowgeometry", "--shell", id).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(line) line.Split("="c)).ToDictionary(Function(pair) pair(0), Function(pair) CInt(pair(1)))
        Return New Rectangle(geometry("X"), geometry("Y"), geometry("WIDTH"), geometry("HEIGHT"))
    End Function

    ''' <summary>Clicks the middle of control, placed in window as in its form laid out here, scaled to the window.</summary>
    Private Shared Sub Click(window As Rectangle, control As Control)
        Dim form = control.FindForm().ClientSize
        Dim x = window.X + (control.Left + control.Width \ 2) * window.Width \ form.Width
        Dim y = window.Y + (control.Top + control.Height \ 2) * window.Height \ form.Height
        Xdo("mousemove", "--sync", CStr(x), CStr(y), "click", "1")
    End Sub
End Class
