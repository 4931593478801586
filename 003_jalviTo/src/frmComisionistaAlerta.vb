' Shows a commission agent's monthly goal next to the amount accumulated this month, and a goal
' prorated to today, with a matching message and picture. On load it reads the agent's name, goal
' and payment percentage from the Comisionista table. It then gets the month's total from a
' database function and derives differences and percentages. Values pass between steps as
' formatted label text that is parsed back with CDbl. The load order therefore matters: the daily
' figures read lblAcumulado, and the message reads lblPorcientoDia.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports Telerik.WinControls

Public Class frmComisionistaAlerta

    ''' <summary>
    ''' Key of the agent whose data is shown; set only by the constructor.
    ''' </summary>
    Dim ld_idComisionista As Integer
    ''' <summary>
    ''' Filled by TraeDatosComisionista; if no row matches or the query fails, these keep their
    ''' defaults (Nothing and 0).
    ''' </summary>
    Private ld_Nombre As String
    Private ld_Meta As Double
    Private ld_PorcientoPagoComisiones As Double



#Region " Campos "
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())
#End Region

    Public Sub New(ByVal idComisionista As Integer)
        ' El Diseñador requiere esta llamada.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_idComisionista = idComisionista

    End Sub

    ''' <summary>
    ''' If several rows match, each Read overwrites the fields, so the last row wins. Errors are
    ''' only shown to the user, and loading continues with the current field values.
    ''' </summary>
    Private Sub TraeDatosComisionista()

        Using cnSQl As New SqlConnection(StringConection)
            Try


                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        ' A timeout of 0 makes the command wait without limit.
                        .CommandTimeout = 0
                        .CommandText = "Select Nombre, isnull(Meta,0) as Meta, isnull(PorcientoPagoComisiones, 0) as PorcientoPagoComisiones From Comisionista Where idComisionista = @idComisionista"
                        .Parameters.AddWithValue("@idComisionista", ld_idComisionista)

                        .Connection = cnSQl
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader

                            Do While dr.Read
                                ld_Nombre = dr("Nombre")
                                ld_Meta = dr("Meta")
                                ld_PorcientoPagoComisiones = dr("PorcientoPagoComisiones")
                            Loop
                        End Using
                    End With

                End Using
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally

                If cnSQl.State = ConnectionState.Open Then
                    cnSQl.Close()
                End If

            End Try
        End Using
    End Sub


    ''' <summary>
    ''' Each step reads labels written by the step before it, so this order must be kept.
    ''' </summary>
    Private Sub frmObraDocumentos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TraeDatosComisionista()
        Me.lblDescripción.Text = "METAS del Comisionista: "
        Me.lblNombre.Text = ld_Nombre
        Me.lblMeta.Text = Format(ld_Meta, "c")
        BuscarAlCargarMensual()
        CalcularMetaAlDia()
        fnMensaje()

    End Sub

    Private Sub CalcularMetaAlDia()

        Dim date1 As DateTime
        date1 = New Date(Date.Now.Year, Date.Now.Month, 1)
        ' Moving to the first of next month and back one day gives the month's length, e.g. 30 for
        ' a 30-day month.
        Dim days = date1.AddMonths(1).AddDays(-1).Day
        ' The monthly goal is spread evenly over the days; a goal of 3000 in a 30-day month gives
        ' 1000 on day 10.
        Me.lblMetaDia.Text = Format(CDbl(lblMeta.Text) / days * Now.Day, "c")

        Me.lblAcumuladoDia.Text = lblAcumulado.Text

        ' Accumulated minus prorated goal: a negative result means the agent is behind.
        Me.lblDiferenciaDia.Text = Format((((CDbl(lblMetaDia.Text) - CDbl(lblAcumuladoDia.Text)) * -1)), "c")
        If CDbl(lblMetaDia.Text) <> 0 Then
            ' The "P" format scales the ratio by 100, so 800 of 1000 shows as 80 percent.
            Me.lblPorcientoDia.Text = (CDbl(lblAcumuladoDia.Text) / CDbl(lblMetaDia.Text)).ToString("P")
        Else
            Me.lblPorcientoDia.Text = (0.0).ToString("P")
        End If

        If CDbl(lblDiferenciaDia.Text) < 0 Then
            Me.lblDiferenciaDia.BackColor = Panel5.BackColor
            Me.lblDiferenciaDia.ForeColor = Color.Red
        Else
            Me.lblDiferenciaDia.BackColor = Panel5.BackColor
            Me.lblDiferenciaDia.ForeColor = Color.Black
        End If

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub ActualizaValoresMensual()

        ' Same calculation as the daily one, but against the whole monthly goal.
        Me.lblDiferencia.Text = Format((((CDbl(lblMeta.Text) - CDbl(lblAcumulado.Text)) * -1)), "c")
        If CDbl(lblMeta.Text) <> 0 Then
            Me.lblPorciento.Text = (CDbl(lblAcumulado.Text) / CDbl(lblMeta.Text)).ToString("P")
        Else
            Me.lblPorciento.Text = (0.0).ToString("P")
        End If

        If CDbl(lblDiferencia.Text) < 0 Then
            Me.lblDiferencia.BackColor = Panel5.BackColor
            Me.lblDiferencia.ForeColor = Color.Red
        Else
            Me.lblDiferencia.BackColor = Panel5.BackColor
            Me.lblDiferencia.ForeColor = Color.Black
        End If

    End Sub

    Private Sub BuscarAlCargarMensual()

        Using cnSQl As New SqlConnection(StringConection)
            ' Open is outside the Try, so a failure to connect is not handled by the Catch below.
            cnSQl.Open()

            Try

                Using cmd As New System.Data.SqlClient.SqlCommand()

                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT dbo.fnComisionesAcumuladoMes(@idComisionista,@Mes, @Anno)  "

                        .Parameters.AddWithValue("@idComisionista", ld_idComisionista)
                        .Parameters.AddWithValue("@Mes", Month(Now))
                        .Parameters.AddWithValue("@Anno", Year(Now))
                        .Connection = cnSQl
                        ' The scalar is formatted as currency so the later steps can parse it back
                        ' from the label.
                        Me.lblAcumulado.Text = Format(.ExecuteScalar(), "c")

                    End With
                End Using

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If cnSQl.State = ConnectionState.Open Then
                    cnSQl.Close()
                End If
            End Try
        End Using

        ' Runs even after a failed query, using whatever lblAcumulado holds.
        ActualizaValoresMensual()
    End Sub

    Private Sub fnMensaje()

        Me.lblMensaje.Text = ""

        ' Removing "%" leaves the 0–100 scale produced by the "P" format. This is the same scale
        ' used for ld_PorcientoPagoComisiones. Branches are tested in order: the goal is met, then
        ' above the payment threshold, then exactly zero, then anything else.
        If CDbl(Me.lblPorcientoDia.Text.Replace("%", "")) >= 100 Then
            Me.lblMensaje.Text = "Lo lograste!!! Has cumplido el 100% de tu meta. FELICIDADES!!! "
            Me.PictureBox1.Image = My.Resources.Excelente_FN

        ElseIf CDbl(Me.lblPorcientoDia.Text.Replace("%", "")) > ld_PorcientoPagoComisiones Then
            Me.lblMensaje.Text = "Estás muy cerca de lograr tu meta, continúa por el mismo camino. TU PUEDES LOGRARLO!!"
            Me.PictureBox1.Image = My.Resources.Bien_FN
        ElseIf CDbl(Me.lblPorcientoDia.Text.Replace("%", "")) = 0 Then
            Me.lblMensaje.Text = "Vamos!! Tu tiempo se agota. DESPIERTA!! "
            Me.PictureBox1.Image = My.Resources.MuyMal
        Else
            Me.lblMensaje.Text = "Aún estás muy por debajo de tu meta, pero no te desanimes. TU PUEDES LOGRARLO!!!"
            Me.PictureBox1.Image = My.Resources.Mal_FN
        End If

    End Sub

End Class
