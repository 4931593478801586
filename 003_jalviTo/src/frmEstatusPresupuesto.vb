' Lets the user assign a tempering process to one quotation and mirrors that choice into an
' already open report grid. The constructor stores the quotation id and the grid row index, load
' fills the process combo, and Accept writes the process to the Cotizaciones table, looks up the
' process color, then copies color, process id and status text into that same grid row before
' closing.
Imports ClassDatos
Imports System.Data.SqlClient


Public Class frmEstatusPresupuesto

    Dim ld_idCotiz As Integer
    Dim ld_NumFila As Integer

    Public Sub New(ByVal idCotiz As Integer, NumFila As Integer)
        ' This call is required by the Windows Form Designer.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()

        ' Both values are kept for Accept: the id selects the database row, and the row number
        ' selects the grid row to refresh.
        ld_idCotiz = idCotiz
        ld_NumFila = NumFila
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmBuscarRetencion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call FillProcesoTempladora(Me.cbProcesoTempladora)
    End Sub


    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        ' No selection makes SelectedValue Nothing, which CInt turns into 0.
        Dim lint_idProceso As Integer = CInt(cbProcesoTempladora.SelectedValue)
        Dim lint_Color As Integer = 0
        Dim lstr_Estatus As String = ""

        ' With no valid process the color stays 0 and the status stays empty, but the update below
        ' still runs and stores that id.
        If lint_idProceso > 0 Then
            lint_Color = fnDameColor(lint_idProceso)
            lstr_Estatus = cbProcesoTempladora.Text
        End If

        Call EjecutarQuerySinResultados("Update Cotizaciones set idProceso = " & lint_idProceso & " Where idCotizacion = " & ld_idCotiz)

        ' The row index was captured when this form opened, so it must still point at the same
        ' quotation in the report grid.
        frmReporteCotizacionesPeriodo.dgCotizaciones.Rows(ld_NumFila).Cells("Color").Value = lint_Color
        frmReporteCotizacionesPeriodo.dgCotizaciones.Rows(ld_NumFila).Cells("idProcesoTempladora").Value = lint_idProceso
        frmReporteCotizacionesPeriodo.dgCotizaciones.Rows(ld_NumFila).Cells("Estatus").Value = lstr_Estatus
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the Color of the given process; any query error, and a lookup with no matching row,
    ''' both yield 0.
    ''' </summary>
    Private Function fnDameColor(ByVal idProc As Integer) As Integer
        Using con As New SqlConnection(StringConection)
            con.Open()
            Using cmd As SqlCommand = con.CreateCommand()
                Dim sCad As String = ""
                Dim rstCuenta As Integer
                cmd.Connection = con
                Try
                    cmd.CommandText = "Select Color From ProcesoTempladora Where idProcesoTempladora=" & idProc
                    rstCuenta = CInt(cmd.ExecuteScalar)
                Catch ex As Exception
                    rstCuenta = 0
                Finally
                    If con.State = ConnectionState.Open Then con.Close()
                End Try
                Return rstCuenta
            End Using
        End Using
    End Function


End Class
