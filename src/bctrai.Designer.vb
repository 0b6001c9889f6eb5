<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bctrai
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
        Me.btonghop = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.bthoat = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tngaybc = New System.Windows.Forms.TextBox()
        Me.ctrai = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Ttrai = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btonghop
        '
        Me.btonghop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btonghop.Location = New System.Drawing.Point(67, 481)
        Me.btonghop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btonghop.Name = "btonghop"
        Me.btonghop.Size = New System.Drawing.Size(97, 42)
        Me.btonghop.TabIndex = 0
        Me.btonghop.Text = "Tổng hợp"
        Me.btonghop.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 10)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(961, 414)
        Me.ReportViewer1.TabIndex = 1
        '
        'bthoat
        '
        Me.bthoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bthoat.Location = New System.Drawing.Point(740, 480)
        Me.bthoat.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bthoat.Name = "bthoat"
        Me.bthoat.Size = New System.Drawing.Size(111, 43)
        Me.bthoat.TabIndex = 2
        Me.bthoat.Text = "Thoát"
        Me.bthoat.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(281, 495)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Ngày báo cáo"
        '
        'tngaybc
        '
        Me.tngaybc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tngaybc.Location = New System.Drawing.Point(397, 491)
        Me.tngaybc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tngaybc.Name = "tngaybc"
        Me.tngaybc.Size = New System.Drawing.Size(259, 22)
        Me.tngaybc.TabIndex = 5
        '
        'ctrai
        '
        Me.ctrai.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ctrai.AutoSize = True
        Me.ctrai.Location = New System.Drawing.Point(513, 451)
        Me.ctrai.Name = "ctrai"
        Me.ctrai.Size = New System.Drawing.Size(0, 17)
        Me.ctrai.TabIndex = 14
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(828, 441)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 27)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(283, 451)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 17)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Trại"
        '
        'Ttrai
        '
        Me.Ttrai.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Ttrai.Location = New System.Drawing.Point(396, 447)
        Me.Ttrai.Name = "Ttrai"
        Me.Ttrai.Size = New System.Drawing.Size(100, 22)
        Me.Ttrai.TabIndex = 11
        '
        'bctrai
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(995, 534)
        Me.Controls.Add(Me.ctrai)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Ttrai)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tngaybc)
        Me.Controls.Add(Me.bthoat)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btonghop)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "bctrai"
        Me.Text = "baocao"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btonghop As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bthoat As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tngaybc As System.Windows.Forms.TextBox
    Friend WithEvents ctrai As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ttrai As System.Windows.Forms.TextBox
End Class
