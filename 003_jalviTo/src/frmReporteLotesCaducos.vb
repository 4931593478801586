' Runs the SPLotesCaducos stored procedure with a days-ahead count, a product type and a
' warehouse, and shows the result in a Crystal report. The combo boxes are filled on load. The
' click handler builds the parameters and fills a dataset table. LiberarReporte closes and
' disposes the current report document before each new one is bound and when the form closes.
Imports System.Data.SqlClient
Imports ClassDatos
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmReporteLotesCaducos

  Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
    Using Conn As New SqlConnection(StringConection)
      Const StoreProcedure As String = "SPLotesCaducos"

      Dim cr As ReportDocument

      ' The name "tbl" given to the filled table must match the name read back at SetDataSource.
      Dim TablasOrigen() As String = {"tbl"}
      Dim sqlPrm(2) As SqlParameter

      Dim DsSQL As New DataSet

      sqlPrm(0) = New SqlParameter("@DiasAdelante", SqlDbType.Int)
      ' The text is converted to Int before the command runs.
      Dim diasAdelante As Integer
      If Not Integer.TryParse(txtDiasAdelante.Text, diasAdelante) Then
        datos.ShowMessage("Capture un número de días válido.", DatosEmpresa.Nombre)
        Exit Sub
      End If
      sqlPrm(0).Value = diasAdelante

      sqlPrm(1) = New SqlParameter("@idTipoProducto", SqlDbType.Int)
      sqlPrm(1).Value = cbTipoProducto.SelectedValue

      sqlPrm(2) = New SqlParameter("@idAlmacen", SqlDbType.Int)
      sqlPrm(2).Value = cbAlmacen.SelectedValue

      SqlHelper.FillDataset(Conn, CommandType.StoredProcedure, StoreProcedure, DsSQL, TablasOrigen, sqlPrm)
      ' Releasing first leaves only one open report document per click, because the previous one
      ' is closed and disposed here.
      LiberarReporte()
      cr = New crLotesCaducos
      cr.SetDataSource(DsSQL.Tables("tbl"))
      crLotesCaducos.ReportSource = cr
      crLotesCaducos.Show()
    End Using
  End Sub

  Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
    Me.Close()
  End Sub

  Private Sub frmReporteLotesCaducos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    FillTipoProducto(cbTipoProducto)
    FillAlmacenes(cbAlmacen)
  End Sub

  Private Sub frmReporteLotesCaducos_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
    LiberarReporte()
  End Sub

  Private Sub LiberarReporte()
    Dim lo_Reporte = TryCast(Me.crLotesCaducos.ReportSource, ReportDocument)
    ' The viewer is detached before Close and Dispose, so it never keeps a reference to a disposed
    ' document.
    Me.crLotesCaducos.ReportSource = Nothing
    If lo_Reporte IsNot Nothing Then
      lo_Reporte.Close()
      lo_Reporte.Dispose()
    End If
  End Sub
End Class
