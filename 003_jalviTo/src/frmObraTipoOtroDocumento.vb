Imports ClassDatos.datos

''' <summary>
''' Catálogo de otros tipos de documento de obra (tabla ObraTipoOtroDocumento); lo abren los documentos de obra.
''' </summary>
Public Class frmObraTipoOtroDocumento

    Protected strTableName As String = "ObraTipoOtroDocumento"
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmObraTipoOtroDocumento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        hsFields.Clear()
        hsFields.Add("txtidObraTipoOtroDocumento", {"idObraTipoOtroDocumento", "KA", "N"})
        hsFields.Add("txtObraTipoOtroDocumento", {"ObraTipoOtroDocumento", "M", "V"})
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgObraTipoOtroDocumento_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgObraTipoOtroDocumento.CellClick
        If dgObraTipoOtroDocumento.RowCount > 0 And e.RowIndex >= 0 Then
            FillControlsOnSelectRow(sender, hsFields, Me)
            strOptType = "U"
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Me.dgObraTipoOtroDocumento.DataSource = LoadDataSet("SELECT idObraTipoOtroDocumento,ObraTipoOtroDocumento FROM ObraTipoOtroDocumento WHERE ObraTipoOtroDocumento LIKE @Buscar ORDER BY ObraTipoOtroDocumento",
                    {New SqlClient.SqlParameter("@Buscar", "%" & txtObraTipoOtroDocumento.Text.Trim & "%")}, cn)
                Me.dgObraTipoOtroDocumento.Columns("idObraTipoOtroDocumento").Visible = False
                Me.dgObraTipoOtroDocumento.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgObraTipoOtroDocumento, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                If Not ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If strOptType = "U" Then
                    UpdateItem(dgObraTipoOtroDocumento, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                Else
                    Me.txtidObraTipoOtroDocumento.Text = "0"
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
            If DeleteItem(dgObraTipoOtroDocumento, hsFields, strTableName, cn, DatosEmpresa.Nombre) = 1 Then btnLimpiar.PerformClick()
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
