<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class login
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Guna2CirclePictureBox1 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.email_txtbox = New Guna.UI2.WinForms.Guna2TextBox()
        Me.code_txtbox = New Guna.UI2.WinForms.Guna2TextBox()
        Me.eye_pic = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.login_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(34, 40, 49)
        Me.Guna2Panel1.Size = New System.Drawing.Size(600, 73)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(238, 238, 238)
        Me.Label1.Location = New System.Drawing.Point(27, 22)
        Me.Label1.Text = "Employee Login"
        '
        'Guna2CirclePictureBox1
        '
        Me.Guna2CirclePictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox1.Image = My.Resources.Resources.close__1_
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(532, 12)
        Me.Guna2CirclePictureBox1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(56, 48)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox1.UseTransparentBackground = True
        '
        'email_txtbox
        '
        Me.email_txtbox.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.email_txtbox.ForeColor = System.Drawing.Color.DimGray
        Me.email_txtbox.Location = New System.Drawing.Point(40, 110)
        Me.email_txtbox.PlaceholderText = "Employee Email *"
        Me.email_txtbox.Size = New System.Drawing.Size(520, 50)
        Me.email_txtbox.TabIndex = 0
        '
        'code_txtbox
        '
        Me.code_txtbox.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.code_txtbox.ForeColor = System.Drawing.Color.DimGray
        Me.code_txtbox.Location = New System.Drawing.Point(40, 185)
        Me.code_txtbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.code_txtbox.PlaceholderText = "Employee Code *"
        Me.code_txtbox.Size = New System.Drawing.Size(460, 50)
        Me.code_txtbox.TabIndex = 1
        '
        'eye_pic
        '
        Me.eye_pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.eye_pic.Image = My.Resources.Resources.hide
        Me.eye_pic.Location = New System.Drawing.Point(515, 192)
        Me.eye_pic.Size = New System.Drawing.Size(40, 36)
        Me.eye_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'login_btn
        '
        Me.login_btn.Animated = True
        Me.login_btn.BackColor = System.Drawing.Color.Transparent
        Me.login_btn.BorderRadius = 10
        Me.login_btn.FillColor = System.Drawing.Color.FromArgb(34, 40, 49)
        Me.login_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.login_btn.ForeColor = System.Drawing.Color.White
        Me.login_btn.Image = My.Resources.Resources.icons8_login_50
        Me.login_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.login_btn.Location = New System.Drawing.Point(382, 265)
        Me.login_btn.Size = New System.Drawing.Size(178, 56)
        Me.login_btn.TabIndex = 2
        Me.login_btn.Text = "Login"
        Me.login_btn.UseTransparentBackground = True
        '
        'login
        '
        Me.AcceptButton = Me.login_btn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(243, 248, 255)
        Me.ClientSize = New System.Drawing.Size(600, 350)
        Me.Controls.Add(Me.login_btn)
        Me.Controls.Add(Me.eye_pic)
        Me.Controls.Add(Me.code_txtbox)
        Me.Controls.Add(Me.email_txtbox)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "login"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents email_txtbox As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents code_txtbox As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents eye_pic As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents login_btn As Guna.UI2.WinForms.Guna2Button
End Class
