<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class productupdatedelete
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
        Me.Guna2CirclePictureBox1 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.product_delete_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.product_update_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.pudPrice_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.pudDescription_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.pudName_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2CirclePictureBox1
        '
        Me.Guna2CirclePictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox1.Image = My.Resources.Resources.close__1_
        Me.Guna2CirclePictureBox1.ImageRotate = 0!
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(808, 12)
        Me.Guna2CirclePictureBox1.Name = "Guna2CirclePictureBox1"
        Me.Guna2CirclePictureBox1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(52, 50)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox1.TabIndex = 0
        Me.Guna2CirclePictureBox1.TabStop = False
        Me.Guna2CirclePictureBox1.UseTransparentBackground = True
        '
        'product_delete_btn
        '
        Me.product_delete_btn.Animated = True
        Me.product_delete_btn.AutoRoundedCorners = True
        Me.product_delete_btn.BackColor = System.Drawing.Color.Transparent
        Me.product_delete_btn.BorderRadius = 27
        Me.product_delete_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.product_delete_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.product_delete_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.product_delete_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.product_delete_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.product_delete_btn.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.product_delete_btn.ForeColor = System.Drawing.Color.White
        Me.product_delete_btn.Image = My.Resources.Resources.close__1_
        Me.product_delete_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.product_delete_btn.Location = New System.Drawing.Point(665, 442)
        Me.product_delete_btn.Name = "product_delete_btn"
        Me.product_delete_btn.Size = New System.Drawing.Size(164, 56)
        Me.product_delete_btn.TabIndex = 10
        Me.product_delete_btn.Text = "Delete"
        Me.product_delete_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.product_delete_btn.UseTransparentBackground = True
        '
        'product_update_btn
        '
        Me.product_update_btn.Animated = True
        Me.product_update_btn.AutoRoundedCorners = True
        Me.product_update_btn.BackColor = System.Drawing.Color.Transparent
        Me.product_update_btn.BorderRadius = 27
        Me.product_update_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.product_update_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.product_update_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.product_update_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.product_update_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.product_update_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.product_update_btn.ForeColor = System.Drawing.Color.White
        Me.product_update_btn.Image = My.Resources.Resources.whitw_edit
        Me.product_update_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.product_update_btn.Location = New System.Drawing.Point(475, 442)
        Me.product_update_btn.Name = "product_update_btn"
        Me.product_update_btn.Size = New System.Drawing.Size(178, 56)
        Me.product_update_btn.TabIndex = 11
        Me.product_update_btn.Text = "UPDATE"
        Me.product_update_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.product_update_btn.UseTransparentBackground = True
        '
        'pudPrice_txt
        '
        Me.pudPrice_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pudPrice_txt.DefaultText = ""
        Me.pudPrice_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pudPrice_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pudPrice_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pudPrice_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pudPrice_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pudPrice_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.pudPrice_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pudPrice_txt.Location = New System.Drawing.Point(12, 212)
        Me.pudPrice_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pudPrice_txt.Name = "pudPrice_txt"
        Me.pudPrice_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pudPrice_txt.PlaceholderText = "Price*"
        Me.pudPrice_txt.SelectedText = ""
        Me.pudPrice_txt.Size = New System.Drawing.Size(448, 64)
        Me.pudPrice_txt.TabIndex = 6
        '
        'pudDescription_txt
        '
        Me.pudDescription_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pudDescription_txt.DefaultText = ""
        Me.pudDescription_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pudDescription_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pudDescription_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pudDescription_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pudDescription_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pudDescription_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.pudDescription_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pudDescription_txt.Location = New System.Drawing.Point(12, 326)
        Me.pudDescription_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pudDescription_txt.Name = "pudDescription_txt"
        Me.pudDescription_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pudDescription_txt.PlaceholderText = "Description*"
        Me.pudDescription_txt.SelectedText = ""
        Me.pudDescription_txt.Size = New System.Drawing.Size(831, 64)
        Me.pudDescription_txt.TabIndex = 7
        '
        'pudName_txt
        '
        Me.pudName_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pudName_txt.DefaultText = ""
        Me.pudName_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pudName_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pudName_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pudName_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pudName_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pudName_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.pudName_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pudName_txt.Location = New System.Drawing.Point(12, 120)
        Me.pudName_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pudName_txt.Name = "pudName_txt"
        Me.pudName_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pudName_txt.PlaceholderText = "Name*"
        Me.pudName_txt.SelectedText = ""
        Me.pudName_txt.Size = New System.Drawing.Size(831, 64)
        Me.pudName_txt.TabIndex = 8
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(872, 73)
        Me.Guna2Panel1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Update Product"
        '
        'productupdatedelete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(872, 522)
        Me.Controls.Add(Me.product_delete_btn)
        Me.Controls.Add(Me.product_update_btn)
        Me.Controls.Add(Me.pudPrice_txt)
        Me.Controls.Add(Me.pudDescription_txt)
        Me.Controls.Add(Me.pudName_txt)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(872, 522)
        Me.MinimumSize = New System.Drawing.Size(872, 522)
        Me.Name = "productupdatedelete"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "productupdatedelete"
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents product_delete_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents product_update_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents pudPrice_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents pudDescription_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents pudName_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
