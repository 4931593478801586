' Designer half of a Telerik shaped form that frees the designer's component container on disposal
' and declares the form's controls, most of them labels and text boxes. Three fields after the
' controls hold form state. The Imports bring data-access, SQL Server client and Telerik
' namespaces into scope for the rest of the partial class.
Imports ClassDatos.ClassDatos
Imports System.Data.SqlClient
Imports ClassCFDi.toDOS
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmObra
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Dispose still runs if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose call, not during finalization.
            ' The field stays Nothing when the designer added no non-visual components, so the
            ' null check avoids an exception.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the window handle and disposes the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class bind to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents RadLabel20 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel24 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtDiasReales As System.Windows.Forms.TextBox
    Friend WithEvents RadLabel25 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel26 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadLabel21 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtObservaciones As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel22 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPrecioSubTotal As System.Windows.Forms.TextBox
    Friend WithEvents RadLabel23 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPrecio5alMillar As System.Windows.Forms.TextBox
    Friend WithEvents RadLabel27 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPrecioAmortizacion As System.Windows.Forms.TextBox
    Friend WithEvents RadLabel28 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPrecioIVA As System.Windows.Forms.TextBox
    Friend WithEvents RadLabel29 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPrecioTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtidPresupuesto As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnAgregarPresupuesto As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadLabel14 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtPrecioPresupuesto As System.Windows.Forms.TextBox
    Friend WithEvents lblDiferenciaDias As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtNumeroContrato As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel31 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents txtidProducto As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtAnno As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadLabel32 As Telerik.WinControls.UI.RadLabel
    ''' <summary>
    ''' Clicks on these grid button columns arrive through the owning DataGridView's
    ''' CellContentClick event, not on the column objects.
    ''' </summary>
    Friend WithEvents clEmpleados As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clDocumentos As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents btnFacturar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnCompras As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnVerFacturas As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnVerCompras As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnExport As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnGastos As Telerik.WinControls.UI.RadButton

    ''' <summary>
    ''' It is Public, so code outside the form can read or reset it, and it starts as False.
    ''' </summary>
    Public HuboCambios As Boolean
    ''' <summary>
    ''' Declared with Dim at class level, so it is Private and starts as False.
    ''' </summary>
    Dim cargando As Boolean
    ''' <summary>
    ''' It is Public and stays 0 until a caller assigns it.
    ''' </summary>
    Public vidCotizacion As Integer
End Class
