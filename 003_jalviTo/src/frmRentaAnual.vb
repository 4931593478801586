Imports ClassDatos.datos

''' <summary>
''' Annual rents and policies (table Polizas): a policy numbers the contract of one invoice, found
''' by its series and folio, with its start and end dates. Imprimir shows it and writes its PDF,
''' which Mail sends.
''' </summary>
Public Class frmRentaAnual
    Dim ld_RutaPDF As String = ""

    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmRentaAnual_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Try
            dgPolizas.DataSource = fnConsultaINV("SELECT PZ.idPoliza, PZ.idFactura, F.Serie, F.Folio, C.Nombre AS Cliente, PZ.Numero, CONVERT(varchar(10), PZ.FechaInicio, 103) AS FechaInicio, " &
                "CONVERT(varchar(10), PZ.FechaFin, 103) AS FechaFin, PZ.Observaciones, PZ.RutaPDF FROM Polizas PZ INNER JOIN Facturas F ON F.idFactura = PZ.idFactura " &
                "LEFT JOIN Cliente C ON C.idCliente = F.idCliente WHERE F.idEmpresa = @idEmpresa AND ISNULL(PZ.Estatus, 'A') = 'A' ORDER BY PZ.FechaFin", "@idEmpresa", DatosEmpresa.idEmpresa)
            For Each col As String In {"idPoliza", "idFactura", "RutaPDF"}
                dgPolizas.Columns(col).Visible = False
            Next
            dgPolizas.ClearSelection()
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgPolizas_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPolizas.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim r As DataGridViewRow = dgPolizas.Rows(e.RowIndex)
        txtidPoliza.Text = r.Cells("idPoliza").Value.ToString
        txtidFactura.Text = r.Cells("idFactura").Value.ToString
        txtSerie.Text = r.Cells("Serie").Value.ToString
        txtFolio.Text = r.Cells("Folio").Value.ToString
        lblNombreCliente.Text = r.Cells("Cliente").Value.ToString
        txtNumero.Text = r.Cells("Numero").Value.ToString
        txtFechaInicio.Text = r.Cells("FechaInicio").Value.ToString
        txtFechaFin.Text = r.Cells("FechaFin").Value.ToString
        txtObservaciones.Text = r.Cells("Observaciones").Value.ToString
        ld_RutaPDF = r.Cells("RutaPDF").Value.ToString
    End Sub

    ''' <summary>Finds the invoice of the series and folio entered.</summary>
    Private Sub txtFolio_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFolio.Leave, txtSerie.Leave
        txtidFactura.Text = ""
        lblNombreCliente.Text = ""
        If Not IsNumeric(txtFolio.Text) Then Exit Sub
        Dim t As DataTable = fnConsultaINV("SELECT F.idFactura, C.Nombre FROM Facturas F LEFT JOIN Cliente C ON C.idCliente = F.idCliente WHERE F.idEmpresa = @idEmpresa AND ISNULL(F.Serie, '') = @Serie AND F.Folio = @Folio",
                                           "@idEmpresa", DatosEmpresa.idEmpresa, "@Serie", txtSerie.Text.Trim, "@Folio", CInt(txtFolio.Text))
        If t.Rows.Count > 0 Then
            txtidFactura.Text = t.Rows(0)("idFactura").ToString
            lblNombreCliente.Text = t.Rows(0)("Nombre").ToString
        End If
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        For Each c As Control In {txtidPoliza, txtidFactura, txtSerie, txtFolio, txtNumero, txtFechaInicio, txtFechaFin, txtObservaciones, lblNombreCliente}
            c.Text = ""
        Next
        ld_RutaPDF = ""
        dgPolizas.ClearSelection()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        txtFolio_Leave(sender, e)
        If txtidFactura.Text = "" Then
            ShowErrorMessage("No existe la factura de esa serie y folio.", DatosEmpresa.Nombre)
        ElseIf Not IsNumeric(txtNumero.Text) Then
            ShowErrorMessage("Capture el número de póliza.", DatosEmpresa.Nombre)
        ElseIf Not IsDate(txtFechaInicio.Text) Or Not IsDate(txtFechaFin.Text) Then
            ShowErrorMessage("Capture las fechas de inicio y fin (dd/mm/aaaa).", DatosEmpresa.Nombre)
        ElseIf CDate(txtFechaFin.Text) <= CDate(txtFechaInicio.Text) Then
            ShowErrorMessage("La fecha de fin debe ser posterior a la de inicio.", DatosEmpresa.Nombre)
        Else
            Try
                ld_RutaPDF = RutaAplicacion & "Polizas\Poliza_" & DatosEmpresa.RFC & "_" & txtNumero.Text.Trim & ".pdf"
                Dim p() As Object = {"@idFactura", CInt(txtidFactura.Text), "@Numero", CInt(txtNumero.Text), "@FechaInicio", CDate(txtFechaInicio.Text),
                                     "@FechaFin", CDate(txtFechaFin.Text), "@Observaciones", txtObservaciones.Text.Trim, "@RutaPDF", ld_RutaPDF, "@idPoliza", Val(txtidPoliza.Text)}
                If txtidPoliza.Text = "" Then
                    txtidPoliza.Text = fnEjecutaINV("DECLARE @id int; EXEC SPInsertPoliza @idFactura, @Numero, @FechaInicio, @FechaFin, @Observaciones, @RutaPDF, 'A', @id OUTPUT; SELECT @id", p).ToString
                Else
                    fnEjecutaINV("UPDATE Polizas SET idFactura = @idFactura, Numero = @Numero, FechaInicio = @FechaInicio, FechaFin = @FechaFin, Observaciones = @Observaciones, RutaPDF = @RutaPDF WHERE idPoliza = @idPoliza", p)
                End If
                btnBuscar.PerformClick()
                ShowMessage("Póliza guardada.", DatosEmpresa.Nombre)
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End If
    End Sub

    ''' <summary>A policy is cancelled (Estatus C), not deleted.</summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        If txtidPoliza.Text = "" Then
            ShowErrorMessage("Debe seleccionar una póliza.", DatosEmpresa.Nombre)
        ElseIf MessageBox.Show("¿Cancelar la póliza " & txtNumero.Text & "?", DatosEmpresa.Nombre, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            fnEjecutaINV("UPDATE Polizas SET Estatus = 'C' WHERE idPoliza = @idPoliza", "@idPoliza", CInt(txtidPoliza.Text))
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If txtidPoliza.Text = "" Then
            ShowErrorMessage("Debe seleccionar una póliza.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If ld_RutaPDF <> "" Then IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(ld_RutaPDF))
        Dim f As New frmImprimirRentaAnual(CInt(txtidPoliza.Text), ld_RutaPDF)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
        If txtidPoliza.Text = "" Then
            ShowErrorMessage("Debe seleccionar una póliza.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim f As New frmMailRentaAnual(ld_RutaPDF)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
