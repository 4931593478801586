Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' Catalog of RestaurantMeseros: the waiter's number (idMesero, what he types to enter the
''' comandero), name and status. A row picked in the grid loads into the fields, and Guardar inserts
''' a new waiter (strOptType empty) or updates the loaded one (strOptType "U"); Permisos opens
''' frmMeserosPermisos for the loaded waiter.
''' </summary>
Public Class frmRestaurantMeseros

    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmRestaurantMeseros_Load(sender As Object, e As EventArgs) Handles Me.Load
        FillEstatus(cbEstatus)
        hsFields.Clear()
        hsFields.Add("txtidMesero", New String() {"idMesero", "KA", "N"})
        hsFields.Add("txtNombre", New String() {"Nombre", "M", "V"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgMeseros_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgMeseros.CellClick
        If dgMeseros.RowCount = 0 Then Exit Sub
        datos.FillControlsOnSelectRow(dgMeseros, hsFields, Me)
        strOptType = "U"
    End Sub

    ''' <summary>Lists the waiters whose name contains the text typed; a blank name lists them all.</summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                Me.dgMeseros.DataSource = datos.LoadDataSet("SELECT idMesero,Nombre,Estatus FROM RestaurantMeseros WHERE Nombre LIKE @Nombre ORDER BY Nombre",
                    {New SqlParameter("@Nombre", "%" & Me.txtNombre.Text.Trim & "%")}, conn)
                Me.dgMeseros.Columns("idMesero").HeaderText = "Número"
                Me.dgMeseros.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgMeseros, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    datos.CreateItem(hsFields, "RestaurantMeseros", Me, conn)
                Else
                    datos.UpdateItem(Me.dgMeseros, hsFields, "RestaurantMeseros", Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate is recognised by the unique index name in the error text.
            datos.ShowErrorMessage(If(InStr(ex.Message, "idx_RestaurantMeseros") > 0, "Mesero existe.", ex.Message), DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnPermisos_Click(sender As Object, e As EventArgs) Handles btnPermisos.Click
        If strOptType <> "U" Then
            datos.ShowErrorMessage("Seleccione el mesero.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Using frm As New frmMeserosPermisos(Me.txtidMesero.Text, Me.txtNombre.Text)
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
