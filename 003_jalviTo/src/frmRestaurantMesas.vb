Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' Catalog of RestaurantMesas: each table with its zone, which frmZonasMesas shows under the zone's
''' button while both are active. A row picked in the grid loads into the fields, and Guardar
''' inserts a new table (strOptType empty) or updates the loaded one (strOptType "U").
''' </summary>
Public Class frmRestaurantMesas

    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmRestaurantMesas_Load(sender As Object, e As EventArgs) Handles Me.Load
        FillZonaMesa(cbZona)
        FillEstatus(cbEstatus)
        hsFields.Clear()
        hsFields.Add("txtidMesa", New String() {"idMesa", "KA", "N"})
        hsFields.Add("txtNombre", New String() {"Nombre", "M", "V"})
        hsFields.Add("cbZona", New String() {"idZona", "M", "N"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgMesas_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgMesas.CellClick
        If dgMesas.RowCount = 0 Then Exit Sub
        datos.FillControlsOnSelectRow(dgMesas, hsFields, Me)
        strOptType = "U"
    End Sub

    ''' <summary>Lists the tables whose name contains the text typed; a blank name lists them all.</summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                Me.dgMesas.DataSource = datos.LoadDataSet("SELECT M.idMesa,M.Nombre,M.idZona,Z.Nombre as Zona,M.Estatus FROM RestaurantMesas M " &
                    "LEFT JOIN RestaurantZonaMesas Z ON Z.idZona = M.idZona WHERE M.Nombre LIKE @Nombre ORDER BY Z.Nombre, M.Nombre",
                    {New SqlParameter("@Nombre", "%" & Me.txtNombre.Text.Trim & "%")}, conn)
                Me.dgMesas.Columns("idMesa").Visible = False
                Me.dgMesas.Columns("idZona").Visible = False
                Me.dgMesas.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgMesas, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If cbZona.SelectedValue = 0 Then datos.ShowErrorMessage("Seleccione zona.", DatosEmpresa.Nombre) : Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    datos.CreateItem(hsFields, "RestaurantMesas", Me, conn)
                Else
                    datos.UpdateItem(Me.dgMesas, hsFields, "RestaurantMesas", Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate (the same name in the same zone) is recognised by the unique index name.
            datos.ShowErrorMessage(If(InStr(ex.Message, "idx_RestaurantMesas") > 0, "Mesa existe en la zona.", ex.Message), DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
