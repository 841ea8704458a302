' Designer-generated half of a Windows Forms window: it holds the component container, a status
' label, a drop-down with its label, a reset menu item and ten grid columns, two free-text and
' eight drop-down, and it releases the container when the form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, because during finalization other
        ' managed objects may already be gone; it stays Nothing when the form has no non-control
        ' components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs last, so the form's handles and child controls are freed after the
        ' container.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets handlers attach to them through Handles clauses.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel频率范围 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ComboBox机型 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1机型 As System.Windows.Forms.Label
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column接收频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column发射频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The remaining eight columns use drop-down cells, so a cell value that is not in a column's
    ''' item list raises the grid's DataError event.
    ''' </summary>
    Friend WithEvents Column亚音频解码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column亚音频编码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column信道 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column信令 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column宽窄带 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column繁忙禁发 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column扫描添加 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column发射功率 As System.Windows.Forms.DataGridViewComboBoxColumn


End Class
