' Declares part of a partial Windows Forms class derived from Telerik's ShapedForm: its Dispose
' override, a set of Telerik and standard WinForms controls and DataGridView columns held in
' WithEvents fields, and a few plain fields that hold form-level state. Disposal must run before
' the base form releases its own resources, and the control fields stay Nothing until they are
' assigned.
Imports Telerik.WinControls.UI
Imports System.Data.OleDb
Imports ClassCFDi_RALNEZO_V32.Comprobante33

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCompras
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone; components is also Nothing when no designer component was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind with Handles clauses, and assigning a new control to one of
    ''' these fields moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents panelPie As Telerik.WinControls.UI.RadPanel
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtFolioCompra As System.Windows.Forms.TextBox
    Friend WithEvents txtIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajeDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtDescuento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtPrecio As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalIEPS As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtIEPS As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculadora As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnTipoGasto As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtPorcientoUtilidad As System.Windows.Forms.TextBox
    Friend WithEvents txtPorcentajeUtilidadDetalle As System.Windows.Forms.TextBox
    Friend WithEvents dtpFecha As Telerik.WinControls.UI.RadDateTimePicker
    ''' <summary>
    ''' Each field is one DataGridView column; a column only affects a grid once it is added to that
    ''' grid's Columns collection.
    ''' </summary>
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clModelo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIdentificador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioInicial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIVADetalle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnidadMedida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIEPSDetalle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidProductoSeries As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidCompraDetalle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidProductoTallas As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clesProductoNuevo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoUtilidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These are button columns, so clicks arrive through the grid's cell events rather than
    ''' through their own Click handlers.
    ''' </summary>
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clBtnSeries As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clBtnLotes As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clbtnPrecios As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clBtnTallas As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents btnEtiquetas As Telerik.WinControls.UI.RadButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Barcode1 As IDAutomation.Windows.Forms.LinearBarCode.Barcode

    ''' <summary>
    ''' Dim at class level declares a Private field, the same access as cargando below.
    ''' </summary>
    Dim fecha As Date
    Private cargando As Boolean
    ''' <summary>
    ''' Public fields can be written by any code holding the form instance, with no validation;
    ''' numeric fields start at zero and EditarArticulo starts at False until set.
    ''' </summary>
    Public vidOrdenesCompraConvetir As String
    Public TipoComprobante As String
    Public LeerXML As Integer
    Public nuevaCantidad As Double
    Public nuevoPrecio As Double
    Public EditarArticulo As Boolean
End Class
