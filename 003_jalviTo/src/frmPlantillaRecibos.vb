' Designer half of a Telerik shaped form with two DataGridViews, one for deduction rows and one
' for other-payment rows, each with text columns and a button column, plus text boxes and an add
' button for entering other-payment values. Every control field here is declared WithEvents, so
' the other half of the partial class can attach handlers with Handles clauses. The components
' container holds designer-created components and is released in Dispose.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlantillaRecibos
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's Dispose run even if disposing the container throws, so
        ' the form's own resources are still released.
        Try
            ' Managed components are disposed only on an explicit Dispose call (disposing True),
            ' not during finalization; components is Nothing when the designer created no
            ' container-owned components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgDetalleDeduccion As System.Windows.Forms.DataGridView
    Friend WithEvents clidTipoDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTipoDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clClaveDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clConceptoDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImporteDeduccionGravado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImporteDeduccionExento As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Button columns raise the grid's CellContentClick on click instead of opening a text editor.
    ''' </summary>
    Friend WithEvents clEliminarDeduccion As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtClaveDeduccion As System.Windows.Forms.TextBox
    Friend WithEvents txtClavePercepcion As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalOtroPago As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgDetalleOtroPago As System.Windows.Forms.DataGridView
    Friend WithEvents clidNominaOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTipoOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clClaveOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clConceptoOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImporteOtroPago As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubsidioCausado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEliminarOtroPago As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents txtImporteOtroPago As System.Windows.Forms.TextBox
    Friend WithEvents txtTipoOtroPago As System.Windows.Forms.TextBox
    Friend WithEvents txtClaveOtroPago As System.Windows.Forms.TextBox
    Friend WithEvents lblTipoOtroPago As Telerik.WinControls.UI.RadLabel
    Friend WithEvents btnAgregarOtroPago As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtSubsidioCausado As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This text box type is what a text column hosts while a cell is being edited; it stays
    ''' Nothing until code assigns an editing control to it.
    ''' </summary>
    Friend WithEvents cellTextBox As System.Windows.Forms.DataGridViewTextBoxEditingControl

End Class
