' Lets the user pick a new status for one purchase order, saves it to the Pedidos table, and
' copies the change into one row of the report grid on frmReporteOrdenesCompraPeriodo. The
' constructor keeps the order id and row index, Load fills the status combo box, and Aceptar
' updates the database, looks up the status colour, sets the grid cells and closes.
Imports System.Data.SqlClient
Public Class frmEstatusOrdenCompra
    Private ld_idPedido As Integer
    ''' <summary>
    ''' Index of the row in dgOrdenesCompra that Aceptar overwrites.
    ''' </summary>
    Private ld_NumFila As Integer

    Public Sub New(ByVal idPedido As Integer, ByVal NumFila As Integer)

        ' This call is required by the Windows Form Designer.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        ld_idPedido = idPedido
        ld_NumFila = NumFila
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmBuscarRetencion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillProcesoTempladora(cbProcesoTempladora)
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim ldIdProcesoTempladora As Integer = Me.cbProcesoTempladora.SelectedValue
        Dim lnColor As Integer = 0
        Dim lcDescrip As String = ""
        ' A selection of 0 or less keeps colour 0 and an empty description, but the UPDATE below
        ' still writes that value as idEstatus.
        If ldIdProcesoTempladora > 0 Then
            lnColor = fnDameColor(ldIdProcesoTempladora)
            lcDescrip = cbProcesoTempladora.Text
        End If
        EjecutarQuerySinResultados("Update Pedidos set idEstatus = " & ldIdProcesoTempladora & " Where idPedido = " & ld_idPedido)
        ' Writes through the report form's default instance, setting the Color, idEstatus and
        ' Estatus cells of the stored row.
        frmReporteOrdenesCompraPeriodo.dgOrdenesCompra.Rows(ld_NumFila).Cells("Color").Value = lnColor
        frmReporteOrdenesCompraPeriodo.dgOrdenesCompra.Rows(ld_NumFila).Cells("idEstatus").Value = ldIdProcesoTempladora
        frmReporteOrdenesCompraPeriodo.dgOrdenesCompra.Rows(ld_NumFila).Cells("Estatus").Value = lcDescrip
        Me.Close()
    End Sub

    Private Function fnDameColor(ByVal idProc As Integer) As Integer
        Using acceso As New SqlConnection(StringConection)
            acceso.Open()
            Using comando As SqlCommand = acceso.CreateCommand
                Dim codigoError As System.String = String.Empty

                comando.Connection = acceso
                Try
                    comando.CommandText = "Select Color From ProcesoTempladora Where idProcesoTempladora=" & idProc
                    ' The scalar result converts implicitly to Integer, and any exception returns
                    ' 0.
                    Return comando.ExecuteScalar()
                Catch ex As Exception
                    Return 0
                Finally
                    If acceso.State = ConnectionState.Open Then
                        acceso.Close()
                    End If
                End Try
            End Using
        End Using

    End Function

End Class
