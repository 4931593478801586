Partial Class frmProductos
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents txtPrecio18 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio18 As System.Windows.Forms.Label
    Friend WithEvents txtPrecio17 As System.Windows.Forms.TextBox
    Public WithEvents lblPrecio17 As System.Windows.Forms.Label
    Friend WithEvents chkRequiereReceta As System.Windows.Forms.CheckBox
    Friend WithEvents txtRequiereReceta As Telerik.WinControls.UI.RadTextBox
    Public WithEvents cbTienePredial As System.Windows.Forms.ComboBox
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents txtPedimento As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtPorcentajePrecio17 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio12 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio6 As System.Windows.Forms.TextBox
    Public WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtPorcentajePrecio16 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio11 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio5 As System.Windows.Forms.TextBox
    Public WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtPorcentajePrecio20 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio15 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio10 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio4 As System.Windows.Forms.TextBox
    Public WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtPorcentajePrecio19 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio14 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio8 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio3 As System.Windows.Forms.TextBox
    Public WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtPorcentajePrecio18 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio13 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajePrecio9 As System.Windows.Forms.TextBox
    Friend WithEvents tbImportar As System.Windows.Forms.TabPage
    Friend WithEvents lblRutaArchivoExcel As System.Windows.Forms.Label
    Friend WithEvents btnGuardarImportar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImportar As Telerik.WinControls.UI.RadButton
    Public WithEvents dgImportar As System.Windows.Forms.DataGridView
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Public WithEvents Label63 As System.Windows.Forms.Label
End Class
