''' <summary>
''' Shows a two-bar progress display before enabling the game launch. start_nonadmin starts both
''' timers: the grey bar sweeps repeatedly while the blue bar grows slowly. When the blue bar
''' reaches 670, the update panel hides and the start button shows. Launching or confirming a close
''' ends the application with End.
''' </summary>
Public Class BELVOZOLauncher

    Private Sub start_game_Click(sender As Object, e As EventArgs) Handles start_game.Click
        ' End stops the program at once after the shortcut is opened, without raising form closing
        ' events.
        Process.Start("C:\Program Files (x86)\Steam\steamapps\common\CSNZ\Bin\socket-C.config.lnk")
        End
    End Sub

    Private Sub cancel_exit_Click(sender As Object, e As EventArgs)
        Dim response As MsgBoxResult = MsgBox("The process is running. Are you sure you want to quit?", MsgBoxStyle.OkCancel, "BELVOZO Zalrilix Launcher")
        If response = MsgBoxResult.Ok Then
            End
        End If
    End Sub

    Private Sub close_btn_Click(sender As Object, e As EventArgs) Handles close_btn.Click
        Dim response As MsgBoxResult = MsgBox("The process is running. Are you sure you want to quit?", MsgBoxStyle.OkCancel, "Admin Panel - BELVOZO Zalrilix Launcher")
        If response = MsgBoxResult.Ok Then
            End
        End If
    End Sub


    Private Sub admin_panel_login_Click(sender As Object, e As EventArgs) Handles admin_panel_login.Click
        login_admin.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        BELVOZORecentUpdate.ShowDialog()
    End Sub

    Private Sub btn_minimize_Click(sender As Object, e As EventArgs) Handles btn_minimize.Click
        WindowState = FormWindowState.Minimized
    End Sub


    Private Sub timer_blue_Tick(sender As Object, e As EventArgs) Handles timer_blue.Tick
        ' Width is an Integer, so the sum is rounded to even: 0 plus 2.5 gives 2, and 2 plus 2.5
        ' gives 4, so each tick adds 2 pixels.
        panel_load_blue.Width += 2.5

        If panel_load_blue.Width >= 670 Then
            panel_update.Hide()
            start_game.Show()
        ElseIf panel_load_blue.Width = 0 Then
            start_game.Hide()
        End If

    End Sub

    Private Sub timer_grey_Tick(sender As Object, e As EventArgs) Handles timer_grey.Tick
        ' From 0, eight ticks give 680, which passes 670 and resets the bar to 0, so it sweeps
        ' repeatedly.
        panel_load_grey.Width += 85

        If panel_load_grey.Width >= 670 Then
            panel_load_grey.Width = 0
            label_check_res.Show()
        End If

        ' Both timers stop only here, so finishing needs grey ticks still running and the blue
        ' width equal to exactly 670.
        If panel_load_blue.Width = 670 Then
            timer_grey.Stop()
            timer_blue.Stop()
            panel_load_grey.Width = 670
            label_check_res.Hide()
        End If
    End Sub


    Private Sub start_nonadmin_Click(sender As Object, e As EventArgs) Handles start_nonadmin.Click
        timer_blue.Start()
        timer_grey.Start()
        start_nonadmin.Hide()
    End Sub

    Private Sub change_log_update_Click(sender As Object, e As EventArgs) Handles change_log_update.Click
        BELVOZORecentUpdate.ShowDialog()
    End Sub
End Class
