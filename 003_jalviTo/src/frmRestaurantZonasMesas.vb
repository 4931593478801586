Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' Catalog of RestaurantZonaMesas, the zones whose buttons the comandero (frmZonasMesas) shows while
''' they are active: a row picked in the grid loads into the fields, and Guardar inserts a new zone
''' (strOptType empty) or updates the loaded one (strOptType "U").
''' </summary>
Public Class frmRestaurantZonasMesas

    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmRestaurantZonasMesas_Load(sender As Object, e As EventArgs) Handles Me.Load
        FillEstatus(cbEstatus)
        hsFields.Clear()
        hsFields.Add("txtidZona", New String() {"idZona", "KA", "N"})
        hsFields.Add("txtNombre", New String() {"Nombre", "M", "V"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgZonasMesas_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgZonasMesas.CellClick
        If dgZonasMesas.RowCount = 0 Then Exit Sub
        datos.FillControlsOnSelectRow(dgZonasMesas, hsFields, Me)
        strOptType = "U"
    End Sub

    ''' <summary>Lists the zones whose name contains the text typed; a blank name lists them all.</summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                Me.dgZonasMesas.DataSource = datos.LoadDataSet("SELECT idZona,Nombre,Estatus FROM RestaurantZonaMesas WHERE Nombre LIKE @Nombre ORDER BY Nombre",
                    {New SqlParameter("@Nombre", "%" & Me.txtNombre.Text.Trim & "%")}, conn)
                Me.dgZonasMesas.Columns("idZona").Visible = False
                Me.dgZonasMesas.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgZonasMesas, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    datos.CreateItem(hsFields, "RestaurantZonaMesas", Me, conn)
                Else
                    datos.UpdateItem(Me.dgZonasMesas, hsFields, "RestaurantZonaMesas", Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate is recognised by the unique index name in the error text.
            datos.ShowErrorMessage(If(InStr(ex.Message, "idx_RestaurantZonaMesas") > 0, "Zona existe.", ex.Message), DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
