Imports System.Data.SqlClient

''' <summary>
''' The restaurant invoice's client and product look-ups, field checks and the related CFDIs
''' chosen before the invoice is saved, as in the core invoice screen.
''' </summary>
Partial Public Class frmFacturaRestaurant33

    ''' <summary>Related CFDIs picked in frmCFDiRelacionadosRestaurant33 while the invoice has no id yet.</summary>
    Public DatosCFDiRelacionados() As TDatosCFDiRelacionados = {}

    ''' <summary>The client's data (fnLeerDatosCliente33); shows the client's name.</summary>
    Public Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte() As String = fnLeerDatosCliente33(idCli)
        If arrCte(0) <> "" Then
            lblNombreCliente.Text = arrCte(3)
            txtidCliente.Text = arrCte(0)
        End If
        Return arrCte
    End Function

    ''' <summary>The product's data by id or identifier; fills the price with its VAT from the client's price list.</summary>
    Public Function fnDatosProducto(ByVal idProd As String) As String()
        Dim arrProd() As String = fnLeerDatosProducto33(idProd)
        If arrProd(0) = "" Then
            ShowErrorMessage("El producto no existe.", DatosEmpresa.Nombre)
            Return arrProd
        End If
        lblNombreProducto.Text = arrProd(3)
        txtPorcentajeDescuento.Text = If(Val(arrProd(25)) <> 0, arrProd(25), "0")
        arrProd(4) = fnPrecioLista33(arrProd, If(arrDatosCliente Is Nothing, "0", arrDatosCliente(20)))
        txtPrecio.Text = Math.Round(CDbl(arrProd(4)) * (1 + Val(DatosEmpresaImpuestos.IVA) * Val(arrProd(11)) / 100), 2)
        txtIVA.Text = Val(DatosEmpresaImpuestos.IVA) * Val(arrProd(11))
        Return arrProd
    End Function

    ''' <summary>How many active clients have this RFC or code; with exactly one, its id goes to slot 0.</summary>
    Public Function fnBuscarCliente(ByVal RFCCli As String) As Integer
        Dim cont As Integer = 0
        If arrDatosCliente Is Nothing Then ReDim arrDatosCliente(32)
        arrDatosCliente(0) = ""
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SPBuscarCliente", cn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@RFCCli", RFCCli)
                cmd.Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        cont += 1
                        arrDatosCliente(0) = If(cont > 1, "", CStr(dr("idCliente")))
                    End While
                End Using
            End Using
        End Using
        Return cont
    End Function

    ''' <summary>The CFDI voucher type (I, E, T, P) of a document type; "ingreso" when it is not found.</summary>
    Public Function fnGetTipoComprobante(ByVal TipoDoc As String) As String
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select TipoComprobante From TipoDocumento Where idTipoDocumento = @TipoDoc", cn)
                cmd.Parameters.AddWithValue("@TipoDoc", TipoDoc)
                cn.Open()
                Dim vTipo As Object = cmd.ExecuteScalar()
                Return If(vTipo Is Nothing OrElse IsDBNull(vTipo), "ingreso", CStr(vTipo))
            End Using
        End Using
    End Function

    Private Function ValidaCamposEncabezado() As Boolean
        If Not IsDate(txtFecha.Text) Then Return False
        If arrDatosCliente Is Nothing OrElse arrDatosCliente(0) = "" Then Return False
        If cbTipoDocumento.SelectedValue Is Nothing OrElse Val(cbTipoDocumento.SelectedValue) = 0 Then Return False
        If txtFechaSat.Text = "" Then txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
        If txtTipoCambio.Text = "" Then txtTipoCambio.Text = 1
        Return True
    End Function

    Private Function ValidaCamposDetalle() As Boolean
        If arrDatosProducto Is Nothing OrElse arrDatosProducto(0) = "" Then
            ShowErrorMessage("Seleccione un producto.", DatosEmpresa.Nombre)
            txtIdentificador.Focus()
            Return False
        End If
        If Not IsNumeric(txtCantidad.Text) OrElse Not IsNumeric(txtPrecio.Text) OrElse Not IsNumeric(txtPorcentajeDescuento.Text) Then
            ShowErrorMessage("Cantidad, precio y descuento deben ser números.", DatosEmpresa.Nombre)
            Return False
        End If
        If CDbl(txtPorcentajeDescuento.Text) < 0 Or CDbl(txtPorcentajeDescuento.Text) > 100 Then
            ShowErrorMessage("El porcentaje de descuento debe estar entre 0 y 100.", DatosEmpresa.Nombre)
            Return False
        End If
        Return True
    End Function

    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        txtCantidad.Text = "1"
        txtPrecio.Text = "0"
        txtPorcentajeDescuento.Text = "0"
        lblNombreProducto.Text = ""
        If arrDatosProducto IsNot Nothing Then
            For j As Integer = 0 To arrDatosProducto.Length - 1
                arrDatosProducto(j) = ""
            Next
        End If
    End Sub

End Class
