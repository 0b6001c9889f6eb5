<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kiemtra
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
        Me.dluoi = New System.Windows.Forms.DataGridView()
        Me.Lketqua = New System.Windows.Forms.Label()
        Me.bthoat = New System.Windows.Forms.Button()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dluoi
        '
        Me.dluoi.AllowUserToAddRows = False
        Me.dluoi.AllowUserToDeleteRows = False
        Me.dluoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dluoi.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dluoi.Location = New System.Drawing.Point(12, 12)
        Me.dluoi.Name = "dluoi"
        Me.dluoi.MultiSelect = False
        Me.dluoi.ReadOnly = True
        Me.dluoi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dluoi.Size = New System.Drawing.Size(660, 360)
        Me.dluoi.TabIndex = 0
        '
        'Lketqua
        '
        Me.Lketqua.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lketqua.AutoSize = True
        Me.Lketqua.Location = New System.Drawing.Point(12, 390)
        Me.Lketqua.Name = "Lketqua"
        Me.Lketqua.Size = New System.Drawing.Size(0, 17)
        Me.Lketqua.TabIndex = 1
        '
        'bthoat
        '
        Me.bthoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bthoat.Location = New System.Drawing.Point(575, 383)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(97, 30)
        Me.bthoat.TabIndex = 2
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'kiemtra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 422)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.Lketqua)
        Me.Controls.Add(Me.dluoi)
        Me.Name = "kiemtra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kiểm tra dữ liệu"
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dluoi As System.Windows.Forms.DataGridView
    Friend WithEvents Lketqua As System.Windows.Forms.Label
    Friend WithEvents bthoat As System.Windows.Forms.Button
End Class
