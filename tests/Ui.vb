Imports System.Reflection
Imports System.Runtime.CompilerServices

''' <summary>Drives the program's forms on the test's thread, as its own message loops would.</summary>
Friend Module Ui
    ''' <summary>Pumps the message loop until done holds; False when the seconds pass first.</summary>
    Function WaitFor(done As Func(Of Boolean), seconds As Double) As Boolean
        Dim clock = Stopwatch.StartNew()
        Do Until done()
            If clock.Elapsed.TotalSeconds > seconds Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>Waits without blocking the loop that runs the caller; False when the seconds pass first.</summary>
    Async Function Until(done As Func(Of Boolean), seconds As Double) As Task(Of Boolean)
        Dim clock = Stopwatch.StartNew()
        Do Until done()
            If clock.Elapsed.TotalSeconds > seconds Then Return False
            Await Task.Delay(20)
        Loop
        Return True
    End Function

    ''' <summary>Clicks button, which shows dialog modally, and runs steps in the dialog's own loop;
    ''' then closes the dialog if it is still shown, waits for steps to end, and checks that the launcher is usable again.</summary>
    Sub InDialog(button As Button, dialog As Form, steps As Func(Of Task))
        Dim running As Task = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If Not dialog.Visible Then Return
                                   timer.Stop()
                                   running = (Async Function()
                                                  Try
                                                      Await steps()
                                                  Finally
                                                      dialog.Close()
                                                  End Try
                                              End Function)()
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Assert.True(running IsNot Nothing, dialog.Name & " did not open")
        Assert.True(WaitFor(Function() running.IsCompleted, 120))
        running.GetAwaiter().GetResult()
        Assert.True(button.FindForm().Enabled, "the launcher stays disabled after " & dialog.Name)
    End Sub

    ''' <summary>Answers the next message box with answer; Value holds the box's text once answered.</summary>
    Function AnswerNextBox(answer As DialogResult) As StrongBox(Of String)
        Dim text As New StrongBox(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   timer.Dispose()
                                   text.Value = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                   box.DialogResult = answer
                               End Sub
        timer.Start()
        Return text
    End Function
End Module

''' <summary>Shows the launcher as the program starts it, and leaves the next test fresh forms.</summary>
Public MustInherit Class LauncherTest
    Implements IDisposable

    Protected ReadOnly launcher As GarleTix.BELVOZOLauncher = GarleTix.My.Forms.BELVOZOLauncher

    Protected Sub New()
        launcher.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        GarleTix.My.Forms.BELVOZORecentUpdate = Nothing
        GarleTix.My.Forms.login_admin = Nothing
        GarleTix.My.Forms.BELVOZOLauncher = Nothing
    End Sub
End Class
