' Declares the controls of a Telerik shaped form: grid columns for product lines with quantity,
' price, taxes, discounts and kilometre readings, a delete-button column, and text boxes for an
' IEPS total and kilometre figures. It also holds a private date and overrides Dispose to release
' the designer's component container before the base form.
Imports ClassDatos.dataPedidos
Imports ClassDatos.dataProveedores
Imports ClassDatos.dataProductos
Imports ClassDatos.dataPermisos
Imports System.Windows.Forms
Imports ClassDatos.dataTipoDeCambio
Imports ClassDatos.dataConsultas
Imports ClassDatos.dataEmpresas
Imports ClassDatos.dataConfig

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTransporteOrdenCompra
    Inherits Telerik.WinControls.UI.ShapedForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class handle these controls' events with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents txtTotalIEPS As System.Windows.Forms.TextBox
    Friend WithEvents btnViajes As Telerik.WinControls.UI.RadButton
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnidadMedida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcentajeDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIEPSDetalle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clkmAnterior As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clkmActual As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clkmRecorridos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clRendimiento As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicks on this button column reach code through the grid's cell events, not through an event
    ''' on the column.
    ''' </summary>
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtkmAnterior As System.Windows.Forms.TextBox
    Friend WithEvents txtRendimiento As System.Windows.Forms.TextBox
    Friend WithEvents txtkmRecorrido As System.Windows.Forms.TextBox
    Friend WithEvents txtkmActual As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Holds Date.MinValue until some code assigns it.
    ''' </summary>
    Private fecha As Date

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' Skipped when disposing is False (finalizer path) or when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
