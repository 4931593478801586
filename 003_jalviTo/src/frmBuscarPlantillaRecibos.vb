' Implements a search dialog that lists the current company's receipt templates and hands the
' chosen one back to frmPlantillaRecibos. On load, the form fills the hsFields map and runs the
' search. Clicking a row or moving through rows with the keyboard copies that row into the text
' boxes through the same map. Closing the form passes those text boxes to frmPlantillaRecibos,
' which then loads its detail lists.
#Region "Importaciones"
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System
Imports System.Drawing
Imports System.Text
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography


Imports ClassCFDi_RALNEZO_V32
Imports ClassCFDi_RALNEZO_V32.ClassCFDi
Imports ClassCFDi_RALNEZO_V32.ClassInfoAddenda


Imports ClassCFDiv33
Imports ClassCFDiv33.ClassCFDi
Imports ClassCFDiv33.ClassInfoAddenda
Imports ClassCFDiv33.ClassGenerales
#End Region
Public Class frmBuscarPlantillaRecibos
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Maps each text box name to an array whose first element is the matching grid column name.
    ''' The other two codes are passed through as they are. The map is shared by
    ''' FillControlsOnSelectRow and AddItem.
    ''' </summary>
    Protected hsFields As Dictionary(Of String, String())

    Public Sub New()
        ' The map is created here because Load adds entries to it and the grid handlers read it.
        hsFields = New Dictionary(Of String, String())

        Shape = New Telerik.WinControls.RoundRectShape(12)

        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmBuscarFactura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The company id is set before the search runs, because btnBuscar_Click filters by this
        ' text box.
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa

        hsFields.Add("txtidPlantillaRecibo", New String() {"idPlantillaRecibo", "KA", "V"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "V"})
        hsFields.Add("txtNombrePlantilla", New String() {"NombrePlantilla", "M", "V"})

        ' The search runs only after the map is filled, so the grid is populated as soon as the
        ' form opens.
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        ' An empty id means no row was picked, so the template form is cleared instead. With an id
        ' of "7", the three detail searches each receive 7.
        If Me.txtidPlantillaRecibo.Text <> "" Then
            frmPlantillaRecibos.txtidPlantillaRecibo.Text = Me.txtidPlantillaRecibo.Text
            frmPlantillaRecibos.txtidEmpresa.Text = Me.txtidEmpresa.Text
            frmPlantillaRecibos.txtNombrePlantilla.Text = Me.txtNombrePlantilla.Text

            ' CInt throws on text that is not numeric. The id normally comes from the hidden grid
            ' column.
            frmPlantillaRecibos.BuscarDetallesPercepciones(CInt(Me.txtidPlantillaRecibo.Text))
            frmPlantillaRecibos.BuscarDetallesDeducciones(CInt(Me.txtidPlantillaRecibo.Text))
            frmPlantillaRecibos.BuscarDetallesOtroPago(CInt(Me.txtidPlantillaRecibo.Text))
        Else
            frmPlantillaRecibos.LimpiaTodo()
        End If

        Me.Close()
    End Sub

    Private Sub dgFacturas_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPlantilla.CellClick
        Try
            ' Clicks on an empty grid are ignored, so there is no current row to read.
            If Me.dgPlantilla.RowCount > 0 Then
                FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgFacturas_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgPlantilla.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim intTecla As Integer = e.KeyValue

                ' KeyUp fires after the grid has moved, so the new current row is read.
                If intTecla = Keys.Up Or intTecla = Keys.Down Or intTecla = Keys.Enter Or intTecla = Keys.PageUp Or intTecla = Keys.PageDown Then
                    FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Using Connection As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New System.Text.StringBuilder

                sql.Append("SELECT idPlantillaRecibo, idEmpresa ,NombrePlantilla ")
                sql.Append("FROM NOMINA_PlantillaRecibos  ")
                sql.Append("WHERE  ")
                sql.Append("idEmpresa  = @idEmpresa")

                ' The same test is used when adding the parameter, so @NombrePlantilla exists
                ' exactly when the SQL refers to it.
                If Me.txtNombrePlantilla.Text.Trim.Length > 0 Then
                    sql.Append(" AND NombrePlantilla like @NombrePlantilla ")
                End If
                sql.Append(" ORDER BY NombrePlantilla")

                Dim tabla As New System.Data.DataTable
                Using Command As New SqlCommand(sql.ToString, Connection)
                    Command.Parameters.AddWithValue("@idEmpresa", Me.txtidEmpresa.Text)
                    If Me.txtNombrePlantilla.Text.Trim.Length > 0 Then
                        ' The wildcards make the search a substring match: "Base" becomes
                        ' "%Base%", which matches any name containing it.
                        Command.Parameters.AddWithValue("@NombrePlantilla", "%" & Me.txtNombrePlantilla.Text.Trim & "%")
                    End If
                    Using Adapter As New SqlDataAdapter(Command)
                        Adapter.Fill(tabla)
                    End Using
                End Using

                dgPlantilla.DataSource = tabla
                ' The columns exist only after binding, so they are renamed and hidden here. This
                ' leaves only the name visible.
                dgPlantilla.Columns("NombrePlantilla").HeaderText = "Descripción"
                dgPlantilla.Columns("idPlantillaRecibo").Visible = False
                dgPlantilla.Columns("idEmpresa").Visible = False
                dgPlantilla.Columns("NombrePlantilla").Width = 300

                ' Binding would otherwise leave a row selected even though the text boxes were not
                ' filled from it.
                dgPlantilla.ClearSelection()

                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs even after an error, so the button never keeps the wait cursor.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(Me.dgPlantilla, Me.hsFields, Me)
        ' The company id is restored after AddItem, so the next search still filters by the
        ' current company.
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
    End Sub
End Class
