<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nhandulieu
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
        Me.Ttep = New System.Windows.Forms.TextBox()
        Me.bchon = New System.Windows.Forms.Button()
        Me.bnhan = New System.Windows.Forms.Button()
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
        Me.Label1.Text = "Tệp dữ liệu"
        '
        'Ttep
        '
        Me.Ttep.Location = New System.Drawing.Point(110, 20)
        Me.Ttep.Name = "Ttep"
        Me.Ttep.Size = New System.Drawing.Size(380, 22)
        Me.Ttep.TabIndex = 1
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
        'bnhan
        '
        Me.bnhan.Location = New System.Drawing.Point(110, 60)
        Me.bnhan.Name = "bnhan"
        Me.bnhan.Size = New System.Drawing.Size(97, 30)
        Me.bnhan.TabIndex = 3
        Me.bnhan.Text = "Nhận"
        Me.bnhan.UseVisualStyleBackColor = True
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
        'nhandulieu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 150)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.Lketqua)
        Me.Controls.Add(Me.bnhan)
        Me.Controls.Add(Me.bchon)
        Me.Controls.Add(Me.Ttep)
        Me.Controls.Add(Me.Label1)
        Me.Name = "nhandulieu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nhận dữ liệu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Ttep As System.Windows.Forms.TextBox
    Friend WithEvents bchon As System.Windows.Forms.Button
    Friend WithEvents bnhan As System.Windows.Forms.Button
    Friend WithEvents Lketqua As System.Windows.Forms.Label
    Friend WithEvents bthoat As System.Windows.Forms.Button
End Class
