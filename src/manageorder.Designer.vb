<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class manageorder
    Inherits Form

    Private ReadOnly Dark As Color = Color.FromArgb(34, 40, 49)
    Private ReadOnly Light As Color = Color.FromArgb(243, 248, 255)

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Label1 = New Label()
        Me.Guna2CirclePictureBox1 = New Guna.UI2.WinForms.Guna2CirclePictureBox()
        Me.Guna2ShadowPanel2 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.custname_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.custemail_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.custmode_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.table_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2ShadowPanel3 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.procat_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.propro_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.proprice_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.proqty_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.prototal_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.add_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.reset_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2DateTimePicker1 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Guna2DataGridView1 = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.SuspendLayout()
        'Guna2Panel1
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.Guna2Panel1.Dock = DockStyle.Top
        Me.Guna2Panel1.FillColor = Dark
        Me.Guna2Panel1.Size = New Size(1588, 80)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New Font("Segoe UI Semibold", 12.0!, FontStyle.Bold)
        Me.Label1.ForeColor = Color.FromArgb(238, 238, 238)
        Me.Label1.BackColor = Dark
        Me.Label1.Location = New Point(35, 22)
        Me.Label1.Text = "Manage Order"
        Me.Guna2CirclePictureBox1.Image = My.Resources.Resources.close__1_
        Me.Guna2CirclePictureBox1.Location = New Point(1510, 14)
        Me.Guna2CirclePictureBox1.Size = New Size(59, 52)
        Me.Guna2CirclePictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        'Guna2ShadowPanel2: the customer
        Me.Guna2ShadowPanel2.FillColor = Color.White
        Me.Guna2ShadowPanel2.Location = New Point(13, 92)
        Me.Guna2ShadowPanel2.Size = New Size(1562, 110)
        Box(Me.Guna2ShadowPanel2, Me.custname_txt, "Customer Name", 30)
        Box(Me.Guna2ShadowPanel2, Me.custemail_txt, "Email", 340)
        Me.custmode_combo.Items.AddRange(New Object() {"Cash", "Credit Card", "Debit Card"})
        Me.custmode_combo.StartIndex = 0
        Combo(Me.Guna2ShadowPanel2, Me.custmode_combo, "Mode of Payment", 650)
        Combo(Me.Guna2ShadowPanel2, Me.table_combo, "Free Table", 930)
        'Guna2ShadowPanel3: the product
        Me.Guna2ShadowPanel3.FillColor = Color.White
        Me.Guna2ShadowPanel3.Location = New Point(13, 212)
        Me.Guna2ShadowPanel3.Size = New Size(1562, 180)
        Combo(Me.Guna2ShadowPanel3, Me.procat_combo, "Category", 30)
        Combo(Me.Guna2ShadowPanel3, Me.propro_combo, "Product", 310)
        Box(Me.Guna2ShadowPanel3, Me.proprice_txt, "Price", 590)
        Me.proprice_txt.ReadOnly = True
        Box(Me.Guna2ShadowPanel3, Me.proqty_txt, "Quantity", 900)
        Box(Me.Guna2ShadowPanel3, Me.prototal_txt, "Total", 1210)
        Me.prototal_txt.ReadOnly = True
        Button(Me.Guna2ShadowPanel3, Me.add_btn, "Add", 30)
        Me.add_btn.Image = My.Resources.Resources.icons8_add_50
        Button(Me.Guna2ShadowPanel3, Me.reset_btn, "Reset", 220)
        'Guna2DateTimePicker1: the day whose orders are listed
        Me.Guna2DateTimePicker1.FillColor = Dark
        Me.Guna2DateTimePicker1.ForeColor = Color.White
        Me.Guna2DateTimePicker1.Font = New Font("Segoe UI", 10.0!, FontStyle.Bold)
        Me.Guna2DateTimePicker1.Location = New Point(13, 405)
        Me.Guna2DateTimePicker1.Size = New Size(344, 42)
        'Guna2DataGridView1
        Me.Guna2DataGridView1.AllowUserToAddRows = False
        Me.Guna2DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.Guna2DataGridView1.Location = New Point(13, 460)
        Me.Guna2DataGridView1.MultiSelect = False
        Me.Guna2DataGridView1.ReadOnly = True
        Me.Guna2DataGridView1.RowHeadersVisible = False
        Me.Guna2DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.Guna2DataGridView1.Size = New Size(1562, 505)
        'manageorder
        Me.AutoScaleDimensions = New SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackColor = Light
        Me.ClientSize = New Size(1588, 983)
        Me.Controls.Add(Me.Guna2DataGridView1)
        Me.Controls.Add(Me.Guna2DateTimePicker1)
        Me.Controls.Add(Me.Guna2ShadowPanel3)
        Me.Controls.Add(Me.Guna2ShadowPanel2)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Name = "manageorder"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ' A caption over each field, as orderupdatedelete labels its fields.
    Private Sub Place(panel As Control, ctl As Control, caption As String, x As Integer)
        panel.Controls.Add(New Label With {.Text = caption, .AutoSize = True, .Location = New Point(x, 10), .Font = New Font("Segoe UI", 9.0!)})
        ctl.Location = New Point(x, 38)
        ctl.Font = New Font("Segoe UI", 10.0!)
        panel.Controls.Add(ctl)
    End Sub

    Private Sub Box(panel As Control, box As Guna.UI2.WinForms.Guna2TextBox, caption As String, x As Integer)
        Place(panel, box, caption, x)
        box.FillColor = Light
        box.Size = New Size(280, 50)
    End Sub

    Private Sub Combo(panel As Control, combo As Guna.UI2.WinForms.Guna2ComboBox, caption As String, x As Integer)
        Place(panel, combo, caption, x)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
        combo.FillColor = Light
        combo.Size = New Size(250, 36)
    End Sub

    Private Sub Button(panel As Control, btn As Guna.UI2.WinForms.Guna2Button, text As String, x As Integer)
        btn.Text = text
        btn.FillColor = Dark
        btn.ForeColor = Color.White
        btn.BorderRadius = 10
        btn.Font = New Font("Segoe UI", 12.0!, FontStyle.Bold)
        btn.Location = New Point(x, 105)
        btn.Size = New Size(160, 55)
        panel.Controls.Add(btn)
    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2ShadowPanel2 As Guna.UI2.WinForms.Guna2ShadowPanel
    Friend WithEvents custname_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents custemail_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents custmode_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents table_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2ShadowPanel3 As Guna.UI2.WinForms.Guna2ShadowPanel
    Friend WithEvents procat_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents propro_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents proprice_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents proqty_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents prototal_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents add_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents reset_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2DateTimePicker1 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2DataGridView1 As Guna.UI2.WinForms.Guna2DataGridView
End Class
