Partial Class frmRecargasReporte
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents dgRecargaReporte As DataGridView
    Public WithEvents cbBolsa As ComboBox
    Public WithEvents ComboBox1 As ComboBox
    Public WithEvents ComboBox2 As ComboBox
    Public WithEvents ComboBox3 As ComboBox
    Public WithEvents MaskedTextBox1 As MaskedTextBox
    Public WithEvents ComboBox4 As ComboBox
    Public WithEvents ComboBox5 As ComboBox
    Public WithEvents ComboBox6 As ComboBox
    Public WithEvents ComboBox7 As ComboBox
    Public WithEvents Label1 As Label
    Public WithEvents ComboBox8 As ComboBox
    Public WithEvents Label3 As Label
End Class
