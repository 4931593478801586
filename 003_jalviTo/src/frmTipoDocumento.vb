Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports ClassDatos

''' <summary>
''' The catalogue of document types (TipoDocumento) that folio series are opened for: its name,
''' the kind of CFDI it issues (TipoComprobante, as fnGetTipoComprobante33 reads it) and whether it
''' is a CFD (esCFD).
''' </summary>
Public Class frmTipoDocumento
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub

    Private Sub frmTipoDocumento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tipos As New DataTable
        tipos.Columns.Add("idTipoComprobante")
        tipos.Columns.Add("TipoComprobante")
        tipos.Rows.Add("", "--Seleccione Tipo de Comprobante--")
        tipos.Rows.Add("ingreso", "Ingreso")
        tipos.Rows.Add("egreso", "Egreso")
        tipos.Rows.Add("traslado", "Traslado")
        tipos.Rows.Add("pago", "Pago")
        cbTipoComprobante.DataSource = tipos
        cbTipoComprobante.DisplayMember = "TipoComprobante"
        cbTipoComprobante.ValueMember = "idTipoComprobante"
        FillSiNo(cbesCFD)

        strTableName = "TipoDocumento"
        hsFields.Clear()
        hsFields.Add("txtidTipoDocumento", {"idTipoDocumento", "KA", "N"})
        hsFields.Add("txtTipoDocumento", {"TipoDocumento", "M", "V"})
        hsFields.Add("cbTipoComprobante", {"TipoComprobante", "M", "V"})
        hsFields.Add("cbesCFD", {"esCFD", "M", "N"})
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    Private Sub dgTipoDocumento_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTipoDocumento.CellClick
        Try
            If dgTipoDocumento.RowCount > 0 AndAlso e.RowIndex >= 0 Then
                datos.FillControlsOnSelectRow(dgTipoDocumento, hsFields, Me)
                ' esCFD is a number and the Si/No list holds "0"/"1" texts; the list is set only when
                ' it differs, since under Mono a list given the value it shows loses its selection.
                Dim esCFD As String = CStr(Val(dgTipoDocumento.CurrentRow.Cells("esCFD").Value & ""))
                If CStr(cbesCFD.SelectedValue & "") <> esCFD Then cbesCFD.SelectedValue = esCFD
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using sqlConn As New SqlConnection(StringConection)
            Try
                Dim sqlsb As New System.Text.StringBuilder("SELECT idTipoDocumento, TipoDocumento, TipoComprobante, esCFD FROM TipoDocumento")
                Dim parametros As New List(Of SqlParameter)
                If txtTipoDocumento.Text.Trim.Length > 0 Then
                    sqlsb.Append(" WHERE TipoDocumento LIKE @TipoDocumento")
                    parametros.Add(New SqlParameter("@TipoDocumento", "%" & txtTipoDocumento.Text.Trim & "%"))
                End If
                sqlsb.Append(" ORDER BY idTipoDocumento")

                dgTipoDocumento.DataSource = datos.LoadDataSet(sqlsb.ToString, parametros.ToArray, sqlConn)
                dgTipoDocumento.Columns("idTipoDocumento").Visible = False
                dgTipoDocumento.Columns("TipoDocumento").HeaderText = "Tipo de documento"
                dgTipoDocumento.Columns("TipoComprobante").HeaderText = "Comprobante"
                dgTipoDocumento.Columns("TipoDocumento").Width = 300
                dgTipoDocumento.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgTipoDocumento, hsFields, Me)
        cbTipoComprobante.SelectedValue = ""
        cbesCFD.SelectedValue = "1"
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using sqlConn As New SqlConnection(StringConection)
                If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                    If String.IsNullOrEmpty(strOptType) Then
                        txtidTipoDocumento.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, sqlConn)
                    Else
                        datos.UpdateItem(dgTipoDocumento, hsFields, strTableName, Me, sqlConn, DatosEmpresa.Nombre)
                    End If
                    btnLimpiar.PerformClick()
                    btnBuscar.PerformClick()
                End If
            End Using
        Catch ex As Exception
            If InStr(ex.Message, "idx_TipoDocumento") > 0 Then
                datos.ShowErrorMessage("Tipo de documento existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
