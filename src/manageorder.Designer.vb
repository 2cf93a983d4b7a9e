<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class manageorder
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
        Me.Guna2ShadowPanel2 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.custname_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.custemail_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.custmode_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.table_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Guna2ShadowPanel3 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.procat_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.propro_combo = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.proprice_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.proqty_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.prototal_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.add_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.reset_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2DateTimePicker1 = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Guna2DataGridView1 = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2ShadowPanel2.SuspendLayout()
        Me.Guna2ShadowPanel3.SuspendLayout()
        CType(Me.Guna2DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CirclePictureBox1)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(1588, 80)
        Me.Guna2Panel1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(35, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Manage Order"
        '
        'Guna2CirclePictureBox1
        '
        Me.Guna2CirclePictureBox1.Image = My.Resources.Resources.close__1_
        Me.Guna2CirclePictureBox1.Location = New System.Drawing.Point(1510, 14)
        Me.Guna2CirclePictureBox1.Name = "Guna2CirclePictureBox1"
        Me.Guna2CirclePictureBox1.Size = New System.Drawing.Size(59, 52)
        Me.Guna2CirclePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2CirclePictureBox1.TabIndex = 1
        '
        'Guna2ShadowPanel2
        '
        Me.Guna2ShadowPanel2.Controls.Add(Me.Label2)
        Me.Guna2ShadowPanel2.Controls.Add(Me.custname_txt)
        Me.Guna2ShadowPanel2.Controls.Add(Me.Label3)
        Me.Guna2ShadowPanel2.Controls.Add(Me.custemail_txt)
        Me.Guna2ShadowPanel2.Controls.Add(Me.Label4)
        Me.Guna2ShadowPanel2.Controls.Add(Me.custmode_combo)
        Me.Guna2ShadowPanel2.Controls.Add(Me.Label5)
        Me.Guna2ShadowPanel2.Controls.Add(Me.table_combo)
        Me.Guna2ShadowPanel2.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel2.Location = New System.Drawing.Point(13, 92)
        Me.Guna2ShadowPanel2.Name = "Guna2ShadowPanel2"
        Me.Guna2ShadowPanel2.Size = New System.Drawing.Size(1562, 110)
        Me.Guna2ShadowPanel2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(30, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Customer Name"
        '
        'custname_txt
        '
        Me.custname_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custname_txt.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.custname_txt.Location = New System.Drawing.Point(30, 38)
        Me.custname_txt.Name = "custname_txt"
        Me.custname_txt.Size = New System.Drawing.Size(280, 50)
        Me.custname_txt.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(340, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Email"
        '
        'custemail_txt
        '
        Me.custemail_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custemail_txt.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.custemail_txt.Location = New System.Drawing.Point(340, 38)
        Me.custemail_txt.Name = "custemail_txt"
        Me.custemail_txt.Size = New System.Drawing.Size(280, 50)
        Me.custemail_txt.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(650, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Mode of Payment"
        '
        'custmode_combo
        '
        Me.custmode_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.custmode_combo.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.custmode_combo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.custmode_combo.Items.AddRange(New Object() {"Cash", "Credit Card", "Debit Card"})
        Me.custmode_combo.Location = New System.Drawing.Point(650, 38)
        Me.custmode_combo.Name = "custmode_combo"
        Me.custmode_combo.Size = New System.Drawing.Size(250, 36)
        Me.custmode_combo.StartIndex = 0
        Me.custmode_combo.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(930, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Free Table"
        '
        'table_combo
        '
        Me.table_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.table_combo.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.table_combo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.table_combo.Location = New System.Drawing.Point(930, 38)
        Me.table_combo.Name = "table_combo"
        Me.table_combo.Size = New System.Drawing.Size(250, 36)
        Me.table_combo.TabIndex = 7
        '
        'Guna2ShadowPanel3
        '
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label6)
        Me.Guna2ShadowPanel3.Controls.Add(Me.procat_combo)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label7)
        Me.Guna2ShadowPanel3.Controls.Add(Me.propro_combo)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label8)
        Me.Guna2ShadowPanel3.Controls.Add(Me.proprice_txt)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label9)
        Me.Guna2ShadowPanel3.Controls.Add(Me.proqty_txt)
        Me.Guna2ShadowPanel3.Controls.Add(Me.Label10)
        Me.Guna2ShadowPanel3.Controls.Add(Me.prototal_txt)
        Me.Guna2ShadowPanel3.Controls.Add(Me.add_btn)
        Me.Guna2ShadowPanel3.Controls.Add(Me.reset_btn)
        Me.Guna2ShadowPanel3.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel3.Location = New System.Drawing.Point(13, 212)
        Me.Guna2ShadowPanel3.Name = "Guna2ShadowPanel3"
        Me.Guna2ShadowPanel3.Size = New System.Drawing.Size(1562, 180)
        Me.Guna2ShadowPanel3.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(30, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Category"
        '
        'procat_combo
        '
        Me.procat_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.procat_combo.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.procat_combo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.procat_combo.Location = New System.Drawing.Point(30, 38)
        Me.procat_combo.Name = "procat_combo"
        Me.procat_combo.Size = New System.Drawing.Size(250, 36)
        Me.procat_combo.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(310, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Product"
        '
        'propro_combo
        '
        Me.propro_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.propro_combo.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.propro_combo.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.propro_combo.Location = New System.Drawing.Point(310, 38)
        Me.propro_combo.Name = "propro_combo"
        Me.propro_combo.Size = New System.Drawing.Size(250, 36)
        Me.propro_combo.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(590, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Price"
        '
        'proprice_txt
        '
        Me.proprice_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.proprice_txt.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.proprice_txt.Location = New System.Drawing.Point(590, 38)
        Me.proprice_txt.Name = "proprice_txt"
        Me.proprice_txt.ReadOnly = True
        Me.proprice_txt.Size = New System.Drawing.Size(280, 50)
        Me.proprice_txt.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(900, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Quantity"
        '
        'proqty_txt
        '
        Me.proqty_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.proqty_txt.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.proqty_txt.Location = New System.Drawing.Point(900, 38)
        Me.proqty_txt.Name = "proqty_txt"
        Me.proqty_txt.Size = New System.Drawing.Size(280, 50)
        Me.proqty_txt.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(1210, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Total"
        '
        'prototal_txt
        '
        Me.prototal_txt.FillColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.prototal_txt.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.prototal_txt.Location = New System.Drawing.Point(1210, 38)
        Me.prototal_txt.Name = "prototal_txt"
        Me.prototal_txt.ReadOnly = True
        Me.prototal_txt.Size = New System.Drawing.Size(280, 50)
        Me.prototal_txt.TabIndex = 9
        '
        'add_btn
        '
        Me.add_btn.BorderRadius = 10
        Me.add_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.add_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.add_btn.ForeColor = System.Drawing.Color.White
        Me.add_btn.Image = My.Resources.Resources.icons8_add_50
        Me.add_btn.Location = New System.Drawing.Point(30, 105)
        Me.add_btn.Name = "add_btn"
        Me.add_btn.Size = New System.Drawing.Size(160, 55)
        Me.add_btn.TabIndex = 10
        Me.add_btn.Text = "Add"
        '
        'reset_btn
        '
        Me.reset_btn.BorderRadius = 10
        Me.reset_btn.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.reset_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.reset_btn.ForeColor = System.Drawing.Color.White
        Me.reset_btn.Location = New System.Drawing.Point(220, 105)
        Me.reset_btn.Name = "reset_btn"
        Me.reset_btn.Size = New System.Drawing.Size(160, 55)
        Me.reset_btn.TabIndex = 11
        Me.reset_btn.Text = "Reset"
        '
        'Guna2DateTimePicker1
        '
        Me.Guna2DateTimePicker1.FillColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Guna2DateTimePicker1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Guna2DateTimePicker1.ForeColor = System.Drawing.Color.White
        Me.Guna2DateTimePicker1.Location = New System.Drawing.Point(13, 405)
        Me.Guna2DateTimePicker1.Name = "Guna2DateTimePicker1"
        Me.Guna2DateTimePicker1.Size = New System.Drawing.Size(344, 42)
        Me.Guna2DateTimePicker1.TabIndex = 1
        '
        'Guna2DataGridView1
        '
        Me.Guna2DataGridView1.AllowUserToAddRows = False
        Me.Guna2DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Guna2DataGridView1.Location = New System.Drawing.Point(13, 460)
        Me.Guna2DataGridView1.MultiSelect = False
        Me.Guna2DataGridView1.Name = "Guna2DataGridView1"
        Me.Guna2DataGridView1.ReadOnly = True
        Me.Guna2DataGridView1.RowHeadersVisible = False
        Me.Guna2DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Guna2DataGridView1.Size = New System.Drawing.Size(1562, 505)
        Me.Guna2DataGridView1.TabIndex = 0
        '
        'manageorder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1588, 983)
        Me.Controls.Add(Me.Guna2DataGridView1)
        Me.Controls.Add(Me.Guna2DateTimePicker1)
        Me.Controls.Add(Me.Guna2ShadowPanel3)
        Me.Controls.Add(Me.Guna2ShadowPanel2)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "manageorder"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        CType(Me.Guna2CirclePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2ShadowPanel2.ResumeLayout(False)
        Me.Guna2ShadowPanel2.PerformLayout()
        Me.Guna2ShadowPanel3.ResumeLayout(False)
        Me.Guna2ShadowPanel3.PerformLayout()
        CType(Me.Guna2DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Guna2CirclePictureBox1 As Guna.UI2.WinForms.Guna2CirclePictureBox
    Friend WithEvents Guna2ShadowPanel2 As Guna.UI2.WinForms.Guna2ShadowPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents custname_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents custemail_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents custmode_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents table_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Guna2ShadowPanel3 As Guna.UI2.WinForms.Guna2ShadowPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents procat_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents propro_combo As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents proprice_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents proqty_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents prototal_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents add_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents reset_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Guna2DateTimePicker1 As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Guna2DataGridView1 As Guna.UI2.WinForms.Guna2DataGridView
End Class
