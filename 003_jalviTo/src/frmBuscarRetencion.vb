Imports System.Data.SqlClient
Imports ClassDatos.datos

''' <summary>
''' Search of the company's withholding certificates (RET_CFDIRetencion). The row picked when
''' the dialog closes is loaded into frmRetenciones, with its withheld taxes.
''' </summary>
Public Class frmBuscarRetencion
    Inherits Telerik.WinControls.UI.ShapedForm

    Protected hsFields As Dictionary(Of String, String())

    Public Sub New()
        hsFields = New Dictionary(Of String, String())

        Shape = New Telerik.WinControls.RoundRectShape(12)

        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmBuscarRetencion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        Me.txtidCFDiRetencion.Text = ""

        hsFields.Clear()
        hsFields.Add("txtidCFDiRetencion", New String() {"idCFDIRetencion", "KA", "V"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "V"})
        hsFields.Add("txtRFCReceptor", New String() {"RFCReceptor", "M", "V"})

        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        ' An empty id means no row was picked, and frmRetenciones stays as it was left.
        If Me.txtidCFDiRetencion.Text <> "" Then
            CargarRetencion(frmRetenciones, CInt(Me.txtidCFDiRetencion.Text))
            Me.txtidCFDiRetencion.Text = ""
        End If
        Me.Close()
    End Sub

    Private Sub dgRetenciones_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgRetenciones.CellClick
        Try
            If Me.dgRetenciones.RowCount > 0 Then
                FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgRetenciones_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgRetenciones.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyCode
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                End Select
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Using Connection As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New System.Text.StringBuilder
                sql.Append("SELECT idCFDIRetencion, idEmpresa, FolioInterno, FechaExpedicion, RFCReceptor, NombreReceptor, ")
                sql.Append("MontoTotalOperacion, MontoTotalRetenido, ISNULL(UUID,'') AS UUID, ISNULL(Estatus,'A') AS Estatus ")
                sql.Append("FROM RET_CFDIRetencion WHERE idEmpresa = @idEmpresa")
                If Me.txtRFCReceptor.Text.Trim.Length > 0 Then
                    sql.Append(" AND RFCReceptor LIKE @RFCReceptor")
                End If
                sql.Append(" ORDER BY FolioInterno DESC")

                Dim tabla As New System.Data.DataTable
                Using Command As New SqlCommand(sql.ToString, Connection)
                    Command.Parameters.AddWithValue("@idEmpresa", Me.txtidEmpresa.Text)
                    If Me.txtRFCReceptor.Text.Trim.Length > 0 Then
                        Command.Parameters.AddWithValue("@RFCReceptor", "%" & Me.txtRFCReceptor.Text.Trim & "%")
                    End If
                    Using Adapter As New SqlDataAdapter(Command)
                        Adapter.Fill(tabla)
                    End Using
                End Using

                dgRetenciones.DataSource = tabla
                dgRetenciones.Columns("idCFDIRetencion").Visible = False
                dgRetenciones.Columns("idEmpresa").Visible = False
                dgRetenciones.Columns("FolioInterno").HeaderText = "Folio"
                dgRetenciones.Columns("FechaExpedicion").HeaderText = "Fecha"
                dgRetenciones.Columns("RFCReceptor").HeaderText = "RFC receptor"
                dgRetenciones.Columns("NombreReceptor").HeaderText = "Receptor"
                dgRetenciones.Columns("NombreReceptor").Width = 250
                dgRetenciones.Columns("MontoTotalOperacion").HeaderText = "Total operación"
                dgRetenciones.Columns("MontoTotalRetenido").HeaderText = "Total retenido"
                dgRetenciones.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(Me.dgRetenciones, Me.hsFields, Me)
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
    End Sub

    ''' <summary>
    ''' Shows a saved certificate in the withholdings form: header, receiver, period, totals, stamp
    ''' data and the withheld taxes. A stamped or cancelled one can no longer be saved or stamped.
    ''' </summary>
    Private Sub CargarRetencion(ByVal f As frmRetenciones, ByVal idCFDiRetencion As Integer)
        Using cn As New SqlConnection(StringConection)
            Dim encabezado As New DataTable
            Dim detalle As New DataTable
            Using cmd As New SqlCommand("SELECT * FROM RET_CFDIRetencion WHERE idCFDIRetencion = @id", cn)
                cmd.Parameters.AddWithValue("@id", idCFDiRetencion)
                Using adp As New SqlDataAdapter(cmd)
                    adp.Fill(encabezado)
                    cmd.CommandText = "SELECT BaseImpuesto, idImpuesto, ImpuestoDescripcion, montoRetenido, TipoPagoRetDescripcion, idTipoPagoRet FROM RET_CFDiRetencionDetalle WHERE idCFDiRetencion = @id ORDER BY idCFDiRetencionDetalle"
                    adp.Fill(detalle)
                End Using
            End Using
            If encabezado.Rows.Count = 0 Then Exit Sub
            Dim r As DataRow = encabezado.Rows(0)
            Dim Texto = Function(columna As String) If(IsDBNull(r(columna)), "", CStr(r(columna)))

            f.txtidCFDiRetencion.Text = CStr(idCFDiRetencion)
            f.txtidEmpresa.Text = Texto("idEmpresa")
            f.txtFolioInt.Text = Texto("FolioInterno")
            If Not IsDBNull(r("FechaExpedicion")) Then f.txtFechaExp.Text = Format(CDate(r("FechaExpedicion")), "dd/MM/yyyy")
            f.cbClaveRetencion.SelectedValue = Texto("ClaveRetencion").PadLeft(2, "0"c)
            f.txtDescripcion.Text = Texto("DescripcionRetencion")
            f.cbNacionalidad.SelectedIndex = If(Val(Texto("NacionalidadReceptor")) = 1 Or Texto("NacionalidadReceptor") = "Extranjero", 1, 0)
            f.txtRFCReceptor.Text = Texto("RFCReceptor")
            f.txtRazonSocial.Text = Texto("NombreReceptor")
            f.txtCURPReceptor.Text = Texto("CURPReceptor")
            f.txtNumRegIdTrib.Text = Texto("NumeroRegistroFiscalExtranjero")
            f.cbMesInicial.SelectedIndex = f.cbMesInicial.FindStringExact(Texto("MesInicial"))
            f.cbMesFinal.SelectedIndex = f.cbMesFinal.FindStringExact(Texto("MesFinal"))
            f.cbEjercicio.SelectedIndex = f.cbEjercicio.FindStringExact(Texto("Ejercicio"))
            f.txtMontoTotalOperacion.Text = Texto("MontoTotalOperacion")
            f.txtMontoTotGravado.Text = Texto("MontoTotalGravado")
            f.txtMontoTotExcento.Text = Texto("MontoTotalExento")
            f.txtMontoTotRetenido.Text = Texto("MontoTotalRetenido")
            f.cbComplemento.SelectedIndex = CInt(Val(Texto("idComplemento")))
            f.txtObservaciones.Text = Texto("Observaciones")
            f.txtRutaXML.Text = Texto("RutaXML")
            f.txtSelloDigital.Text = Texto("SelloDigital")
            f.txtCadenaOriginal.Text = Texto("CadenaOriginal")
            f.txtUUID.Text = Texto("UUID")

            f.dgDetalleImpuestosRetenidos.Rows.Clear()
            For Each d As DataRow In detalle.Rows
                f.dgDetalleImpuestosRetenidos.Rows.Add(d("BaseImpuesto"), d("idImpuesto"), d("ImpuestoDescripcion"), d("montoRetenido"), d("TipoPagoRetDescripcion"), d("idTipoPagoRet"))
            Next

            If Texto("Estatus") = "C" Then
                f.lblEstatus.Text = "Cancelada"
                f.lblEstatus.BackColor = Color.Red
            End If
            f.btnGuardar.Enabled = False
            f.btnTimbrar.Enabled = (f.txtUUID.Text = "" And Texto("Estatus") <> "C")
            f.HuboCambios = False
        End Using
    End Sub
End Class
