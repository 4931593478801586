Imports System.Data.SqlClient

''' <summary>
''' Addenda de GNP para talleres: busca la factura, muestra su detalle y escribe en su XML los
''' datos de emisor, receptor, póliza, vehículo y montos capturados.
''' </summary>
Partial Public Class frmAddendaGNPTalleres33
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Sub frmAddendaGNPTalleres33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        For Each vLista As ComboBox In New ComboBox() {idArea, idRevision}
            If vLista.Items.Count > 0 Then vLista.SelectedIndex = 0
        Next
        Dim vFactura As Object = fnFormaQueAbre(Me, "txtidFactura")
        If vFactura IsNot Nothing Then txtidFactura.Text = CType(fnValorMiembro(vFactura, "txtidFactura"), Control).Text
        If Val(txtidFactura.Text) > 0 Then btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub txtFolio_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFolio.KeyPress
        SoloEnterosPositivos(sender, e)
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        If Val(txtidFactura.Text) <= 0 Then
            ShowErrorMessage("Teclee numero de factura correcto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        dgDetalle.Rows.Clear()
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As New SqlCommand("SELECT F.RutaXML, isnull(F.Serie,'') as Serie, F.Folio, isnull(TD.TipoDocumento,'') as TipoDocumento, F.FechaSAT, isnull(FP.FormaPago,'') as FormaPago, F.idCliente, isnull(F.UUID,'') as UUID FROM Facturas F LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento LEFT JOIN FormaPago33 FP ON FP.idFormaPago = F.idFormaPago WHERE F.idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@idFactura", CInt(Val(txtidFactura.Text)))
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        txtRutaXML.Text = CStr(dr("RutaXML")) : txtSerie.Text = dr("Serie") : txtFolio.Text = CStr(dr("Folio"))
                        serie = dr("Serie") : folio = CStr(dr("Folio")) : fechaSAT = CStr(dr("FechaSAT")) : formaPago = dr("FormaPago")
                        idCliente = CStr(dr("idCliente")) : uuid = dr("UUID")
                        Dim vTipo As String = UCase(dr("TipoDocumento"))
                        tipo = If(vTipo.Contains("CARGO"), "56", If(vTipo.Contains("CREDITO"), "61", "33"))
                    End If
                End Using
            End Using
            Using cmd As New SqlCommand("SELECT FD.idProducto, isnull(FD.DescripcionProducto, P.Producto) as Producto, FD.Cantidad, FD.PrecioInicial, FD.PrecioFinal, isnull(FD.PorcentajeDescuento,0), isnull(FD.DescuentoDetalle,0), isnull(FD.IEPS,0), isnull(FD.SubTotalSinDescuentoDetalle,0), isnull(FD.SubTotalConDescuentoDetalle,0), isnull(FD.ImporteIVA,0), isnull(FD.TotalDetalle,0), isnull(UM.UnidadMedida,''), isnull(FD.RetIVA,0), isnull(FD.ISR,0), isnull(FD.IMCD,0), isnull(FD.ISSH,0), isnull(FD.Observaciones,'') FROM FacturasDetalle FD LEFT JOIN Productos P ON P.idProducto = FD.idProducto LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE FD.idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@idFactura", CInt(Val(txtidFactura.Text)))
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        Dim vValores(17) As Object
                        dr.GetValues(vValores)
                        dgDetalle.Rows.Add(vValores)
                    End While
                End Using
            End Using
        End Using
        ActualizaTotal()
    End Sub

    ''' <summary>Totales del pie a partir de las columnas del detalle.</summary>
    Private Sub ActualizaTotal()
        Dim vColumnas() As String = {"clSubTotalSinDesc", "clDescuento", "clSubTotalConDesc", "clIVA", "clIEPS", "clRetencionIVA", "clISR", "clIMCD", "clISSH", "clTotal"}
        Dim vCajas() As TextBox = {txtSubTotalSinDesc, txtTotalDescuento, txtSubTotalConDesc, txtTotalIVA, txtTotalIEPS, txtTotalRetIVA, txtTotalISR, txtTotalIMCD, txtTotalISSH, txtTotal}
        For i As Integer = 0 To vColumnas.Length - 1
            Dim vSuma As Double = 0
            For Each r As DataGridViewRow In dgDetalle.Rows
                vSuma += Val(CStr(r.Cells(vColumnas(i)).Value))
            Next
            vCajas(i).Text = Format(vSuma, "c")
        Next
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If txtRutaXML.Text = "" OrElse Not IO.File.Exists(txtRutaXML.Text) Then
            ShowErrorMessage("Información incompleta.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        DeleteAddenda(txtRutaXML.Text)
        Dim vDatos As New Dictionary(Of String, String) From {{"TipoCFD", tipo}, {"Serie", serie}, {"Folio", folio}, {"Fecha", fechaSAT}, {"FormaPago", formaPago}, {"idCliente", idCliente}, {"UUID", uuid}}
        Dim vCapturas As New List(Of Control)
        For p As Integer = 1 To TabControl1.TabPages.Count - 1
            For Each vControl As Control In TabControl1.TabPages(p).Controls
                If TypeOf vControl Is TextBox Or TypeOf vControl Is ComboBox Then vCapturas.Add(vControl)
            Next
        Next
        EscribirAddendaTalleres(txtRutaXML.Text, "GNPTalleres", vDatos, vCapturas)
        btnMail.Enabled = True
        ShowValidationMessage("Addenda agregada al XML.", DatosEmpresa.Nombre)
    End Sub

    Private Sub NumeroInterno_MouseEnter(sender As Object, e As EventArgs) Handles NumeroInterno.MouseEnter
        ToolTip1.SetToolTip(NumeroInterno, "01 (Talleres)" & Chr(13) & "48 (Talleres de Eq. Pesado)" & Chr(13))
    End Sub

    Private Sub TpoCdgIntEmi_MouseEnter(sender As Object, e As EventArgs) Handles TpoCdgIntEmi.MouseEnter
        ToolTip1.SetToolTip(TpoCdgIntEmi, "Clave que la aseguradora asigna al proveedor, " & Chr(13) & "para su identificación." & Chr(13))
    End Sub
    ''' <summary>Envía al cliente el XML con la addenda y su PDF.</summary>
    Private Sub btnMail_Click(sender As Object, e As EventArgs) Handles btnMail.Click
        If Val(txtidFactura.Text) = 0 Then Exit Sub
        Dim vCorreo As New frmMail33(txtRutaXML.Text, CInt(Val(txtidFactura.Text)))
        vCorreo.StartPosition = FormStartPosition.CenterScreen
        vCorreo.ShowDialog()
    End Sub
End Class
