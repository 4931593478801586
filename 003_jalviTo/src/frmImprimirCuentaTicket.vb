' Prints the account ticket for one ticket id straight to the printer without showing anything,
' then closes its own form. Load fills table "tbl" from SPCuentaTicket and picks
' crCuenta58Ticket2017 when ContaConfiguracion.ModuloRestaurante is "1", otherwise
' crCuentaTicket2017. It prints one copy, and the Finally block closes and disposes the report
' even if printing throws.
Imports ClassDatos.SqlHelper
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient

Public Class frmImprimirCuentaTicket
    Dim ld_idTicket As Integer

    Public Sub New(ByVal idTicket As Integer)

        InitializeComponent()

        ld_idTicket = idTicket
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Usamos SqlHelper para traer de la BDs segun nuestro select y el 
        ' ContraseñasConnection String
        Using ldbConnection As New SqlConnection(StringConection)
            Dim lrd As CrystalDecisions.CrystalReports.Engine.ReportDocument
            lrd = New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim lstrTableNames(0 To 0) As String
            Dim lprmParam(0) As SqlClient.SqlParameter
            Dim ldtsDatos As New DataSet 'StatementType - dataTable
            '*******************************************************
            '***ENVIO PARAMETROS DEL PROCEDIMIENTO ALMACENADO
            lprmParam(0) = New SqlClient.SqlParameter("@idTicket", SqlDbType.Int)
            lprmParam(0).Value = ld_idTicket
            '***FIN DE PARAMETROS
            '*************************************************************
            lstrTableNames(0) = "tbl"
            FillDataset(ldbConnection, CommandType.StoredProcedure, "SPCuentaTicket", ldtsDatos, lstrTableNames, lprmParam)

            lrd.Close()
            lrd.Dispose()
            If ContaConfiguracion.ModuloRestaurante = "1" Then
                lrd = New crCuenta58Ticket2017
            Else
                lrd = New crCuentaTicket2017
            End If

            Try
                lrd.SetDataSource(ldtsDatos.Tables("tbl"))
                ' One copy, not collated; start and end page 0 mean every page is printed.
                lrd.PrintToPrinter(1, False, 0, 0)
            Finally
                lrd.Close()
                lrd.Dispose()
            End Try
            ' Closing inside Load means the form ends right after printing and is never left open.
            Me.Close()
        End Using
    End Sub
End Class
