' Handles the detail grids and helper dialogs of the payroll receipt edit form. The perception and
' deduction grids share one set of handlers. Leaving or finishing a cell recalculates the totals
' through ActualizaTotal. Mouse-move, drag-over and drop handlers reorder rows, sharing the drag
' fields declared below. Each button opens a modal dialog keyed by txtidNominaMovimiento.Text and,
' where the dialog returns data, reads it back after the dialog closes.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmEditarRecibosNomina33
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents txtidNominaMovimiento As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents clConceptoPercepcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImportePercepcionGravado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clImportePercepcionExento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clConceptoDeduccion As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents cbOrigenRecurso As System.Windows.Forms.ComboBox
    Public WithEvents lblMontoRecurso As System.Windows.Forms.Label
    Friend WithEvents txtPrecioMontoRecursoPropio As System.Windows.Forms.TextBox
    Public WithEvents txtTipoRelacion As Telerik.WinControls.UI.RadTextBox

#Region " Declaraciones "
    ''' <summary>
    ''' Replaced wholesale with the related-CFDi dialog's result each time that dialog closes.
    ''' </summary>
    Private DatosNominaCFDiRelacionados() As TDatosCFDiRelacionados
    ''' <summary>
    ''' Key passed to BuscarTotalOtroPago after the other-payments dialog, not the movement id shown
    ''' in txtidNominaMovimiento.
    ''' </summary>
    Dim ld_idReciboNomina As String

    ''' <summary>
    ''' While True, the origin-of-resource handler returns at once, so populating the combo does not
    ''' toggle the amount fields.
    ''' </summary>
    Private cargando As Boolean

#End Region

    ''' <summary>
    ''' Serves both grids; sender is a late-bound Object, so Columns and ReadOnly are resolved at
    ''' run time.
    ''' </summary>
    Private Sub dgDetallePercepcion_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetallePercepcion.CellLeave, dgDetalleDeduccion.CellLeave

        ' Or evaluates all six name comparisons, with no short-circuit.
        If sender.Columns(e.ColumnIndex).Name = "clImportePercepcionGravado" Or sender.Columns(e.ColumnIndex).Name = "clImportePercepcionExento" Or sender.Columns(e.ColumnIndex).Name = "clImporteDeduccionGravado" Or sender.Columns(e.ColumnIndex).Name = "clImporteDeduccionExento" Or sender.Columns(e.ColumnIndex).Name = "clConceptoPercepcion" Or sender.Columns(e.ColumnIndex).Name = "clConceptoDeduccion" Then
            If e.RowIndex >= 0 Then
                ' Locks the whole grid, not only the cell; RowIndex -1 (header) is skipped.
                sender.ReadOnly = True
            End If
        End If

        ' Runs on every cell leave, whatever the column.
        ActualizaTotal()

    End Sub

    Private Sub dgDetallePercepcion_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetallePercepcion.CellEndEdit, dgDetalleDeduccion.CellEndEdit

        ActualizaTotal()

    End Sub

    Private Sub Grid_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetallePercepcion.DragDrop, dgDetalleDeduccion.DragDrop
        Dim clientPoint As Point = sender.PointToClient(New Point(e.X, e.Y))
        ' HitTest gives -1 when the drop point is not over a data row, such as the header or empty
        ' space, and then nothing moves.
        rowIndexOfItemUnderMouseToDrop = sender.HitTest(clientPoint.X, clientPoint.Y).RowIndex
        If rowIndexOfItemUnderMouseToDrop = -1 Then
            Exit Sub
        Else
            If e.Effect = DragDropEffects.Move Then
                ' TryCast yields Nothing if the dragged payload is not a DataGridViewRow.
                Dim rowToMove As DataGridViewRow = TryCast(e.Data.GetData(GetType(DataGridViewRow)), DataGridViewRow)
                ' The row is removed before the insert, so the target index applies to the
                ' shortened list. With rows 0 to 4, moving row 1 to drop index 3 gives 0, 2, 3,
                ' moved row, 4.
                sender.Rows.RemoveAt(rowIndexFromMouseDown)
                sender.Rows.Insert(rowIndexOfItemUnderMouseToDrop, rowToMove)
            End If
        End If
    End Sub

    Private Sub Grid_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetallePercepcion.DragOver, dgDetalleDeduccion.DragOver
        ' Always offers Move, which is the effect the drop handler checks for.
        e.Effect = DragDropEffects.Move
    End Sub

    ' Dragging
    ' =====================================================================================================================
    Private dragBoxFromMouseDown As Rectangle
    Private rowIndexFromMouseDown As Integer
    Private rowIndexOfItemUnderMouseToDrop As Integer

    Private Sub Grid_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgDetallePercepcion.MouseMove, dgDetalleDeduccion.MouseMove
        If (e.Button = MouseButtons.Left) Then

            ' -1 means no start row is recorded, so no drag starts.
            If (rowIndexFromMouseDown = -1) Then Exit Sub

            Try
                ' A drag starts only after the pointer leaves the drag box; an empty box blocks
                ' it.
                If (dragBoxFromMouseDown <> Rectangle.Empty AndAlso Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                    Dim dropEffect As DragDropEffects = sender.DoDragDrop(sender.Rows(rowIndexFromMouseDown), DragDropEffects.Move)
                End If
            Catch ex As Exception
                ' Exceptions from DoDragDrop are absorbed here and the move is abandoned.
                ex.Data.Clear()
            End Try


        End If
    End Sub ' =====================================================================================================================

    Private Sub btnOtrosPagos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtrosPagos.Click

        Dim lfrm As New frmOtrosPagos33(txtidNominaMovimiento.Text)
        lfrm.StartPosition = FormStartPosition.CenterScreen
        ' ShowDialog blocks, so the reload and recalculation below see the dialog's saved changes.
        lfrm.ShowDialog()
        BuscarTotalOtroPago(ld_idReciboNomina)
        ActualizaTotal()

    End Sub

    Private Sub txtPorcentajeTiempo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Not attached with Handles here, so it filters keys only where wired up elsewhere in the
        ' class.
        SoloEnterosTextBox(sender, e)
    End Sub

    Private Sub btnSubcontratacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubcontratacion.Click
        Dim lfrm As New frmSubcontratacion33(txtidNominaMovimiento.Text)
        lfrm.StartPosition = FormStartPosition.CenterScreen
        lfrm.ShowDialog()
    End Sub

#Region " Formato de Campos "

    Private Sub cbOrigenRecurso_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOrigenRecurso.SelectedIndexChanged

        If cargando = True Then Exit Sub
        ' The amount fields react only when SNCF is "1"; otherwise their visibility is left as is.
        If ContaConfiguracion.SNCF = "1" Then

            ' Only "IM" shows the own-resource amount; any other value hides it.
            If cbOrigenRecurso.SelectedValue = "IM" Then
                lblMontoRecurso.Visible = True
                txtPrecioMontoRecursoPropio.Visible = True
            Else
                lblMontoRecurso.Visible = False
                txtPrecioMontoRecursoPropio.Visible = False
            End If

        End If

    End Sub

#End Region

    Private Sub btnCFDiRelacionados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCFDiRelacionados.Click
        Dim lfrm As New frmNominaCFDiRelacionados33(txtidNominaMovimiento.Text, txtTipoRelacion.Text.Trim)
        lfrm.StartPosition = FormStartPosition.CenterScreen
        lfrm.ShowDialog()
        ' Read back unconditionally after the dialog closes, together with the relation type
        ' below.
        DatosNominaCFDiRelacionados = lfrm.vDatosNominaCFDiRelacionados
        txtTipoRelacion.Text = lfrm.vidTipoRel
    End Sub

End Class
