Imports ClassDatos.datos

''' <summary>
''' Catálogo de tipos de documento de obra (tabla ObraTipoDocumento); lo abren los documentos de obra y de comisionista.
''' </summary>
Public Class frmObraTipoDocumento

    Protected strTableName As String = "ObraTipoDocumento"
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmObraTipoDocumento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        hsFields.Clear()
        hsFields.Add("txtidObraTipoDocumento", {"idObraTipoDocumento", "KA", "N"})
        hsFields.Add("txtObraTipoDocumento", {"ObraTipoDocumento", "M", "V"})
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgObraTipoDocumento_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgObraTipoDocumento.CellClick
        If dgObraTipoDocumento.RowCount > 0 And e.RowIndex >= 0 Then
            FillControlsOnSelectRow(sender, hsFields, Me)
            strOptType = "U"
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Me.dgObraTipoDocumento.DataSource = LoadDataSet("SELECT idObraTipoDocumento,ObraTipoDocumento FROM ObraTipoDocumento WHERE ObraTipoDocumento LIKE @Buscar ORDER BY ObraTipoDocumento",
                    {New SqlClient.SqlParameter("@Buscar", "%" & txtObraTipoDocumento.Text.Trim & "%")}, cn)
                Me.dgObraTipoDocumento.Columns("idObraTipoDocumento").Visible = False
                Me.dgObraTipoDocumento.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgObraTipoDocumento, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                If Not ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If strOptType = "U" Then
                    UpdateItem(dgObraTipoDocumento, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                Else
                    Me.txtidObraTipoDocumento.Text = "0"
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
            If DeleteItem(dgObraTipoDocumento, hsFields, strTableName, cn, DatosEmpresa.Nombre) = 1 Then btnLimpiar.PerformClick()
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
