<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class baocao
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btonghop = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tngaybc = New System.Windows.Forms.TextBox()
        Me.bthoat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 10)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(961, 414)
        Me.ReportViewer1.TabIndex = 0
        '
        'btonghop
        '
        Me.btonghop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btonghop.Location = New System.Drawing.Point(67, 481)
        Me.btonghop.Name = "btonghop"
        Me.btonghop.Size = New System.Drawing.Size(97, 42)
        Me.btonghop.TabIndex = 1
        Me.btonghop.Text = "Xem"
        Me.btonghop.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(281, 495)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Ngày báo cáo"
        '
        'tngaybc
        '
        Me.tngaybc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tngaybc.Location = New System.Drawing.Point(397, 491)
        Me.tngaybc.Name = "tngaybc"
        Me.tngaybc.Size = New System.Drawing.Size(259, 22)
        Me.tngaybc.TabIndex = 3
        '
        'bthoat
        '
        Me.bthoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bthoat.Location = New System.Drawing.Point(740, 480)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(111, 43)
        Me.bthoat.TabIndex = 4
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'baocao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(995, 534)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.tngaybc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btonghop)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "baocao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "baocao"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btonghop As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tngaybc As System.Windows.Forms.TextBox
    Friend WithEvents bthoat As System.Windows.Forms.Button
End Class
