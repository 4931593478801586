' Holds the design-time part of a Telerik shaped form: its control and grid-column fields, three
' private state fields, and its Dispose override. Every control field is declared Friend
' WithEvents, so other parts of the partial class can attach event handlers to them with Handles
' clauses. The two DataGridViews each get their own set of named column fields, so code can reach
' a cell through its column object rather than by index or header text. Dispose releases the
' components container before the base form disposes itself.
Imports System.Data.SqlClient
Imports ClassDatos.Datos
Imports System.Threading.Thread
Imports ClassCFDi_RALNEZO_V32
Imports System.Web.Mail
Imports System.Web
Imports System.Net.Mail
Imports ClassDatos.Seguridad
Imports jalviTo.Utilidades
Imports ClassCFDiv33
Imports Microsoft.Office.Interop
Imports Telerik.WinControls.UI

Imports LogErrores = ClassDatos.Modulo1.clsLogErrores
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Newtonsoft.Json
Imports ClassDatos
Imports Ionic.Utils.Zip

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFacturaMasivaGAS
    Inherits Telerik.WinControls.UI.ShapedForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, reassigning one detaches the Handles-bound handlers
    ''' from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents btnLeerExcelGAS As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtRutaExcelGAS As System.Windows.Forms.TextBox
    Friend WithEvents chkTodos As System.Windows.Forms.CheckBox
    Friend WithEvents btnTimbrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnImprimir As Telerik.WinControls.UI.RadButton
    Friend WithEvents dgPlantilla As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These text columns are created as separate objects from their grid, so a column's Name or
    ''' Index can be read through its field wherever the grid is used.
    ''' </summary>
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIdentificador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clModelo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioInicial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcentajeDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalSinDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalConDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clUnidadMedida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clClaveProdServ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' An image column shows a picture in each cell; clicking a cell raises the grid's cell events,
    ''' which code can check against this column's index.
    ''' </summary>
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtidFacturaMasiva As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtCantClientes As System.Windows.Forms.TextBox
    Friend WithEvents crFactura As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents btnImprimirAgua As Telerik.WinControls.UI.RadButton
    ''' <summary>
    ''' A check-box column stores each cell's checked state in the cell's Value, which is Nothing
    ''' until the cell is set.
    ''' </summary>
    Friend WithEvents clFacturar As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents clidCliente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clRFC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clNombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidFactura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSerie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFolio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clUUID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clRutaXML As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImporte As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This image column is declared without the cl prefix the other columns use, so code refers to
    ''' it by this exact name.
    ''' </summary>
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents btnAgregarCliente As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtCodigoCliente As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A class-level Dim is Private to the form and is shared by every method of the partial class;
    ''' cargando and EsCFD start as False and imagen as Nothing until code assigns them.
    ''' </summary>
    Dim cargando As Boolean
    Dim EsCFD As Boolean
    Dim imagen As Bitmap

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if disposing the components
        ' container throws.
        Try
            ' When disposing is False, the call comes from finalization, where managed objects
            ' must not be touched; components can also be Nothing if no container was ever
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal releases the form's window handle and disposes the controls in its
            ' Controls collection.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
