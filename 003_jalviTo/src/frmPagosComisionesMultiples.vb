Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' One payment to a commission agent spread over several of its pending commissions (chosen in
''' frmReporteComisionesPorPagar): the amount, at most what is pending, pays each commission in
''' the order given up to its balance, one PagosComisiones row each.
''' </summary>
Public Class frmPagosComisionesMultiples
    Private ld_idComisionista As String
    Private ld_Ids(), ld_Pendientes(), ld_Niveles() As String
    Private ld_Disponible As Double
    Private cargando As Boolean

    ''' <summary>The ids, balances and levels come as comma lists in the same order, each item ending in a comma.</summary>
    Public Sub New(ByVal idComisionista As String, ByVal idsFacturaComisionista As String, ByVal Pendientes As String, ByVal ImporteDisponible As String, ByVal Niveles As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        ld_idComisionista = idComisionista
        ld_Ids = idsFacturaComisionista.TrimEnd(","c).Split(","c)
        ld_Pendientes = Pendientes.TrimEnd(","c).Split(","c)
        ld_Niveles = Niveles.TrimEnd(","c).Split(","c)
        ld_Disponible = Math.Round(Val(ImporteDisponible), 2)
    End Sub

    Private Sub frmPagosComisionesMultiples_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargando = True
        FillTipoOperacion(cbTipoOperacion)
        FillBancos(cbBanco)
        FillCuentasBancos(cbCuentaBanco, cbBanco.SelectedValue)
        cargando = False
        cbTipoOperacion.SelectedIndex = cbTipoOperacion.FindStringExact("EFECTIVO")
        txtFecha.Text = fnFechaServidor()
        txtImporte.Text = Format(ld_Disponible, "0.00")
        lblEncabezado.Text = "Pago de " & ld_Ids.Length & " comisiones, pendiente " & Format(ld_Disponible, "c")
        Dim t As New DataTable
        t.Columns.Add("idFacturaComisionista")
        t.Columns.Add("Nivel")
        t.Columns.Add("Pendiente", GetType(Double))
        For i As Integer = 0 To ld_Ids.Length - 1
            t.Rows.Add(ld_Ids(i), If(i < ld_Niveles.Length, ld_Niveles(i), ""), Val(ld_Pendientes(i)))
        Next
        dgComisiones.DataSource = t
        dgComisiones.Columns("Pendiente").DefaultCellStyle.Format = "c"
    End Sub

    Private Sub cbBanco_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBanco.SelectedIndexChanged
        If Not cargando Then FillCuentasBancos(cbCuentaBanco, cbBanco.SelectedValue)
    End Sub

    Private Sub txtImporte_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtImporte.KeyPress
        NumConFrac(sender, e)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim Importe As Double = Math.Round(Val(txtImporte.Text.Replace("$", "").Replace(",", "")), 2)
        Dim Fecha As Date
        If Importe <= 0 OrElse Importe > ld_Disponible Then
            datos.ShowErrorMessage("Revise la cantidad. No puede ser mayor al total pendiente de las comisiones.", DatosEmpresa.Nombre)
            txtImporte.Focus()
            Exit Sub
        End If
        If cbTipoOperacion.SelectedIndex <= 0 Then
            datos.ShowErrorMessage("Seleccione el tipo de operación.", DatosEmpresa.Nombre)
            cbTipoOperacion.Focus()
            Exit Sub
        End If
        If Not Date.TryParse(txtFecha.Text, Fecha) Then
            datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
            txtFecha.Focus()
            Exit Sub
        End If
        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using tr As SqlTransaction = cnn.BeginTransaction
                Dim Resto As Double = Importe
                For i As Integer = 0 To ld_Ids.Length - 1
                    If Resto <= 0 Then Exit For
                    Dim Pago As Double = Math.Min(Resto, Math.Round(Val(ld_Pendientes(i)), 2))
                    If Pago <= 0 Then Continue For
                    Using cmd As New SqlCommand("INSERT INTO PagosComisiones (idFacturaComision, idTipoOperacion, NumeroDocumento, Cantidad, Fecha, idUsuario, idBanco, idCuentaBanco) " &
                            "VALUES (@idFacturaComision, @idTipoOperacion, @NumeroDocumento, @Cantidad, @Fecha, @idUsuario, @idBanco, @idCuentaBanco)", cnn, tr)
                        cmd.Parameters.AddWithValue("@idFacturaComision", CInt(ld_Ids(i)))
                        cmd.Parameters.AddWithValue("@idTipoOperacion", CInt(cbTipoOperacion.SelectedValue))
                        cmd.Parameters.AddWithValue("@NumeroDocumento", txtNumeroDocumento.Text.Trim)
                        cmd.Parameters.AddWithValue("@Cantidad", Pago)
                        cmd.Parameters.AddWithValue("@Fecha", Fecha)
                        cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
                        cmd.Parameters.AddWithValue("@idBanco", Val(cbBanco.SelectedValue))
                        cmd.Parameters.AddWithValue("@idCuentaBanco", Val(cbCuentaBanco.SelectedValue))
                        cmd.ExecuteNonQuery()
                    End Using
                    Resto = Math.Round(Resto - Pago, 2)
                Next
                tr.Commit()
            End Using
        End Using
        datos.ShowMessage("Pago registrado.", DatosEmpresa.Nombre)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
