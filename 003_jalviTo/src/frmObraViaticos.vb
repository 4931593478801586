' Shows the per-diem (viáticos) records of one obra in a grid, with their total and a print
' option. The constructor stores the obra id and header text, and Load reads them to set the panel
' caption and fill the grid. Buscar runs the SPViaticosObra stored procedure, binds the result and
' formats its columns. ActualizaTotal then sums the Importe column of whatever rows the grid
' holds. Printing passes the same obra id to a modal report form.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Text
Imports System.Data.SqlClient
Imports ClassDatos.datos

Public Class frmObraViaticos
    ''' <summary>
    ''' Both values are set only in the constructor; ld_idObra feeds the query and the print form.
    ''' </summary>
    Dim ld_idObra, ld_Encabezado As String
#Region "Constructor"
    Public Sub New(ByVal vidObra As String, ByVal Encabezado As String)
        MyBase.New()
        Me.Shape = New RoundRectShape(12)
        ld_idObra = vidObra
        ld_Encabezado = Encabezado
        Me.InitializeComponent()
    End Sub
#End Region

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        'Cerrar la ventana 
        Me.Close()
    End Sub

    ''' <summary>
    ''' The caption and grid must be filled before the total, because ActualizaTotal reads the grid
    ''' rows.
    ''' </summary>
    Private Sub frmViaticoComprobacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RadPanelBarGroupElement3.Caption = "Viáticos de " + Me.ld_Encabezado
        Call Buscar()
        Call ActualizaTotal()
    End Sub

    Private Sub Buscar()

        '*********************************************************************************************************
        'Crear Conexión a la base de datos
        Using cnSQL As New SqlClient.SqlConnection(StringConection)

            Try

                'Enviar consulta al proveedor
                'conectar a la base de datos y añadir información al grid
                Dim Consulta As New System.Text.StringBuilder
                Consulta.Append("EXEC SPViaticosObra ")
                Consulta.Append("@idObra = '")
                ' Single quotes are doubled so the id stays inside the SQL string literal; for
                ' example O'B is sent as 'O''B'.
                Consulta.Append(Replace(Me.ld_idObra, "'", "''")).Append("' ")
                ' The column names used below must exist in the procedure's result; if one is
                ' missing, the lookup returns Nothing and the exception is reported by the Catch.
                Me.dgViaticoComprobacion.DataSource = LoadDataSet(Consulta.ToString, cnSQL)
                Me.dgViaticoComprobacion.Columns("TipoViatico").HeaderText = "Tipo"
                Me.dgViaticoComprobacion.Columns("NumeroDocumento").HeaderText = "Num. Doc."
                Me.dgViaticoComprobacion.Columns("idViatico").Visible = False
                Me.dgViaticoComprobacion.Columns("idObra").Visible = False
                Me.dgViaticoComprobacion.Columns("Obra").Visible = False
                Me.dgViaticoComprobacion.Columns("idViaticoComprobacion").Visible = False
                Me.dgViaticoComprobacion.Columns("idTipoViatico").Visible = False
                Me.dgViaticoComprobacion.Columns("Empleado").Width = 250
                Me.dgViaticoComprobacion.Columns("TipoViatico").Width = 150
                Me.dgViaticoComprobacion.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Me.dgViaticoComprobacion.Columns("Importe").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgViaticoComprobacion.Columns("Importe").DefaultCellStyle.Format = "c"
                Me.dgViaticoComprobacion.ClearSelection()
                Consulta = Nothing
            Catch ex As Exception
                'Mostrar mensaje del error
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
        ' Runs even after a failed load; an empty grid gives a total of 0.
        Call ActualizaTotal()
    End Sub

    Private Sub ActualizaTotal()
        Dim Total As Double = 0
        Dim i As Integer
        For i = 0 To Me.dgViaticoComprobacion.Rows.Count - 1
            ' For example, rows with Importe 100.5 and 200 give 300.5, which is shown in the
            ' current culture's currency format.
            Total = Total + CDbl(Me.dgViaticoComprobacion.Rows(i).Cells("Importe").Value())
        Next

        Me.txtTotal.Text = Format(Total, "c")
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim frm As New frmImprimirViaticoObra(Me.ld_idObra)
        frm.StartPosition = FormStartPosition.CenterScreen
        ' ShowDialog blocks until the report form closes, so disposing it afterwards is safe.
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub
End Class
