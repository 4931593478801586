' A time-clock form that shows the current user's four punches for today and records a new punch
' when one of its buttons is clicked. On load, each punch type is read from the checador table for
' the date in the clock label, and buttons are disabled to match. A click refreshes the label,
' checks for an existing punch of that type on that date, inserts one if there is none, and then
' closes the form. Both queries parse their date back from the label, so its text must stay in the
' dd/MM/yyyy HH:mm:ss format.
Imports ClassDatos

Public Class frmChecador

    Public Sub New()

        ' The Telerik shape gives the form rounded corners, with a gray 2-pixel border.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2


        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    Private Sub frmChecador_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblUsuario.Text = UsuarioNombre
        lblReloj.Text = Format(Now, "dd/MM/yyyy HH:mm:ss")

        lblEntradaOficina.Text = fnTraeChecada("EO")
        lblSalidaComida.Text = fnTraeChecada("SC")
        lblEntradaComida.Text = fnTraeChecada("EC")
        lblSalidaOficina.Text = fnTraeChecada("SO")

        ' The rules only ever disable buttons. With no office entry, every later button is off.
        ' With no lunch-out, lunch-in is off. For example, if entry and lunch-out are recorded,
        ' lunch-in and office exit stay enabled.
        If lblEntradaOficina.Text <> "" Then
            btnEntradaOficina.Enabled = False
        Else
            btnSalidaComer.Enabled = False
            btnEnradaComida.Enabled = False
            btnSalidaOficina.Enabled = False
        End If

        If lblSalidaComida.Text <> "" Then
            btnSalidaComer.Enabled = False
        Else
            btnEnradaComida.Enabled = False

        End If

        If lblEntradaComida.Text <> "" Then
            btnEnradaComida.Enabled = False
        End If
        If lblSalidaOficina.Text <> "" Then
            btnSalidaOficina.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' It ticks every second from construction onward, so the label always holds the current time
    ''' whenever a query parses it.
    ''' </summary>
    Private WithEvents Timer1 As New System.Windows.Forms.Timer With {.Interval = 1000, .Enabled = True}
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblReloj.Text = Format(Now, "dd/MM/yyyy HH:mm:ss")
    End Sub
    ''' <summary>
    ''' Returns the stored Fecha for this user and operation code on the label's date. Style 103
    ''' compares dates only, so the time of day is ignored. On an error, a message is shown and the
    ''' empty default is returned.
    ''' </summary>
    Private Function fnTraeChecada(Operacion As String) As String
        fnTraeChecada = ""
        Using MyConnection As New SqlClient.SqlConnection(StringConection)
            MyConnection.Open()
            Using Cm As SqlClient.SqlCommand = MyConnection.CreateCommand
                Cm.Connection = MyConnection
                Try
                    Cm.CommandText = "select isNull(Fecha,'') from checador where " &
                                     "idUsuario = @idUsuario And " &
                                     "tipooperacion = @Operacion and " &
                                     "convert(VARCHAR(10),Fecha,103) = CONVERT(VARCHAR(10), @Fecha, 103)"
                    Cm.Parameters.AddWithValue("@idUsuario", idUsuario)
                    Cm.Parameters.AddWithValue("@Operacion", Operacion)
                    Cm.Parameters.AddWithValue("@Fecha", Date.ParseExact(lblReloj.Text, "dd/MM/yyyy HH:mm:ss", Globalization.CultureInfo.CurrentCulture))
                    fnTraeChecada = Cm.ExecuteScalar
                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

                Finally
                    If MyConnection.State = ConnectionState.Open Then MyConnection.Close()
                End Try
                Return fnTraeChecada
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Reports whether a punch of this type already exists today. Errors are rethrown, so btnClick
    ''' shows them and skips the insert.
    ''' </summary>
    Private Function fnCheco(Operacion As String) As Boolean
        fnCheco = False
        Using MyConnection As New SqlClient.SqlConnection(StringConection)
            Dim n As Integer
            MyConnection.Open()
            Using Cm As SqlClient.SqlCommand = MyConnection.CreateCommand
                Cm.Connection = MyConnection
                Try
                    Cm.CommandText = "select count(0) from checador where " &
                                     "idUsuario = @idUsuario And " &
                                     "tipooperacion = @Operacion and " &
                                     "convert(VARCHAR(10),Fecha,103) = CONVERT(VARCHAR(10), @Fecha, 103)"
                    Cm.Parameters.AddWithValue("@idUsuario", idUsuario)
                    Cm.Parameters.AddWithValue("@Operacion", Operacion)
                    Cm.Parameters.AddWithValue("@Fecha", Date.ParseExact(lblReloj.Text, "dd/MM/yyyy HH:mm:ss", Globalization.CultureInfo.CurrentCulture))
                    n = Cm.ExecuteScalar
                Catch ex As Exception
                    Throw

                Finally
                    If MyConnection.State = ConnectionState.Open Then MyConnection.Close()
                End Try
                Return n > 0
            End Using

        End Using
    End Function

    ''' <summary>
    ''' Each button's Tag carries its operation code, the same codes Load queries. Its Text names
    ''' the punch in the duplicate message.
    ''' </summary>
    Private Sub btnClick(sender As Object, e As EventArgs) Handles btnSalidaComer.Click, btnEnradaComida.Click, btnSalidaOficina.Click, btnEntradaOficina.Click
        ' Refreshing the label first means the duplicate check and the inserted timestamp both use
        ' the click time.
        lblReloj.Text = Format(Now, "dd/MM/yyyy HH:mm:ss")
        Dim btn As Telerik.WinControls.UI.RadButton = sender
        Dim Operacion As String
        Dim msjOperacion As String
        Operacion = btn.Tag
        msjOperacion = btn.Text
        Try
            If Not fnCheco(Operacion) Then
                EjecutarQuerySinResultados("INSERT INTO Checador (idUsuario, fecha, TipoOperacion) VALUES (" & idUsuario & ",'" & FechaISOconHora(lblReloj.Text) & "','" & Operacion & "')")
            Else
                datos.ShowErrorMessage("Ya checó " & msjOperacion & " el día de hoy.", DatosEmpresa.Nombre)
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
        ' The form closes whether the punch was saved, refused as a duplicate, or failed.
        Me.Close()
    End Sub
End Class
