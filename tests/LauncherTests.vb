''' <summary>
''' Checks the launcher window as LauncherTest shows it: which controls it starts with, and what its
''' settings, update and minimize buttons do. The dialog checks go through InDialog, which clicks
''' the button and runs the async steps inside the modal dialog's own message loop. So the steps
''' only run while the dialog is open and pumping.
''' </summary>
Public Class LauncherTests
    Inherits LauncherTest

    <Fact>
    Sub Start_opens_the_launcher_with_its_controls()
        Assert.True(WaitFor(Function() launcher.Visible, 5))
        Assert.NotNull(launcher.BackgroundImage)
        Assert.True(launcher.admin_panel_login.Visible AndAlso launcher.change_log_update.Visible AndAlso launcher.btn_minimize.Visible AndAlso launcher.close_btn.Visible)
        ' start_game stays hidden until an admin login has filled the launcher bar, as LoginTests
        ' checks.
        Assert.False(launcher.start_game.Visible)
    End Sub

    <Fact>
    Sub Settings_opens_the_login_dialog()
        Dim login = GarleTix.My.Forms.login_admin
        InDialog(launcher.admin_panel_login, login,
            Async Function()
                Assert.True(login.Modal)
                Assert.True(login.txtUsername.Visible AndAlso login.txtPassword.Visible AndAlso login.btn_login.Visible)
                Assert.False(login.process_lable.Visible OrElse login.failed_lable.Visible)
                Await Task.Yield()
            End Function)
    End Sub

    <Fact>
    Sub View_update_server_opens_the_recent_updates_dialog()
        Dim recent = GarleTix.My.Forms.BELVOZORecentUpdate
        InDialog(launcher.change_log_update, recent,
            Async Function()
                Assert.True(recent.Modal)
                Assert.Equal(DockStyle.Fill, recent.WebBrowser1.Dock)
                ' Dock Fill sizes the browser to the client area, so the two sizes match once the
                ' dialog is laid out.
                Assert.Equal(recent.ClientSize, recent.WebBrowser1.Size)
                Await Task.Yield()
            End Function)
    End Sub

    <Fact>
    Sub Minimize_minimizes_the_launcher()
        launcher.btn_minimize.PerformClick()
        Assert.True(WaitFor(Function() launcher.WindowState = FormWindowState.Minimized, 5))
    End Sub
End Class
