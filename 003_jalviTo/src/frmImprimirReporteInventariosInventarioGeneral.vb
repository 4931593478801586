' Shows a general inventory Crystal report for the current company, optionally narrowed by product
' type and warehouse, and lets the user export it to PDF. The constructor stores the filters. Load
' builds an EXEC SPInventarios text command, fills the "tbl" table, picks the report layout from
' the format code, attaches it to the crInventarios viewer and replaces the toolbar export button.
' ValorParametro turns missing filters into database nulls, and FormClosed releases the report
' that Load attached.
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports ClassDatos
Imports ClassDatos.SqlHelper
Imports System.Data.SqlClient

Imports System.Text


Public Class frmImprimirReporteInventariosInventarioGeneral
    ''' <summary>
    ''' Filters from the constructor: a blank or "NULL" filter is sent as a database null, and
    ''' ld_idFormato selects the layout.
    ''' </summary>
    Dim ld_idTipoProducto As String
    Dim ld_idAlmacen As String
    Dim ld_idFormato As Integer

    Public Sub New(ByVal idTipoProducto As String, ByVal idAlmacen As String, ByVal idFormato As Integer)
        InitializeComponent()
        ld_idTipoProducto = idTipoProducto
        ld_idAlmacen = idAlmacen
        ld_idFormato = idFormato
    End Sub


    Private Sub frmImprimirReporteInventariosInventarioGeneral_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using cn As New SqlConnection(StringConection)
            Dim _Tabla() As String = New String(0) {}
            Dim ds As New DataSet
            Dim Facturas As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim sSql As New StringBuilder
            Dim sqlParam(1) As SqlParameter


            ' The company id is appended straight into the command text, while the two filters go
            ' through named parameters; with company 1 the text reads EXEC SPInventarios
            ' @idEmpresa = 1,@idTipoProducto = @idTipoProducto,@idAlmacen = @idAlmacen.
            sSql.Append("EXEC SPInventarios ")
            sSql.Append("@idEmpresa = ")
            sSql.Append(DatosEmpresa.idEmpresa)
            sSql.Append(",@idTipoProducto = @idTipoProducto")
            sSql.Append(",@idAlmacen = @idAlmacen")

            ' No SqlDbType is set, so the parameter type is inferred from the assigned value, a
            ' string or DBNull.
            sqlParam(0) = New SqlParameter()
            sqlParam(0).ParameterName = "@idTipoProducto"
            sqlParam(0).Value = ValorParametro(ld_idTipoProducto)

            sqlParam(1) = New SqlParameter()
            sqlParam(1).ParameterName = "@idAlmacen"
            sqlParam(1).Value = ValorParametro(ld_idAlmacen)


            ' This name must match the one read back by ds.Tables("tbl"), or that lookup returns
            ' Nothing.
            _Tabla(0) = "tbl"
            SqlHelper.FillDataset(cn, CommandType.Text, sSql.ToString, ds, _Tabla, sqlParam)
            ' Format 0 selects crInventarios; any other value, such as 1, selects
            ' crInventarios80mm.
            If ld_idFormato = 0 Then
                Facturas = New crInventarios
            Else
                Facturas = New crInventarios80mm
            End If
            Facturas.SetDataSource(ds.Tables("tbl"))
            crInventarios.ReportSource = Facturas
            ChangeExportButton()
            crInventarios.Show()


            sSql = Nothing

        End Using
    End Sub

    ''' <summary>
    ''' Clears ReportSource before closing and disposing the report so the viewer keeps no disposed
    ''' document; skipped when no ReportDocument is attached.
    ''' </summary>
    Private Sub frmImprimirReporteInventariosInventarioGeneral_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim lo_Reporte As ReportDocument = TryCast(Me.crInventarios.ReportSource, ReportDocument)
        If lo_Reporte IsNot Nothing Then
            Me.crInventarios.ReportSource = Nothing
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Maps Nothing, "" and "NULL" in any casing with surrounding spaces to DBNull.Value, so the
    ''' procedure receives a real null. For example " null " gives DBNull.Value, "3" is returned
    ''' unchanged, and a string of only spaces is not treated as null.
    ''' </summary>
    Private Function ValorParametro(ByVal Valor As String) As Object
        If String.IsNullOrEmpty(Valor) OrElse String.Compare(Valor.Trim(), "NULL", True) = 0 Then
            Return DBNull.Value
        End If
        Return Valor
    End Function

    ''' <summary>
    ''' Puts at the front of each viewer ToolStrip a look-alike of the first ToolStripButton with
    ''' ImageIndex 8, wires it to Export_Click, and hides the viewer's built-in export button.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each ctrl As Control In crInventarios.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim ts As ToolStrip = TryCast(ctrl, ToolStrip)
                For Each tsb As ToolStripItem In ts.Items
                    If TypeOf tsb Is ToolStripButton AndAlso tsb.ImageIndex = 8 Then
                        Dim ResourceToolStripButton As ToolStripButton = TryCast(tsb, ToolStripButton)

                        Dim ExportToDiskToolStripButton As New ToolStripButton
                        ExportToDiskToolStripButton.Size = ResourceToolStripButton.Size
                        ExportToDiskToolStripButton.Padding = ResourceToolStripButton.Padding
                        ExportToDiskToolStripButton.Margin = ResourceToolStripButton.Margin
                        ExportToDiskToolStripButton.TextImageRelation = ResourceToolStripButton.TextImageRelation
                        ExportToDiskToolStripButton.Text = ResourceToolStripButton.Text
                        ExportToDiskToolStripButton.ToolTipText = ResourceToolStripButton.ToolTipText
                        ExportToDiskToolStripButton.ImageScaling = ResourceToolStripButton.ImageScaling
                        ExportToDiskToolStripButton.ImageAlign = ResourceToolStripButton.ImageAlign
                        ExportToDiskToolStripButton.ImageIndex = ResourceToolStripButton.ImageIndex
                        ExportToDiskToolStripButton.Visible = ResourceToolStripButton.Visible
                        ExportToDiskToolStripButton.Enabled = ResourceToolStripButton.Enabled

                        ts.Items.Insert(0, ExportToDiskToolStripButton)

                        AddHandler ExportToDiskToolStripButton.Click, AddressOf Export_Click

                        ' Stops scanning this ToolStrip right after the insert, so its modified
                        ' Items collection is not enumerated again and it gets a single copy.
                        Exit For
                    End If
                Next
            End If
        Next

        crInventarios.ShowExportButton = False
    End Sub
    ''' <summary>
    ''' Exports the viewer's current report to the PDF file chosen in the dialog; cancelling exports
    ''' nothing.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)

        Dim dialogo As New SaveFileDialog
        dialogo.Title = "Exportar Informe"
        dialogo.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        dialogo.FilterIndex = 1

        If dialogo.ShowDialog() = DialogResult.OK Then
            Dim DestinationOptions As New DiskFileDestinationOptions()
            Dim ExportOptions As ExportOptions
            Dim Report As ReportDocument

            ' The Object-typed ReportSource is converted implicitly here, which relies on Load
            ' having attached a report.
            Report = crInventarios.ReportSource
            ExportOptions = Report.ExportOptions
            DestinationOptions.DiskFileName = dialogo.FileName

            With ExportOptions
                .ExportDestinationOptions = DestinationOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
            End With

            Report.Export(ExportOptions)
        End If
    End Sub
End Class
