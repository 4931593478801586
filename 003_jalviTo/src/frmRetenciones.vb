' Declares the controls, fields and cleanup of a Telerik shaped form whose grid lists withheld-tax
' rows, with text boxes for a certificate, a certificate number, a UUID and notes, and buttons to
' add a tax, cancel or mail. Dispose releases the designer's component container before the base
' form. A mouse press on the grid records the pressed row and a drag box for moving that row.
Imports Telerik.WinControls
Imports ClassCFDi

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRetenciones
    Inherits Telerik.WinControls.UI.ShapedForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if releasing the components throws.
        Try
            ' Components are released only on an explicit Dispose (disposing = True), not during
            ' finalization.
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
    ''' Its columns hold each withheld tax row: base, tax code and description, amount withheld,
    ''' payment type text with its id, and a delete button.
    ''' </summary>
    Friend WithEvents dgDetalleImpuestosRetenidos As System.Windows.Forms.DataGridView
    Friend WithEvents btnAgregarImpuesto As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtCertificado As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtNumCert As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtUUID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents clBaseImpuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImpuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImpuestoDescripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clMontoRetenido As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTipoPagoRetenido As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIdTipoPagoRetenido As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clEliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents btnCancelar As Telerik.WinControls.UI.RadButton
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtObservaciones As System.Windows.Forms.TextBox

    Public HuboCambios As Boolean
    Public TipoComplemento As Type
    Public EspaciodeNombres As String
    Public DireccionEsquema As String

    ''' <summary>
    ''' Drag state shared between the grid mouse handlers.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    Private rowIndexFromMouseDown As Integer
    Private rowIndexOfItemUnderMouseToDrop As Integer

    Private imagen As Bitmap


    ''' <summary>
    ''' Remembers the row under the pointer and the box the pointer must leave before Grid_MouseMove
    ''' starts dragging that row.
    ''' </summary>
    Private Sub Grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgDetalleImpuestosRetenidos.MouseDown
        ' HitTest gives RowIndex -1 when the press lands on a header or an empty area.
        rowIndexFromMouseDown = dgDetalleImpuestosRetenidos.HitTest(e.X, e.Y).RowIndex
        If rowIndexFromMouseDown <> -1 Then
            Dim dragSize As Size = SystemInformation.DragSize
            ' Centers the box on the press point, so with a 4x4 drag size a press at (100,50)
            ' gives a box from (98,48) to (102,52).
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        Else
            ' An empty box records that no row was pressed.
            dragBoxFromMouseDown = Rectangle.Empty
        End If
    End Sub

End Class
