''' <summary>
''' Admin login form that compares the typed username and password with values stored in application
''' settings, then runs a progress animation before acting on the result. A match starts
''' timer_progress, whose ticks fill progress_connect; once it is full, the form closes and starts
''' timer_blue on the main launcher form. A mismatch starts timer_false instead, which fills
''' progress_false and then shows an error and restores the inputs. The close and back buttons share
''' one reset sequence that stops both timers and zeroes both bars before closing.
''' </summary>
Public Class login_admin

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        If MsgBox("Are you sure you want to quit? Some process might be running", MsgBoxStyle.OkCancel, "BELVOZOLauncher") = MsgBoxResult.Ok Then
            btn_login.Show()
            timer_progress.Stop()
            progress_connect.Hide()
            timer_false.Stop()
            progress_false.Hide()
            failed_lable.Hide()
            process_lable.Hide()
            progress_connect.Value = 0
            progress_false.Value = 0
            txtUsername.Show()
            txtPassword.Show()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Only the inputs and buttons stay visible until a login attempt starts.
    ''' </summary>
    Private Sub login_admin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        failed_lable.Hide()
        process_lable.Hide()

        progress_connect.Hide()
        progress_false.Hide()

    End Sub
    Private Sub timer_progress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_progress.Tick

        progress_connect.Increment(15)

        ' Increment clamps at Maximum, so equality is reached; with a 0 to 100 range the seventh
        ' tick (15 x 7 = 105, clamped to 100) finishes.
        If progress_connect.Value = progress_connect.Maximum Then

            timer_progress.Stop()
            Me.Close()
            My.Forms.BELVOZOLauncher.timer_blue.Start()
        End If
    End Sub

    Private Sub timer_false_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_false.Tick

        progress_false.Increment(21)

        ' With a 0 to 100 range the fifth tick (21 x 5 = 105, clamped) ends the failure animation.
        If progress_false.Value = progress_false.Maximum Then
            btn_login.Show()
            timer_false.Stop()
            MsgBox("Wrong username or password! Please check your username or password before login!")
            ' Zeroing the bar lets the next failed attempt animate from empty again.
            progress_false.Value = 0
            progress_false.Hide()
            failed_lable.Show()
            process_lable.Hide()
            txtUsername.Show()
            txtPassword.Show()

        End If
    End Sub

    Private Sub button_back_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_back.Click
        If MsgBox("Are you sure you want to quit? Some process might be running", MsgBoxStyle.OkCancel, "BELVOZOLauncher") = MsgBoxResult.Ok Then
            btn_login.Show()
            timer_progress.Stop()
            progress_connect.Hide()
            timer_false.Stop()
            progress_false.Hide()
            failed_lable.Hide()
            process_lable.Hide()
            progress_connect.Value = 0
            progress_false.Value = 0
            txtUsername.Show()
            txtPassword.Show()
            Me.Close()
        End If
    End Sub

    Private Sub btn_login_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_login.Click
        If txtUsername.Text = My.Settings.AdminUsername And txtPassword.Text = My.Settings.AdminPassword Then

            failed_lable.Hide()
            process_lable.Show()
            btn_login.Hide()
            timer_progress.Start()
            progress_connect.Show()

            txtUsername.Hide()
            txtPassword.Hide()

        Else
            ' The prompt appears only when both fields are empty; Retry leaves the form open,
            ' Cancel closes it, and one empty field takes the failure path below.
            If txtUsername.Text = "" And txtPassword.Text = "" Then

                If MsgBox("Insert username and password first!", MsgBoxStyle.RetryCancel, "BELVOZOLauncher") = MsgBoxResult.Retry Then

                Else
                    Me.Close()
                End If
            Else
                ' The error message is deferred until timer_false fills the bar.
                process_lable.Show()
                btn_login.Hide()
                timer_false.Start()
                progress_false.Show()

                txtUsername.Hide()
                txtPassword.Hide()

                process_lable.Show()
                failed_lable.Hide()
            End If
        End If
    End Sub

    Private Sub btn_help_Click(sender As System.Object, e As System.EventArgs) Handles btn_help.Click
        System.Diagnostics.Process.Start("https://wa.me/15550100100")
    End Sub
End Class
