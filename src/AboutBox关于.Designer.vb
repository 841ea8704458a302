<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox关于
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox关于))
		Me.TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
		Me.LogoPictureBox = New System.Windows.Forms.PictureBox
		Me.LabelProductName = New System.Windows.Forms.Label
		Me.LabelVersion = New System.Windows.Forms.Label
		Me.LabelCopyright = New System.Windows.Forms.Label
		Me.LabelCompanyName = New System.Windows.Forms.Label
		Me.TextBoxDescription = New System.Windows.Forms.TextBox
		Me.OKButton = New System.Windows.Forms.Button
		Me.TableLayoutPanel.SuspendLayout()
		CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'TableLayoutPanel
		'
		resources.ApplyResources(Me.TableLayoutPanel, "TableLayoutPanel")
		Me.TableLayoutPanel.ColumnCount = 2
		Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
		Me.TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
		Me.TableLayoutPanel.Controls.Add(Me.LogoPictureBox, 0, 0)
		Me.TableLayoutPanel.Controls.Add(Me.LabelProductName, 1, 0)
		Me.TableLayoutPanel.Controls.Add(Me.LabelVersion, 1, 1)
		Me.TableLayoutPanel.Controls.Add(Me.LabelCopyright, 1, 2)
		Me.TableLayoutPanel.Controls.Add(Me.LabelCompanyName, 1, 3)
		Me.TableLayoutPanel.Controls.Add(Me.TextBoxDescription, 1, 4)
		Me.TableLayoutPanel.Controls.Add(Me.OKButton, 1, 5)
		Me.TableLayoutPanel.Name = "TableLayoutPanel"
		Me.TableLayoutPanel.RowCount = 6
		Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
		Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
		Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
		Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
		Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
		Me.TableLayoutPanel.SetRowSpan(Me.LogoPictureBox, 6)
		'
		'LogoPictureBox
		'
		resources.ApplyResources(Me.LogoPictureBox, "LogoPictureBox")
		Me.LogoPictureBox.Name = "LogoPictureBox"
		Me.LogoPictureBox.TabStop = False
		'
		'LabelProductName
		'
		resources.ApplyResources(Me.LabelProductName, "LabelProductName")
		Me.LabelProductName.Name = "LabelProductName"
		'
		'LabelVersion
		'
		resources.ApplyResources(Me.LabelVersion, "LabelVersion")
		Me.LabelVersion.Name = "LabelVersion"
		'
		'LabelCopyright
		'
		resources.ApplyResources(Me.LabelCopyright, "LabelCopyright")
		Me.LabelCopyright.Name = "LabelCopyright"
		'
		'LabelCompanyName
		'
		resources.ApplyResources(Me.LabelCompanyName, "LabelCompanyName")
		Me.LabelCompanyName.Name = "LabelCompanyName"
		'
		'TextBoxDescription
		'
		resources.ApplyResources(Me.TextBoxDescription, "TextBoxDescription")
		Me.TextBoxDescription.Name = "TextBoxDescription"
		Me.TextBoxDescription.ReadOnly = True
		Me.TextBoxDescription.TabStop = False
		'
		'OKButton
		'
		resources.ApplyResources(Me.OKButton, "OKButton")
		Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.OKButton.Name = "OKButton"
		Me.OKButton.UseVisualStyleBackColor = True
		'
		'AboutBox关于
		'
		Me.AcceptButton = Me.OKButton
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.CancelButton = Me.OKButton
		Me.Controls.Add(Me.TableLayoutPanel)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "AboutBox关于"
		Me.ShowInTaskbar = False
		Me.TableLayoutPanel.ResumeLayout(False)
		Me.TableLayoutPanel.PerformLayout()
		CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
	Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
	Friend WithEvents LabelProductName As System.Windows.Forms.Label
	Friend WithEvents LabelVersion As System.Windows.Forms.Label
	Friend WithEvents LabelCopyright As System.Windows.Forms.Label
	Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
	Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
	Friend WithEvents OKButton As System.Windows.Forms.Button
End Class
