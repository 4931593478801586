' Windows form that fills the size, color and warehouse combo boxes on load, runs a stored
' procedure with those selections and the product code, and shows the resulting table in a Crystal
' Reports viewer. Showing a new report and closing the form both go through LiberarReporte, which
' closes and disposes the previous ReportDocument.
Imports System.Data.SqlClient
Imports ClassDatos.SqlHelper


Public Class frmReporteExistenciaTallaColor

    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        Using con As New SqlConnection(ModuleGenerales.StringConection)

            Dim StoredProcedure = "SPExistenciaTallaColor"
            Dim tableNames(0) As String
            ' The bound of 3 gives four elements, indices 0 to 3, one for each procedure
            ' parameter.
            Dim parameters(3) As SqlParameter


            Dim ds As New DataSet

            parameters(0) = New SqlParameter("@Producto", SqlDbType.VarChar, 500)
            parameters(0).Value = txtCodigo.Text
            parameters(1) = New SqlParameter("@idTalla", SqlDbType.Int)
            parameters(1).Value = cbTalla.SelectedValue
            parameters(2) = New SqlParameter("@idColor", SqlDbType.Int)
            parameters(2).Value = cbColor.SelectedValue
            parameters(3) = New SqlParameter("@idAlmacen", SqlDbType.Int)
            parameters(3).Value = cbAlmacen.SelectedValue

            ' FillDataset fills the table named "tbl", and the report reads that same name back,
            ' so the two names must match.
            tableNames(0) = "tbl"
            FillDataset(con, CommandType.StoredProcedure, StoredProcedure, ds, tableNames, parameters)


            ' Releases the prior report before a new one is assigned, so repeated clicks don't
            ' leave earlier documents open.
            LiberarReporte()
            Dim rpt As New crExistenciaTallaColor
            rpt.SetDataSource(ds.Tables("tbl"))
            crLotesCaducos.ReportSource = rpt
            crLotesCaducos.Show()

        End Using
    End Sub
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteExistenciaTallaColor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTallas(Me.cbTalla)
        FillColores(Me.cbColor)
        ModuleGenerales.FillAlmacenes(Me.cbAlmacen)
    End Sub

    Private Sub frmReporteExistenciaTallaColor_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        LiberarReporte()
    End Sub

    Private Sub LiberarReporte()
        ' TryCast yields Nothing when the viewer has no ReportDocument, so only the viewer is
        ' cleared.
        Dim lo_Reporte = TryCast(Me.crLotesCaducos.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' The viewer is detached before the document it shows is closed and disposed.
        Me.crLotesCaducos.ReportSource = Nothing
        If lo_Reporte IsNot Nothing Then
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
End Class
