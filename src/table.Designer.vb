<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class table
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
        Me.backgroundPanel = New Guna.UI2.WinForms.Guna2Panel()
        Me.SuspendLayout()
        '
        'backgroundPanel
        '
        Me.backgroundPanel.AutoScroll = True
        Me.backgroundPanel.AutoSize = True
        Me.backgroundPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.backgroundPanel.Location = New System.Drawing.Point(0, 0)
        Me.backgroundPanel.MaximumSize = New System.Drawing.Size(1588, 900)
        Me.backgroundPanel.MinimumSize = New System.Drawing.Size(1588, 900)
        Me.backgroundPanel.Name = "backgroundPanel"
        Me.backgroundPanel.Size = New System.Drawing.Size(1588, 900)
        Me.backgroundPanel.TabIndex = 0
        '
        'table
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1588, 983)
        Me.Controls.Add(Me.backgroundPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "table"
        Me.Text = "table"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents backgroundPanel As Guna.UI2.WinForms.Guna2Panel
End Class
