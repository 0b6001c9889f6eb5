<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class batdau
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
        Me.Tcoquan = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Ttendonvi = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tdiadanh = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Ttgthongke = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tlapbieu = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tlanhdao = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Ttlapbieu = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Ttlanhdao = New System.Windows.Forms.TextBox()
        Me.bdongy = New System.Windows.Forms.Button()
        Me.bthoat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cơ quan"
        '
        'Tcoquan
        '
        Me.Tcoquan.Location = New System.Drawing.Point(160, 12)
        Me.Tcoquan.Name = "Tcoquan"
        Me.Tcoquan.Size = New System.Drawing.Size(400, 22)
        Me.Tcoquan.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Tên đơn vị"
        '
        'Ttendonvi
        '
        Me.Ttendonvi.Location = New System.Drawing.Point(160, 44)
        Me.Ttendonvi.Name = "Ttendonvi"
        Me.Ttendonvi.Size = New System.Drawing.Size(400, 22)
        Me.Ttendonvi.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Địa danh"
        '
        'Tdiadanh
        '
        Me.Tdiadanh.Location = New System.Drawing.Point(160, 76)
        Me.Tdiadanh.Name = "Tdiadanh"
        Me.Tdiadanh.Size = New System.Drawing.Size(400, 22)
        Me.Tdiadanh.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 111)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Kỳ thống kê"
        '
        'Ttgthongke
        '
        Me.Ttgthongke.Location = New System.Drawing.Point(160, 108)
        Me.Ttgthongke.Name = "Ttgthongke"
        Me.Ttgthongke.Size = New System.Drawing.Size(400, 22)
        Me.Ttgthongke.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 143)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Người lập biểu"
        '
        'Tlapbieu
        '
        Me.Tlapbieu.Location = New System.Drawing.Point(160, 140)
        Me.Tlapbieu.Name = "Tlapbieu"
        Me.Tlapbieu.Size = New System.Drawing.Size(400, 22)
        Me.Tlapbieu.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 175)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Lãnh đạo"
        '
        'Tlanhdao
        '
        Me.Tlanhdao.Location = New System.Drawing.Point(160, 172)
        Me.Tlanhdao.Name = "Tlanhdao"
        Me.Tlanhdao.Size = New System.Drawing.Size(400, 22)
        Me.Tlanhdao.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 207)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Tên người lập biểu"
        '
        'Ttlapbieu
        '
        Me.Ttlapbieu.Location = New System.Drawing.Point(160, 204)
        Me.Ttlapbieu.Name = "Ttlapbieu"
        Me.Ttlapbieu.Size = New System.Drawing.Size(400, 22)
        Me.Ttlapbieu.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 239)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Tên lãnh đạo"
        '
        'Ttlanhdao
        '
        Me.Ttlanhdao.Location = New System.Drawing.Point(160, 236)
        Me.Ttlanhdao.Name = "Ttlanhdao"
        Me.Ttlanhdao.Size = New System.Drawing.Size(400, 22)
        Me.Ttlanhdao.TabIndex = 15
        '
        'bdongy
        '
        Me.bdongy.Location = New System.Drawing.Point(160, 275)
        Me.bdongy.Name = "bdongy"
        Me.bdongy.Size = New System.Drawing.Size(97, 30)
        Me.bdongy.TabIndex = 16
        Me.bdongy.Text = "Đồng ý"
        Me.bdongy.UseVisualStyleBackColor = True
        '
        'bthoat
        '
        Me.bthoat.Location = New System.Drawing.Point(463, 275)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(97, 30)
        Me.bthoat.TabIndex = 17
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'batdau
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 320)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.bdongy)
        Me.Controls.Add(Me.Ttlanhdao)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Ttlapbieu)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Tlanhdao)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Tlapbieu)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Ttgthongke)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Tdiadanh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Ttendonvi)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Tcoquan)
        Me.Controls.Add(Me.Label1)
        Me.Name = "batdau"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Thông tin chung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Tcoquan As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ttendonvi As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tdiadanh As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Ttgthongke As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tlapbieu As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tlanhdao As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Ttlapbieu As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Ttlanhdao As System.Windows.Forms.TextBox
    Friend WithEvents bdongy As System.Windows.Forms.Button
    Friend WithEvents bthoat As System.Windows.Forms.Button
End Class
