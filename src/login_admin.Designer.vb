<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login_admin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(login_admin))
        Me.btn_close = New System.Windows.Forms.Button()
        Me.txtUsername = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.progress_connect = New System.Windows.Forms.ProgressBar()
        Me.timer_progress = New System.Windows.Forms.Timer(Me.components)
        Me.progress_false = New System.Windows.Forms.ProgressBar()
        Me.timer_false = New System.Windows.Forms.Timer(Me.components)
        Me.process_lable = New System.Windows.Forms.Label()
        Me.failed_lable = New System.Windows.Forms.Label()
        Me.btn_login = New System.Windows.Forms.Button()
        Me.button_back = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_help = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_close
        '
        Me.btn_close.BackColor = System.Drawing.Color.Transparent
        Me.btn_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_close.FlatAppearance.BorderSize = 0
        Me.btn_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_close.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_close.ForeColor = System.Drawing.Color.Gray
        Me.btn_close.Location = New System.Drawing.Point(375, 11)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(22, 22)
        Me.btn_close.TabIndex = 0
        Me.btn_close.Text = "X"
        Me.btn_close.UseVisualStyleBackColor = False
        '
        'txtUsername
        '
        Me.txtUsername.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtUsername.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUsername.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.Location = New System.Drawing.Point(189, 75)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(175, 16)
        Me.txtUsername.TabIndex = 3
        '
        'txtPassword
        '
        Me.txtPassword.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPassword.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(189, 104)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(175, 16)
        Me.txtPassword.TabIndex = 4
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(117, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Username"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Location = New System.Drawing.Point(121, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Password"
        '
        'progress_connect
        '
        Me.progress_connect.ForeColor = System.Drawing.SystemColors.InfoText
        Me.progress_connect.Location = New System.Drawing.Point(12, 177)
        Me.progress_connect.Name = "progress_connect"
        Me.progress_connect.Size = New System.Drawing.Size(378, 10)
        Me.progress_connect.TabIndex = 8
        '
        'timer_progress
        '
        Me.timer_progress.Interval = 4800
        '
        'progress_false
        '
        Me.progress_false.ForeColor = System.Drawing.SystemColors.InfoText
        Me.progress_false.Location = New System.Drawing.Point(12, 177)
        Me.progress_false.Name = "progress_false"
        Me.progress_false.Size = New System.Drawing.Size(378, 10)
        Me.progress_false.TabIndex = 9
        '
        'timer_false
        '
        Me.timer_false.Interval = 2525
        '
        'process_lable
        '
        Me.process_lable.AutoSize = True
        Me.process_lable.BackColor = System.Drawing.Color.Transparent
        Me.process_lable.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.process_lable.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.process_lable.Location = New System.Drawing.Point(12, 161)
        Me.process_lable.Name = "process_lable"
        Me.process_lable.Size = New System.Drawing.Size(70, 14)
        Me.process_lable.TabIndex = 10
        Me.process_lable.Text = "Processing..."
        '
        'failed_lable
        '
        Me.failed_lable.AutoSize = True
        Me.failed_lable.BackColor = System.Drawing.Color.Transparent
        Me.failed_lable.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.failed_lable.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.failed_lable.Location = New System.Drawing.Point(12, 161)
        Me.failed_lable.Name = "failed_lable"
        Me.failed_lable.Size = New System.Drawing.Size(35, 14)
        Me.failed_lable.TabIndex = 11
        Me.failed_lable.Text = "Failed"
        '
        'btn_login
        '
        Me.btn_login.BackColor = System.Drawing.Color.Transparent
        Me.btn_login.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_login.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_login.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_login.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn_login.ForeColor = System.Drawing.Color.Gray
        Me.btn_login.Location = New System.Drawing.Point(184, 145)
        Me.btn_login.Name = "btn_login"
        Me.btn_login.Size = New System.Drawing.Size(92, 26)
        Me.btn_login.TabIndex = 1
        Me.btn_login.Text = "Login"
        Me.btn_login.UseVisualStyleBackColor = False
        '
        'button_back
        '
        Me.button_back.BackColor = System.Drawing.Color.Transparent
        Me.button_back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.button_back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button_back.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.button_back.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.button_back.Location = New System.Drawing.Point(282, 145)
        Me.button_back.Name = "button_back"
        Me.button_back.Size = New System.Drawing.Size(92, 26)
        Me.button_back.TabIndex = 2
        Me.button_back.Text = "Exit"
        Me.button_back.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label3.Location = New System.Drawing.Point(12, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 15)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "| Admin"
        '
        'btn_help
        '
        Me.btn_help.BackColor = System.Drawing.Color.Transparent
        Me.btn_help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_help.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_help.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn_help.ForeColor = System.Drawing.Color.Gray
        Me.btn_help.Location = New System.Drawing.Point(15, 35)
        Me.btn_help.Name = "btn_help"
        Me.btn_help.Size = New System.Drawing.Size(125, 25)
        Me.btn_help.TabIndex = 13
        Me.btn_help.Text = "Forgot Password?"
        Me.btn_help.UseVisualStyleBackColor = False
        Me.btn_help.Visible = False
        '
        'login_admin
        '
        Me.AcceptButton = Me.btn_login
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(402, 196)
        Me.Controls.Add(Me.btn_help)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.button_back)
        Me.Controls.Add(Me.btn_login)
        Me.Controls.Add(Me.failed_lable)
        Me.Controls.Add(Me.process_lable)
        Me.Controls.Add(Me.progress_false)
        Me.Controls.Add(Me.progress_connect)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUsername)
        Me.Controls.Add(Me.btn_close)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "login_admin"
        Me.Opacity = 0.95R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents progress_connect As System.Windows.Forms.ProgressBar
    Friend WithEvents timer_progress As System.Windows.Forms.Timer
    Friend WithEvents progress_false As System.Windows.Forms.ProgressBar
    Friend WithEvents timer_false As System.Windows.Forms.Timer
    Friend WithEvents process_lable As System.Windows.Forms.Label
    Friend WithEvents failed_lable As System.Windows.Forms.Label
    Friend WithEvents btn_login As System.Windows.Forms.Button
    Friend WithEvents button_back As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_help As System.Windows.Forms.Button
End Class
