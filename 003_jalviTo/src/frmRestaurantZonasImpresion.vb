Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' Catalog of RestaurantZonasImpresion, the print zones (kitchen, bar ...) that FillZonaImpresion
''' offers: a row picked in the grid loads into the fields, and Guardar inserts a new zone
''' (strOptType empty) or updates the loaded one (strOptType "U").
''' </summary>
Public Class frmRestaurantZonasImpresion

    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmRestaurantZonasImpresion_Load(sender As Object, e As EventArgs) Handles Me.Load
        hsFields.Clear()
        hsFields.Add("txtidZonaImpresion", New String() {"idZonaImpresion", "KA", "N"})
        hsFields.Add("txtNombre", New String() {"Nombre", "M", "V"})
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgZonasImpresion_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgZonasImpresion.CellClick
        If dgZonasImpresion.RowCount = 0 Then Exit Sub
        datos.FillControlsOnSelectRow(dgZonasImpresion, hsFields, Me)
        strOptType = "U"
    End Sub

    ''' <summary>Lists the zones whose name contains the text typed; a blank name lists them all.</summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                Me.dgZonasImpresion.DataSource = datos.LoadDataSet("SELECT idZonaImpresion,Nombre FROM RestaurantZonasImpresion WHERE Nombre LIKE @Nombre ORDER BY Nombre",
                    {New SqlParameter("@Nombre", "%" & Me.txtNombre.Text.Trim & "%")}, conn)
                Me.dgZonasImpresion.Columns("idZonaImpresion").Visible = False
                Me.dgZonasImpresion.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgZonasImpresion, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    datos.CreateItem(hsFields, "RestaurantZonasImpresion", Me, conn)
                Else
                    datos.UpdateItem(Me.dgZonasImpresion, hsFields, "RestaurantZonasImpresion", Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate is recognised by the unique index name in the error text.
            datos.ShowErrorMessage(If(InStr(ex.Message, "idx_RestaurantZonasImpresion") > 0, "Zona de impresión existe.", ex.Message), DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>The table has no status: a zone no longer used is deleted.</summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            datos.DeleteItem(Me.dgZonasImpresion, hsFields, "RestaurantZonasImpresion", conn, DatosEmpresa.Nombre)
        End Using
        Me.btnLimpiar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
