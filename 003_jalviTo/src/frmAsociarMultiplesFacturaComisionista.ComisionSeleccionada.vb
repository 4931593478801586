Imports System.Data.SqlClient

Partial Class frmAsociarMultiplesFacturaComisionista

    ''' <summary>The commission record (first agent) of the invoice selected in the list, or 0 when it has none.</summary>
    Private Function fnComisionSeleccionada() As Integer
        If dgFacturas.CurrentRow Is Nothing Then Return 0
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT TOP 1 idFacturaComisionista FROM FacturaComisionista WHERE idfactura = @idFactura ORDER BY ISNULL(Nivel,'1'), idFacturaComisionista", cn)
                cmd.Parameters.AddWithValue("@idFactura", Val(CStr(dgFacturas.CurrentRow.Cells("idFactura").Value)))
                cn.Open()
                Dim id As Object = cmd.ExecuteScalar()
                Return If(id Is Nothing OrElse IsDBNull(id), 0, CInt(id))
            End Using
        End Using
    End Function

    ''' <summary>Pagos, Imprimir and Eliminar work on the commission of the invoice selected in the list.</summary>
    Private Sub btnComision_Click(sender As Object, e As EventArgs) Handles btnPagos.Click, btnImprimir.Click, btnEliminar.Click
        Dim idFacturaComisionista As Integer = fnComisionSeleccionada()
        If idFacturaComisionista = 0 Then
            ShowErrorMessage("Seleccione una factura con comisión.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If sender Is btnPagos Then
            Dim Importe As Object
            Using cn As New SqlConnection(StringConection)
                Using cmd As New SqlCommand("SELECT ImporteComision FROM FacturaComisionista WHERE idFacturaComisionista = @id", cn)
                    cmd.Parameters.AddWithValue("@id", idFacturaComisionista)
                    cn.Open()
                    Importe = cmd.ExecuteScalar()
                End Using
            End Using
            Dim frm As New frmPagosComisiones(CStr(dgFacturas.CurrentRow.Cells("Comisionista").Value), CStr(idFacturaComisionista), CStr(If(IsDBNull(Importe), 0, Importe)))
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
        ElseIf sender Is btnImprimir Then
            Dim frm As New frmImprimirComision(idFacturaComisionista)
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
        ElseIf MessageBox.Show("¿Seguro desea eliminar la comisión de la factura?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Using cn As New SqlConnection(StringConection)
                Using cmd As New SqlCommand("DELETE FROM FacturaComisionista WHERE idfactura = @idFactura", cn)
                    cmd.Parameters.AddWithValue("@idFactura", Val(CStr(dgFacturas.CurrentRow.Cells("idFactura").Value)))
                    cn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            btnBuscar.PerformClick()
        End If
    End Sub

End Class
