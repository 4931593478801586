' Runs one of two stored procedures with the filters given to the constructor, loads the rows into
' a DataSet and shows them through a Crystal Reports viewer. The constructor only stores the
' filter values, and the Load handler reads them to build the query and bind a report class. The
' same company RFC test picks both the procedure and the report class. Load also swaps the
' viewer's export button for one that exports only to PDF. On close, the bound report is detached
' from the viewer and released.
Imports ClassDatos.SqlHelper
Imports System.Data.SqlClient
Imports System.Text
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing


Public Class frmImprimirReporteFacturasPorCobrar
    ''' <summary>
    ''' Filter values are kept as strings, set once in the constructor and passed to the procedure
    ''' unchanged, except Localidad.
    ''' </summary>
    Dim ld_FechaIni, ld_FechaFin, ld_Comisionista, ld_TipoDocumento, ld_FacturasListar As String
    Dim ld_FP, ld_MP, ld_CP, ld_Usu As String
    Dim ld_Serie, ld_Localidad As String
    Dim vidCliente As Integer


    ''' <summary>
    ''' Nothing is validated here, so empty or odd values reach the procedure as they are.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idCli As Integer, ByVal Comisionista As String, ByVal tipoDoc As String, _
                   ByVal FacturasListar As String, ByVal FP As String, ByVal MP As String, ByVal CP As String, ByVal Usu As String, ByVal Serie As String, ByVal Localidad As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        vidCliente = idCli
        ld_Comisionista = Comisionista
        ld_TipoDocumento = tipoDoc
        ld_FacturasListar = FacturasListar
        ld_FP = FP
        ld_MP = MP
        ld_CP = CP
        ld_Usu = Usu
        ld_Serie = Serie
        ld_Localidad = Localidad
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cnn As New SqlConnection(StringConection)

        Try
            Dim arTable(0) As String
            ' Thirteen slots, one for each named argument appended below. Adding a procedure
            ' argument means growing this array too.
            Dim arParam(12) As SqlParameter
            Dim dst As New DataSet
            Dim cadena As New System.Text.StringBuilder

            arTable(0) = "tbl"

            If DatosEmpresa.RFC = "AAA010101AAA" Then
                cadena.Append("EXEC SPFacturasPorCobrarGeneralServicentro ")
            Else
                cadena.Append("EXEC SPFacturasPorCobrarGeneral ")
            End If
            ' Each argument is bound to a SqlParameter of the same name, so the values never
            ' become part of the command text.
            cadena.Append("@FechaInicial = @FechaInicial")
            cadena.Append(",@FechaFinal = @FechaFinal")
            cadena.Append(",@idEmpresa = @idEmpresa")
            cadena.Append(",@idCliente = @idCliente")
            cadena.Append(",@idTipoDocumento = @idTipoDocumento")
            cadena.Append(",@idComisionista = @idComisionista")
            cadena.Append(",@idFacturasListar = @idFacturasListar")
            cadena.Append(",@idFormaPago = @idFormaPago")
            cadena.Append(",@idMetodoPago = @idMetodoPago")
            cadena.Append(",@idCondicionesPago = @idCondicionesPago")
            cadena.Append(",@idUsuario = @idUsuario")
            cadena.Append(",@Serie = @Serie")
            cadena.Append(",@Localidad = @Localidad")

            ' Appending "" turns a Nothing field into an empty string, so every string parameter
            ' carries a value.
            arParam(0) = New SqlParameter("@FechaInicial", Me.ld_FechaIni & "")
            arParam(1) = New SqlParameter("@FechaFinal", Me.ld_FechaFin & "")
            arParam(2) = New SqlParameter("@idEmpresa", DatosEmpresa.idEmpresa)
            arParam(3) = New SqlParameter("@idCliente", Me.vidCliente)
            arParam(4) = New SqlParameter("@idTipoDocumento", ld_TipoDocumento & "")
            arParam(5) = New SqlParameter("@idComisionista", ld_Comisionista & "")
            arParam(6) = New SqlParameter("@idFacturasListar", ld_FacturasListar & "")
            arParam(7) = New SqlParameter("@idFormaPago", ld_FP & "")
            arParam(8) = New SqlParameter("@idMetodoPago", ld_MP & "")
            arParam(9) = New SqlParameter("@idCondicionesPago", ld_CP & "")
            arParam(10) = New SqlParameter("@idUsuario", ld_Usu & "")
            arParam(11) = New SqlParameter("@Serie", ld_Serie & "")
            ' The value is wrapped in percent signs, so "Norte" is sent as "%Norte%" and an empty
            ' value is sent as "%%".
            arParam(12) = New SqlParameter("@Localidad", "%" & ld_Localidad & "%")

            FillDataset(cnn, CommandType.Text, cadena.ToString, dst, arTable, arParam)

            Dim oReport As ReportDocument
            If DatosEmpresa.RFC = "AAA010101AAA" Then
                oReport = New crFacturasPorCobrarServicentro
            Else
                oReport = New crFacturasPorCobrar
            End If
            ' Only table "tbl" is bound; any other result sets stay unused.
            oReport.SetDataSource(dst.Tables("tbl"))
            Me.crFacturasPorCobrar.ReportSource = oReport
            ' Runs after the report is bound and before the viewer is shown.
            ChangeExportButton()
            Me.crFacturasPorCobrar.Show()

            cadena = Nothing
        Finally
            If Not cnn Is Nothing Then
                cnn.Dispose()
            End If
        End Try
    End Sub

    Private Sub frmImprimirReporteFacturasPorCobrar_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when no report was bound, for example after Load failed, and the
        ' If then skips cleanup. The viewer is cleared before Close so it no longer points at a
        ' disposed report.
        Dim oReport As ReportDocument = TryCast(Me.crFacturasPorCobrar.ReportSource, ReportDocument)
        Me.crFacturasPorCobrar.ReportSource = Nothing
        If oReport IsNot Nothing Then
            oReport.Close()
            oReport.Dispose()
        End If
    End Sub

#Region "Imprimir/Guardar pdf"

    ''' <summary>
    ''' In each ToolStrip of the viewer, copies the look of the first button with ImageIndex 8 into
    ''' a new button at position 0 and wires it to Export_Click. If no such button exists, nothing
    ''' is added, yet the built-in export button is still hidden.
    ''' </summary>
    Private Sub ChangeExportButton()
        Dim toolStrip As ToolStrip
        For Each control As Control In Me.crFacturasPorCobrar.Controls
            If TypeOf control Is ToolStrip Then
                toolStrip = DirectCast(control, ToolStrip)
                For Each item As ToolStripItem In toolStrip.Items
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then

                        Dim defaultButton As ToolStripButton = DirectCast(item, ToolStripButton)
                        Dim customButton As New ToolStripButton

                        customButton.Size = defaultButton.Size
                        customButton.Padding = defaultButton.Padding
                        customButton.Margin = defaultButton.Margin
                        customButton.TextImageRelation = defaultButton.TextImageRelation
                        customButton.Text = defaultButton.Text
                        customButton.ToolTipText = defaultButton.ToolTipText
                        customButton.ImageScaling = defaultButton.ImageScaling
                        customButton.ImageAlign = defaultButton.ImageAlign
                        customButton.ImageIndex = defaultButton.ImageIndex
                        customButton.Visible = defaultButton.Visible
                        customButton.Enabled = defaultButton.Enabled

                        toolStrip.Items.Insert(0, customButton)
                        AddHandler customButton.Click, New EventHandler(AddressOf Export_Click)

                        ' Stops after the first match, so each strip gets at most one custom
                        ' button.
                        Exit For
                    End If
                Next
            End If
        Next

        Me.crFacturasPorCobrar.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Cancelling the dialog does nothing. Errors from Export are not caught here.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Title = "Exportar Informe"
        SaveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        SaveFileDialog1.FilterIndex = 1
        If (SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            Dim objDiskOpt As New DiskFileDestinationOptions
            ' Depends on Load having set ReportSource to a ReportDocument.
            Dim objReport As CrystalDecisions.CrystalReports.Engine.ReportDocument = Me.crFacturasPorCobrar.ReportSource
            Dim objExportOpt As ExportOptions = objReport.ExportOptions
            objDiskOpt.DiskFileName = SaveFileDialog1.FileName
            objExportOpt.ExportDestinationOptions = objDiskOpt
            objExportOpt.ExportDestinationType = ExportDestinationType.DiskFile
            objExportOpt.ExportFormatType = ExportFormatType.PortableDocFormat
            objReport.Export(objExportOpt)
        End If
    End Sub
#End Region

End Class
