' Prints the movements of one bank account over a date range in a Crystal Reports viewer. On load,
' the bank and account lists are filled and the dates default to the current month. Printing
' checks both selections, fills a table named tbl from a stored procedure and binds it to a
' report. The ControlObras setting picks both the procedure and the report class. The report in
' the viewer is closed and disposed when it is replaced or when the form closes.
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmImprimirMovimientosCuentaBancos
    ''' <summary>
    ''' These hold the date bounds as formatted by FechaISO and are reset on each print.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String

    Private Sub frmImprimirFacturaConst_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Bancos
        Call FillBancos(cbBanco)
        ' The account list depends on the selected bank, so this must run after FillBancos.
        Call FillCuentasBancos(cbCuentaBanco, CStr(Me.cbBanco.SelectedValue))
        Me.dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        ' The end date defaults to tomorrow, so when the form opens on the 15th the range runs
        ' from the 1st to the 16th.
        Me.dtpFechaFinal.Value = Now.AddDays(1)
    End Sub

    Private Sub frmImprimirMovimientosCuentaBancos_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dim objAnterior As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crMovimientosCuenta.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' The report is detached before it is disposed, so the viewer no longer refers to it.
        crMovimientosCuenta.ReportSource = Nothing
        If objAnterior IsNot Nothing Then
            objAnterior.Close()
            objAnterior.Dispose()
        End If
    End Sub

    Private Sub cbBanco_Leave(sender As Object, e As EventArgs) Handles cbBanco.Leave
        Call FillCuentasBancos(cbCuentaBanco, CStr(Me.cbBanco.SelectedValue))
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If Me.cbBanco.SelectedIndex = -1 Then
            datos.ShowErrorMessage("Seleccione el banco a imprimir", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If Me.cbCuentaBanco.SelectedIndex = -1 Then
            datos.ShowErrorMessage("Seleccione la cuenta a imprimir", DatosEmpresa.Nombre)
            Exit Sub
        End If

        Me.fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
        Me.fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

        Using cn As New SqlConnection(StringConection)
            Dim cmdText As String
            ' "0" selects the plain procedure and any other value selects the works variant; the
            ' report choice below uses the same test, so data and layout match.
            If ContaConfiguracion.ControlObras = "0" Then
                cmdText = "SPMovimientosCuenta"
            Else
                cmdText = "SPObrasMovimientosCuenta"
            End If

            Dim myTables(0) As String
            Dim values(3) As SqlParameter
            Dim myDS As New DataSet

            values(0) = New SqlParameter("@idCuentaBanco", SqlDbType.Int)
            values(0).Value = Me.cbCuentaBanco.SelectedValue

            values(1) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            values(1).Value = Me.fInicial

            values(2) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            values(2).Value = Me.fFinal

            values(3) = New SqlParameter("@idBanco", SqlDbType.Int)
            values(3).Value = Me.cbBanco.SelectedValue

            myTables(0) = "tbl"

            SqlHelper.FillDataset(cn, CommandType.StoredProcedure, cmdText, myDS, myTables, values)
            Dim objFact As CrystalDecisions.CrystalReports.Engine.ReportDocument
            If ContaConfiguracion.ControlObras = "0" Then
                objFact = New crMovimientosCuentaBanco
            Else
                objFact = New crObrasMovimientosCuentaBanco
            End If
            objFact.SetDataSource(myDS.Tables("tbl"))
            ' The new report is swapped in before the old one is released, so repeated prints do
            ' not leave reports open.
            Dim objAnterior As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crMovimientosCuenta.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            crMovimientosCuenta.ReportSource = objFact
            If objAnterior IsNot Nothing Then
                objAnterior.Close()
                objAnterior.Dispose()
            End If
            crMovimientosCuenta.Show()
            objFact = Nothing
        End Using
    End Sub
End Class
