' Partial Telerik shaped form that holds a window's controls for entering customs quantities,
' tariff fractions, identifiers and units, a grid of goods rows, seal and original-string boxes,
' and address fields. It also holds a few fields for per-form state. Its Dispose override frees
' the designer's component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmComplementoComercioExterior33
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form's Dispose run even if disposing the component container
        ' throws.
        Try
            ' The container is freed only on an explicit Dispose call (disposing True), not during
            ' finalization, and only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtCantidadAduana As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtFraccionArancelaria As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtNoIdentificacion As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents cbUnidadAduana As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnAgregarDetalle As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgMercancias As System.Windows.Forms.DataGridView
    Friend WithEvents clNoIdentificacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFraccionArancelaria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidadAduanal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clUnidadAduana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clValorUnitarioAduana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clValorDolares As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This and the next column are button columns, so their cells show as clickable buttons rather
    ''' than editable text.
    ''' </summary>
    Friend WithEvents clDescripcion As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clEliminarDetalle As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtSelloDigital As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCadenaOriginal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtMunicipio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel10 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtLocalidad As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel8 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtColonia As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel7 As Telerik.WinControls.UI.RadLabel

    ''' <summary>
    ''' Class-level Dim fields are Private, so only this form's own code can read them.
    ''' </summary>
    Dim vidFact As String
    Dim vTipoComprob As String
    Dim cargando As Boolean
    ''' <summary>
    ''' Protected, unlike the Dim fields above, so forms that inherit from this class can read and
    ''' set them too.
    ''' </summary>
    Protected strTableName, strOptType As String
    Protected hsFields As Generic.Dictionary(Of String, String())
End Class
