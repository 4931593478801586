' Shows a report of recharge sales for a chosen bolsa and date. On load, the bolsa combo is filled
' from SQL Server and the date picker is set to today. Searching posts the stored user key and nip
' with those filters to the recharge service's getSales endpoint. The JSON reply fills the grid
' one row per sale, and exporting writes that grid through ExportToXML.
Imports System.Net
Imports System.Text
Imports System.IO
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ClassDatos

Partial Public Class frmRecargasReporte
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label

    Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Close()
    End Sub

    ''' <summary>
    ''' Binds any ListControl to the bolsa list, showing Bolsa and returning BolsaID as
    ''' SelectedValue. Any exception shows a generic error message, and the control is left as it
    ''' was.
    ''' </summary>
    Public Sub FillTAyServiciosBolsa(ctrlList As ListControl)
        Using cnEmp As New SqlClient.SqlConnection(StringConection)
            Try
                Dim sQuery As New Text.StringBuilder("")

                ' DISTINCT applies to the whole row, so a BolsaID that has two Bolsa names gives
                ' two entries.
                sQuery.Append("select Distinct(BolsaID), Bolsa ")
                sQuery.Append("FROM SERVICIOS_Productos with (NOLOCK) order by BolsaID")

                ctrlList.DataSource = datos.LoadDataSet(sQuery.ToString, cnEmp)
                ctrlList.DisplayMember = "Bolsa"
                ctrlList.ValueMember = "BolsaID"
                sQuery = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub frmConfigurarMail_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Fills the combo first, so that btnBuscar_Click can read cbBolsa.SelectedValue.
        FillTAyServiciosBolsa(cbBolsa)
        dtpFecha.Value = Now
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        btnBuscar.Cursor = Cursors.WaitCursor
        ' Clears the grid before the request, so a failed search leaves it empty and not showing
        ' stale results.
        dgRecargaReporte.Rows.Clear()
        Try
            Dim cBolsa As String = cbBolsa.SelectedValue
            ' Matches the service's date form; for example, day 5 of month 3 becomes "yyyy-03-05".
            Dim sFecha As String = Format(dtpFecha.Value, "yyyy-MM-dd")
            Dim sQuery As New StringBuilder
            sQuery.Append("key=" & DatosRecargas.KeyUsuario)
            sQuery.Append("&nip=" & DatosRecargas.nipUsuario)
            sQuery.Append("&fecha=" & sFecha)
            sQuery.Append("&bolsa=" & cBolsa)
            Dim postReq As WebRequest = WebRequest.Create(My.Settings.RecargasURL & "getSales")
            postReq.ContentType = "application/x-www-form-urlencoded"
            postReq.Method = "POST"
            ' ContentLength must equal the ASCII byte count and must be set before the request
            ' stream is opened.
            Dim byteData() As Byte = Encoding.ASCII.GetBytes(sQuery.ToString())
            postReq.ContentLength = byteData.Length
            Dim postreqstream As Stream = postReq.GetRequestStream()
            postreqstream.Write(byteData, 0, byteData.Length)
            postreqstream.Close()
            Using postresponse As WebResponse = postReq.GetResponse()
            If postresponse Is Nothing Then
                datos.ShowErrorMessage("Problemas de conexión a internet.", DatosEmpresa.Nombre)
            Else
                Dim readJson As String
                Using postreqreader As New StreamReader(postresponse.GetResponseStream())
                    readJson = postreqreader.ReadToEnd()
                End Using
                ' Renames the JSON key so it can map to the SaldoFinal property, because a name
                ' with a space cannot.
                readJson = readJson.Replace("Saldo Final", "SaldoFinal")
                Dim Prod As RecargaReporteCuenta = JsonConvert.DeserializeObject(Of RecargaReporteCuenta)(readJson)

                For Each row As ReporteCuenta In Prod.data
                    ' Values are added by position, so this order must match the grid's column
                    ' order.
                    dgRecargaReporte.Rows.Add(row.TransID, row.Fecha, row.Carrier, row.Telefono, row.Folio, row.Status, row.Monto, row.Cargo, row.Abono, row.Bolsa, row.Comision, row.SaldoFinal)
                Next row
            End If
            End Using
        Catch ex As Exception
            ' Network, HTTP, JSON and missing-data failures all end here with the exception text.
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            ' Runs on success and on failure, so the wait cursor is always cleared.
            btnBuscar.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportToXML(dgRecargaReporte)
    End Sub

End Class
