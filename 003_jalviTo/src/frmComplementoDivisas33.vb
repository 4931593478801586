' Lets the user choose whether an invoice's currency complement is a purchase or a sale ("compra"
' or "venta"). The constructor stores the invoice id. On load, the choice list is filled and then
' preset, either from that invoice's database row or, when the id is empty, from
' frmFactura33.DatosComplementoDivisas. Saving rewrites the database row only when an id exists,
' and in both cases copies the selection back to
' frmFactura33.DatosComplementoDivisas.TipoOperacion.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Text
Imports ClassDatos

Public Class frmComplementoDivisas33
    ''' <summary>
    ''' Invoice id passed to the constructor; an empty string means nothing is read from or written
    ''' to the database.
    ''' </summary>
    Private vidFact As String
    Public Sub New(ByVal idfact As String)
        MyBase.New()
        Shape = New RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2
        InitializeComponent()
        vidFact = idfact
    End Sub
    
    Private Sub frmAduanaDetalle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The list must be bound before TraeDatosDetalle sets SelectedValue, otherwise there are
        ' no values for it to match.
        FillTipoOperacion(cbTipoOperacion)
        TraeDatosDetalle(vidFact)
    End Sub
    
    Private Sub FillTipoOperacion(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnx As New SqlClient.SqlConnection(StringConection)
            Try
                ' Builds a fixed three-row list in SQL: a placeholder with an empty id, plus
                ' "compra" and "venta", which use the same text as both id and label.
                Dim sSQL As New StringBuilder("select '' as idTipoOperacion, '--Seleccione tipo operacion--' as TipoOperacion UNION ")
                sSQL.Append("select 'compra' as idTipoOperacion, 'compra' as TipoOperacion UNION ")
                sSQL.Append("select 'venta' as idTipoOperacion, 'venta' as TipoOperacion  ")
                ctrlList.DataSource = datos.LoadDataSet(sSQL.ToString, cnx)
                ctrlList.DisplayMember = "TipoOperacion"
                ctrlList.ValueMember = "idTipoOperacion"
                sSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    
    Private Sub TraeDatosDetalle(ByVal id As String)
        If vidFact = "" Then
            cbTipoOperacion.SelectedValue = frmFactura33.DatosComplementoDivisas.TipoOperacion
        Else
            Using cnx As New SqlClient.SqlConnection(StringConection)
                Try
                    Using cmd As New SqlClient.SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            .CommandText = "SELECT idComplementoDivisas  ,idFactura  ,isnull(TipoOperacion,'') as TipoOperacion  " & _
                                           "FROM FacturasComplementoDivisas Where idFactura = @idFact  "
                            .Parameters.AddWithValue("@idFact", id)
                            .Connection = cnx
                            If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                            Using dr As SqlClient.SqlDataReader = .ExecuteReader
                                ' Only the first matching row is read, and HasRows tells whether
                                ' the invoice has any saved complement at all.
                                dr.Read()
                                If dr.HasRows Then
                                    txtidComplementoDivisas.Text = dr.Item("idComplementoDivisas")
                                    ' A NULL TipoOperacion comes back as '' through isnull, so it
                                    ' selects the placeholder with the empty id.
                                    cbTipoOperacion.SelectedValue = dr.Item("TipoOperacion")
                                Else
                                    ' With no saved row, the first list item is selected and the
                                    ' id box is cleared.
                                    cbTipoOperacion.SelectedIndex = 0
                                    txtidComplementoDivisas.Text = ""
                                End If
                            End Using
                        End With
                    End Using
                Catch ex As Exception
                    datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
                Finally
                    If cnx.State = ConnectionState.Open Then cnx.Close()
                End Try
            End Using
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        If vidFact <> "" Then
            Dim sSQL As String = ""
            ' Deleting before inserting leaves this invoice with a single row that holds the
            ' current choice.
            sSQL = "DELETE FROM FacturasComplementoDivisas WHERE idFactura = " & vidFact
            EjecutarQuerySinResultados(sSQL)
            sSQL = "INSERT INTO FacturasComplementoDivisas (idFactura  ,TipoOperacion) " & _
                   " VALUES (" & vidFact & ",'" & cbTipoOperacion.SelectedValue & "');"
            EjecutarQuerySinResultados(sSQL)
        End If
        ' Runs even without an invoice id, so the choice reaches frmFactura33 whether or not it
        ' was stored in the database.
        frmFactura33.DatosComplementoDivisas.TipoOperacion = cbTipoOperacion.SelectedValue
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
