' Looks up a saved document by company, folio and document type, and when one is found hands its
' id to the point-of-sale form that opened this dialog so that form can load it. The load handler
' first fills the document-type combo. The accept handler then builds a parameterized query, opens
' a connection and reads the first matching row. On a match the parent form is reset, prepared and
' filled with the document's details, its client grid is hidden, and the dialog closes. With no
' match the user gets a validation message, the parent is reset, and the dialog stays open.
Imports System.Text
Imports System.Data.SqlClient
Public Class frmPreCargarTicket
    ''' <summary>
    ''' Set by the constructor and used by the accept handler to reset and reload the calling form.
    ''' </summary>
    Private vFormPadre As frmPuntodeVenta
    Public Sub New(FormPadre As frmPuntodeVenta)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vFormPadre = FormPadre
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Dim vQryBuscaCtaClientes As New StringBuilder

        vQryBuscaCtaClientes.Append("SELECT F.idFactura, F.idEmpresa ,F.idTipoDocumento,TD.TipoDocumento,F.idCliente")
        vQryBuscaCtaClientes.Append(",C.Nombre as NombreCliente,C.RFC, F.idFormaPago,F.idMetodoPago")
        vQryBuscaCtaClientes.Append(",F.Fecha")
        vQryBuscaCtaClientes.Append(",F.PorcentajeDescuento")
        vQryBuscaCtaClientes.Append(",F.SubTotalAntesDescuento,F.ImporteDescuento")
        vQryBuscaCtaClientes.Append(",F.ImporteIVA,F.DatosEnvio,F.Estatus, F.ImporteIEPS, F.ImporteRetIVA, F.ImporteISR, F.ImporteIMCD, F.ImporteISSH ")
        vQryBuscaCtaClientes.Append(",F.idMoneda, M.Descripcion as Moneda, F.TipoCambio, F.NumCtaPago, isnull(F.Propina,0) as Propina ")
        vQryBuscaCtaClientes.Append(",isnull(F.idCondicionesPago,0) as  idCondicionesPago, F.DatosEnvio, F.UsoCFDi  ")
        vQryBuscaCtaClientes.Append("FROM Facturas F, TipoDocumento TD, Cliente C, Monedas M ")
        vQryBuscaCtaClientes.Append("WHERE F.idTipoDocumento = TD.idTipoDocumento and F.idMoneda = M.idMoneda And ")
        vQryBuscaCtaClientes.Append("F.idCliente = C.idCliente AND F.idEmpresa = ")
        ' Company, folio and type are sent as command parameters rather than joined into the SQL
        ' text.
        vQryBuscaCtaClientes.Append("@idEmpresa")
        vQryBuscaCtaClientes.Append(" and F.Folio  = ")
        vQryBuscaCtaClientes.Append("@Folio")
        vQryBuscaCtaClientes.Append(" and F.idTipoDocumento  = ")
        vQryBuscaCtaClientes.Append("@idTipoDocumento")
        Using conn As New SqlConnection(StringConection)
            Try

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = vQryBuscaCtaClientes.ToString
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@Folio", txtFolioFactura.Text)
                        ' SelectedValue comes from the list that FillTipoDocumentoTicket loaded
                        ' into the combo on form load.
                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        .Connection = conn
                        .Connection.Open()
                        Using rd As SqlDataReader = .ExecuteReader

                            ' Only the first row is read, so if several documents share a folio,
                            ' whichever comes back first is loaded. HasRows reports whether any
                            ' row matched, whatever Read returned.
                            rd.Read()

                            If rd.HasRows Then
                                ' The parent is reset and prepared first, and only then receives
                                ' the found idFactura to load its details.
                                Me.vFormPadre.LimpiaTodo()
                                Me.vFormPadre.PrepararCaptura()
                                Me.vFormPadre.BuscarDetalles(CInt(rd("idfactura")))
                                Me.vFormPadre.dgClientes.Visible = False
                                Me.Close()
                            Else
                                ' The dialog is not closed here, so the user can correct the folio
                                ' or type and try again.
                                ClassDatos.datos.ShowValidationMessage(cbTipoDocumento.Text & " no existe.", DatosEmpresa.Nombre)
                                Me.vFormPadre.LimpiaTodo()
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' The exception itself is not shown, only a generic error message.
                ClassDatos.datos.ShowErrorMessage("Error", "")
            Finally
                If conn.State = ConnectionState.Open Then conn.Close()
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Bound through Handles Me.Load, so it fills the combo before the user can pick a type.
    ''' </summary>
    Private Sub frmPreCargarFactura_Load(sender As Object, e As EventArgs) Handles Me.Load
        FillTipoDocumentoTicket(cbTipoDocumento)
    End Sub
End Class
