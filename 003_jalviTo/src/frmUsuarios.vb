Imports ClassDatos
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' The users catalogue (table Usuarios): name, sign-in, type, status, salesman, the flags the
''' forms read from DatosUsuario, and the menu permissions (UsuarioPermisos), chosen on the tree of
''' frmPrincipal's menu whose items carry their permission id in Tag.
''' </summary>
Public Class frmUsuarios
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts a new row; "U" means it updates the row picked in the
    ''' grid.
    ''' </summary>
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
    End Sub

    Private Sub frmUsuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel
        strTableName = "Usuarios"

        FillTipoUsuario(cbTipoUsuario)
        FillEstatus(cbEstatus)
        FillComisionista(cbidVendedor)
        For Each cb As ComboBox In Banderas()
            FillSiNo(cb)
        Next
        LlenarArbolPermisos()

        hsFields.Clear()
        'WHERE clausule --> KA
        hsFields.Add("txtidUsuario", New String() {"idUsuario", "KA", "N"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "N"})
        hsFields.Add("txtNombre", New String() {"Nombre", "M", "V"})
        hsFields.Add("txtApellido_Paterno", New String() {"Apellido_Paterno", "", "V"})
        hsFields.Add("txtApellido_Materno", New String() {"Apellido_Materno", "", "V"})
        hsFields.Add("txtUsuario", New String() {"Usuario", "M", "V"})
        hsFields.Add("txtPassword", New String() {"Password", "M", "V"})
        hsFields.Add("cbTipoUsuario", New String() {"idTipoUsuario", "M", "N"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})
        ' 0 is no salesman; ValidateInfo reads an optional combo's text, a required one's value.
        hsFields.Add("cbidVendedor", New String() {"idVendedor", "M", "N"})
        For Each cb As ComboBox In Banderas()
            hsFields.Add(cb.Name, New String() {cb.Name.Substring(2), "M", "V"})
        Next

        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    ''' <summary>
    ''' The combos of the user's flags; each is named cb plus its Usuarios column.
    ''' </summary>
    Private Function Banderas() As ComboBox()
        Return New ComboBox() {cbExportarExcel, cbReportesTodosUsuarios, cbPrecioCompra, cbCancelarFacturas, cbPtoVentaPrecio,
                               cbPtoVentaDescuento, cbVerificarCobrosPagos, cbCapturaPagosCobros, cbEstatusPedaceria, cbAgregarFamilias}
    End Function

    ''' <summary>
    ''' Copies frmPrincipal's menu, three levels as AplicarPermiso reads it, into the permission tree.
    ''' </summary>
    Private Sub LlenarArbolPermisos()
        tvPermisos.Nodes.Clear()
        For Each item As Telerik.WinControls.UI.RadMenuItem In frmPrincipal.rmenuPrincipal.Items
            AgregarNodo(tvPermisos.Nodes, item, 1)
        Next
        tvPermisos.ExpandAll()
    End Sub

    Private Sub AgregarNodo(ByVal nodos As TreeNodeCollection, ByVal item As Telerik.WinControls.UI.RadMenuItem, ByVal nivel As Integer)
        Dim nodo As TreeNode = nodos.Add(item.Text)
        nodo.Tag = CInt(item.Tag)
        If nivel < 3 Then
            For Each hijo As Telerik.WinControls.UI.RadMenuItem In item.Items
                AgregarNodo(nodo.Nodes, hijo, nivel + 1)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Ticks the nodes whose permission id the user holds, and clears the rest.
    ''' </summary>
    Private Sub MarcarPermisos(ByVal vidUsuario As Integer)
        Dim permisos As New List(Of Integer)
        If vidUsuario > 0 Then
            Using cn As New SqlConnection(StringConection)
                Dim parametros() As SqlParameter = {New SqlParameter("@idUsuario", vidUsuario)}
                For Each fila As DataRow In LoadDataSet("SELECT tagMenu FROM UsuarioPermisos WHERE idUsuario = @idUsuario", parametros, cn).Rows
                    permisos.Add(CInt(fila("tagMenu")))
                Next
            End Using
        End If
        For Each nodo As TreeNode In TodosLosNodos(tvPermisos.Nodes)
            nodo.Checked = permisos.Contains(CInt(nodo.Tag))
        Next
    End Sub

    Private Function TodosLosNodos(ByVal nodos As TreeNodeCollection) As List(Of TreeNode)
        Dim lista As New List(Of TreeNode)
        For Each nodo As TreeNode In nodos
            lista.Add(nodo)
            lista.AddRange(TodosLosNodos(nodo.Nodes))
        Next
        Return lista
    End Function

    Private Sub dgUsuarios_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgUsuarios.CellClick
        Try
            If dgUsuarios.RowCount > 0 AndAlso e.RowIndex >= 0 Then
                FillControlsOnSelectRow(dgUsuarios, hsFields, Me)
                ' The lists of numbers and of "0"/"1" texts are set from the row here, whatever the
                ' type of the cell, and only when they differ: under Mono a list given the value it
                ' already shows loses its selection.
                Dim fila As DataGridViewRow = dgUsuarios.CurrentRow
                Dim valores As New Dictionary(Of ComboBox, Object)
                valores.Add(cbTipoUsuario, CInt(Val(fila.Cells("idTipoUsuario").Value & "")))
                valores.Add(cbidVendedor, CInt(Val(fila.Cells("idVendedor").Value & "")))
                For Each cb As ComboBox In Banderas()
                    valores.Add(cb, CStr(Val(fila.Cells(cb.Name.Substring(2)).Value & "")))
                Next
                For Each par In valores
                    If Not Object.Equals(par.Key.SelectedValue, par.Value) Then par.Key.SelectedValue = par.Value
                Next
                strOptType = "U"
                MarcarPermisos(CInt(Val(txtidUsuario.Text)))
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(StringConection)
            Try
                Dim strQuery As New StringBuilder("SELECT idUsuario, idEmpresa, Nombre, Apellido_Paterno, Apellido_Materno, Usuario, Password, idTipoUsuario, Estatus, idVendedor")
                For Each cb As ComboBox In Banderas()
                    strQuery.Append(", ").Append(cb.Name.Substring(2))
                Next
                strQuery.Append(" FROM Usuarios")
                Dim parametros As New List(Of SqlParameter)
                If txtNombre.Text.Trim.Length > 0 Then
                    strQuery.Append(" WHERE Nombre LIKE @Nombre")
                    parametros.Add(New SqlParameter("@Nombre", "%" & txtNombre.Text.Trim & "%"))
                End If
                strQuery.Append(" ORDER BY Nombre")

                dgUsuarios.DataSource = LoadDataSet(strQuery.ToString, parametros.ToArray, cn)
                dgUsuarios.Columns("idUsuario").Visible = False
                dgUsuarios.Columns("idEmpresa").Visible = False
                dgUsuarios.Columns("Password").Visible = False
                dgUsuarios.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgUsuarios, hsFields, Me)
        strOptType = String.Empty
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        cbEstatus.SelectedValue = "A"
        cbidVendedor.SelectedValue = 0
        For Each cb As ComboBox In Banderas()
            cb.SelectedValue = "0"
        Next
        MarcarPermisos(0)
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim reglas As String = ""
            ' The placeholder of the user types may come back as 0 rather than empty.
            If CStr(cbTipoUsuario.SelectedValue & "") = "0" Then reglas = "- Tipo de usuario no puede ser blanco" & vbCrLf
            Using cn As New SqlConnection(StringConection)
                If ValidateInfo(hsFields, Me, reglas, DatosEmpresa.Nombre) Then
                    If String.IsNullOrEmpty(strOptType) Then
                        txtidUsuario.Text = "0"
                        CreateItem(hsFields, strTableName, Me, cn)
                    Else
                        UpdateItem(dgUsuarios, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                    End If
                    btnLimpiar.PerformClick()
                    btnBuscar.PerformClick()
                End If
            End Using
        Catch ex As Exception
            ' The unique index on Usuario names a sign-in that is already taken.
            If InStr(ex.Message, "idx_Usuario") > 0 Then
                ShowErrorMessage("El usuario ya existe.", DatosEmpresa.Nombre)
            Else
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim vidUsuario As Integer = CInt(Val(txtidUsuario.Text))
        If vidUsuario = idUsuario And strOptType = "U" Then
            ShowErrorMessage("No puede eliminar el usuario con el que está trabajando.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Try
            Using cn As New SqlConnection(StringConection)
                If DeleteItem(dgUsuarios, hsFields, strTableName, cn, DatosEmpresa.Nombre) = 1 Then
                    EliminarPermisos(vidUsuario)
                    btnLimpiar.PerformClick()
                    btnBuscar.PerformClick()
                End If
            End Using
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the picked user's permissions with the ticked nodes; for the signed-in user the
    ''' menu is applied again at once.
    ''' </summary>
    Private Sub btnPermisos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPermisos.Click
        If strOptType <> "U" Then
            ShowErrorMessage("Seleccione el usuario.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Try
            Dim vidUsuario As Integer = CInt(Val(txtidUsuario.Text))
            EliminarPermisos(vidUsuario)
            For Each nodo As TreeNode In TodosLosNodos(tvPermisos.Nodes)
                If nodo.Checked Then GuardarPermiso(vidUsuario, CInt(nodo.Tag))
            Next
            If vidUsuario = idUsuario Then
                frmPrincipal.InHabilitaMenus()
                frmPrincipal.AplicarPermiso(idUsuario)
            End If
            ShowMessage("Permisos guardados.", DatosEmpresa.Nombre)
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
        If strOptType <> "U" Then
            ShowErrorMessage("Seleccione el usuario.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim f As New frmUsuarioMail(CInt(Val(txtidUsuario.Text)))
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgUsuarios)
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
