' Declares the designer-managed part of a Telerik shaped form for payment complements. It holds
' grid columns for payments and for related invoices (UUID, series, folio, currency, exchange
' rate, instalment number, previous balance, amount paid, outstanding balance), text boxes for
' invoice and paid totals, buttons for loading and reading XML, a file dialog, a list box and an
' error provider. Three private fields hold state shared with the rest of the partial class.
Imports System.ServiceProcess
Imports System.Security.Cryptography.X509Certificates
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmComplementoPagos33
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base form releases its own resources even if disposing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose call; when disposing is False,
            ' managed objects are left alone.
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
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents txtidFacturaRelacionada As TextBox
    Friend WithEvents clidComplementoPago As DataGridViewTextBoxColumn
    Friend WithEvents clNumOperacion As DataGridViewTextBoxColumn
    Friend WithEvents clMonto As DataGridViewTextBoxColumn
    Friend WithEvents clEliminarPago As DataGridViewButtonColumn
    Friend WithEvents txtTotalFactura As TextBox
    Friend WithEvents txtTotalPagado As TextBox
    Friend WithEvents btnCargarXML As Telerik.WinControls.UI.RadButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLeerXML As Telerik.WinControls.UI.RadButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents clclidComplementoPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidFacturaRelacionada As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clUUID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSerie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clFolio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clMonedaDR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTipoCambioDR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clMetodoDePagoDR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clNumParcialidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImpSaldoAnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImpPagado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImpSaldoInsoluto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotalfactura As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A button column raises the grid's cell click events when its cell is pressed.
    ''' </summary>
    Friend WithEvents clEliminar As System.Windows.Forms.DataGridViewButtonColumn

    ''' <summary>
    ''' These plain fields start as Nothing, Nothing and False until the form's code assigns them.
    ''' </summary>
    Private vidFact As String
    Private vRFCCliente As String
    Private Cargando As Boolean
End Class
