<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addproduct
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
        Me.Guna2ShadowForm1 = New Guna.UI2.WinForms.Guna2ShadowForm(Me.components)
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Guna2CirclePictureBox1 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.pname_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.pprice_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.add_product_combobox = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.pdescription_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.add_product_reset_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.add_product_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2ShadowForm1
        '
        Me.Guna2ShadowForm1.TargetForm = Me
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
        Me.Guna2Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Add Product"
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
        'pname_txt
        '
        Me.pname_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pname_txt.DefaultText = ""
        Me.pname_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pname_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pname_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pname_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pname_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pname_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.pname_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pname_txt.Location = New System.Drawing.Point(12, 95)
        Me.pname_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pname_txt.Name = "pname_txt"
        Me.pname_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pname_txt.PlaceholderText = "Name*"
        Me.pname_txt.SelectedText = ""
        Me.pname_txt.Size = New System.Drawing.Size(831, 64)
        Me.pname_txt.TabIndex = 1
        '
        'pprice_txt
        '
        Me.pprice_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pprice_txt.DefaultText = ""
        Me.pprice_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pprice_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pprice_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pprice_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pprice_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pprice_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.pprice_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pprice_txt.Location = New System.Drawing.Point(12, 187)
        Me.pprice_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pprice_txt.Name = "pprice_txt"
        Me.pprice_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pprice_txt.PlaceholderText = "Price*"
        Me.pprice_txt.SelectedText = ""
        Me.pprice_txt.Size = New System.Drawing.Size(448, 64)
        Me.pprice_txt.TabIndex = 1
        '
        'add_product_combobox
        '
        Me.add_product_combobox.BackColor = System.Drawing.Color.Transparent
        Me.add_product_combobox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.add_product_combobox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.add_product_combobox.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.add_product_combobox.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.add_product_combobox.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.add_product_combobox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.add_product_combobox.ItemHeight = 30
        Me.add_product_combobox.Location = New System.Drawing.Point(519, 187)
        Me.add_product_combobox.Name = "add_product_combobox"
        Me.add_product_combobox.Size = New System.Drawing.Size(324, 36)
        Me.add_product_combobox.TabIndex = 2
        '
        'pdescription_txt
        '
        Me.pdescription_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pdescription_txt.DefaultText = ""
        Me.pdescription_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.pdescription_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pdescription_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pdescription_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.pdescription_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pdescription_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.pdescription_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pdescription_txt.Location = New System.Drawing.Point(12, 301)
        Me.pdescription_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pdescription_txt.Name = "pdescription_txt"
        Me.pdescription_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pdescription_txt.PlaceholderText = "Description*"
        Me.pdescription_txt.SelectedText = ""
        Me.pdescription_txt.Size = New System.Drawing.Size(831, 64)
        Me.pdescription_txt.TabIndex = 1
        '
        'add_product_reset_btn
        '
        Me.add_product_reset_btn.Animated = True
        Me.add_product_reset_btn.AutoRoundedCorners = True
        Me.add_product_reset_btn.BackColor = System.Drawing.Color.Transparent
        Me.add_product_reset_btn.BorderRadius = 27
        Me.add_product_reset_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.add_product_reset_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.add_product_reset_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.add_product_reset_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.add_product_reset_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.add_product_reset_btn.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.add_product_reset_btn.ForeColor = System.Drawing.Color.White
        Me.add_product_reset_btn.Image = My.Resources.Resources.close__1_
        Me.add_product_reset_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.add_product_reset_btn.Location = New System.Drawing.Point(665, 417)
        Me.add_product_reset_btn.Name = "add_product_reset_btn"
        Me.add_product_reset_btn.Size = New System.Drawing.Size(178, 56)
        Me.add_product_reset_btn.TabIndex = 3
        Me.add_product_reset_btn.Text = "RESET"
        Me.add_product_reset_btn.UseTransparentBackground = True
        '
        'add_product_btn
        '
        Me.add_product_btn.Animated = True
        Me.add_product_btn.AutoRoundedCorners = True
        Me.add_product_btn.BackColor = System.Drawing.Color.Transparent
        Me.add_product_btn.BorderRadius = 27
        Me.add_product_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.add_product_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.add_product_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.add_product_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.add_product_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.add_product_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.add_product_btn.ForeColor = System.Drawing.Color.White
        Me.add_product_btn.Image = My.Resources.Resources.icons8_add_50
        Me.add_product_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.add_product_btn.Location = New System.Drawing.Point(481, 417)
        Me.add_product_btn.Name = "add_product_btn"
        Me.add_product_btn.Size = New System.Drawing.Size(178, 56)
        Me.add_product_btn.TabIndex = 4
        Me.add_product_btn.Text = "ADD"
        Me.add_product_btn.UseTransparentBackground = True
        '
        'addproduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(872, 522)
        Me.Controls.Add(Me.add_product_reset_btn)
        Me.Controls.Add(Me.add_product_btn)
        Me.Controls.Add(Me.add_product_combobox)
        Me.Controls.Add(Me.pprice_txt)
        Me.Controls.Add(Me.pdescription_txt)
        Me.Controls.Add(Me.pname_txt)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "addproduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "addproduct"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2ShadowForm1 As Guna.UI2.WinForms.Guna2ShadowForm
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents add_product_combobox As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents pprice_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents pdescription_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents pname_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents add_product_reset_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents add_product_btn As Guna.UI2.WinForms.Guna2Button
End Class
