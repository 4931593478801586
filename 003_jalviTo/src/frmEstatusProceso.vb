' Lets the user pick a production process for one invoice and saves the choice. The constructor
' keeps the invoice id and the row index of that invoice in frmReporteVentasPeriodo.dgFacturas.
' Load fills the combo. Accept writes the chosen id to the facturas table, looks up the process
' color with fnDameColor, and copies color, id and combo text into that grid row, so the grid
' shows the change without a reload.
Imports System.Data.SqlClient

Public Class frmEstatusProceso

    Dim ld_idFactura As Integer
    Dim ld_NumFila As Integer

    Public Sub New(ByVal idFact As Integer, ByVal NumFila As Integer)

        ' Llamada necesaria para el diseñador.
        ' Se crea una forma con bordes redondeados
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()

        ld_idFactura = idFact
        ' The row index must still point at the same invoice when Accept runs, because the grid
        ' cells are written by position.
        ld_NumFila = NumFila
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmBuscarRetencion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Proceso de producción
        FillProcesoTempladora(cbProcesoTempladora)

    End Sub


    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        'Evento que actualiza el proceso en tabla de factura
        Dim ld_idProceso As Integer
        Dim ld_idColor As Integer : ld_idColor = 0
        Dim ClaveProceso As String = ""
        ' A value of zero or less means no process was chosen. In that case the color stays 0 and
        ' the key stays empty, so the invoice is saved with idProcesoTempladora = 0 and its grid
        ' row is cleared.
        ld_idProceso = cbProcesoTempladora.SelectedValue
        If ld_idProceso > 0 Then
            ld_idColor = fnDameColor(ld_idProceso)
            ClaveProceso = cbProcesoTempladora.Text
        End If
        Dim strQuery = "Update facturas set idProcesoTempladora = " & ld_idProceso & " Where idFactura = " & ld_idFactura
        EjecutarQuerySinResultados(strQuery)

        ' This writes to the default instance of frmReporteVentasPeriodo. The row given to the
        ' constructor must exist there, or indexing fails.
        frmReporteVentasPeriodo.dgFacturas.Rows(ld_NumFila).Cells("Color").Value = ld_idColor
        frmReporteVentasPeriodo.dgFacturas.Rows(ld_NumFila).Cells("idProcesoTempladora").Value = ld_idProceso
        frmReporteVentasPeriodo.dgFacturas.Rows(ld_NumFila).Cells("ClaveProcesoTempladora").Value = ClaveProceso
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the Color of the process. If no row matches, ExecuteScalar gives Nothing, and CType
    ''' turns that into 0. A NULL color or any other error is caught and also yields 0.
    ''' </summary>
    Private Function fnDameColor(ByVal idProc As Integer) As Integer

        Using ConnLoc As New SqlClient.SqlConnection(StringConection)
            ConnLoc.Open()
            Using CmdLoc As SqlClient.SqlCommand = ConnLoc.CreateCommand()
                Dim strSQL As String = ""
                CmdLoc.Connection = ConnLoc
                Try
                    CmdLoc.CommandText = "Select Color From ProcesoTempladora Where idProcesoTempladora=@idProc"
                    CmdLoc.Parameters.AddWithValue("@idProc", idProc)
                    Return CType(CmdLoc.ExecuteScalar(), Integer)

                Catch ex As Exception
                    Return 0
                Finally
                    ' Finally runs after the Return value is computed but before control leaves,
                    ' so the connection is closed on both paths.
                    If ConnLoc.State = ConnectionState.Open Then ConnLoc.Close()
                End Try
            End Using
        End Using


    End Function
End Class
