' Maintains the NOMINA_Banco table through a grid and edit boxes. The load handler maps each edit
' box to a column and fills the grid through the search routine. Selecting a row copies its values
' into the boxes and switches to update mode, and saving then inserts or updates depending on that
' mode. The mode string strOptType and the HuboCambios flag are shared by the handlers, and
' hsFields must be built before any datos call that receives it. HuboCambios is raised by edits to
' the key or name boxes and guards closing the form.
Imports System.Data.SqlClient
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Text
Imports ClassDatos

Public Class frmNominaBanco
    Inherits ShapedForm
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Maps each edit box's name to a three-element array whose first element is the NOMINA_Banco
    ''' column; the array is passed as is to the datos routines for filling, validating, inserting,
    ''' updating and deleting.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    ''' <summary>
    ''' Set by edits to txtBanco or txtClaveBanco and cleared after loading, row selection,
    ''' clearing, a successful save and a delete; btnCerrar asks for confirmation only while it is
    ''' True.
    ''' </summary>
    Public HuboCambios As Boolean
    
    Public Sub New()
        MyBase.new()

        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub frmTipoProducto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strTableName = "NOMINA_Banco"
        hsFields.Clear()
        hsFields.Add("txtIdBanco", {"idBanco", "KA", "N"})
        hsFields.Add("txtClaveBanco", {"ClaveBanco", "M", "V"})
        hsFields.Add("txtBanco", {"Banco", "M", "V"})
       
        ' Fills the grid through the search handler; the flag is reset afterwards so the form
        ' opens with no pending changes.
        btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgBanco.CellClick
        Try
            If dgBanco.RowCount > 0 Then
                datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                ' Selecting a row switches the form to update mode, so the next save updates
                ' instead of inserting.
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub dgTipoProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgBanco.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim key As Integer = e.KeyValue
                ' Only navigation keys and Enter reload the boxes; other keys leave the form as it
                ' is.
                If key = Keys.Up Or key = Keys.Down Or key = Keys.Enter Or key = Keys.PageUp Or key = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                    strOptType = "U"
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strQuery As New StringBuilder
                strQuery.Append("SELECT idBanco,ClaveBanco,Banco ")
                strQuery.Append("FROM NOMINA_Banco WHERE 1=1 ")
                ' The same boxes used for editing act as search filters; the name filter doubles
                ' single quotes so typed quotes stay inside the LIKE literal.
                If txtBanco.Text.Trim.Length > 0 Then
                    strQuery.Append(" And Banco like '%").Append(txtBanco.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                If txtClaveBanco.Text.Trim.Length > 0 Then
                    Dim claveBanco As Integer
                    ' Text that does not parse leaves claveBanco at 0, so the filter becomes
                    ' ClaveBanco = 0; for example "12" appends " And ClaveBanco = 12".
                    Integer.TryParse(txtClaveBanco.Text.Trim, claveBanco)
                    strQuery.Append(" And ClaveBanco = ").Append(claveBanco)
                End If
             
                strQuery.Append(" ORDER BY ClaveBanco")

                dgBanco.DataSource = datos.LoadDataSet(strQuery.ToString(), conn)
                dgBanco.Columns("Banco").HeaderText = "BANCO"
                dgBanco.Columns("ClaveBanco").HeaderText = "CLAVE"
                dgBanco.Columns("idBanco").Visible = False

                dgBanco.Columns("Banco").Width = 250
                ' No row appears chosen until the user clicks or navigates, which is what fills
                ' the boxes and sets update mode.
                dgBanco.ClearSelection()
                strQuery = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgBanco, hsFields, Me)
        ' An empty mode means the next save inserts a new row.
        strOptType = String.Empty
        HuboCambios = False
        txtClaveBanco.Focus()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim guardado As Boolean = False
            Using conn As New SqlConnection(StringConection)
                ' An empty mode inserts and "U" updates; any other value saves nothing and
                ' guardado stays False.
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key box is set to 0 before the insert so the id field holds a number
                        ' when CreateItem reads the boxes.
                        txtidBanco.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, conn)
                        guardado = True
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgBanco, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                        guardado = True
                    End If
                End If
            End Using

            If guardado Then
                ' Clearing runs first so the mode returns to insert; the search then reloads the
                ' grid using whatever the filter boxes hold afterwards.
                btnLimpiar.PerformClick()
                btnBuscar.PerformClick()

                HuboCambios = False
            End If
        Catch ex As Exception
            ' An error naming the idx_NominaBanco index is reported as an existing bank; any other
            ' error shows its raw message.
            If InStr(ex.Message, "idx_NominaBanco") > 0 Then
                datos.ShowErrorMessage("Banco existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            Dim resultDelete As Integer = datos.DeleteItem(dgBanco, hsFields, strTableName, conn, DatosEmpresa.Nombre)
            ' The mode is reset only when DeleteItem returns 1 and the grid is left empty;
            ' otherwise the current mode is kept.
            If resultDelete = 1 And dgBanco.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click

        If HuboCambios Then
            ' Chr(13) splits the prompt into two lines; only Yes closes the form, and No keeps it
            ' open with the unsaved edits.
            If MessageBox.Show("Existen cambios sin guardar." + Chr(13) + "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBanco.TextChanged, txtClaveBanco.TextChanged
        ' Description and key edits mark the form as changed.
        HuboCambios = True
    End Sub

    Private Sub txtClaveTipoRegimen_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtClaveBanco.KeyPress
        SoloEnterosPositivos(CType(sender, RadTextBox), e)
    End Sub
End Class
