' A Windows Forms window holding a panel, two buttons, a grid, a text box and form-level data
' state. The constructor builds the controls through InitializeComponent.
Imports System.Data.OleDb
Imports System.DBNull
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ftrai
    Inherits System.Windows.Forms.Form
    Dim ds As New DataSet
    Dim CurrentRow As Integer
    Dim sql As String
    Dim bgmoi As Boolean = False
    ''' <summary>
    ''' Created with no connection string here, so one must be set before opening.
    ''' </summary>
    Dim con As New OleDbConnection

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents thung As System.Windows.Forms.Panel
    Friend WithEvents bthungt As System.Windows.Forms.Button
    Friend WithEvents dluoi As System.Windows.Forms.DataGridView
    Friend WithEvents Bshowdata As System.Windows.Forms.Button
    Friend WithEvents Tid As System.Windows.Forms.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not on the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base cleanup runs even if component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
