' Declares a Telerik shaped form whose fields are input controls for one record: issuer and
' receiver contact details, policy and claim numbers, vehicle description, labour and parts
' amounts, delivery and settlement dates, and two deposit groups, one for a deductible and one for
' a demerit/recovery. The controls are declared WithEvents, so handlers bound with Handles clauses
' react to them. Eight private String fields at the end hold form state that no control shows.
' Dispose releases the designer component container before the base form.
Imports Telerik.WinControls.UI
Imports System.Net.Mail
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAddendaGNPTalleres33
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base-class cleanup run even if disposing the container throws, so
        ' the window handle and child controls are still released.
        Try
            ' disposing is False when reached from the finalizer, and managed objects must not be
            ' touched then. components stays Nothing if no non-visual component was ever created,
            ' so both checks are needed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs on both paths and passes the same flag, so the base form applies the same
            ' managed/unmanaged split.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each control field is WithEvents, assigning a new instance detaches Handles-bound
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents ContactoEmisorTelefono As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ContactoEmisoreMail As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContactoEmisorNombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents CdgIntReceptor As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TpoCdgIntRe As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContactoReceptorNombre As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContactoReceptoreMail As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents ContactoReceptorTelefono As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' ContactoReceptorTipo, PolizaTipoCliente and vehiculoTipo are standard ComboBoxes, unlike the
    ''' surrounding RadTextBoxes. Their value is read from SelectedItem or Text rather than only
    ''' from typed text.
    ''' </summary>
    Friend WithEvents ContactoReceptorTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PolizaNumero As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PolizaTipo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents PolizaInciso As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PolizaTipoCliente As System.Windows.Forms.ComboBox
    Friend WithEvents PolizaSiniestro As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents PolizaReporte As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents vehiculoTipo As System.Windows.Forms.ComboBox
    Friend WithEvents VehiculoModelo As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents VehiculoMarca As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents vehiculoPlaca As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents vehiculoColor As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents vehiculoSerie As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents vehiculoAnno As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    ''' <summary>
    ''' Amounts are typed into text boxes, so each value is a String. Code that sums or formats it
    ''' must parse it first and cope with empty or non-numeric text.
    ''' </summary>
    Friend WithEvents montoManoObra As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents montoRefacciones As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' Dates are also free text rather than a date picker, so the control enforces no format.
    ''' </summary>
    Friend WithEvents fechaEntregaRefacciones As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents fechaFiniquito As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents oficinaEntregaFactura As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents folioElectronico As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the deductible group: amount, bank, deposit date and slip reference. The
    ''' demerit/recovery group below repeats the same four kinds of field.
    ''' </summary>
    Friend WithEvents montoDeducible As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents bancoDepositoDeducible As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents fechaDepositoDeducible As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents folioFicha_ReferenciaDeducible As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents montoDemerito_Recupero As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents bancoDepositoDemerito_Recupero As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents fechaDepositoDemerito_Recupero As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents folioFicha_ReferenciaDemerito As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes these Private fields. They start as Nothing, not as empty strings,
    ''' so reading one before it is assigned yields Nothing.
    ''' </summary>
    Dim vidFact As String
    Dim tipo As String
    Dim serie As String
    Dim folio As String
    Dim fechaSAT As String
    Dim formaPago As String
    Dim idCliente As String
    Dim uuid As String

End Class
