'PLACEHOLDER: About box work
Public Class AboutBox关于
    Inherits Form
    Friend TableLayoutPanel As TableLayoutPanel
    Friend LogoPictureBox As PictureBox
    Friend LabelProductName As Label
    Friend LabelVersion As Label
    Friend LabelCopyright As Label
    Friend LabelCompanyName As Label
    Friend TextBoxDescription As TextBox
    Friend OKButton As Button
End Class
