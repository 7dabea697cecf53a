''' <summary>
''' Drives the admin login dialog through its right, wrong, empty and quit paths, and times each
''' path against the bars and timers the dialog runs. Every test runs inside InDialog, so its async
''' steps run while the modal dialog pumps messages. AnswerNextBox must be armed before the click
''' that raises a message box, because ShowDialog blocks that click until the box is answered.
''' </summary>
Public Class LoginTests
    Inherits LauncherTest

    Private ReadOnly login As GarleTix.login_admin = GarleTix.My.Forms.login_admin

    ''' <summary>
    ''' Both values go into the shared settings instance before any login click.
    ''' LauncherTest.Dispose does not put them back.
    ''' </summary>
    Public Sub New()
        ' Another admin account than src/App.config's: login_admin checks the one in the settings.
        GarleTix.My.Settings("AdminUsername") = "testadmin"
        GarleTix.My.Settings("AdminPassword") = "test-password"
    End Sub

    ''' <summary>
    ''' PerformClick runs the click handler synchronously, so checks made right after it see the
    ''' handler's effect.
    ''' </summary>
    Private Sub TryLogin(username As String, password As String)
        login.txtUsername.Text = username
        login.txtPassword.Text = password
        login.btn_login.PerformClick()
    End Sub

    <Fact>
    Sub Right_credentials_connect_in_the_dialog_then_fill_the_launcher_bar()
        InDialog(launcher.admin_panel_login, login,
            Async Function()
                TryLogin("testadmin", "test-password")
                Assert.True(login.process_lable.Visible AndAlso login.progress_connect.Visible)
                Assert.False(login.txtUsername.Visible OrElse login.btn_login.Visible)
                ' The two waits bracket the connect time. The dialog must still be open after 20 s
                ' and gone within 25 s more, so connecting takes about 20 to 45 s.
                Assert.False(Await Until(Function() Not login.Visible, 20))
                Assert.True(Await Until(Function() Not login.Visible, 25))
                Assert.Equal(100, login.progress_connect.Value)
                Assert.True(Await Until(Function() launcher.start_game.Visible, 30))
                Assert.Equal(670, launcher.panel_load_blue.Width)
                Assert.False(launcher.panel_update.Visible)
            End Function)
    End Sub

    <Fact>
    Sub Wrong_credentials_fail_after_the_failure_bar_and_a_later_try_waits_again()
        InDialog(launcher.admin_panel_login, login,
            Async Function()
                Dim message = AnswerNextBox(DialogResult.OK)
                TryLogin("launcheradmin", "wrong")
                Assert.True(login.process_lable.Visible AndAlso login.progress_false.Visible)
                Assert.False(login.txtUsername.Visible OrElse login.btn_login.Visible)
                ' The failure box must not appear within 10 s but must appear within 10 s more, so
                ' the failure bar runs for about 10 to 20 s.
                Assert.False(Await Until(Function() message.Value IsNot Nothing, 10))
                Assert.True(Await Until(Function() message.Value IsNot Nothing, 10))
                Assert.StartsWith("Wrong username or password!", message.Value)
                Assert.True(Await Until(Function() login.failed_lable.Visible, 2))
                Assert.True(login.txtUsername.Visible AndAlso login.txtPassword.Visible AndAlso login.btn_login.Visible)
                Assert.False(login.process_lable.Visible OrElse login.progress_false.Visible)
                Assert.Equal(0, login.progress_false.Value)

                ' One empty field is a wrong login too, and it waits from the start again.
                TryLogin("launcheradmin", "")
                ' A second wrong try starts timer_false again from zero rather than failing at
                ' once.
                Assert.True(login.timer_false.Enabled AndAlso login.process_lable.Visible)
                Assert.True(login.progress_false.Visible AndAlso login.progress_false.Value = 0)
            End Function)
    End Sub

    <Fact>
    Sub Both_fields_empty_ask_first_then_retry_keeps_and_cancel_hides_the_dialog()
        InDialog(launcher.admin_panel_login, login,
            Async Function()
                Dim message = AnswerNextBox(DialogResult.Retry)
                login.btn_login.PerformClick()
                Assert.Equal("Insert username and password first!", message.Value)
                ' The pause lets the Retry answer return to the click handler before the dialog's
                ' state is checked.
                Await Task.Delay(500)
                Assert.True(login.Visible AndAlso login.btn_login.Visible AndAlso login.txtUsername.Visible)
                Assert.False(login.process_lable.Visible OrElse login.timer_false.Enabled)

                message = AnswerNextBox(DialogResult.Cancel)
                login.btn_login.PerformClick()
                Assert.NotNull(message.Value)
                Assert.True(Await Until(Function() Not login.Visible, 2))
            End Function)
    End Sub

    <Fact>
    Sub X_and_exit_ask_first_then_cancel_keeps_and_ok_stops_resets_and_hides_the_dialog()
        ' Each exit control is paired with a password that starts a different timer. The right
        ' password starts the connect timer and the wrong one the failure timer, so each quit path
        ' interrupts a different running phase.
        For Each exitWay In {(login.btn_close, "test-password"), (login.button_back, "wrong")}
            InDialog(launcher.admin_panel_login, login,
                Async Function()
                    TryLogin("testadmin", exitWay.Item2)
                    Dim message = AnswerNextBox(DialogResult.Cancel)
                    exitWay.Item1.PerformClick()
                    Assert.StartsWith("Are you sure you want to quit?", message.Value)
                    Await Task.Delay(500)
                    Assert.True(login.Visible AndAlso (login.timer_progress.Enabled OrElse login.timer_false.Enabled))
                    ' The two values are summed because only one of the bars advances, depending
                    ' on the password entered.
                    Assert.True(Await Until(Function() login.progress_connect.Value + login.progress_false.Value > 0, 6))

                    AnswerNextBox(DialogResult.OK)
                    exitWay.Item1.PerformClick()
                    Assert.True(Await Until(Function() Not login.Visible, 2))
                    Assert.False(login.timer_progress.Enabled OrElse login.timer_false.Enabled)
                End Function)
            ' Opening the dialog a second time checks that OK on the quit box reset it: fields
            ' shown, bars hidden and back at zero.
            InDialog(launcher.admin_panel_login, login,
                Async Function()
                    Assert.True(login.btn_login.Visible AndAlso login.txtUsername.Visible AndAlso login.txtPassword.Visible)
                    Assert.False(login.progress_connect.Visible OrElse login.progress_false.Visible OrElse login.failed_lable.Visible OrElse login.process_lable.Visible)
                    Assert.Equal(0, login.progress_connect.Value + login.progress_false.Value)
                    Await Task.Yield()
                End Function)
        Next
    End Sub
End Class
