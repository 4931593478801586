' Maintains the rows of the NombrePestanaPuntoventa table through a grid and two text boxes, using
' the shared datos helpers for every database step. Loading the form maps each text box to its
' column and reloads the grid through the search button. Picking a row copies it into the text
' boxes and puts the form in update mode, while clearing returns it to insert mode. Saving inserts
' or updates according to that mode and then reloads the grid. Closing is refused while the grid
' has rows but not as many as the tab count passed in.
Option Strict Off
Option Explicit On

Imports Telerik.WinControls
Imports Telerik.WinControls.Enumerations

Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Public Class frmNombrePestanaPuntoventa

    Protected strTableName As String
    ''' <summary>
    ''' Edit mode: empty means the next save inserts, "U" means it updates the row last loaded from
    ''' the grid.
    ''' </summary>
    Protected strOptType As String
    ''' <summary>
    ''' Keyed by control name; each array starts with the column name, followed by two codes that
    ''' the datos helpers read.
    ''' </summary>
    Protected hsFields As New Generic.Dictionary(Of String, String())
    ''' <summary>
    ''' Number of tab names that must exist before the form may close with rows present.
    ''' </summary>
    Dim cantidadPestanas As Integer

    Public Sub New(ByVal cantPestanas As Integer)

        strTableName = String.Empty
        strOptType = String.Empty
        hsFields = New Generic.Dictionary(Of String, String())
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        cantidadPestanas = cantPestanas
        InitializeComponent()
    End Sub

#Region "Form Handlers"

    Private Sub frmGiroComercial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strTableName = "NombrePestanaPuntoventa"

        ' Dictionary.Add throws on a duplicate key, so clearing first lets the mapping be rebuilt
        ' if Load runs again.
        hsFields.Clear()
        hsFields.Add("txtIdNombrePestanaPuntoventa", New String() {"idNombrePestanaPuntoventa", "KA", "N"})
        hsFields.Add("txtNombrePestanaPuntoventa", New String() {"NombrePestanaPuntoventa", "M", "V"})

        ' Reuses the search handler to fill the grid as soon as the form opens.
        btnBuscar.PerformClick()
    End Sub

    Private Sub dgGiroComercial_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgNombrePestanaPuntoventa.CellClick
        Try
            ' An empty grid has no row to copy, so the mode is left unchanged.
            If dgNombrePestanaPuntoventa.RowCount > 0 Then
                ClassDatos.datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgGiroComercial_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgNombrePestanaPuntoventa.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' Only navigation keys reload the controls; other keys leave the text boxes
                    ' and mode untouched.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        ClassDatos.datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        strOptType = "U"
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Other Buttons"

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New System.Text.StringBuilder

                strSQL.Append("SELECT idNombrePestanaPuntoventa,NombrePestanaPuntoventa ")
                strSQL.Append("FROM NombrePestanaPuntoventa  ")
                strSQL.Append(" ORDER BY idNombrePestanaPuntoventa")

                dgNombrePestanaPuntoventa.DataSource = datos.LoadDataSet(strSQL.ToString, conn)

                ' The id stays in the data source but is hidden from the user.
                dgNombrePestanaPuntoventa.Columns("idNombrePestanaPuntoventa").Visible = False
                dgNombrePestanaPuntoventa.Columns("NombrePestanaPuntoventa").Width = 350
                ' No row starts selected, so the user must click or navigate before editing.
                dgNombrePestanaPuntoventa.ClearSelection()
                strSQL = Nothing

            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Runs even when the query fails, so the button never stays on the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgNombrePestanaPuntoventa, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' Forces the id box to 0 before CreateItem reads the controls, replacing
                        ' any id still shown from an earlier selection.
                        Me.txtidNombrePestanaPuntoventa.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, conn)
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' Both branches reload the grid after a successful save, so the new or
                        ' changed row appears at once.
                        datos.UpdateItem(dgNombrePestanaPuntoventa, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                        btnBuscar.PerformClick()

                    End If
                End If
            End Using
        Catch ex As Exception
            ' Errors whose message names the idx_NombrePestanaPuntoventa index are shown as a
            ' duplicate-name message instead of the raw text.
            If InStr(ex.Message, "idx_NombrePestanaPuntoventa") > 0 Then
                datos.ShowErrorMessage("Nombre existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using con As New SqlConnection(StringConection)
            Dim retval As Integer = datos.DeleteItem(dgNombrePestanaPuntoventa, hsFields, strTableName, con, DatosEmpresa.Nombre)
            ' Insert mode is restored only when the delete returned 1 and emptied the grid;
            ' otherwise the mode stays "U".
            If retval = 1 And dgNombrePestanaPuntoventa.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        If dgNombrePestanaPuntoventa.RowCount <> 0 Then
            ' Example: created with 3 and holding 2 rows, the form shows "Son 3" and stays open;
            ' with 0 rows it closes anyway.
            If dgNombrePestanaPuntoventa.RowCount <> cantidadPestanas Then

                ClassDatos.datos.ShowErrorMessage("Debe capturar un nombre para cada pestaña. Son " & cantidadPestanas.ToString(), DatosEmpresa.Nombre)
                Exit Sub

            End If
            Me.Close()
        Else
            Me.Close()
        End If

    End Sub
#End Region

End Class
