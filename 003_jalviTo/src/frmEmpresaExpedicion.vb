Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' The places where the company issues its documents (EmpresaExpedicion): the address of each
''' branch, whose postal code is the place of issue.
''' </summary>
Public Class frmEmpresaExpedicion
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
    End Sub

    Private Sub frmEmpresaExpedicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        strTableName = "EmpresaExpedicion"
        hsFields.Clear()
        hsFields.Add("txtidEmpresaExpedicion", New String() {"idEmpresaExpedicion", "KA", "N"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "N"})
        hsFields.Add("txtCalle", New String() {"Calle", "M", "V"})
        hsFields.Add("txtNumeroExterior", New String() {"NumeroExterior", "M", "V"})
        hsFields.Add("txtNumeroInterior", New String() {"NumeroInterior", "", "V"})
        hsFields.Add("txtColonia", New String() {"Colonia", "M", "V"})
        hsFields.Add("txtLocalidad", New String() {"Localidad", "", "V"})
        hsFields.Add("txtReferencia", New String() {"Referencia", "", "V"})
        hsFields.Add("txtMunicipio", New String() {"Municipio", "M", "V"})
        hsFields.Add("txtEstado", New String() {"Estado", "M", "V"})
        hsFields.Add("txtPais", New String() {"Pais", "M", "V"})
        hsFields.Add("txtCodigoPostal", New String() {"CodigoPostal", "M", "V"})

        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    Private Sub dgExpedicion_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgExpedicion.CellClick
        Try
            If dgExpedicion.RowCount > 0 AndAlso e.RowIndex >= 0 Then
                FillControlsOnSelectRow(dgExpedicion, hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(StringConection)
            Try
                Dim parametros() As SqlParameter = {New SqlParameter("@idEmpresa", CInt(Val(DatosEmpresa.idEmpresa)))}
                dgExpedicion.DataSource = LoadDataSet("SELECT idEmpresaExpedicion, idEmpresa, Calle, NumeroExterior, NumeroInterior, Colonia, Localidad, Referencia, Municipio, Estado, Pais, CodigoPostal " &
                                                      "FROM EmpresaExpedicion WHERE idEmpresa = @idEmpresa ORDER BY idEmpresaExpedicion", parametros, cn)
                dgExpedicion.Columns("idEmpresaExpedicion").Visible = False
                dgExpedicion.Columns("idEmpresa").Visible = False
                dgExpedicion.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgExpedicion, hsFields, Me)
        strOptType = String.Empty
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using cn As New SqlConnection(StringConection)
                If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                    If String.IsNullOrEmpty(strOptType) Then
                        txtidEmpresaExpedicion.Text = "0"
                        CreateItem(hsFields, strTableName, Me, cn)
                    Else
                        UpdateItem(dgExpedicion, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                    End If
                    btnLimpiar.PerformClick()
                    btnBuscar.PerformClick()
                End If
            End Using
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Try
            Using cn As New SqlConnection(StringConection)
                If DeleteItem(dgExpedicion, hsFields, strTableName, cn, DatosEmpresa.Nombre) = 1 Then
                    btnLimpiar.PerformClick()
                    btnBuscar.PerformClick()
                End If
            End Using
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
