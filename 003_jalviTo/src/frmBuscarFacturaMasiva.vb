Imports System.Data.SqlClient

''' <summary>
''' Busca los procesos de factura masiva de la empresa (FacturaMasiva) por nombre y carga el
''' elegido, con su plantilla y sus clientes, en la pantalla de factura masiva abierta.
''' </summary>
Public Class frmBuscarFacturaMasiva

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmBuscarFacturaMasiva_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim tabla As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT FM.idFacturaMasiva, FM.Nombre, FM.Fecha, FM.idTipoDocumento, FM.idPlantillaFactura, isnull(TD.TipoDocumento,'') as TipoDocumento, (SELECT COUNT(*) FROM FacturaMasivaDetalle D WHERE D.idFacturaMasiva = FM.idFacturaMasiva) as Clientes FROM FacturaMasiva FM LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = FM.idTipoDocumento WHERE FM.idEmpresa = @idEmpresa AND FM.Nombre like @Nombre ORDER BY FM.idFacturaMasiva DESC", cn)
                da.SelectCommand.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                da.SelectCommand.Parameters.AddWithValue("@Nombre", "%" & txtNombre.Text.Trim & "%")
                da.Fill(tabla)
            End Using
        End Using
        dgFacturas.DataSource = tabla
        For Each vColumna As String In {"idTipoDocumento", "idPlantillaFactura"}
            If dgFacturas.Columns.Contains(vColumna) Then dgFacturas.Columns(vColumna).Visible = False
        Next
    End Sub

    Private Sub txtNombre_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNombre.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then btnBuscar.PerformClick()
    End Sub

    Private Sub dgFacturas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFacturas.CellDoubleClick
        If e.RowIndex >= 0 Then btnAceptar.PerformClick()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If dgFacturas.CurrentRow Is Nothing Then
            ShowErrorMessage("Seleccione un proceso de factura masiva.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim r As DataGridViewRow = dgFacturas.CurrentRow
        Cargar(CInt(r.Cells("idFacturaMasiva").Value), r.Cells("idTipoDocumento").Value, r.Cells("idPlantillaFactura").Value, CStr(r.Cells("Nombre").Value))
        Me.Close()
    End Sub

    ''' <summary>Carga el proceso en la pantalla de factura masiva abierta.</summary>
    Protected Overridable Sub Cargar(ByVal idFacturaMasiva As Integer, ByVal idTipoDocumento As Object, ByVal idPlantillaFactura As Object, ByVal Nombre As String)
        Dim f As frmFacturaMasiva = fnFormaAbierta(Of frmFacturaMasiva)()
        If f Is Nothing Then Exit Sub
        f.cbTipoDocumento.SelectedValue = idTipoDocumento
        f.cbPlantillaFactura.SelectedValue = idPlantillaFactura
        f.BuscarDetallesPlantilla(CInt(idPlantillaFactura))
        f.txtNombre.Text = Nombre
        f.txtidFacturaMasiva.Text = idFacturaMasiva
        f.BuscarDetallesFacturaMasiva(idFacturaMasiva)
        f.btnGuardar.Enabled = False
        f.btnTimbrar.Enabled = True
        f.btnImprimir.Enabled = True
        f.btnMail.Enabled = True
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
