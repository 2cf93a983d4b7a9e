<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class managecategory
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cat_name_txt = New Guna.UI2.WinForms.Guna2TextBox()
        Me.add_cat_btn = New Guna.UI2.WinForms.Guna2Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Guna2DataGridView1 = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Guna2Panel1.SuspendLayout()
        CType(Me.Guna2DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.FillColor = System.Drawing.Color.FromArgb(34, 40, 49)
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(1588, 73)
        Me.Guna2Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(238, 238, 238)
        Me.Label1.Location = New System.Drawing.Point(40, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Manage Category"
        '
        'cat_name_txt
        '
        Me.cat_name_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cat_name_txt.DefaultText = ""
        Me.cat_name_txt.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.cat_name_txt.Location = New System.Drawing.Point(40, 110)
        Me.cat_name_txt.Name = "cat_name_txt"
        Me.cat_name_txt.PlaceholderText = "Category Name *"
        Me.cat_name_txt.Size = New System.Drawing.Size(900, 60)
        Me.cat_name_txt.TabIndex = 1
        '
        'add_cat_btn
        '
        Me.add_cat_btn.Animated = True
        Me.add_cat_btn.BorderRadius = 10
        Me.add_cat_btn.FillColor = System.Drawing.Color.FromArgb(34, 40, 49)
        Me.add_cat_btn.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.add_cat_btn.ForeColor = System.Drawing.Color.White
        Me.add_cat_btn.Image = My.Resources.Resources.icons8_add_50
        Me.add_cat_btn.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.add_cat_btn.Location = New System.Drawing.Point(970, 112)
        Me.add_cat_btn.Name = "add_cat_btn"
        Me.add_cat_btn.Size = New System.Drawing.Size(220, 56)
        Me.add_cat_btn.TabIndex = 2
        Me.add_cat_btn.Text = "ADD"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(34, 40, 49)
        Me.Label2.Location = New System.Drawing.Point(40, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Click a category to rename or delete it."
        '
        'Guna2DataGridView1
        '
        Me.Guna2DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Guna2DataGridView1.ColumnHeadersHeight = 50
        Me.Guna2DataGridView1.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.Guna2DataGridView1.Location = New System.Drawing.Point(40, 235)
        Me.Guna2DataGridView1.Name = "Guna2DataGridView1"
        Me.Guna2DataGridView1.RowTemplate.Height = 40
        Me.Guna2DataGridView1.Size = New System.Drawing.Size(1508, 710)
        Me.Guna2DataGridView1.TabIndex = 3
        '
        'managecategory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(243, 248, 255)
        Me.ClientSize = New System.Drawing.Size(1588, 983)
        Me.Controls.Add(Me.Guna2DataGridView1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.add_cat_btn)
        Me.Controls.Add(Me.cat_name_txt)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "managecategory"
        Me.Text = "managecategory"
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        CType(Me.Guna2DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents cat_name_txt As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents add_cat_btn As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Guna2DataGridView1 As Guna.UI2.WinForms.Guna2DataGridView
End Class
