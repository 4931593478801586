' Runs the SPNegativos stored procedure for the current company, filtered by the product type and
' warehouse picked in two combo boxes, and shows the rows in a grid. Loading the form fills both
' combos and then triggers a search, so a result appears without user action. The grid can be
' exported, and printing opens a separate report form with the same two filters.
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.WinControls
Imports ClassDatos

Public Class frmReporteInventariosNegativos

    Public Sub New()

        Shape = New Telerik.WinControls.RoundRectShape(12)

        '  The border color and border width of the form.
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteInventariosNegativos_Load(ByVal sender As System.Object, _
                                                    ByVal e As System.EventArgs) _
                                                    Handles MyBase.Load

        ' Export is offered only when the logged-in user's export flag allows it.
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel

        FillAlmacenes(Me.cbAlmacen)
        FillTipoProducto(Me.cbTipoProducto)
        
        ' The search runs after both combos are filled because the query reads their
        ' SelectedValue.
        btnBuscar.PerformClick()

    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(Me.dgMinimo)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Using cn As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor

                Dim cmd As New StringBuilder
                ' The command text is built by appending each filter value directly after its
                ' parameter name.
                cmd.Append("EXEC SPNegativos ")
                cmd.Append("@idEmpresa = ")
                cmd.Append(DatosEmpresa.idEmpresa)
                cmd.Append(",@idTipoProducto = ")
                cmd.Append(Me.cbTipoProducto.SelectedValue)
                cmd.Append(",@idAlmacen = ")
                cmd.Append(Me.cbAlmacen.SelectedValue)

                Me.dgMinimo.DataSource = datos.LoadDataSet(cmd.ToString, cn)
                ' These columns are looked up by name, so if one is missing an exception is raised
                ' and reported by the Catch block. Only Logotipo is checked for first.
                dgMinimo.Columns("idProducto").Visible = False
                dgMinimo.Columns("idEmpresa").Visible = False
                If dgMinimo.Columns.Contains("Logotipo") Then dgMinimo.Columns("Logotipo").Visible = False
                dgMinimo.Columns("EmisorNombre").Visible = False

                ' Five decimals with thousands grouping, so -1234.5 shows as -1,234.50000.
                dgMinimo.Columns("Existencia").DefaultCellStyle.Format = "###,###,##0.00000"
                dgMinimo.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgMinimo.Columns("Existencia").Width = 100
                dgMinimo.Columns("Producto").Width = 300

                dgMinimo.ClearSelection()
                cmd = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The cursor is restored here whether the query succeeded or failed.
                Me.btnBuscar.Cursor = Cursors.Hand

            End Try
        End Using

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' The print form gets the same filters as text, so the printed report matches the grid's
        ' criteria.
        Dim frm As New frmImprimirReporteInventariosNegativos(
            CStr(Me.cbTipoProducto.SelectedValue),
            CStr(Me.cbAlmacen.SelectedValue))

        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

End Class
