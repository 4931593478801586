Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Data

Partial Public Class frmCotizaciones
	Inherits Telerik.WinControls.UI.ShapedForm

	Private Function ModificarCotizacion() As Boolean
		ModificarCotizacion = False
		Using cnn As New SqlConnection(StringConection)
			cnn.Open()
			Using cmm As SqlCommand = cnn.CreateCommand
				Dim sCmm As String = ""
				Dim trans As SqlTransaction
				trans = cnn.BeginTransaction
				cmm.Connection = cnn
				cmm.Transaction = trans

				cmm.CommandType = CommandType.Text
				sCmm = "Update Cotizaciones Set idCliente=@idCliente, NombreCliente=@NombreCliente," & _
						"CantidadLetra=@CantidadLetra, SubTotalAntesDescuento = @SubTotal," & _
						"ImporteDescuento = @Descuento ,ImporteIVA = @Iva, Total=@Total," & _
						"Observaciones=@Observaciones, Costo=@Costo ,ImprimirClave = @ImprimirClave ," & _
						"ImprimirModelo = @ImprimirModelo, idMoneda = @idMoneda, ImporteIEPS = @ImporteIEPS ," & _
						"idVendedor=@idVendedor, FolioInternoPresupuesto=@FolioInternoPresupuesto, " & _
						"DirectorioObra=@DirectorioObra, idCanal=@idCanal " & _
						" Where idCotizacion= @idCot"
				
				cmm.CommandText = sCmm.ToString
				cmm.Parameters.AddWithValue("@idCliente", arrDatosCliente(0))
				cmm.Parameters.AddWithValue("@NombreCliente", txtNombreCliente.Text)
				cmm.Parameters.AddWithValue("@CantidadLetra", lblCantidadLetras.Text)
				cmm.Parameters.AddWithValue("@SubTotal", txtSubTotalSinDesc.Text.Replace("$", "").Replace(",", ""))
				cmm.Parameters.AddWithValue("@Descuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
				cmm.Parameters.AddWithValue("@Iva", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
				cmm.Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
				cmm.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
				cmm.Parameters.AddWithValue("@idCot", txtidCotizacion.Text)
				cmm.Parameters.AddWithValue("@Costo", txtCosto.Text.Replace("$", "").Replace(",", ""))
				cmm.Parameters.AddWithValue("@ImprimirClave", chkImprimirClave.Checked)
				cmm.Parameters.AddWithValue("@ImprimirModelo", chlImprimirModelo.Checked)
				cmm.Parameters.AddWithValue("@idMoneda", cbMoneda.SelectedValue)
				cmm.Parameters.AddWithValue("@ImporteIEPS", txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))
				cmm.Parameters.AddWithValue("@idVendedor", Me.cbComisionista.SelectedValue)
				cmm.Parameters.AddWithValue("@FolioInternoPresupuesto", txtFolioInternoPresupuesto.Text)
				cmm.Parameters.AddWithValue("@DirectorioObra", txtDirectorioObra.Text)

				cmm.Parameters.AddWithValue("@idCanal", Me.cbCanal.SelectedValue)

				cmm.ExecuteNonQuery()

				cmm.CommandType = CommandType.Text
				sCmm = "Delete from CotizacionesDetalle Where idCotizacion= @idCotizacion"

				cmm.CommandText = sCmm.ToString
				cmm.Parameters.AddWithValue("@idCotizacion", txtidCotizacion.Text)
				cmm.ExecuteNonQuery()

				Dim arrComandosSQLGuardarDetalle As ArrayList = GuardarDetalle(txtidCotizacion.Text)

				Try
					For Each CommandoSQL_Detalle As SqlCommand In arrComandosSQLGuardarDetalle
						CommandoSQL_Detalle.Connection = cnn
						CommandoSQL_Detalle.Transaction = trans
						CommandoSQL_Detalle.ExecuteNonQuery()
					Next
					trans.Commit()
					ModificarCotizacion = True
				Catch ex As Exception
					MessageBox.Show(ex.Message)
					trans.Rollback()
					ModificarCotizacion = False
				Finally

					If cnn.State = ConnectionState.Open Then
						cnn.Close()
					End If
				End Try
			End Using
		End Using
	End Function

	Public Function GuardarCotizacion() As Boolean
		Dim sFechaHora As String
		Dim sHora As String

		Dim FolderMesActual As String = fnMesActual(txtFecha.Text)
		If IO.Directory.Exists(RutaAplicacion & "Cotizaciones\" & FolderMesActual) = False Then
			IO.Directory.CreateDirectory(RutaAplicacion & "Cotizaciones\" & FolderMesActual)
		End If
		txtNumeroCotizacion.Text = fnTraerNumeroCotizacion(txtidEmpresa.Text)
		txtRutaPDF.Text = RutaAplicacion & "Cotizaciones\" & FolderMesActual & "\Cotizacion_" & DatosEmpresa.RFC & "_" & txtNumeroCotizacion.Text & ".pdf"

		GuardarCotizacion = False
		Dim intid As Integer = 0
		sHora = Now.ToString("HH:mm:ss")

		sFechaHora = txtFecha.Text & "T" & sHora
		Using cnn As New SqlConnection(StringConection)
			cnn.Open()
			Using cmm As SqlCommand = cnn.CreateCommand
				Dim sCmm As String = ""
				Dim trans As SqlTransaction
				trans = cnn.BeginTransaction
				cmm.Connection = cnn
				cmm.Transaction = trans
				With cmm
					.CommandType = CommandType.StoredProcedure
					.CommandTimeout = 0
					.CommandText = "SPInsertCotizacion"
					.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
					.Parameters.AddWithValue("@idCliente", arrDatosCliente(0))
					.Parameters.AddWithValue("@NombreCliente", txtNombreCliente.Text)
					.Parameters.AddWithValue("@NumeroCotizacion", txtNumeroCotizacion.Text)
					.Parameters.AddWithValue("@Fecha", ModuleGenerales.FechaISOconHora(sFechaHora))
					.Parameters.AddWithValue("@PorcentajeDescuento", txtDescuento.Text)
					.Parameters.AddWithValue("@SubTotalAntesDescuento", txtSubTotalSinDesc.Text.Replace("$", "").Replace(",", ""))
					.Parameters.AddWithValue("@ImporteDescuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
					.Parameters.AddWithValue("@ImporteIVA", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
					.Parameters.AddWithValue("@Total", txtTotal.Text.Replace("$", "").Replace(",", ""))
					.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
					.Parameters.AddWithValue("@RutaPDF", txtRutaPDF.Text)
					.Parameters.AddWithValue("@idUsuario", idUsuario)
					.Parameters.AddWithValue("@CantidadLetra", lblCantidadLetras.Text)
					.Parameters.AddWithValue("@Costo", txtCosto.Text.Replace("$", "").Replace(",", ""))
					.Parameters.AddWithValue("@ImprimirModelo", chlImprimirModelo.Checked)
					.Parameters.AddWithValue("@ImprimirClave", chkImprimirClave.Checked)
					.Parameters.AddWithValue("@idMoneda", cbMoneda.SelectedValue)
					.Parameters.AddWithValue("@ImporteIEPS", txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))
					.Parameters.AddWithValue("@idVendedor", Me.cbComisionista.SelectedValue)
					.Parameters.AddWithValue("@FolioInternoPresupuesto", txtFolioInternoPresupuesto.Text)
					.Parameters.AddWithValue("@DirectorioObra", txtDirectorioObra.Text)
					.Parameters.AddWithValue("@idCanal", Me.cbCanal.SelectedValue)
					Dim ParamSalida As New SqlParameter("@idCotizacion", SqlDbType.Int)
					ParamSalida.Direction = ParameterDirection.Output
					cmm.Parameters.Add(ParamSalida)
					cmm.ExecuteNonQuery()
					intid = cmm.Parameters("@idCotizacion").Value.ToString
					txtidCotizacion.Text = intid
				End With
				Dim arrComandosSQLGuardarDetalle As ArrayList = GuardarDetalle(intid)

				cmm.CommandType = CommandType.Text
				Try

					For Each CommandoSQL_Detalle As SqlCommand In arrComandosSQLGuardarDetalle
						CommandoSQL_Detalle.Connection = cnn
						CommandoSQL_Detalle.Transaction = trans
						CommandoSQL_Detalle.ExecuteNonQuery()
					Next
					trans.Commit()
					GuardarCotizacion = True
				Catch ex As Exception
					MessageBox.Show(ex.Message)
					trans.Rollback()
					GuardarCotizacion = False
				Finally
					If GuardarCotizacion = False Then
						MsgBox("Error en el proceso")
					End If

					If cnn.State = ConnectionState.Open Then
						cnn.Close()
					End If
				End Try
			End Using
		End Using
	End Function

	Private Function GuardarDetalle(ByVal idCot As Integer) As ArrayList
		Dim sCmm As String = ""
		GuardarDetalle = New ArrayList
		For i As Integer = 0 To dgDetalle.Rows.Count - 1
			Dim id As Integer
			Dim cantidad, PrecioInicial, precioFinal, porcentajeDescuento, iva, observaciones, Costo, Ieps, PorcientoIVA, PorcientoIEPS As String
			Dim exento As String

			Dim Descuento As String
			Dim SubTotalSinDesc As String
			Dim SubTotalConDesc As String
			Dim Total As String
			id = dgDetalle.Rows(i).Cells("clidProducto").Value
			cantidad = dgDetalle.Rows(i).Cells("clCantidad").Value
			PrecioInicial = dgDetalle.Rows(i).Cells("clPrecioInicial").Value
			porcentajeDescuento = dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value
			iva = dgDetalle.Rows(i).Cells("clIVA").Value
			observaciones = dgDetalle.Rows(i).Cells("clObservaciones").Value
			Costo = dgDetalle.Rows(i).Cells("clPrecioCompra").Value
			Ieps = dgDetalle.Rows(i).Cells("clIEPS").Value
			PorcientoIVA = dgDetalle.Rows(i).Cells("clPorcientoIVA").Value
			PorcientoIEPS = dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value
			exento = dgDetalle.Rows(i).Cells("clExento").Value
			precioFinal = dgDetalle.Rows(i).Cells("clPrecioFinal").Value
			Descuento = dgDetalle.Rows(i).Cells("clDescuento").Value
			SubTotalSinDesc = dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value
			SubTotalConDesc = dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value
			Total = dgDetalle.Rows(i).Cells("clTotal").Value
			sCmm = "INSERT INTO CotizacionesDetalle  WITH (ROWLOCK) " & _
							"(idCotizacion,idProducto,Cantidad,Precio,PrecioFinal,PorcentajeDescuento,IvaDetalle,ObservacionesDetalle, Costo, IEPSDetalle, PorcientoIVA, PorcientoIEPS,Exento,SubTotalSinDescuentoDetalle, DescuentoDetalle, SubTotalConDescuentoDetalle,TotalDetalle) " & _
							"VALUES (@idCotizacion, @idProducto, @Cantidad, @Precio, @PrecioFinal, @PorcentajeDescuento, @IvaDetalle, " & _
							"@ObservacionesDetalle, @Costo, @IEPSDetalle, @PorcientoIVA, @PorcientoIEPS, @Exento, " & _
							"@SubTotalSinDescuentoDetalle, @DescuentoDetalle, @SubTotalConDescuentoDetalle, @TotalDetalle);"

			Dim cmdDetalle As New SqlCommand(sCmm)
			cmdDetalle.CommandType = CommandType.Text
			cmdDetalle.Parameters.AddWithValue("@idCotizacion", idCot)
			cmdDetalle.Parameters.AddWithValue("@idProducto", id)
			cmdDetalle.Parameters.AddWithValue("@Cantidad", cantidad.Replace(",", ""))
			cmdDetalle.Parameters.AddWithValue("@Precio", PrecioInicial.Replace(",", "").Replace("$", ""))
			cmdDetalle.Parameters.AddWithValue("@PrecioFinal", precioFinal.Replace(",", "").Replace("$", ""))
			cmdDetalle.Parameters.AddWithValue("@PorcentajeDescuento", porcentajeDescuento.Replace(",", "").Replace("$", ""))
			cmdDetalle.Parameters.AddWithValue("@IvaDetalle", iva.Replace(",", "").Replace("$", ""))
			cmdDetalle.Parameters.AddWithValue("@ObservacionesDetalle", observaciones)
			cmdDetalle.Parameters.AddWithValue("@Costo", Costo.Replace(",", "").Replace("$", ""))
			cmdDetalle.Parameters.AddWithValue("@IEPSDetalle", Ieps.Replace(",", "").Replace("$", ""))
			cmdDetalle.Parameters.AddWithValue("@PorcientoIVA", PorcientoIVA.Replace(",", "").Replace("$", ""))
			cmdDetalle.Parameters.AddWithValue("@PorcientoIEPS", PorcientoIEPS.Replace(",", "").Replace("$", ""))
			cmdDetalle.Parameters.AddWithValue("@Exento", exento)
			cmdDetalle.Parameters.AddWithValue("@SubTotalSinDescuentoDetalle", SubTotalSinDesc)
			cmdDetalle.Parameters.AddWithValue("@DescuentoDetalle", Descuento)
			cmdDetalle.Parameters.AddWithValue("@SubTotalConDescuentoDetalle", SubTotalConDesc)
			cmdDetalle.Parameters.AddWithValue("@TotalDetalle", Total)

			GuardarDetalle.Add(cmdDetalle)
		Next
	End Function

	Private Sub txtFecha_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFecha.Leave
		If txtFecha.Text.Trim <> "/  /" Then
			Try
				If txtFecha.Text.Trim.Length = 10 Then
					Dim tmpFecha As Date = CDate(txtFecha.Text)
				Else
					datos.ShowErrorMessage("Formato de fecha no válido.", ModuleGenerales.DatosEmpresa.Nombre)
					txtFecha.Focus()
					Exit Sub
				End If
			Catch ex As Exception
				datos.ShowErrorMessage("Formato de fecha no válido.", ModuleGenerales.DatosEmpresa.Nombre)
				txtFecha.Focus()
			End Try
		End If
	End Sub

	Private Sub btnAnticipos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnticipos.Click
		Dim frm As New frmAnticipos(arrDatosCliente(3), txtidCotizacion.Text, txtTotal.Text)
		frm.StartPosition = FormStartPosition.CenterScreen
		frm.ShowDialog()
		Me.lblSaldo.Text = Format(fnTotalPagado(), "c")
	End Sub

	Private Function fnTotalPagado() As Double
		Using cnn As New SqlClient.SqlConnection(StringConection)
			cnn.Open()
			Using cmm As SqlClient.SqlCommand = cnn.CreateCommand
				Dim sCmm As String = ""
				cmm.Connection = cnn
				Try
					cmm.CommandText = "select dbo.fnCotizacionTotalCobrado(@idCotizacion) "
					cmm.Parameters.AddWithValue("@idCotizacion", txtidCotizacion.Text)
					Dim res As Object = cmm.ExecuteScalar
					If res Is Nothing OrElse IsDBNull(res) Then Return 0
					Return res

				Catch ex As Exception
					datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
				Finally
					If cnn.State = ConnectionState.Open Then
						cnn.Close()
					End If
				End Try
			End Using
		End Using
	End Function

	Private Sub txtCodigoCliente_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.Enter
		Me.dgClientes.Visible = False
		If Buscando = False Then

			If txtCodigoCliente.Text.Length > 0 Then
				Me.dgClientes.Visible = True
				BuscarClientes()
			Else
				Me.dgClientes.Visible = False
			End If
		End If
	End Sub

	Private Sub BuscarClientes()
		Using cnn As New SqlConnection(StringConection)
			Try
				Me.btnBuscar.Cursor = Cursors.WaitCursor
				Dim sCmm As New System.Text.StringBuilder

				sCmm.Append("SELECT idCliente,RFC,C.Nombre,Calle,Colonia,Municipio, ")
				sCmm.Append("isnull(C.idComisionista,0) as idComisionista,isNull(CM.Nombre,'') as Vendedor ")
				sCmm.Append("FROM Cliente  C ")
				sCmm.Append("LEFT OUTER JOIN  Comisionista CM On C.idComisionista= CM.idComisionista ")
				sCmm.Append(" Where  C.idEmpresa =")
				sCmm.Append(ModuleGenerales.DatosEmpresa.idEmpresa)

				If txtCodigoCliente.Text.Trim.Length > 0 Then
					sCmm.Append(" and (RFC like '%")
					sCmm.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%' ")
					Dim sFiltroNombreCliente As String = ""
					sFiltroNombreCliente = fnDameFiltroBusquedaNombreCliente(txtCodigoCliente.Text.Trim)
					sCmm.Append(" OR " & sFiltroNombreCliente)
					sCmm.Append(" Or  C.CodigoCliente like '%")
					sCmm.Append(txtCodigoCliente.Text.Trim.Replace("'", "''")).Append("%') ")
				End If
				sCmm.Append(" ORDER BY C.Nombre")
				Me.dgClientes.DataSource = datos.LoadDataSet(sCmm.ToString, cnn)
				Me.dgClientes.Columns("idComisionista").Visible = False
				Me.dgClientes.Columns("idCliente").Visible = False
				Me.dgClientes.Columns("RFC").Width = 100
				Me.dgClientes.Columns("Nombre").Width = 400
				Me.dgClientes.Columns("Calle").Width = 100
				Me.dgClientes.Columns("Colonia").Width = 100
				Me.dgClientes.Columns("Municipio").Width = 100

				Me.dgClientes.ClearSelection()
				sCmm = Nothing
			Catch ex As Exception
				datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
			Finally
				Me.btnBuscar.Cursor = Cursors.Hand
			End Try
		End Using
	End Sub


	Private Sub txtCodigoCliente_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.TextChanged
		If txtCodigoCliente.Text.Length > 0 Then
			Me.dgClientes.Visible = True
			BuscarClientes()
		Else
			Me.dgClientes.Visible = False
		End If
	End Sub

	Private Sub dgClientes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
		Try
			Dim introw As Integer
			Dim id As Integer


			introw = e.RowIndex

			If introw >= 0 Then
				id = sender.Rows(introw).Cells("idCliente").Value
				Me.txtCodigoCliente.Text = sender.Rows(introw).Cells("RFC").Value
				Me.arrDatosCliente = fnDatosCliente(id)
			End If
		Catch ex As Exception
			ClassDatos.datos.ShowErrorMessage("Seleccione el cliente.", ModuleGenerales.DatosEmpresa.Nombre)
		End Try
	End Sub

	Private Sub dgClientes_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Enter
		If dgClientes.RowCount > 0 Then
			dgClientes.Rows(0).Selected = True
			dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
		End If
	End Sub

	Private Sub dgClientes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyDown
		If e.KeyCode = Keys.Enter Then
			e.Handled = True
		End If
	End Sub

	Private Sub dgClientes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgClientes.KeyUp
		If e.KeyCode = Keys.Enter Then
			txtNombreCliente.Focus()
		End If
	End Sub

	Private Sub dgClientes_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgClientes.Leave
		Try
			If dgClientes.RowCount > 0 Then

				If dgClientes.SelectedCells.Count > 0 Then
					Dim introw As Integer
					Dim id As Integer
					introw = Me.dgClientes.SelectedCells(1).RowIndex
					id = dgClientes.Rows(introw).Cells("idCliente").Value

					If introw >= 0 Then
						If ContaConfiguracion.VendedorPorUsuario = "1" Then
							Me.cbComisionista.SelectedValue = DatosUsuario.idVendedor
						Else
							Me.cbComisionista.SelectedValue = dgClientes.Rows(introw).Cells("idComisionista").Value
						End If

						Me.txtCodigoCliente.Text = dgClientes.Rows(introw).Cells("RFC").Value
						Me.arrDatosCliente = fnDatosCliente(id)
					End If
				End If
			Else
				For i As Integer = 0 To 31

					Me.arrDatosCliente(i) = ""
				Next
				Me.txtNombreCliente.Text = ""
				Me.cbComisionista.SelectedValue = 0

				MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
			End If
		Catch ex As Exception
			datos.ShowErrorMessage("Seleccione Cliente", ModuleGenerales.DatosEmpresa.Nombre)
		End Try
		Me.dgClientes.Visible = False
	End Sub


	Private Sub txtIdentificador_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIdentificador.Enter
		Me.dgClientes.Visible = False
		If txtIdentificador.Text.Length > ContaConfiguracion.CantidadCaracteresBusqueda Then
			Me.dgProductos.Visible = True
			BuscarProductos()
		Else
			Me.dgProductos.Visible = False
		End If
	End Sub

End Class
