Imports ClassDatos.datos

''' <summary>
''' Dental work orders of the company (table DentalOrdenTrabajo): the laboratory's client, patient,
''' kind of work and its dates; Imprimir shows the chosen order (frmImprimirDentalOrdenTrabajo).
''' </summary>
Public Class frmDentalOrdenesTrabajo

    Protected strTableName As String = "DentalOrdenTrabajo"
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmDentalOrdenesTrabajo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbCliente.DataSource = fnConsultaINV("SELECT idCliente, Nombre FROM Cliente WHERE idEmpresa = @idEmpresa ORDER BY Nombre", "@idEmpresa", DatosEmpresa.idEmpresa)
        cbCliente.DisplayMember = "Nombre"
        cbCliente.ValueMember = "idCliente"
        hsFields.Clear()
        hsFields.Add("txtidDentalOrdenTrabajo", {"idDentalOrdenTrabajo", "KA", "N"})
        hsFields.Add("txtidEmpresa", {"idEmpresa", "M", "N"})
        hsFields.Add("cbCliente", {"idCliente", "M", "N"})
        hsFields.Add("txtNumeroOrdenTrabajo", {"NumeroOrdenTrabajo", "M", "V"})
        hsFields.Add("txtNombrePaciente", {"NombrePaciente", "M", "V"})
        hsFields.Add("txtEdadPaciente", {"EdadPaciente", "", "N"})
        hsFields.Add("txtSexoPaciente", {"SexoPaciente", "", "V"})
        hsFields.Add("txtFechaInicio", {"FechaInicio", "M", "D"})
        hsFields.Add("txtTipoTrabajo", {"TipoTrabajo", "M", "V"})
        hsFields.Add("txtNumeroUnidades", {"NumeroUnidades", "", "N"})
        hsFields.Add("txtFechaPruebas", {"FechaPruebas", "", "D"})
        hsFields.Add("txtFechaTermino", {"FechaTermino", "", "D"})
        hsFields.Add("txtHacerPruebaDe", {"HacerPruebaDe", "", "V"})
        hsFields.Add("txtObservaciones", {"Observaciones", "", "V"})
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    Private Sub dgOrdenes_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgOrdenes.CellClick
        If dgOrdenes.RowCount > 0 And e.RowIndex >= 0 Then
            FillControlsOnSelectRow(sender, hsFields, Me)
            strOptType = "U"
        End If
    End Sub

    ' Dates come as dd/mm/yyyy text, the form that saving turns back into dates, and numbers as text, so an emptied box fits the row.
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Try
            dgOrdenes.DataSource = fnConsultaINV("SELECT D.idDentalOrdenTrabajo, D.idEmpresa, D.idCliente, D.NumeroOrdenTrabajo, C.Nombre AS Cliente, D.NombrePaciente, CONVERT(varchar(10), D.EdadPaciente) AS EdadPaciente, D.SexoPaciente, " &
                "CONVERT(varchar(10), D.FechaInicio, 103) AS FechaInicio, D.TipoTrabajo, CONVERT(varchar(10), D.NumeroUnidades) AS NumeroUnidades, CONVERT(varchar(10), D.FechaPruebas, 103) AS FechaPruebas, " &
                "CONVERT(varchar(10), D.FechaTermino, 103) AS FechaTermino, D.HacerPruebaDe, D.Observaciones FROM DentalOrdenTrabajo D LEFT JOIN Cliente C ON C.idCliente = D.idCliente " &
                "WHERE D.idEmpresa = @idEmpresa AND (D.NumeroOrdenTrabajo LIKE @Buscar OR D.NombrePaciente LIKE @Buscar) ORDER BY D.idDentalOrdenTrabajo DESC",
                "@idEmpresa", DatosEmpresa.idEmpresa, "@Buscar", "%" & If(strOptType = "U", "", txtNombrePaciente.Text.Trim) & "%")
            For Each col As String In {"idDentalOrdenTrabajo", "idEmpresa", "idCliente"}
                dgOrdenes.Columns(col).Visible = False
            Next
            dgOrdenes.ClearSelection()
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgOrdenes, hsFields, Me)
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtFechaInicio.Text = Format(Date.Today, "dd/MM/yyyy")
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                If Not ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If strOptType = "U" Then
                    UpdateItem(dgOrdenes, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                Else
                    txtidDentalOrdenTrabajo.Text = "0"
                    CreateItem(hsFields, strTableName, Me, cn)
                End If
                btnLimpiar.PerformClick()
                btnBuscar.PerformClick()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            If DeleteItem(dgOrdenes, hsFields, strTableName, cn, DatosEmpresa.Nombre) = 1 Then btnLimpiar.PerformClick()
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If strOptType <> "U" Then
            ShowErrorMessage("Debe seleccionar la orden de trabajo.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim f As New frmImprimirDentalOrdenTrabajo(CInt(txtidDentalOrdenTrabajo.Text))
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
