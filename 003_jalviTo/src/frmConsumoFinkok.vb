' Lists each active client's stamp purchases against consumption, colors the rows by observation
' category, and imports monthly consumption CSV files into the same grid for saving.
' btnBuscar_Click binds the grid to a grouped SQL query, then fills Porciento and each row color
' on the client side. DameColorFila runs one query per call; the search, the header-click handler
' and the details handler all call it for each row they recolor. The two CSV importers add rows
' directly to dgConsumoPAC. btnGuardar_Click reads those rows through the designer columns clAnno,
' clMes, clRFC and clTotal and inserts them in one transaction.
Imports System.Data.SqlClient
Imports System.io
Imports Telerik.WinControls.UI
Imports ClassDatos

Public Class frmConsumoFinkok
    Inherits ShapedForm

    ''' <summary>
    ''' Sets the rounded shape and border before InitializeComponent runs, so the designer code
    ''' builds on the already shaped form.
    ''' </summary>
    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using conn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                ' Totals FD.Cantidad per client for the product ids listed in the WHERE clause.
                ' Diferencia is that total minus the database consumption: with Compras 500 and
                ' Consumo 320 it is 180. Porciento and Deuda come back as 0 placeholders, and
                ' Porciento is filled in after binding.
                Dim cmdME As New System.Text.StringBuilder
                cmdME.Append("select C.idcliente, C.RFC, C.Nombre, sum(FD.Cantidad) as Compras,  ")
                cmdME.Append("dbo.fnConsumoFinkok(C.RFC) as Consumo, ")
                cmdME.Append("sum(FD.Cantidad)-dbo.fnConsumoFinkok(C.RFC) as Diferencia, ")
                cmdME.Append("0 as Porciento, ")
                cmdME.Append("C.Telefonos, C.email as Correo, isnull(CM1.Nombre,'') as Comisionista1, isnull(CM2.Nombre,'') as Comisionista2, ")
                ' Clients with no recorded consumption get the literal '01/2010' instead of NULL.
                cmdME.Append("isnull(dbo.fnUltimoConsumoFinkok(C.RFC),'01/2010')  as UltimoConsumo, 0 as Deuda, ")
                cmdME.Append("isnull(C.SistemaWeb,0) as Web, isnull(C.SistemaEscritorio,0) as Escritorio  ")
                cmdME.Append("from FacturasDetalle FD with (NOLOCK)  ")
                cmdME.Append("Inner join Facturas F  with (NOLOCK) on F.idFactura = FD.idFactura  ")
                cmdME.Append("inner join Cliente C  with (NOLOCK) on C.idCliente = F.idCliente  ")
                cmdME.Append("left outer join Comisionista CM1  with (NOLOCK) on C.idComisionista = CM1.idComisionista  ")
                cmdME.Append("left outer join Comisionista CM2  with (NOLOCK) on C.idComisionista2 = CM2.idComisionista  ")
                cmdME.Append("Where FD.idProducto in (858,847,556,1130,424,575,2539) and  ")
                ' A combo value of 0 turns its filter off, because the "or value = 0" branch is
                ' then true for every client; the same rule holds for the second commission agent
                ' on the next line.
                cmdME.Append("(isnull(C.idComisionista,0) = " & cbComisionista.SelectedValue & " or " & cbComisionista.SelectedValue & " =0) and  ")
                cmdME.Append("(isnull(C.idComisionista2,0) = " & cbComisionista2.SelectedValue & " or " & cbComisionista2.SelectedValue & " =0) and  ")
                cmdME.Append("F.Estatus ='A' and C.Estatus='A' ")
                ' The RFC filter applies only when more than one character has been typed. Quotes
                ' are doubled so the value stays inside the SQL literal.
                If txtRFC.Text.Length > 1 Then
                    cmdME.Append(" and C.RFC ='" & txtRFC.Text.Replace("'", "''") & "'")
                End If

                ' Every selected column that is not aggregated is in the GROUP BY, so each client
                ' yields exactly one row.
                cmdME.Append(" Group by C.idCliente, C.RFC, C.Nombre,  C.Telefonos, C.email, CM1.Nombre, CM2.Nombre,C.SistemaWeb, C.SistemaEscritorio  ")
                dgConsumoPAC.DataSource = LoadDataSet(cmdME.ToString, conn)

                ' These column lookups use the query's aliases, so renaming an alias in the SQL
                ' text means changing the matching name here too.
                dgConsumoPAC.Columns("UltimoConsumo").HeaderText = "Ultimo"
                dgConsumoPAC.Columns("Web").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgConsumoPAC.Columns("Escritorio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgConsumoPAC.Columns("UltimoConsumo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgConsumoPAC.Columns("Porciento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgConsumoPAC.Columns("Compras").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgConsumoPAC.Columns("Diferencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgConsumoPAC.Columns("Consumo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgConsumoPAC.Columns("Deuda").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgConsumoPAC.Columns("UltimoConsumo").DefaultCellStyle.Format = "#,0#"
                dgConsumoPAC.Columns("Porciento").DefaultCellStyle.Format = "#,0#"
                dgConsumoPAC.Columns("Compras").DefaultCellStyle.Format = "#,0#"
                dgConsumoPAC.Columns("Diferencia").DefaultCellStyle.Format = "#,0#"
                dgConsumoPAC.Columns("Consumo").DefaultCellStyle.Format = "#,0#"
                dgConsumoPAC.Columns("Deuda").DefaultCellStyle.Format = "c"

                ' idCliente is hidden but still read by the row coloring and by the details
                ' handler.
                dgConsumoPAC.Columns("idCliente").Visible = False
                dgConsumoPAC.Columns("Web").Width = 70
                dgConsumoPAC.Columns("Escritorio").Width = 70
                dgConsumoPAC.Columns("UltimoConsumo").Width = 70
                dgConsumoPAC.Columns("Porciento").Width = 70
                dgConsumoPAC.Columns("Diferencia").Width = 70
                dgConsumoPAC.Columns("Consumo").Width = 70
                dgConsumoPAC.Columns("Compras").Width = 70
                dgConsumoPAC.Columns("Deuda").Width = 70

                dgConsumoPAC.ClearSelection()

            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
        ' Runs after the connection is disposed, since DameColorFila opens its own connection.
        ' Porciento is Consumo times 100 over Compras: 150 consumed of 200 bought gives 75.
        Dim row As DataGridViewRow
        For Each row In dgConsumoPAC.Rows
            Dim porciento As Double
            porciento = (CDbl(row.Cells("Consumo").Value) * 100) / CDbl(row.Cells("Compras").Value)
            row.Cells("Porciento").Value = porciento
            row.DefaultCellStyle.BackColor = DameColorFila(row.Cells("idCliente").Value)
        Next


    End Sub

    ''' <summary>
    ''' Gives the row color from the client's newest observation in categories 21, 22 or 23, which
    ''' are chosen by highest idClienteObservaciones. With no such observation, ExecuteScalar
    ''' returns Nothing and CInt yields 0, so the row is white. Any error also leaves categ at 0 and
    ''' gives white.
    ''' </summary>
    Private Function DameColorFila(idcli As String) As Color
        Dim categ As Integer = 0
        Using con As New SqlConnection(StringConection)
            con.Open()
            Using cmm2 As SqlCommand = con.CreateCommand
                Dim existe As String = ""
                cmm2.Connection = con
                Try
                    cmm2.CommandText = "SELECT TOP 1 idCategoriaClienteObservaciones FROM ClienteObservaciones WHERE idCliente = @idcli and idCategoriaClienteObservaciones IN (21,22,23) ORDER BY idClienteObservaciones DESC"
                    cmm2.Parameters.AddWithValue("@idcli", idcli)
                    categ = CInt(cmm2.ExecuteScalar)

                Catch exs As Exception
                Finally
                    If con.State = ConnectionState.Open Then
                        con.Close()
                    End If
                End Try
            End Using
        End Using
        ' For example, a newest category of 22 makes the row yellow.
        If categ = 21 Then
            Return Color.FromName("red")
        ElseIf categ = 22 Then
            Return Color.FromName("yellow")
        ElseIf categ = 23 Then
            Return Color.FromName("green")
        Else
            Return Color.FromName("white")
        End If

    End Function

    ''' <summary>
    ''' Loads a single CSV whose comma-separated fields are added as one grid row, in the grid's
    ''' column order. If the dialog is cancelled, oDir stays empty, File.Exists is false and the
    ''' not-found message is shown.
    ''' </summary>
    Private Sub btnImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportar.Click

        Dim oDir As String = ""
        Dim objOpenFileDialog As New OpenFileDialog

        With objOpenFileDialog
            .Title = "Seleccionar archivos"
            .Filter = "CSV files (*.csv)|*.CSV"
            .Multiselect = False
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                oDir = .FileName
            End If

        End With
        Dim line As String = ""

        If System.IO.File.Exists(oDir) Then
            Using objReader As New StreamReader(oDir)

            Do While objReader.Peek() <> -1
                line = objReader.ReadLine
                Dim Str() As String = Split(line, ",")
                ' Each line needs at least three fields. A line whose third field is "rfc" is
                ' taken as the header and skipped.
                If Str(2) <> "rfc" Then
                    dgConsumoPAC.Rows.Add(Str)

                End If

            Loop
            End Using
        Else
            MsgBox("File Does Not Exist")
        End If

    End Sub

    ''' <summary>
    ''' Inserts one ConsumoFinkok row per grid row inside a single transaction, so one bad row rolls
    ''' back every insert.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click


        Using conn As New SqlConnection(StringConection)
            conn.Open()

            Using comm As SqlCommand = conn.CreateCommand
                Dim myTrans As SqlTransaction
                myTrans = conn.BeginTransaction()
                comm.Connection = conn
                comm.Transaction = myTrans
                comm.CommandType = CommandType.Text
                Try
                    Dim Total, an, m, r As Integer
                    Dim rfc As String
                    ' Each cell is trimmed and converted with CInt, so non-numeric year, month or
                    ' total text throws and triggers the rollback.
                    For r = 0 To dgConsumoPAC.Rows.Count - 1

                        an = CInt(dgConsumoPAC.Rows(r).Cells("clAnno").Value.ToString.Trim)
                        m = CInt(dgConsumoPAC.Rows(r).Cells("clMes").Value.ToString.Trim)
                        rfc = dgConsumoPAC.Rows(r).Cells("clRFC").Value.ToString.Trim()
                        Total = CInt(dgConsumoPAC.Rows(r).Cells("clTotal").Value.ToString.Trim)

                        ' Reuses one command for every row. Parameters.Clear stops @rfc being
                        ' added twice on the second pass.
                        comm.CommandText = "INSERT INTO ConsumoFinkok (RFC ,Cantidad ,Mes ,Anno) VALUES (@rfc," + Total.ToString + "," + m.ToString + "," + an.ToString + ")"
                        comm.Parameters.Clear()
                        comm.Parameters.AddWithValue("@rfc", rfc)
                        comm.ExecuteNonQuery()


                    Next

                    myTrans.Commit()
                    ShowMessage("Inventario cargado correctamente.", DatosEmpresa.Nombre)


                Catch ex As Exception
                    myTrans.Rollback()
                    MessageBox.Show(ex.Message)
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
                ' Runs after both a commit and a rollback, so the button stays disabled until the
                ' form is reopened.
                btnGuardar.Enabled = False
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Imports several CSV files in one go. Each line becomes a grid row of month, year, file name,
    ''' RFC and a total of 0.
    ''' </summary>
    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click


        Dim oDir As String = ""
        Dim objOpenFileDialog As New OpenFileDialog

        With objOpenFileDialog
            .Title = "Seleccionar archivos"
            .Filter = "CSV files (*.csv)|*.CSV"
            .Multiselect = True
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                For Each pathname As String In .FileNames
                    oDir = pathname

                    Dim nombreArchivo = System.IO.Path.GetFileNameWithoutExtension(oDir)
                    Dim line As String = ""

                    If System.IO.File.Exists(oDir) Then
                        Using objReader As New StreamReader(oDir)

                        Do While objReader.Peek() <> -1
                            line = objReader.ReadLine
                            Dim Str() As String = Split(line, ",")
                            Dim rfc As String
                            Dim Anno As String
                            Dim Mes As String
                            Dim date1 As String
                            ' The first field is a two-digit year, so "16" becomes "2016". A
                            ' header line whose first field is "year" becomes "20year" and is
                            ' skipped below.
                            Anno = "20" + Str(0)
                            Mes = Str(1)
                            rfc = Str(2)
                            ' Month is placed before year: "08" and "2016" give "082016", and rows
                            ' matching that literal are not added.
                            date1 = Mes + Anno
                            If Anno <> "20year" Then
                                If date1 <> "082016" Then
                                    dgConsumoPAC.Rows.Add(Mes, Anno, nombreArchivo, rfc, 0)
                                End If
                            End If

                        Loop
                        End Using
                    Else
                        MsgBox("File Does Not Exist")
                    End If

                Next pathname
            End If

        End With

    End Sub

    ''' <summary>
    ''' Reacts only to the clDetalles column, and only for data rows, since the header row has index
    ''' -1. It opens the details form modally and then recolors the row, so the color matches the
    ''' client's observations after the dialog closes.
    ''' </summary>
    Private Sub dgConsumoPAC_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgConsumoPAC.CellContentClick
        If dgConsumoPAC.Columns(e.ColumnIndex).Name = "clDetalles" Then
            If e.RowIndex >= 0 Then

                Dim idrow As Integer = e.RowIndex
                Dim RFC As String = sender.Rows(idrow).Cells("RFC").Value
                Dim idcli As String = sender.Rows(idrow).Cells("idCliente").Value
                Dim nombre As String = sender.Rows(idrow).Cells("Nombre").Value
                Dim deta As New frmDetallesConsumoFinkok(RFC, idcli, nombre)
                deta.StartPosition = FormStartPosition.CenterScreen
                deta.ShowDialog()
                deta.Dispose()
                deta = Nothing

                sender.Rows(idrow).DefaultCellStyle.BackColor = DameColorFila(sender.Rows(idrow).Cells("idCliente").Value)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the number of selected rows in the total clients box.
    ''' </summary>
    Private Sub dgConsumoPAC_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgConsumoPAC.SelectionChanged
        Dim rowc As Integer = dgConsumoPAC.SelectedRows.Count
        txtTotalClientes.Text = rowc
    End Sub

    ''' <summary>
    ''' Fills both commission agent combos before the first search, because the query reads their
    ''' SelectedValue.
    ''' </summary>
    Private Sub frmConsumoFinkok_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        FillComisionista(cbComisionista)
        FillComisionista(cbComisionista2)
        txtRFC.Focus()
    End Sub

    ''' <summary>
    ''' Recomputes every row's color from its own idCliente after a header click, with one database
    ''' query per row.
    ''' </summary>
    Private Sub dgConsumoPAC_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgConsumoPAC.ColumnHeaderMouseClick
        Dim row As DataGridViewRow
        For Each row In dgConsumoPAC.Rows
            row.DefaultCellStyle.BackColor = DameColorFila(row.Cells("idCliente").Value)
        Next

    End Sub
End Class
