<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class orderupdatedelete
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
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Guna2CirclePictureBox1 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Guna2ShadowPanel3 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.mo_delete_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.update_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.propro_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.prototal_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.proqty_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.proprice_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.procat_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Guna2ShadowPanel2 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.custmode_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.custemail_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.custname_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.combox_table_update = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2ShadowPanel3.SuspendLayout()
        Me.Guna2ShadowPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(1450, 90)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(35, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 28)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Update Order"
        '
        'Guna2CirclePictureBox1
        '
        Me.Guna2CirclePictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox1.Image = My.Resources.Resources.close__1_
        Me.Guna2CirclePictureBox1.ImageRotate = 0!
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(1382, 13)
        Me.Guna2CirclePictureBox1.Name = "Guna2CirclePictureBox1"
        Me.Guna2CirclePictureBox1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(59, 52)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox1.TabIndex = 0
        Me.Guna2CirclePictureBox1.TabStop = False
        Me.Guna2CirclePictureBox1.UseTransparentBackground = True
        '
        'Guna2ShadowPanel3
        '
        Me.Guna2ShadowPanel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel3.Controls.Add(Me.mo_delete_btn)
        Me.Guna2ShadowPanel3.Controls.Add(Me.update_btn)
        Me.Guna2ShadowPanel3.Controls.Add(Me.propro_combo)
        Me.Guna2ShadowPanel3.Controls.Add(Me.prototal_txt)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label8)
        Me.Guna2ShadowPanel3.Controls.Add(Me.proqty_txt)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label7)
        Me.Guna2ShadowPanel3.Controls.Add(Me.proprice_txt)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label6)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label5)
        Me.Guna2ShadowPanel3.Controls.Add(Me.procat_combo)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label4)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label3)
        Me.Guna2ShadowPanel3.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel3.Location = New System.Drawing.Point(13, 299)
        Me.Guna2ShadowPanel3.Name = "Guna2ShadowPanel3"
        Me.Guna2ShadowPanel3.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel3.ShadowStyle = Guna.UI2.WinForms.Guna2ShadowPanel.ShadowMode.Dropped
        Me.Guna2ShadowPanel3.Size = New System.Drawing.Size(1428, 289)
        Me.Guna2ShadowPanel3.TabIndex = 4
        '
        'mo_delete_btn
        '
        Me.mo_delete_btn.Animated = True
        Me.mo_delete_btn.BorderRadius = 10
        Me.mo_delete_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.mo_delete_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.mo_delete_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.mo_delete_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.mo_delete_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.mo_delete_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mo_delete_btn.ForeColor = System.Drawing.Color.White
        Me.mo_delete_btn.Image = My.Resources.Resources.close__1_
        Me.mo_delete_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.mo_delete_btn.Location = New System.Drawing.Point(280, 205)
        Me.mo_delete_btn.Name = "mo_delete_btn"
        Me.mo_delete_btn.Size = New System.Drawing.Size(157, 58)
        Me.mo_delete_btn.TabIndex = 1
        Me.mo_delete_btn.Text = "Delete"
        Me.mo_delete_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mo_delete_btn.UseTransparentBackground = True
        '
        'update_btn
        '
        Me.update_btn.Animated = True
        Me.update_btn.BorderRadius = 10
        Me.update_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.update_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.update_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.update_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.update_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.update_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_btn.ForeColor = System.Drawing.Color.White
        Me.update_btn.Image = My.Resources.Resources.whitw_edit
        Me.update_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.update_btn.Location = New System.Drawing.Point(41, 205)
        Me.update_btn.Name = "update_btn"
        Me.update_btn.Size = New System.Drawing.Size(157, 58)
        Me.update_btn.TabIndex = 1
        Me.update_btn.Text = "Update"
        Me.update_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.update_btn.UseTransparentBackground = True
        '
        'propro_combo
        '
        Me.propro_combo.BackColor = System.Drawing.Color.Transparent
        Me.propro_combo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.propro_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.propro_combo.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.propro_combo.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.propro_combo.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.propro_combo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.propro_combo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.propro_combo.ItemHeight = 30
        Me.propro_combo.Location = New System.Drawing.Point(280, 107)
        Me.propro_combo.Name = "propro_combo"
        Me.propro_combo.Size = New System.Drawing.Size(194, 36)
        Me.propro_combo.TabIndex = 1
        '
        'prototal_txt
        '
        Me.prototal_txt.Animated = True
        Me.prototal_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.prototal_txt.DefaultText = ""
        Me.prototal_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.prototal_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.prototal_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.prototal_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.prototal_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.prototal_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.prototal_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.prototal_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.prototal_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.prototal_txt.Location = New System.Drawing.Point(1119, 107)
        Me.prototal_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.prototal_txt.Name = "prototal_txt"
        Me.prototal_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prototal_txt.PlaceholderForeColor = System.Drawing.Color.Gray
        Me.prototal_txt.PlaceholderText = "Total"
        Me.prototal_txt.ReadOnly = True
        Me.prototal_txt.SelectedText = ""
        Me.prototal_txt.Size = New System.Drawing.Size(259, 58)
        Me.prototal_txt.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1114, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 25)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Total"
        '
        'proqty_txt
        '
        Me.proqty_txt.Animated = True
        Me.proqty_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.proqty_txt.DefaultText = ""
        Me.proqty_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.proqty_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.proqty_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.proqty_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.proqty_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.proqty_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.proqty_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.proqty_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.proqty_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.proqty_txt.Location = New System.Drawing.Point(821, 107)
        Me.proqty_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.proqty_txt.Name = "proqty_txt"
        Me.proqty_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.proqty_txt.PlaceholderForeColor = System.Drawing.Color.Gray
        Me.proqty_txt.PlaceholderText = "Quantity *"
        Me.proqty_txt.SelectedText = ""
        Me.proqty_txt.Size = New System.Drawing.Size(259, 58)
        Me.proqty_txt.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(816, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 25)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Quantity"
        '
        'proprice_txt
        '
        Me.proprice_txt.Animated = True
        Me.proprice_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.proprice_txt.DefaultText = ""
        Me.proprice_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.proprice_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.proprice_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.proprice_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.proprice_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.proprice_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.proprice_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.proprice_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.proprice_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.proprice_txt.Location = New System.Drawing.Point(517, 107)
        Me.proprice_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.proprice_txt.Name = "proprice_txt"
        Me.proprice_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.proprice_txt.PlaceholderForeColor = System.Drawing.Color.Gray
        Me.proprice_txt.PlaceholderText = "Price *"
        Me.proprice_txt.ReadOnly = True
        Me.proprice_txt.SelectedText = ""
        Me.proprice_txt.Size = New System.Drawing.Size(259, 58)
        Me.proprice_txt.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(512, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 25)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Price"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(283, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 25)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Product"
        '
        'procat_combo
        '
        Me.procat_combo.BackColor = System.Drawing.Color.Transparent
        Me.procat_combo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.procat_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.procat_combo.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.procat_combo.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.procat_combo.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.procat_combo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.procat_combo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.procat_combo.ItemHeight = 30
        Me.procat_combo.Location = New System.Drawing.Point(41, 107)
        Me.procat_combo.Name = "procat_combo"
        Me.procat_combo.Size = New System.Drawing.Size(194, 36)
        Me.procat_combo.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 25)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Category"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(33, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 32)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Select Product"
        '
        'Guna2ShadowPanel2
        '
        Me.Guna2ShadowPanel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel2.Controls.Add(Me.combox_table_update)
        Me.Guna2ShadowPanel2.Controls.Add(Me.custmode_combo)
        Me.Guna2ShadowPanel2.Controls.Add(Me.custemail_txt)
        Me.Guna2ShadowPanel2.Controls.Add(Me.custname_txt)
        Me.Guna2ShadowPanel2.Controls.Add(Me.Label2)
        Me.Guna2ShadowPanel2.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel2.Location = New System.Drawing.Point(13, 112)
        Me.Guna2ShadowPanel2.Name = "Guna2ShadowPanel2"
        Me.Guna2ShadowPanel2.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel2.ShadowStyle = Guna.UI2.WinForms.Guna2ShadowPanel.ShadowMode.Dropped
        Me.Guna2ShadowPanel2.Size = New System.Drawing.Size(1428, 149)
        Me.Guna2ShadowPanel2.TabIndex = 5
        '
        'custmode_combo
        '
        Me.custmode_combo.BackColor = System.Drawing.Color.Transparent
        Me.custmode_combo.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.custmode_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.custmode_combo.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custmode_combo.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.custmode_combo.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.custmode_combo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.custmode_combo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.custmode_combo.ItemHeight = 30
        Me.custmode_combo.Items.AddRange(New Object() {"Cash", "Credit Card", "Debit Card"})
        Me.custmode_combo.Location = New System.Drawing.Point(1178, 54)
        Me.custmode_combo.Name = "custmode_combo"
        Me.custmode_combo.Size = New System.Drawing.Size(222, 36)
        Me.custmode_combo.StartIndex = 0
        Me.custmode_combo.TabIndex = 3
        '
        'custemail_txt
        '
        Me.custemail_txt.Animated = True
        Me.custemail_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.custemail_txt.DefaultText = ""
        Me.custemail_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.custemail_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.custemail_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.custemail_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.custemail_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custemail_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custemail_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.custemail_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.custemail_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custemail_txt.Location = New System.Drawing.Point(425, 54)
        Me.custemail_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.custemail_txt.Name = "custemail_txt"
        Me.custemail_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.custemail_txt.PlaceholderForeColor = System.Drawing.Color.Gray
        Me.custemail_txt.PlaceholderText = "Email*"
        Me.custemail_txt.SelectedText = ""
        Me.custemail_txt.Size = New System.Drawing.Size(333, 58)
        Me.custemail_txt.TabIndex = 2
        '
        'custname_txt
        '
        Me.custname_txt.Animated = True
        Me.custname_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.custname_txt.DefaultText = ""
        Me.custname_txt.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.custname_txt.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.custname_txt.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.custname_txt.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.custname_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custname_txt.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custname_txt.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.custname_txt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.custname_txt.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custname_txt.Location = New System.Drawing.Point(31, 54)
        Me.custname_txt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.custname_txt.Name = "custname_txt"
        Me.custname_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.custname_txt.PlaceholderForeColor = System.Drawing.Color.Gray
        Me.custname_txt.PlaceholderText = "Name*"
        Me.custname_txt.SelectedText = ""
        Me.custname_txt.Size = New System.Drawing.Size(333, 58)
        Me.custname_txt.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(33, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 32)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Customer Detail"
        '
        'combox_table_update
        '
        Me.combox_table_update.BackColor = System.Drawing.Color.Transparent
        Me.combox_table_update.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.combox_table_update.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combox_table_update.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.combox_table_update.FocusedColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.combox_table_update.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.combox_table_update.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.combox_table_update.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.combox_table_update.ItemHeight = 30
        Me.combox_table_update.Location = New System.Drawing.Point(774, 54)
        Me.combox_table_update.Name = "combox_table_update"
        Me.combox_table_update.Size = New System.Drawing.Size(354, 36)
        Me.combox_table_update.Sorted = True
        Me.combox_table_update.TabIndex = 4
        '
        'orderupdatedelete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1450, 600)
        Me.Controls.Add(Me.Guna2ShadowPanel3)
        Me.Controls.Add(Me.Guna2ShadowPanel2)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(1450, 600)
        Me.MinimumSize = New System.Drawing.Size(1450, 600)
        Me.Name = "orderupdatedelete"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "orderupdatedelete"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2ShadowPanel3.ResumeLayout(False)
        Me.Guna2ShadowPanel3.PerformLayout()
        Me.Guna2ShadowPanel2.ResumeLayout(False)
        Me.Guna2ShadowPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2ShadowPanel3 As Guna.UI2.WinForms.Guna2ShadowPanel
    Friend WithEvents mo_delete_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents update_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents propro_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents prototal_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents proqty_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents proprice_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents procat_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Guna2ShadowPanel2 As Guna.UI2.WinForms.Guna2ShadowPanel
    Friend WithEvents custmode_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents custemail_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents custname_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents combox_table_update As Guna.UI2.WinForms.Guna2ComboBox
End Class
