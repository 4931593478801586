' Declares the designer-maintained half of a partial Telerik shaped form: its child controls, grid
' columns, and per-instance string state. Dispose releases the designer's component container
' before handing off to the base form. Every control field is WithEvents, so Handles clauses can
' attach to its events.
Option Explicit On
Imports System.Data.SqlClient
Imports ClassCFDiV32
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAsociarFacturaComisionista
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form's Dispose still runs if disposing the container
        ' throws.
        Try
            ' components stays Nothing until something is added to it. When disposing is False
            ' (finalizer path), managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means assigning a new instance to one of these fields re-attaches any
    ''' Handles-bound handlers automatically.
    ''' </summary>
    Friend WithEvents RadPanelBar1 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGuardar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement1 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents panelPie As Telerik.WinControls.UI.RadPanel
    Public WithEvents lblCantidadLetras As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalIVA As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotalConDesc As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents btnBuscarFactura As Telerik.WinControls.UI.RadButton
    Public WithEvents txtidFactura As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtFolio As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtRutaXML As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txtSerie As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtStatus As Telerik.WinControls.UI.RadTextBox
    ''' <summary>
    ''' Grid columns are kept as fields so code can reference them by name instead of by index.
    ''' </summary>
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clProducto As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Class-level Dim is Private in a class; these strings start as Nothing for each new form.
    ''' </summary>
    Dim ld_TipoDoc As String
    Dim ld_Serie As String
    Dim ld_Folio As String
    Dim Accion As String

    ''' <summary>
    ''' These public arrays are unallocated (Nothing) until assigned, so indexing them earlier
    ''' throws NullReferenceException.
    ''' </summary>
    Public arrDatosComisionista() As String
    Public arrDatosComisionista2() As String
    Public arrDatosComisionista3() As String
    Public arrDatosComisionista4() As String
    Public arrDatosComisionista5() As String

End Class
