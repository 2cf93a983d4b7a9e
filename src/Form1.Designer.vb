<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Guna2CirclePictureBox2 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Guna2CirclePictureBox1 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Guna2Panel2 = New Guna.UI2.WinForms.Guna2Panel()
        Me.db_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.mc_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.mp_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.mo_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.table_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.sign_out_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.sb_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.mainPanel = New Guna.UI2.WinForms.Guna2Panel()
        Me.logout_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.login_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.login_label = New System.Windows.Forms.Label()
        Me.des_label = New System.Windows.Forms.Label()
        Me.topic_label = New System.Windows.Forms.Label()
        Me.Guna2PictureBox3 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.Guna2CirclePictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2Panel2.SuspendLayout()
        Me.mainPanel.SuspendLayout()
        CType(Me.Guna2PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Guna2Panel1.BorderThickness = 2
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CirclePictureBox2)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(1946, 77)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(120, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(517, 54)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Cafe Management System"
        '
        'Guna2CirclePictureBox2
        '
        Me.Guna2CirclePictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox2.Image = Global.Cafe_Management_System.My.Resources.Resources.coffee
        Me.Guna2CirclePictureBox2.ImageRotate = 0!
        Me.Guna2CirclePictureBox2.Location = New System.Drawing.Point(33, 8)
        Me.Guna2CirclePictureBox2.Name = "Guna2CirclePictureBox2"
        Me.Guna2CirclePictureBox2.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox2.Size = New System.Drawing.Size(69, 62)
        Me.Guna2CirclePictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox2.TabIndex = 1
        Me.Guna2CirclePictureBox2.TabStop = False
        Me.Guna2CirclePictureBox2.UseTransparentBackground = True
        '
        'Guna2CirclePictureBox1
        '
        Me.Guna2CirclePictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2CirclePictureBox1.Image = Global.Cafe_Management_System.My.Resources.Resources.close__1_
        Me.Guna2CirclePictureBox1.ImageRotate = 0!
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(1850, 23)
        Me.Guna2CirclePictureBox1.Name = "Guna2CirclePictureBox1"
        Me.Guna2CirclePictureBox1.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(49, 47)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox1.TabIndex = 0
        Me.Guna2CirclePictureBox1.TabStop = False
        Me.Guna2CirclePictureBox1.UseTransparentBackground = True
        '
        'Guna2Panel2
        '
        Me.Guna2Panel2.Controls.Add(Me.db_btn)
        Me.Guna2Panel2.Controls.Add(Me.mc_btn)
        Me.Guna2Panel2.Controls.Add(Me.mp_btn)
        Me.Guna2Panel2.Controls.Add(Me.mo_btn)
        Me.Guna2Panel2.Controls.Add(Me.table_btn)
        Me.Guna2Panel2.Controls.Add(Me.sign_out_btn)
        Me.Guna2Panel2.Controls.Add(Me.sb_btn)
        Me.Guna2Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Guna2Panel2.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Guna2Panel2.Location = New System.Drawing.Point(0, 77)
        Me.Guna2Panel2.Name = "Guna2Panel2"
        Me.Guna2Panel2.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(10)
        Me.Guna2Panel2.Size = New System.Drawing.Size(352, 983)
        Me.Guna2Panel2.TabIndex = 1
        '
        'db_btn
        '
        Me.db_btn.BorderColor = System.Drawing.Color.DimGray
        Me.db_btn.BorderThickness = 1
        Me.db_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.db_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.db_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.db_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.db_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.db_btn.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.db_btn.ForeColor = System.Drawing.Color.White
        Me.db_btn.Image = Global.Cafe_Management_System.My.Resources.Resources.icons8_dashboard_32
        Me.db_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.db_btn.ImageSize = New System.Drawing.Size(30, 30)
        Me.db_btn.Location = New System.Drawing.Point(20, 39)
        Me.db_btn.Name = "db_btn"
        Me.db_btn.Size = New System.Drawing.Size(308, 85)
        Me.db_btn.TabIndex = 4
        Me.db_btn.Text = "Dashboard"
        '
        'mc_btn
        '
        Me.mc_btn.BorderColor = System.Drawing.Color.DimGray
        Me.mc_btn.BorderThickness = 1
        Me.mc_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.mc_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.mc_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.mc_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.mc_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.mc_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mc_btn.ForeColor = System.Drawing.Color.White
        Me.mc_btn.Image = Global.Cafe_Management_System.My.Resources.Resources.icons8_tag_50
        Me.mc_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.mc_btn.ImageSize = New System.Drawing.Size(30, 30)
        Me.mc_btn.Location = New System.Drawing.Point(20, 181)
        Me.mc_btn.Name = "mc_btn"
        Me.mc_btn.Size = New System.Drawing.Size(308, 85)
        Me.mc_btn.TabIndex = 4
        Me.mc_btn.Text = "Manage Category"
        Me.mc_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mp_btn
        '
        Me.mp_btn.BorderColor = System.Drawing.Color.DimGray
        Me.mp_btn.BorderThickness = 1
        Me.mp_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.mp_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.mp_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.mp_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.mp_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.mp_btn.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mp_btn.ForeColor = System.Drawing.Color.White
        Me.mp_btn.Image = Global.Cafe_Management_System.My.Resources.Resources.icons8_product_64
        Me.mp_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.mp_btn.ImageSize = New System.Drawing.Size(30, 30)
        Me.mp_btn.Location = New System.Drawing.Point(20, 312)
        Me.mp_btn.Name = "mp_btn"
        Me.mp_btn.Size = New System.Drawing.Size(308, 85)
        Me.mp_btn.TabIndex = 4
        Me.mp_btn.Text = "Manage Product"
        Me.mp_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mo_btn
        '
        Me.mo_btn.BorderColor = System.Drawing.Color.DimGray
        Me.mo_btn.BorderThickness = 1
        Me.mo_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.mo_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.mo_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.mo_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.mo_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.mo_btn.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mo_btn.ForeColor = System.Drawing.Color.White
        Me.mo_btn.Image = Global.Cafe_Management_System.My.Resources.Resources.icons8_shopping_cart_50
        Me.mo_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.mo_btn.ImageSize = New System.Drawing.Size(30, 30)
        Me.mo_btn.Location = New System.Drawing.Point(20, 449)
        Me.mo_btn.Name = "mo_btn"
        Me.mo_btn.Size = New System.Drawing.Size(308, 85)
        Me.mo_btn.TabIndex = 4
        Me.mo_btn.Text = "Manage Order"
        Me.mo_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'table_btn
        '
        Me.table_btn.BorderColor = System.Drawing.Color.DimGray
        Me.table_btn.BorderThickness = 1
        Me.table_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.table_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.table_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.table_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.table_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.table_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.table_btn.ForeColor = System.Drawing.Color.White
        Me.table_btn.Image = Global.Cafe_Management_System.My.Resources.Resources.icons8_table_30__1_
        Me.table_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.table_btn.ImageSize = New System.Drawing.Size(30, 30)
        Me.table_btn.Location = New System.Drawing.Point(20, 741)
        Me.table_btn.Name = "table_btn"
        Me.table_btn.Size = New System.Drawing.Size(308, 85)
        Me.table_btn.TabIndex = 4
        Me.table_btn.Text = "Table"
        '
        'sign_out_btn
        '
        Me.sign_out_btn.BorderColor = System.Drawing.Color.DimGray
        Me.sign_out_btn.BorderThickness = 1
        Me.sign_out_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.sign_out_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.sign_out_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.sign_out_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.sign_out_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.sign_out_btn.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sign_out_btn.ForeColor = System.Drawing.Color.White
        Me.sign_out_btn.Image = Global.Cafe_Management_System.My.Resources.Resources.icons8_account_50
        Me.sign_out_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.sign_out_btn.ImageSize = New System.Drawing.Size(30, 30)
        Me.sign_out_btn.Location = New System.Drawing.Point(20, 875)
        Me.sign_out_btn.Name = "sign_out_btn"
        Me.sign_out_btn.Size = New System.Drawing.Size(308, 85)
        Me.sign_out_btn.TabIndex = 4
        Me.sign_out_btn.Text = "Employee"
        Me.sign_out_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sb_btn
        '
        Me.sb_btn.BorderColor = System.Drawing.Color.DimGray
        Me.sb_btn.BorderThickness = 1
        Me.sb_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.sb_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.sb_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.sb_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.sb_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.sb_btn.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sb_btn.ForeColor = System.Drawing.Color.White
        Me.sb_btn.Image = Global.Cafe_Management_System.My.Resources.Resources.icons8_bill_50
        Me.sb_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.sb_btn.ImageSize = New System.Drawing.Size(30, 30)
        Me.sb_btn.Location = New System.Drawing.Point(20, 601)
        Me.sb_btn.Name = "sb_btn"
        Me.sb_btn.Size = New System.Drawing.Size(308, 85)
        Me.sb_btn.TabIndex = 4
        Me.sb_btn.Text = "Show Bill"
        '
        'mainPanel
        '
        Me.mainPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.mainPanel.Controls.Add(Me.logout_btn)
        Me.mainPanel.Controls.Add(Me.login_btn)
        Me.mainPanel.Controls.Add(Me.login_label)
        Me.mainPanel.Controls.Add(Me.des_label)
        Me.mainPanel.Controls.Add(Me.topic_label)
        Me.mainPanel.Controls.Add(Me.Guna2PictureBox3)
        Me.mainPanel.Location = New System.Drawing.Point(355, 77)
        Me.mainPanel.Name = "mainPanel"
        Me.mainPanel.Size = New System.Drawing.Size(1588, 983)
        Me.mainPanel.TabIndex = 3
        '
        'logout_btn
        '
        Me.logout_btn.Animated = True
        Me.logout_btn.BackColor = System.Drawing.Color.Transparent
        Me.logout_btn.BorderRadius = 10
        Me.logout_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.logout_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.logout_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.logout_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.logout_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.logout_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.logout_btn.ForeColor = System.Drawing.Color.White
        Me.logout_btn.Image = Global.Cafe_Management_System.My.Resources.Resources.icons8_logout_64
        Me.logout_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.logout_btn.Location = New System.Drawing.Point(283, 478)
        Me.logout_btn.Name = "logout_btn"
        Me.logout_btn.Size = New System.Drawing.Size(181, 58)
        Me.logout_btn.TabIndex = 3
        Me.logout_btn.Text = "Log-Out"
        Me.logout_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.logout_btn.UseTransparentBackground = True
        Me.logout_btn.Visible = False
        '
        'login_btn
        '
        Me.login_btn.Animated = True
        Me.login_btn.BackColor = System.Drawing.Color.Transparent
        Me.login_btn.BorderRadius = 10
        Me.login_btn.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.login_btn.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.login_btn.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.login_btn.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.login_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.login_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.login_btn.ForeColor = System.Drawing.Color.White
        Me.login_btn.Image = Global.Cafe_Management_System.My.Resources.Resources.icons8_login_50
        Me.login_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.login_btn.Location = New System.Drawing.Point(283, 478)
        Me.login_btn.Name = "login_btn"
        Me.login_btn.Size = New System.Drawing.Size(181, 58)
        Me.login_btn.TabIndex = 3
        Me.login_btn.Text = "Login"
        Me.login_btn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.login_btn.UseTransparentBackground = True
        Me.login_btn.Visible = False
        '
        'login_label
        '
        Me.login_label.AutoSize = True
        Me.login_label.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.login_label.Location = New System.Drawing.Point(137, 417)
        Me.login_label.Name = "login_label"
        Me.login_label.Size = New System.Drawing.Size(434, 28)
        Me.login_label.TabIndex = 2
        Me.login_label.Text = "Login to Use the Software Using employee Code"
        '
        'des_label
        '
        Me.des_label.Font = New System.Drawing.Font("Script MT Bold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.des_label.Location = New System.Drawing.Point(187, 318)
        Me.des_label.Name = "des_label"
        Me.des_label.Size = New System.Drawing.Size(408, 99)
        Me.des_label.TabIndex = 2
        Me.des_label.Text = "Digital Beloved to manage the Customer, their Order and Manage the Overall Cafe O" &
    "peration.                 Be Digital Be Modernize"
        Me.des_label.Visible = False
        '
        'topic_label
        '
        Me.topic_label.AutoSize = True
        Me.topic_label.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topic_label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.topic_label.Location = New System.Drawing.Point(95, 244)
        Me.topic_label.Name = "topic_label"
        Me.topic_label.Size = New System.Drawing.Size(591, 65)
        Me.topic_label.TabIndex = 1
        Me.topic_label.Text = "Cafe Mangement System"
        Me.topic_label.Visible = False
        '
        'Guna2PictureBox3
        '
        Me.Guna2PictureBox3.Image = Global.Cafe_Management_System.My.Resources.Resources._3d_casual_life_guest_in_coffee_shop
        Me.Guna2PictureBox3.ImageRotate = 0!
        Me.Guna2PictureBox3.Location = New System.Drawing.Point(771, 160)
        Me.Guna2PictureBox3.Name = "Guna2PictureBox3"
        Me.Guna2PictureBox3.Size = New System.Drawing.Size(662, 666)
        Me.Guna2PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox3.TabIndex = 0
        Me.Guna2PictureBox3.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1946, 1060)
        Me.Controls.Add(Me.mainPanel)
        Me.Controls.Add(Me.Guna2Panel2)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(1946, 1060)
        Me.MinimumSize = New System.Drawing.Size(1918, 1032)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        CType(Me.Guna2CirclePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2Panel2.ResumeLayout(False)
        Me.mainPanel.ResumeLayout(False)
        Me.mainPanel.PerformLayout()
        CType(Me.Guna2PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2Panel2 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Guna2CirclePictureBox2 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents mainPanel As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents mc_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents mp_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents mo_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents sb_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents db_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents sign_out_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2PictureBox3 As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents topic_label As Label
    Friend WithEvents des_label As Label
    Friend WithEvents login_label As Label
    Friend WithEvents login_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents logout_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents table_btn As Guna.UI2.WinForms.Guna2Button
End Class
