' Declares the designer half of a Telerik shaped form: the buttons, labels, text boxes, picture
' box and tooltip it holds, plus a string-to-string-array map and a private Boolean flag. Dispose
' releases the designer's component container before handing off to the base form. The controls
' are declared WithEvents so handlers in the other part of the partial class can attach to them
' with Handles clauses.
Imports System
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports ClassCFDiv33
Imports System.Web
Imports System.ComponentModel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBuscarFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base form's cleanup run even if disposing the component
        ' container throws.
        Try
            ' Cleanup happens only on an explicit Dispose call, not on the finalizer path. The
            ' container is checked because it stays Nothing when the designer added no non-control
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class releases the window handle and child controls, so this call must run
            ' last.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadPanelBar3 As Telerik.WinControls.UI.RadPanelBar
    Friend WithEvents btnCerrar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnLimpiar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnBuscar As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadPanelBarGroupElement3 As Telerik.WinControls.UI.RadPanelBarGroupElement
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the Rad text boxes around it, this one is a plain WinForms TextBox, so it exposes the
    ''' standard TextBox members rather than Telerik's.
    ''' </summary>
    Friend WithEvents txtPorcentajeDescuento As System.Windows.Forms.TextBox
    Friend WithEvents txtRutaXML As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtUUID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtFacturado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtSaldo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTipoCambio As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtLLavePrivada As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRutaCertificado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidCondicionesPago As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtidPAC As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtidNotaVenta As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtidVendedor As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtEstatus As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtTipoComprobante As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtRFCPAC As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtesFacturaGlobal As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnObra As Telerik.WinControls.UI.RadButton

    ''' <summary>
    ''' Map of hidden controls to the grid columns they are filled from; Load adds the entries.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Starts as False until the class assigns it, so any check made before then takes the false
    ''' branch.
    ''' </summary>
    Private esGas As Boolean
End Class
