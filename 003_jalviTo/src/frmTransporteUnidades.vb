Imports ClassDatos.datos

''' <summary>
''' Catálogo de unidades del transportista (tabla TransportistaUnidades).
''' </summary>
Public Class frmTransporteUnidades

    Protected strTableName As String = "TransportistaUnidades"
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmTransporteUnidades_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        hsFields.Clear()
        hsFields.Add("txtidTransporteUnidad", {"idTransporteUnidad", "KA", "N"})
        hsFields.Add("txtUnidad", {"Unidad", "M", "V"})
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgTransporteUnidades_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTransporteUnidades.CellClick
        If dgTransporteUnidades.RowCount > 0 And e.RowIndex >= 0 Then
            FillControlsOnSelectRow(sender, hsFields, Me)
            strOptType = "U"
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Me.dgTransporteUnidades.DataSource = LoadDataSet("SELECT idTransporteUnidad,Unidad FROM TransportistaUnidades WHERE Unidad LIKE @Buscar ORDER BY Unidad",
                    {New SqlClient.SqlParameter("@Buscar", "%" & txtUnidad.Text.Trim & "%")}, cn)
                Me.dgTransporteUnidades.Columns("idTransporteUnidad").Visible = False
                Me.dgTransporteUnidades.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgTransporteUnidades, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                If Not ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If strOptType = "U" Then
                    UpdateItem(dgTransporteUnidades, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                Else
                    Me.txtidTransporteUnidad.Text = "0"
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
            If DeleteItem(dgTransporteUnidades, hsFields, strTableName, cn, DatosEmpresa.Nombre) = 1 Then btnLimpiar.PerformClick()
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
