' Shows a company's timbre purchases and keeps the local EmpresaTimbres table in step with
' purchases recorded in a web database. Loading the form sets the company id, shows the available
' count and triggers btnBuscar. btnBuscar first copies unflagged web purchases for
' DatosEmpresa.idSYBERIA into EmpresaTimbres, then flags them on the web side, then reloads the
' grid. The grid query decrypts the stored counts. The methods share the DatosEmpresa values and
' the id held in txtidEmpresa.
Imports System.Data.SqlClient
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Text
Imports ClassDatos

Public Class frmEmpresaTimbres

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())
    Protected strTableNamePago As String = String.Empty
    Protected strOptTypePago As String = String.Empty
    Protected hsFieldsPago As New Dictionary(Of String, String())

    ''' <summary>
    ''' The shape and border are assigned before InitializeComponent builds the controls.
    ''' RoundRectShape(12) rounds the form corners with a radius of 12.
    ''' </summary>
    Public Sub New()
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmEmpresaTimbres_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' btnBuscar's query reads this text box for its WHERE clause, so it must be filled before
        ' PerformClick below.
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        ' The count comes from fnCantidadTimbresDisponibleWebService and is appended as text. It
        ' is fetched once, so it does not change after later searches.
        lblDisponibles.Text = "Timbres disponibles: " & fnCantidadTimbresDisponibleWebService()
        '// Cargar la tabla con datos
        Me.btnBuscar.PerformClick()

    End Sub



    ''' <summary>
    ''' Reads each web purchase for this idSYBERIA whose ActualizadoSyberia is 0 or NULL and inserts
    ''' one EmpresaTimbres row per purchase. For a purchase of 500, both Comprados and Disponibles
    ''' are stored as the encrypted text '500'. Vigencia and Aviso are 0 and AsignadosPor is empty.
    ''' </summary>
    Private Sub fnTraerNuevasCompras()

        Using cnWEB As New SqlConnection(StringConeccionIxdatoWEB)
            Try
                Using cmdSQL As New SqlCommand
                    With cmdSQL
                        .CommandType = CommandType.Text
                        .CommandText = "select FechaCompra, TotalTImbres, Referencia From SYBERIA_TimbresAsignacion " & _
                                        " where idSyberiaTimbres = @idSyberiaTimbres  and isnull(ActualizadoSyberia,0) =0 "
                        .Parameters.AddWithValue("@idSyberiaTimbres", DatosEmpresa.idSYBERIA)
                        .Connection = cnWEB
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            While dr.Read()
                                'todos estos datos se insertan en nuestro EMpresaTimbres
                                Dim totTimbres As Integer = dr("TotalTImbres")
                                ' Single quotes are doubled before the text goes into the SQL
                                ' literal, so a reference A'B is written as 'A''B'.
                                Dim refer As String = dr("Referencia")
                                ' The purchase date is read as a string and passed through
                                ' FechaISOconHora before it is placed between quotes in the
                                ' INSERT.
                                Dim fechaCompra As String = dr("fechaCompra")
                                Dim SQLInsert As String = "INSERT INTO EmpresaTimbres (idEmpresa,Comprados,Disponibles,Referencia," & _
                                                                "Vigencia, Aviso, AsignadosPor, FechaCompra) " & _
                                                                " VALUES  (" & DatosEmpresa.idEmpresa & ",ENCRYPTBYPASSPHRASE('CLAVE_ENCRIPTACION_PLACEHOLDER','" & totTimbres.ToString & "')," & _
                                                                "ENCRYPTBYPASSPHRASE('CLAVE_ENCRIPTACION_PLACEHOLDER','" & totTimbres.ToString & "')," & _
                                                              "'" & refer.Replace("'", "''") & "',0,0,'','" & FechaISOconHora(fechaCompra) & "')"
                                ' Each insert runs separately while the reader on cnWEB is still
                                ' open. An exception ends the loop and reaches the empty Catch, so
                                ' it is not passed to the caller.
                                EjecutarQuerySinResultados(SQLInsert)

                            End While
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                ' Runs whether or not reading or inserting failed.
                If cnWEB.State = ConnectionState.Open Then
                    cnWEB.Close()
                End If
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Sets ActualizadoSyberia=1 on the web rows so the next fnTraerNuevasCompras does not copy
    ''' them again. An error during the UPDATE is caught without being reported.
    ''' </summary>
    Private Sub ActualizarComprasWEB()

        Dim cnWEB As New SqlConnection(StringConeccionIxdatoWEB)
        Try

            ' A failure to open is outside the inner Try. It leaves the method after the outer
            ' Finally disposes the connection.
            cnWEB.Open()
            Using cmdSQL As SqlCommand = cnWEB.CreateCommand()
                Dim StrSQL As String = ""
                cmdSQL.Connection = cnWEB
                Try
                    cmdSQL.CommandText = "UPDATE SYBERIA_TimbresAsignacion SET ActualizadoSyberia=1 where idSyberiaTimbres = @idSyberiaTimbres " & _
                                          " and isnull(ActualizadoSyberia,0) =0 "
                    cmdSQL.Parameters.AddWithValue("@idSyberiaTimbres", DatosEmpresa.idSYBERIA)

                    cmdSQL.ExecuteNonQuery()

                Catch ex As Exception

                Finally
                    If cnWEB.State = ConnectionState.Open Then
                        cnWEB.Close()
                    End If
                End Try
            End Using

        Finally
            If cnWEB IsNot Nothing Then

                cnWEB.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        '' Traer todas las compras que se hicieron en la web y asignarselas a la empresa
        fnTraerNuevasCompras()
        ' Marking runs only after the copy, so purchases are inserted locally before they are
        ' flagged. The UPDATE uses the same filter as the SELECT in fnTraerNuevasCompras, so it
        ' flags every row still unflagged for this idSYBERIA when it runs.
        ActualizarComprasWEB()
        ' The grid reads from the local database through StringConection, not from the web
        ' connection used above.
        Using cn As New SqlConnection(StringConection)
            Try
                '// Cargar la tabla con datos
                Me.btnBuscar.Cursor = Cursors.WaitCursor

                Dim strSQL2 As New StringBuilder
                strSQL2.Append("Select ET.idEmpresaTimbre,ET.idEmpresa")
                ' DECRYPTBYPASSPHRASE reverses the encryption used by the INSERT. CONVERT to
                ' varchar(9) turns the bytes back into text, and isnull shows 0 when decryption
                ' yields NULL.
                strSQL2.Append(",isnull(CONVERT(varchar(9),DECRYPTBYPASSPHRASE('")
                strSQL2.Append("CLAVE_ENCRIPTACION_PLACEHOLDER")
                strSQL2.Append("',ET.Comprados)),0) as Comprados")
                strSQL2.Append(",isnull(CONVERT(varchar(9),DECRYPTBYPASSPHRASE('")
                strSQL2.Append("CLAVE_ENCRIPTACION_PLACEHOLDER")
                strSQL2.Append("',ET.Disponibles)),0) as Disponibles")
                strSQL2.Append(",ET.FechaCompra,ET.Referencia, ET.Aviso, isnull(ET.AsignadosPor,'') as AsignadosPor ")
                strSQL2.Append("FROM EmpresaTimbres ET, Empresa E ")
                strSQL2.Append("Where ET.idEmpresa = E.idEmpresa and ET.idEmpresa = ")
                ' The text box value is appended as-is, so it must hold a bare numeric id for the
                ' query to parse.
                strSQL2.Append(Me.txtidEmpresa.Text)
                strSQL2.Append(" ORDER BY ET.FechaCompra")

                Me.dgTimbres.DataSource = datos.LoadDataSet(strSQL2.ToString(), cn)
                ' Hidden columns stay in the data source; only Comprados, FechaCompra and
                ' Referencia remain visible.
                Me.dgTimbres.Columns("idEmpresa").Visible = False
                Me.dgTimbres.Columns("idEmpresaTimbre").Visible = False
                Me.dgTimbres.Columns("Disponibles").Visible = False
                Me.dgTimbres.Columns("Aviso").Visible = False
                Me.dgTimbres.Columns("AsignadosPor").Visible = False
                Me.dgTimbres.Columns("Referencia").Width = 150
                Me.dgTimbres.Columns("Aviso").Width = 50
                Me.dgTimbres.Columns("Comprados").Width = 80
                Me.dgTimbres.Columns("Disponibles").Width = 80
                Me.dgTimbres.Columns("FechaCompra").Width = 150
                ' Leaves no row selected after the reload.
                Me.dgTimbres.ClearSelection()
                strSQL2 = Nothing
            Catch exp As Exception
                datos.ShowErrorMessage(exp.Message, DatosEmpresa.Nombre)
            Finally
                ' Always resets to the Hand cursor, even after an error.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

        ' Lies outside the Try, so the title is set even when the grid load failed.
        Me.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)

    End Sub

    Private Sub btnMovimientos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMovimientos.Click
        ' ShowDialog blocks until the movements window closes. The grid here is not reloaded
        ' afterwards.
        Dim frmconfig As New frmMovimientosTimbres
        frmconfig.StartPosition = FormStartPosition.CenterScreen
        frmconfig.ShowDialog()
    End Sub

    ''' <summary>
    ''' Process.Start with a URL string opens it in the default browser. Purchases made there appear
    ''' here only after the next Buscar.
    ''' </summary>
    Private Sub lnkComprar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkComprar.LinkClicked
        ' The shop link carries this company's idSYBERIA.
        System.Diagnostics.Process.Start("http://www.tienda-timbres.example/compras/comprarTImbres.aspx?idSyberia=" & DatosEmpresa.idSYBERIA)

    End Sub
End Class
