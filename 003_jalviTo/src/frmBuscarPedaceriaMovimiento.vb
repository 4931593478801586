Imports ClassDatos.datos

''' <summary>
''' Search of the offcut movements (ProductoPedaceriaMovimiento). The movement picked is shown,
''' header and lines, in the offcut movements form, where it can be printed or cancelled.
''' </summary>
Public Class frmBuscarPedaceriaMovimiento
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmBuscarPedaceriaMovimiento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            Dim Buscar As String = txtBuscar.Text.Trim
            dgMovimientos.DataSource = fnConsultaINV("SELECT idPedaceriaMovimiento, Numero, Fecha, CASE WHEN Operacion = 1 THEN 'Entrada' ELSE 'Salida' END AS Operacion, NumeroNotaVenta, Observaciones, Total, ISNULL(Estatus,'A') AS Estatus " &
                "FROM ProductoPedaceriaMovimiento WHERE (@Buscar = '' OR CONVERT(varchar(20), Numero) = @Buscar OR Observaciones LIKE @Like) ORDER BY Numero DESC",
                "@Buscar", Buscar, "@Like", "%" & Buscar & "%")
            dgMovimientos.Columns("idPedaceriaMovimiento").Visible = False
            dgMovimientos.Columns("Total").DefaultCellStyle.Format = "c"
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click, dgMovimientos.CellDoubleClick
        If dgMovimientos.CurrentRow Is Nothing Then
            ShowErrorMessage("Debe seleccionar un movimiento.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim id As Integer = CInt(dgMovimientos.CurrentRow.Cells("idPedaceriaMovimiento").Value)
        Dim t As DataTable = fnConsultaINV("SELECT * FROM ProductoPedaceriaMovimiento WHERE idPedaceriaMovimiento = @id", "@id", id)
        If t.Rows.Count > 0 Then
            Dim r As DataRow = t.Rows(0)
            Dim Texto = Function(c As String) If(IsDBNull(r(c)), "", CStr(r(c)))
            Dim f As frmPedaceriaMovimiento = frmPedaceriaMovimiento
            f.LimpiaTodo()
            f.txtidPedaceriaMovimiento.Text = CStr(id)
            f.txtNumero.Text = Texto("Numero")
            If Not IsDBNull(r("Fecha")) Then f.txtFecha.Text = Format(CDate(r("Fecha")), "dd/MM/yyyy")
            f.cbOperacion.SelectedValue = Texto("Operacion")
            f.txtNumeroNotaVenta.Text = Texto("NumeroNotaVenta")
            f.txtObservaciones.Text = Texto("Observaciones")
            f.BuscarDetalles(id)
            f.txtSubTotal.Text = Format(Val(Texto("SubTotal")), "0.00")
            f.txtTotalIVA.Text = Format(Val(Texto("IVA")), "0.00")
            f.txtTotal.Text = Format(Val(Texto("Total")), "0.00")
            If Texto("Estatus") = "C" Then
                f.lblEstatus.Text = "Cancelada"
                f.lblEstatus.BackColor = Color.Red
            End If
            f.btnGuardar.Enabled = False
            f.btnImprimir.Enabled = True
        End If
        Me.Close()
    End Sub
End Class
