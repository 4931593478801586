' Lists restaurant accounts whose Estatus is 'P', joined to their table names, and lets the user
' set the chosen one back to Estatus 'A'. On load, fnTraerCuentasCerradas fills the grid dgOrigen,
' and btnGuardar_Click then reads the idCuenta of the grid's current row to run the update. The
' hidden id columns carry the keys between these two steps.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Text

Public Class frmreAbrirMesa
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Applies a rounded shape with a 12-pixel corner radius and a gray 2-pixel border, then builds
    ''' the designer controls.
    ''' </summary>
    Public Sub New()

        ' Forma y borde del formulario.
        With Me
            .Shape = New Telerik.WinControls.RoundRectShape(12)
            .BorderColor = Color.Gray
            .BorderWidth = 2
        End With

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub

    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmCambiarMesa_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills the grid each time the form opens.
        fnTraerCuentasCerradas()
    End Sub

    ''' <summary>
    ''' The column names used below must match the names and aliases in the SELECT. On any error the
    ''' message is shown and the grid keeps whatever it already had.
    ''' </summary>
    Public Sub fnTraerCuentasCerradas()
        Using conexion As New SqlConnection(StringConection)
            Try
                Dim str As New StringBuilder
                str.Append("Select RC.idCuenta,RC.idMesa, RM.Nombre as Mesa, RC.NumeroCuenta, RC.Fecha, RC.Total, RC.Observaciones ")
                str.Append("from RestaurantCuenta RC, RestaurantMesas RM ")
                str.Append("Where RC.idMesa = RM.idMesa and RC.Estatus='P'")

                dgOrigen.DataSource = LoadDataSet(str.ToString, conexion)

                ' The id columns are only hidden, so btnGuardar_Click can still read idCuenta from
                ' the cells.
                dgOrigen.Columns("idCuenta").Visible = False
                dgOrigen.Columns("idMesa").Visible = False
                dgOrigen.Columns("NumeroCuenta").Width = 100
                dgOrigen.Columns("Observaciones").Width = 200
                dgOrigen.Columns("NumeroCuenta").HeaderText = "Cuenta No."
                ' "d" shows the short date and "c" shows currency, both in the current culture.
                dgOrigen.Columns("Fecha").DefaultCellStyle.Format = "d"
                dgOrigen.Columns("Total").DefaultCellStyle.Format = "c"
                dgOrigen.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgOrigen.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight

                ' No row starts out highlighted.
                dgOrigen.ClearSelection()

                str = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Dim idMesa As Integer = 0
        ' Without a current row, an error is shown and the form stays open.
        If Not dgOrigen.CurrentRow Is Nothing Then
            idMesa = dgOrigen.Rows(dgOrigen.CurrentRow.Index).Cells("idMesa").Value
            If MessageBox.Show("Seguro quiere reabrir esta cuenta? ", "Comandero.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Using conexion As New SqlConnection(StringConection)
                    conexion.Open()
                    Using cmd As SqlCommand = conexion.CreateCommand()
                        cmd.Connection = conexion
                        Try
                            With cmd
                                .CommandType = CommandType.Text

                                ' Reopens only the selected 'P' account, since the filter is by
                                ' idCuenta.
                                .CommandText = "UPDATE RestaurantCuenta Set Estatus='A' Where idCuenta=@idCuenta and Estatus='P'"
                                .Parameters.AddWithValue("@idCuenta", dgOrigen.Rows(dgOrigen.CurrentRow.Index).Cells("idCuenta").Value)
                                .ExecuteNonQuery()

                            End With
                        Catch ex As Exception
                            ' The form still closes after an error.
                            MessageBox.Show(ex.Message, DatosEmpresa.Nombre)
                        Finally
                            If conexion.State = ConnectionState.Open Then
                                conexion.Close()
                            End If
                        End Try
                    End Using
                End Using
            End If
        Else
            ShowErrorMessage("Seleccione mesa.", DatosEmpresa.Nombre)
            Return
        End If
        ' Runs after a Yes or a No answer.
        Me.Close()
    End Sub
End Class
