<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 读频提示框
	Inherits System.Windows.Forms.Form

	'Form 重写 Dispose，以清理组件列表。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer

	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(读频提示框))
		Me.ProgressBar读频 = New System.Windows.Forms.ProgressBar
		Me.Button1 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'ProgressBar读频
		'
		Me.ProgressBar读频.AccessibleDescription = Nothing
		Me.ProgressBar读频.AccessibleName = Nothing
		resources.ApplyResources(Me.ProgressBar读频, "ProgressBar读频")
		Me.ProgressBar读频.BackgroundImage = Nothing
		Me.ProgressBar读频.Font = Nothing
		Me.ProgressBar读频.Maximum = 8200
		Me.ProgressBar读频.Name = "ProgressBar读频"
		'
		'Button1
		'
		Me.Button1.AccessibleDescription = Nothing
		Me.Button1.AccessibleName = Nothing
		resources.ApplyResources(Me.Button1, "Button1")
		Me.Button1.BackgroundImage = Nothing
		Me.Button1.Font = Nothing
		Me.Button1.Name = "Button1"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Button2
		'
		Me.Button2.AccessibleDescription = Nothing
		Me.Button2.AccessibleName = Nothing
		resources.ApplyResources(Me.Button2, "Button2")
		Me.Button2.BackgroundImage = Nothing
		Me.Button2.Font = Nothing
		Me.Button2.Name = "Button2"
		Me.Button2.UseVisualStyleBackColor = True
		'
		'Label1
		'
		Me.Label1.AccessibleDescription = Nothing
		Me.Label1.AccessibleName = Nothing
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Name = "Label1"
		'
		'读频提示框
		'
		Me.AccessibleDescription = Nothing
		Me.AccessibleName = Nothing
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackgroundImage = Nothing
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.ProgressBar读频)
		Me.Font = Nothing
		Me.Icon = Nothing
		Me.Name = "读频提示框"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents ProgressBar读频 As System.Windows.Forms.ProgressBar
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
