<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saoluu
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
        Me.Tthumuc = New System.Windows.Forms.TextBox()
        Me.bchon = New System.Windows.Forms.Button()
        Me.bsaoluu = New System.Windows.Forms.Button()
        Me.Lketqua = New System.Windows.Forms.Label()
        Me.bthoat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Thư mục"
        '
        'Tthumuc
        '
        Me.Tthumuc.Location = New System.Drawing.Point(110, 20)
        Me.Tthumuc.Name = "Tthumuc"
        Me.Tthumuc.Size = New System.Drawing.Size(380, 22)
        Me.Tthumuc.TabIndex = 1
        '
        'bchon
        '
        Me.bchon.Location = New System.Drawing.Point(500, 17)
        Me.bchon.Name = "bchon"
        Me.bchon.Size = New System.Drawing.Size(72, 28)
        Me.bchon.TabIndex = 2
        Me.bchon.Text = "..."
        Me.bchon.UseVisualStyleBackColor = True
        '
        'bsaoluu
        '
        Me.bsaoluu.Location = New System.Drawing.Point(110, 60)
        Me.bsaoluu.Name = "bsaoluu"
        Me.bsaoluu.Size = New System.Drawing.Size(97, 30)
        Me.bsaoluu.TabIndex = 3
        Me.bsaoluu.Text = "Sao lưu"
        Me.bsaoluu.UseVisualStyleBackColor = True
        '
        'Lketqua
        '
        Me.Lketqua.AutoSize = True
        Me.Lketqua.Location = New System.Drawing.Point(12, 105)
        Me.Lketqua.Name = "Lketqua"
        Me.Lketqua.Size = New System.Drawing.Size(0, 17)
        Me.Lketqua.TabIndex = 4
        '
        'bthoat
        '
        Me.bthoat.Location = New System.Drawing.Point(475, 60)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(97, 30)
        Me.bthoat.TabIndex = 5
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'saoluu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 150)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.Lketqua)
        Me.Controls.Add(Me.bsaoluu)
        Me.Controls.Add(Me.bchon)
        Me.Controls.Add(Me.Tthumuc)
        Me.Controls.Add(Me.Label1)
        Me.Name = "saoluu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sao lưu dữ liệu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tthumuc As System.Windows.Forms.TextBox
    Friend WithEvents bchon As System.Windows.Forms.Button
    Friend WithEvents bsaoluu As System.Windows.Forms.Button
    Friend WithEvents Lketqua As System.Windows.Forms.Label
    Friend WithEvents bthoat As System.Windows.Forms.Button
End Class
