<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BELVOZOLauncher
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BELVOZOLauncher))
        Me.start_game = New System.Windows.Forms.Button()
        Me.close_btn = New System.Windows.Forms.Button()
        Me.admin_panel_login = New System.Windows.Forms.Button()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.btn_minimize = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.panel_load_blue = New System.Windows.Forms.Panel()
        Me.timer_blue = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.panel_load_grey = New System.Windows.Forms.Panel()
        Me.timer_grey = New System.Windows.Forms.Timer(Me.components)
        Me.panel_update = New System.Windows.Forms.Panel()
        Me.start_nonadmin = New System.Windows.Forms.Button()
        Me.label_check_res = New System.Windows.Forms.Label()
        Me.change_log_update = New System.Windows.Forms.Button()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'start_game
        '
        Me.start_game.BackColor = System.Drawing.Color.Black
        Me.start_game.BackgroundImage = CType(resources.GetObject("start_game.BackgroundImage"), System.Drawing.Image)
        Me.start_game.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.start_game.Cursor = System.Windows.Forms.Cursors.Hand
        Me.start_game.FlatAppearance.BorderSize = 0
        Me.start_game.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.start_game.ForeColor = System.Drawing.Color.Black
        Me.start_game.Image = CType(resources.GetObject("start_game.Image"), System.Drawing.Image)
        Me.start_game.Location = New System.Drawing.Point(731, 664)
        Me.start_game.Name = "start_game"
        Me.start_game.Size = New System.Drawing.Size(258, 76)
        Me.start_game.TabIndex = 0
        Me.start_game.UseVisualStyleBackColor = False
        Me.start_game.Visible = False
        '
        'close_btn
        '
        Me.close_btn.BackColor = System.Drawing.Color.Transparent
        Me.close_btn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.close_btn.FlatAppearance.BorderSize = 0
        Me.close_btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.close_btn.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.close_btn.Image = CType(resources.GetObject("close_btn.Image"), System.Drawing.Image)
        Me.close_btn.Location = New System.Drawing.Point(979, 26)
        Me.close_btn.Name = "close_btn"
        Me.close_btn.Size = New System.Drawing.Size(19, 19)
        Me.close_btn.TabIndex = 1
        Me.close_btn.UseVisualStyleBackColor = False
        '
        'admin_panel_login
        '
        Me.admin_panel_login.BackColor = System.Drawing.Color.Black
        Me.admin_panel_login.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.admin_panel_login.Cursor = System.Windows.Forms.Cursors.Hand
        Me.admin_panel_login.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.admin_panel_login.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.admin_panel_login.ForeColor = System.Drawing.Color.Gray
        Me.admin_panel_login.Location = New System.Drawing.Point(453, 664)
        Me.admin_panel_login.Margin = New System.Windows.Forms.Padding(5)
        Me.admin_panel_login.Name = "admin_panel_login"
        Me.admin_panel_login.Padding = New System.Windows.Forms.Padding(1)
        Me.admin_panel_login.Size = New System.Drawing.Size(96, 29)
        Me.admin_panel_login.TabIndex = 0
        Me.admin_panel_login.Text = "Settings"
        Me.admin_panel_login.UseVisualStyleBackColor = False
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 80)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(1024, 564)
        Me.WebBrowser2.TabIndex = 4
        Me.WebBrowser2.Url = New System.Uri("C:\Program Files (x86)\Steam\steamapps\common\CSNZ\Bin\recents\updates\index.html", System.UriKind.Absolute)
        '
        'btn_minimize
        '
        Me.btn_minimize.BackColor = System.Drawing.Color.Black
        Me.btn_minimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_minimize.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.btn_minimize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_minimize.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_minimize.ForeColor = System.Drawing.Color.Gray
        Me.btn_minimize.Location = New System.Drawing.Point(944, 23)
        Me.btn_minimize.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_minimize.Name = "btn_minimize"
        Me.btn_minimize.Padding = New System.Windows.Forms.Padding(1)
        Me.btn_minimize.Size = New System.Drawing.Size(25, 26)
        Me.btn_minimize.TabIndex = 5
        Me.btn_minimize.Text = "-"
        Me.btn_minimize.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.panel_load_blue)
        Me.Panel3.Location = New System.Drawing.Point(27, 709)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(670, 6)
        Me.Panel3.TabIndex = 6
        '
        'panel_load_blue
        '
        Me.panel_load_blue.BackColor = System.Drawing.Color.Black
        Me.panel_load_blue.BackgroundImage = CType(resources.GetObject("panel_load_blue.BackgroundImage"), System.Drawing.Image)
        Me.panel_load_blue.Location = New System.Drawing.Point(0, 0)
        Me.panel_load_blue.Name = "panel_load_blue"
        Me.panel_load_blue.Size = New System.Drawing.Size(10, 10)
        Me.panel_load_blue.TabIndex = 7
        '
        'timer_blue
        '
        Me.timer_blue.Interval = 20
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.panel_load_grey)
        Me.Panel4.Location = New System.Drawing.Point(27, 719)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(670, 6)
        Me.Panel4.TabIndex = 7
        '
        'panel_load_grey
        '
        Me.panel_load_grey.BackColor = System.Drawing.Color.Black
        Me.panel_load_grey.BackgroundImage = CType(resources.GetObject("panel_load_grey.BackgroundImage"), System.Drawing.Image)
        Me.panel_load_grey.Location = New System.Drawing.Point(0, 0)
        Me.panel_load_grey.Name = "panel_load_grey"
        Me.panel_load_grey.Size = New System.Drawing.Size(10, 10)
        Me.panel_load_grey.TabIndex = 8
        '
        'timer_grey
        '
        Me.timer_grey.Interval = 5
        '
        'panel_update
        '
        Me.panel_update.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.panel_update.Location = New System.Drawing.Point(570, 733)
        Me.panel_update.Name = "panel_update"
        Me.panel_update.Size = New System.Drawing.Size(127, 23)
        Me.panel_update.TabIndex = 8
        '
        'start_nonadmin
        '
        Me.start_nonadmin.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.start_nonadmin.BackgroundImage = CType(resources.GetObject("start_nonadmin.BackgroundImage"), System.Drawing.Image)
        Me.start_nonadmin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.start_nonadmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.start_nonadmin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.start_nonadmin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start_nonadmin.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.start_nonadmin.Image = CType(resources.GetObject("start_nonadmin.Image"), System.Drawing.Image)
        Me.start_nonadmin.Location = New System.Drawing.Point(731, 664)
        Me.start_nonadmin.Margin = New System.Windows.Forms.Padding(0)
        Me.start_nonadmin.Name = "start_nonadmin"
        Me.start_nonadmin.Size = New System.Drawing.Size(258, 76)
        Me.start_nonadmin.TabIndex = 9
        Me.start_nonadmin.UseVisualStyleBackColor = False
        Me.start_nonadmin.Visible = False
        '
        'label_check_res
        '
        Me.label_check_res.AutoSize = True
        Me.label_check_res.BackColor = System.Drawing.Color.Transparent
        Me.label_check_res.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.label_check_res.Font = New System.Drawing.Font("Franklin Gothic Book", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_check_res.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.label_check_res.Location = New System.Drawing.Point(25, 732)
        Me.label_check_res.Name = "label_check_res"
        Me.label_check_res.Size = New System.Drawing.Size(112, 15)
        Me.label_check_res.TabIndex = 10
        Me.label_check_res.Text = "Checking Resources..."
        Me.label_check_res.Visible = False
        '
        'change_log_update
        '
        Me.change_log_update.BackColor = System.Drawing.Color.Black
        Me.change_log_update.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.change_log_update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.change_log_update.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.change_log_update.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.change_log_update.ForeColor = System.Drawing.Color.Gray
        Me.change_log_update.Location = New System.Drawing.Point(559, 664)
        Me.change_log_update.Margin = New System.Windows.Forms.Padding(5)
        Me.change_log_update.Name = "change_log_update"
        Me.change_log_update.Padding = New System.Windows.Forms.Padding(1)
        Me.change_log_update.Size = New System.Drawing.Size(138, 29)
        Me.change_log_update.TabIndex = 11
        Me.change_log_update.Text = "View Update Server"
        Me.change_log_update.UseVisualStyleBackColor = False
        '
        'BELVOZOLauncher
        '
        Me.AcceptButton = Me.start_game
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.change_log_update)
        Me.Controls.Add(Me.label_check_res)
        Me.Controls.Add(Me.start_nonadmin)
        Me.Controls.Add(Me.panel_update)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.btn_minimize)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.admin_panel_login)
        Me.Controls.Add(Me.close_btn)
        Me.Controls.Add(Me.start_game)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BELVOZOLauncher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BELVOZOLauncher"
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents close_btn As System.Windows.Forms.Button
    Friend WithEvents start_game As System.Windows.Forms.Button
    Friend WithEvents admin_panel_login As System.Windows.Forms.Button
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents btn_minimize As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents panel_load_blue As Panel
    Public WithEvents timer_blue As Timer
    Friend WithEvents Panel4 As Panel
    Friend WithEvents panel_load_grey As Panel
    Public WithEvents timer_grey As Timer
    Friend WithEvents panel_update As Panel
    Friend WithEvents start_nonadmin As Button
    Friend WithEvents label_check_res As Label
    Friend WithEvents change_log_update As Button
End Class
