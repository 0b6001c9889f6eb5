<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class khaithac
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tso = New System.Windows.Forms.TextBox()
        Me.bxem = New System.Windows.Forms.Button()
        Me.dluoi = New System.Windows.Forms.DataGridView()
        Me.Ltong = New System.Windows.Forms.Label()
        Me.bthoat = New System.Windows.Forms.Button()
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Chỉ tiêu số"
        '
        'Tso
        '
        Me.Tso.Location = New System.Drawing.Point(110, 12)
        Me.Tso.Name = "Tso"
        Me.Tso.Size = New System.Drawing.Size(80, 22)
        Me.Tso.TabIndex = 1
        '
        'bxem
        '
        Me.bxem.Location = New System.Drawing.Point(200, 9)
        Me.bxem.Name = "bxem"
        Me.bxem.Size = New System.Drawing.Size(97, 28)
        Me.bxem.TabIndex = 2
        Me.bxem.Text = "Xem"
        Me.bxem.UseVisualStyleBackColor = True
        '
        'dluoi
        '
        Me.dluoi.AllowUserToAddRows = False
        Me.dluoi.AllowUserToDeleteRows = False
        Me.dluoi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dluoi.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dluoi.Location = New System.Drawing.Point(12, 45)
        Me.dluoi.Name = "dluoi"
        Me.dluoi.MultiSelect = False
        Me.dluoi.ReadOnly = True
        Me.dluoi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dluoi.Size = New System.Drawing.Size(560, 330)
        Me.dluoi.TabIndex = 3
        '
        'Ltong
        '
        Me.Ltong.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Ltong.AutoSize = True
        Me.Ltong.Location = New System.Drawing.Point(12, 390)
        Me.Ltong.Name = "Ltong"
        Me.Ltong.Size = New System.Drawing.Size(0, 17)
        Me.Ltong.TabIndex = 4
        '
        'bthoat
        '
        Me.bthoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bthoat.Location = New System.Drawing.Point(475, 383)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(97, 30)
        Me.bthoat.TabIndex = 5
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'khaithac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 422)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.Ltong)
        Me.Controls.Add(Me.dluoi)
        Me.Controls.Add(Me.bxem)
        Me.Controls.Add(Me.Tso)
        Me.Controls.Add(Me.Label1)
        Me.Name = "khaithac"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Khai thác dữ liệu"
        CType(Me.dluoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tso As System.Windows.Forms.TextBox
    Friend WithEvents bxem As System.Windows.Forms.Button
    Friend WithEvents dluoi As System.Windows.Forms.DataGridView
    Friend WithEvents Ltong As System.Windows.Forms.Label
    Friend WithEvents bthoat As System.Windows.Forms.Button
End Class
