' Shows a cash-operations report in the crPedidoCliente viewer, filtered by date range, operation,
' user, payment form and the current company. The constructor stores the filters, and Load calls
' Imprimir, which fills table "tbl" from SPOperacionesCajaPorFecha33. It then binds
' crOperacionesCajaHoy58mm or crOperacionesCajaHoy, chosen by ContaConfiguracion.idFormatoTicket.
' The viewer owns the bound document until FormClosed detaches, closes and disposes it.
' ImprimirDRANELIX builds a four-filter variant from SPOperacionesCaja in the same viewer.
Imports ClassDatos.SqlHelper
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Public Class frmImprimirOperacionesCaja

    Dim ld_fechaHoy As String
    Dim ld_fechamanana As String
    Dim ld_idUsuario As String
    Dim ld_Operacion As String
    Dim ld_idFormaPAgo As String


    Public Sub New(ByVal fechaHoy As String, ByVal fechaManana As String, ByVal vidusuario As Integer, ByVal Operacion As String, ByVal idForma As String)

        InitializeComponent()

        ld_fechaHoy = fechaHoy
        ld_fechamanana = fechaManana
        ld_idUsuario = vidusuario
        ld_Operacion = Operacion
        ld_idFormaPAgo = idForma
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Imprimir()
    End Sub

    Private Sub frmImprimirFactura_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' ReportSource is cleared whether or not it held a report; Close and Dispose run only when
        ' it was a ReportDocument.
        Dim lrd As ReportDocument = TryCast(crPedidoCliente.ReportSource, ReportDocument)
        crPedidoCliente.ReportSource = Nothing
        If lrd IsNot Nothing Then
            lrd.Close()
            lrd.Dispose()
        End If
    End Sub

    Private Sub Imprimir()

        'Usamos SqlHelper para traer de la BDs segun nuestro select y el 
        ' ContraseñasConnection String
        Using ldbConnection As New SqlConnection(StringConection)

            If True Then
                '*************************************************************
                'OPERACIONES DE CAJA
                '*************************************************************
                Dim lstrTableNames(0 To 0) As String
                ' Six parameters at indexes 0 to 5; the upper bound must grow with any new
                ' parameter.
                Dim lprmParam(5) As SqlClient.SqlParameter
                Dim ldtsDatos As New DataSet 'StatementType - dataTable
                Dim lrd As CrystalDecisions.CrystalReports.Engine.ReportDocument
                '*******************************************************
                '***ENVIO PARAMETROS DEL PROCEDIMIENTO ALMACENADO
                'Enviar Parametros
                lprmParam(0) = New SqlClient.SqlParameter("@fechaIni", SqlDbType.VarChar, 20)
                lprmParam(0).Value = ld_fechaHoy
                lprmParam(1) = New SqlClient.SqlParameter("@fechaFin", SqlDbType.VarChar, 20)
                lprmParam(1).Value = ld_fechamanana
                lprmParam(2) = New SqlClient.SqlParameter("@Operacion", SqlDbType.VarChar, 50)
                lprmParam(2).Value = ld_Operacion
                lprmParam(3) = New SqlClient.SqlParameter("@idUsuario", SqlDbType.Int)
                lprmParam(3).Value = ld_idUsuario
                ' The parameter size limits the payment-form id to 10 characters, and the
                ' operation above to 50.
                lprmParam(4) = New SqlClient.SqlParameter("@idFormaPago", SqlDbType.VarChar, 10)
                lprmParam(4).Value = ld_idFormaPAgo
                lprmParam(5) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
                lprmParam(5).Value = DatosEmpresa.idEmpresa
                '***FIN DE PARAMETROS
                '*************************************************************
                lstrTableNames(0) = "tbl"
                FillDataset(ldbConnection, CommandType.StoredProcedure, "SPOperacionesCajaPorFecha33", ldtsDatos, lstrTableNames, lprmParam)

                ' Only the value 6 selects the 58mm layout; any other value, including 0, uses the
                ' standard report.
                If ContaConfiguracion.idFormatoTicket = 6 Then
                    lrd = New crOperacionesCajaHoy58mm
                Else
                    lrd = New crOperacionesCajaHoy
                End If

                'Aqui le asignamos el valor del parameter con el que 
                'se ejecutara el reporte
                lrd.SetDataSource(ldtsDatos.Tables("tbl"))

                ' From here the viewer holds the document; it is released only in FormClosed.
                crPedidoCliente.ReportSource = lrd
                crPedidoCliente.Show()
            End If
        End Using


    End Sub

    ''' <summary>
    ''' Sends only dates, user and company to SPOperacionesCaja and binds crOperacionesCaja; the
    ''' operation and payment-form filters play no part here.
    ''' </summary>
    Private Sub ImprimirDRANELIX()

        'Usamos SqlHelper para traer de la BDs segun nuestro select y el 
        ' ContraseñasConnection String
        Using ldbConnection As New SqlConnection(StringConection)
            '*************************************************************
            'Un DS para cada reporte
            '* 
            Dim lstrTableNames(0 To 0) As String
            Dim lprmParam(5) As SqlClient.SqlParameter
            Dim ldtsDatos As New DataSet 'StatementType - dataTable
            Dim lrd As CrystalDecisions.CrystalReports.Engine.ReportDocument
            '*****
            '*******************************************************
            '***ENVIO PARAMETROS DEL PROCEDIMIENTO ALMACENADO
            'Enviar Parametros
            lprmParam(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            lprmParam(0).Value = ld_fechaHoy
            lprmParam(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            lprmParam(1).Value = ld_fechamanana
            lprmParam(2) = New SqlClient.SqlParameter("@idUsuario", SqlDbType.Int)
            lprmParam(2).Value = ld_idUsuario
            lprmParam(3) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            lprmParam(3).Value = DatosEmpresa.idEmpresa
            '***FIN DE PARAMETROS
            '*************************************************************
            lstrTableNames(0) = "tbl"
            FillDataset(ldbConnection, CommandType.StoredProcedure, "SPOperacionesCaja", ldtsDatos, lstrTableNames, lprmParam)
            lrd = New crOperacionesCaja
            'Aqui le asignamos el valor del parameter con el que 
            'se ejecutara el reporte
            lrd.SetDataSource(ldtsDatos.Tables("tbl"))
            crPedidoCliente.ReportSource = lrd
            crPedidoCliente.Show()

        End Using

    End Sub


End Class
