Imports ClassDatos.datos

''' <summary>
''' Catálogo de procesos de la templadora (tabla ProcesoTempladora): la clave del proceso y su color.
''' </summary>
Public Class frmProcesoTempladora

    Protected strTableName As String = "ProcesoTempladora"
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmProcesoTempladora_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        hsFields.Clear()
        hsFields.Add("txtidProcesoTempladora", {"idProcesoTempladora", "KA", "N"})
        hsFields.Add("txtClaveProcesoTempladora", {"ClaveProcesoTempladora", "M", "V"})
        hsFields.Add("txtColor", {"Color", "", "N"})
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgProcesoTempladora_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProcesoTempladora.CellClick
        If dgProcesoTempladora.RowCount > 0 And e.RowIndex >= 0 Then
            FillControlsOnSelectRow(sender, hsFields, Me)
            strOptType = "U"
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Me.dgProcesoTempladora.DataSource = LoadDataSet("SELECT idProcesoTempladora,ClaveProcesoTempladora,Color FROM ProcesoTempladora WHERE ClaveProcesoTempladora LIKE @Buscar ORDER BY ClaveProcesoTempladora",
                    {New SqlClient.SqlParameter("@Buscar", "%" & txtClaveProcesoTempladora.Text.Trim & "%")}, cn)
                Me.dgProcesoTempladora.Columns("idProcesoTempladora").Visible = False
                Me.dgProcesoTempladora.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgProcesoTempladora, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                If Not ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If strOptType = "U" Then
                    UpdateItem(dgProcesoTempladora, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                Else
                    Me.txtidProcesoTempladora.Text = "0"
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
            If DeleteItem(dgProcesoTempladora, hsFields, strTableName, cn, DatosEmpresa.Nombre) = 1 Then btnLimpiar.PerformClick()
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ' The colour is kept as its ARGB number, which the sales and quotation reports paint their rows with.
    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor.Click
        Using dlg As New ColorDialog
            If dlg.ShowDialog() = DialogResult.OK Then txtColor.Text = CStr(dlg.Color.ToArgb())
        End Using
    End Sub

    Private Sub txtColor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtColor.TextChanged
        txtColor.BackColor = If(IsNumeric(txtColor.Text), Color.FromArgb(CInt(txtColor.Text)), SystemColors.Window)
    End Sub
End Class
