' Registers batches of hologram folio ranges for one product of the current company, lists
' existing batches in dgHolograma, and lets the user add, edit or delete them. hsFields maps each
' control to a Hologramas column and is passed with strTableName to the shared helpers
' ValidateInfo, CreateItem, UpdateItem, DeleteItem, FillControlsOnSelectRow and AddItem. A product
' is chosen by typing an identifier and pressing Enter, or by picking it from dgProductos, which
' appears as the user types; fnDatosProducto then fills arrDatosProducto and the hidden product id
' box. strOptType switches saving between insert (empty) and update ("U"), and HuboCambios tracks
' unsaved edits for closing. Load must run before any save, since it builds hsFields.
Option Explicit On

Imports ClassDatos.datos

Public Class frmVehicularHologramaFolios
    ''' <summary>
    ''' Set to "Hologramas" in Load and passed to every create, update and delete helper call.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts a new batch; "U" means it updates the row picked in
    ''' dgHolograma. The grid's click and key handlers set "U"; Limpiar clears it, and so does
    ''' Eliminar when the grid is left empty.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name. Each value holds the column name, a flag ("KA", "M" or empty) and a
    ''' type letter ("V" or "D"), all filled in Load.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Set by edits to the folio boxes and by a product search from the identifier box. Cleared
    ''' after Load, after a save and after a grid row is loaded, and checked by Cerrar before it
    ''' closes the form.
    ''' </summary>
    Public HuboCambios As Boolean
    ''' <summary>
    ''' When True, the identifier Enter and TextChanged handlers skip the product search entirely.
    ''' </summary>
    Private Buscando As Boolean
    ''' <summary>
    ''' Holds the chosen hologram type in the fixed slot order that fnDatosProducto fills. Slot 0
    ''' empty means no type is chosen, and Guardar refuses to insert then.
    ''' </summary>
    Public arrDatosProducto(60) As String

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Looks up an active product of the current company whose barcode or identifier equals
    ''' codProd, and returns a 61-slot array in the fixed slot order (0 id, 3 name, 4 price, and so
    ''' on). As a side effect it writes the name into lblNombreProducto and the id into
    ''' txtidProducto, which the insert and btnBuscar later read. On no match every slot stays "",
    ''' and on error every slot is reset to "" and the message is shown.
    ''' </summary>
    Private Function fnDatosProducto(ByVal codProd As String) As String()
        Dim arrDatos(60) As String
        Dim sqlConn As New SqlClient.SqlConnection(StringConection)
        Try

            Dim i As Int32 = Nothing
            ' Pre-filling every slot with "" lets callers test slot 0 against "" to mean "not
            ' found" instead of checking for Nothing.
            For i = 0 To 60
                arrDatos(i) = ""
            Next
            Using sqlCmd As New SqlClient.SqlCommand
                With sqlCmd
                    .CommandType = CommandType.Text
                    ' Existencia is stock minus the value dbo.fnExistenciaBloqueada returns. A
                    ' negative AplicaIVA is reported as AplicaIVA 0 with Exento 1; for example, -1
                    ' gives 0 and 1, while 1 gives 1 and 0. A missing unit yields "|" as
                    ' UnidadMedida and "I" as EstatusUM.
                    .CommandText = "Select idProducto,idEmpresa,Identificador,Producto,Precio,isnull(PrecioMayorista,0) as PrecioMayorista,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5,idTipoProducto,P.idUnidadMedida ,isnull(UM.CLaveUnidadMedida,'') + '|' + isnull(UM.UnidadMedida,'') as UnidadMedida ,isnull(Existencia,0)- dbo.fnExistenciaBloqueada(idProducto) as Existencia, isnull(IEPS,0) as IEPS, CASE WHEN AplicaIVA < 0 THEN 0 ELSE AplicaIva END as AplicaIVA , isnull(Modelo,'') as Modelo,dbo.fnControlInventario(P.idProducto) as ControlaInventario, isnull(P.Minimo,0) as Minimo,isnull(P.Maximo,0) as Maximo,dbo.fnPorImporte(P.idProducto) as PorImporte, dbo.fnProductoTienePaquete(idProducto) as TienePaquete, dbo.fnProductoTieneSerie(idProducto) as TieneSerie, isnull(P.PorcientoIEPS,0) as PorcientoIEPS,  dbo.fnProductoTieneLote(idProducto) as TieneLote, isnull(P.ClaveProdServ,'') as ClaveProdServ, isnull(P.PorcentajeDescuento,0) as PorcentajeDescuento , CASE WHEN AplicaIVA < 0 THEN 1 ELSE 0 END as Exento ,isnull(UM.Estatus,'I') as EstatusUM, isnull(P.PrecioCompra,0) as PrecioCompra, isnull(P.Precio6,0) as Precio6,isnull(P.Precio7,0) as Precio7,isnull(P.Precio8,0) as Precio8,isnull(P.Precio9,0) as Precio9, isnull(P.Precio10,0) as Precio10,isnull(P.Precio11,0) as Precio11,isnull(P.Precio12,0) as Precio12,isnull(P.Precio13,0) as Precio13, isnull(P.Precio14,0) as Precio14,isnull(P.Precio15,0) as Precio15,isnull(P.Precio16,0) as Precio16,isnull(P.Precio17,0) as Precio17, isnull(P.Precio18,0) as Precio18,isnull(P.Precio19,0) as Precio19,isnull(P.Precio20,0) as Precio20, isnull(P.TienePredial,0) as TienePredial, dbo.fnProductoTienePromocion(idProducto) as TienePromocion, dbo.fnProductoTienePresentacion(idProducto) as TienePresentacion, isNull(P.Pedimento,'') as Pedimento FROM Productos P Left outer join UnidadMedida UM On P.idUnidadMedida = UM.idUnidadMedida WHERE (CodigoDeBarras = @CodProd or Identificador = @CodProd) And idEmpresa = @idEmp  and isNull(P.Estatus,'A') = 'A' "
                    .Parameters.AddWithValue("@codProd", codProd)
                    .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                    .Connection = sqlConn
                    .Connection.Open()
                    Using dr = .ExecuteReader
                        ' Only the first row is read. If one product's barcode equals another's
                        ' identifier, whichever row the server returns first wins.
                        dr.Read()
                        If dr.HasRows Then
                            ' Each column is converted to String implicitly. Slot 47 is always "",
                            ' and slots 49 to 60 are never filled here.
                            arrDatos(0) = dr("idProducto")
                            arrDatos(1) = dr("idEmpresa")
                            arrDatos(2) = dr("Identificador")
                            arrDatos(3) = dr("Producto")
                            arrDatos(4) = dr("Precio")
                            arrDatos(5) = dr("idTipoProducto")
                            arrDatos(6) = dr("idUnidadMedida")
                            arrDatos(7) = dr("UnidadMedida")
                            arrDatos(8) = dr("PrecioMayorista")
                            arrDatos(9) = dr("Existencia")
                            arrDatos(10) = dr("IEPS")
                            arrDatos(11) = dr("AplicaIVA")
                            arrDatos(12) = dr("Modelo")
                            arrDatos(13) = dr("Precio3")
                            arrDatos(14) = dr("Precio4")
                            arrDatos(15) = dr("Precio5")
                            arrDatos(16) = dr("ControlaInventario")
                            arrDatos(17) = dr("Maximo")
                            arrDatos(18) = dr("Minimo")
                            arrDatos(19) = dr("PorImporte")
                            arrDatos(20) = dr("TienePaquete")
                            arrDatos(21) = dr("TieneSerie")
                            arrDatos(22) = dr("PorcientoIEPS")
                            arrDatos(23) = dr("TieneLote")
                            arrDatos(24) = dr("ClaveProdServ")
                            arrDatos(25) = dr("PorcentajeDescuento")
                            arrDatos(26) = dr("Exento")
                            arrDatos(27) = dr("EstatusUM")
                            arrDatos(28) = dr("PrecioCompra")
                            arrDatos(29) = dr("Precio6")
                            arrDatos(30) = dr("Precio7")
                            arrDatos(31) = dr("Precio8")
                            arrDatos(32) = dr("Precio9")
                            arrDatos(33) = dr("Precio10")
                            arrDatos(34) = dr("Precio11")
                            arrDatos(35) = dr("Precio12")
                            arrDatos(36) = dr("Precio13")
                            arrDatos(37) = dr("Precio14")
                            arrDatos(38) = dr("Precio15")
                            arrDatos(39) = dr("Precio16")
                            arrDatos(40) = dr("Precio17")
                            arrDatos(41) = dr("Precio18")
                            arrDatos(42) = dr("Precio19")
                            arrDatos(43) = dr("Precio20")
                            arrDatos(44) = dr("TienePredial")
                            arrDatos(45) = dr("TienePromocion")
                            arrDatos(46) = dr("TienePresentacion")
                            arrDatos(47) = ""
                            arrDatos(48) = dr("Pedimento")

                            ' These two writes tie the lookup to the form: txtidProducto is the
                            ' value that CreateItem saves for idProducto.
                            lblNombreProducto.Text = arrDatos(3)
                            txtidProducto.Text = arrDatos(0)
                        End If
                    End Using
                End With
            End Using
        Catch ex As Exception
            ' Clears slots already filled before the failure, so a half-read product cannot pass
            ' the slot 0 check in Guardar.
            For j As Int32 = 0 To 60
                arrDatos(j) = ""
            Next
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            ' The connection is not in a Using block, so Finally closes and disposes it on every
            ' path, including the error path.
            If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
            sqlConn.Dispose()
        End Try
        Return arrDatos
    End Function
    ''' <summary>
    ''' Same slot layout and same side effects as the code-based overload. It matches by idProducto
    ''' alone and is used when a product is picked from dgProductos, where the id is already known.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer) As String()
        Dim arrDatos(60) As String
        Dim sqlconn As New SqlClient.SqlConnection(StringConection)
        Try
            Dim i As Int32 = Nothing
            For i = 0 To 60
                arrDatos(i) = ""
            Next
            Using sqlCmd As New SqlClient.SqlCommand
                With sqlCmd
                    .CommandType = CommandType.Text
                    .CommandText = "Select idProducto,idEmpresa,Identificador,Producto,Precio,isnull(PrecioMayorista,0) as PrecioMayorista,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5,idTipoProducto,P.idUnidadMedida ,isnull(UM.CLaveUnidadMedida,'') + '|' + isnull(UM.UnidadMedida,'') as UnidadMedida ,isnull(Existencia,0) - dbo.fnExistenciaBloqueada(idProducto) as Existencia, isnull(IEPS,0) as IEPS, CASE WHEN AplicaIVA < 0 THEN 0 ELSE AplicaIva END as AplicaIVA , isnull(Modelo,'') as Modelo , dbo.fnControlInventario(P.idProducto) as ControlaInventario, isnull(P.Minimo,0) as Minimo,isnull(P.Maximo,0) as Maximo, dbo.fnPorImporte(P.idProducto) as PorImporte, dbo.fnProductoTienePaquete(idProducto) as TienePaquete, dbo.fnProductoTieneSerie(idProducto) as TieneSerie, isnull(P.PorcientoIEPS,0) as PorcientoIEPS,  dbo.fnProductoTieneLote(idProducto) as TieneLote, isnull(P.ClaveProdServ,'') as ClaveProdServ, isnull(P.PorcentajeDescuento,0) as PorcentajeDescuento, CASE WHEN AplicaIVA < 0 THEN 1 ELSE 0 END as Exento,isnull(UM.Estatus,'I') as EstatusUM,   isnull(P.PrecioCompra,0) as PrecioCompra, isnull(P.Precio6,0) as Precio6,isnull(P.Precio7,0) as Precio7,isnull(P.Precio8,0) as Precio8,isnull(P.Precio9,0) as Precio9, isnull(P.Precio10,0) as Precio10,isnull(P.Precio11,0) as Precio11,isnull(P.Precio12,0) as Precio12,isnull(P.Precio13,0) as Precio13, isnull(P.Precio14,0) as Precio14,isnull(P.Precio15,0) as Precio15,isnull(P.Precio16,0) as Precio16,isnull(P.Precio17,0) as Precio17, isnull(P.Precio18,0) as Precio18,isnull(P.Precio19,0) as Precio19,isnull(P.Precio20,0) as Precio20, isnull(P.TienePredial,0) as TienePredial, dbo.fnProductoTienePromocion(idProducto) as TienePromocion, dbo.fnProductoTienePresentacion(idProducto) as TienePresentacion, isNull(P.Pedimento,'') as Pedimento FROM Productos P Left outer join UnidadMedida UM On P.idUnidadMedida = UM.idUnidadMedida WHERE idProducto = @idProd  and isNull(P.Estatus,'A') = 'A' "
                    .Parameters.AddWithValue("@idProd", idProd)
                    .Connection = sqlconn
                    .Connection.Open()
                    Using dr = .ExecuteReader
                        dr.Read()
                        If dr.HasRows Then
                            arrDatos(0) = dr("idProducto")
                            arrDatos(1) = dr("idEmpresa")
                            arrDatos(2) = dr("Identificador")
                            arrDatos(3) = dr("Producto")
                            arrDatos(4) = dr("Precio")
                            arrDatos(5) = dr("idTipoProducto")
                            arrDatos(6) = dr("idUnidadMedida")
                            arrDatos(7) = dr("UnidadMedida")
                            arrDatos(8) = dr("PrecioMayorista")
                            arrDatos(9) = dr("Existencia")
                            arrDatos(10) = dr("IEPS")
                            arrDatos(11) = dr("AplicaIVA")
                            arrDatos(12) = dr("Modelo")
                            arrDatos(13) = dr("Precio3")
                            arrDatos(14) = dr("Precio4")
                            arrDatos(15) = dr("Precio5")
                            arrDatos(16) = dr("ControlaInventario")
                            arrDatos(17) = dr("Maximo")
                            arrDatos(18) = dr("Minimo")
                            arrDatos(19) = dr("PorImporte")
                            arrDatos(20) = dr("TienePaquete")
                            arrDatos(21) = dr("TieneSerie")
                            arrDatos(22) = dr("PorcientoIEPS")
                            arrDatos(23) = dr("TieneLote")
                            arrDatos(24) = dr("ClaveProdServ")
                            arrDatos(25) = dr("PorcentajeDescuento")
                            arrDatos(26) = dr("Exento")
                            arrDatos(27) = dr("EstatusUM")
                            arrDatos(28) = dr("PrecioCompra")
                            arrDatos(29) = dr("Precio6")
                            arrDatos(30) = dr("Precio7")
                            arrDatos(31) = dr("Precio8")
                            arrDatos(32) = dr("Precio9")
                            arrDatos(33) = dr("Precio10")
                            arrDatos(34) = dr("Precio11")
                            arrDatos(35) = dr("Precio12")
                            arrDatos(36) = dr("Precio13")
                            arrDatos(37) = dr("Precio14")
                            arrDatos(38) = dr("Precio15")
                            arrDatos(39) = dr("Precio16")
                            arrDatos(40) = dr("Precio17")
                            arrDatos(41) = dr("Precio18")
                            arrDatos(42) = dr("Precio19")
                            arrDatos(43) = dr("Precio20")
                            arrDatos(44) = dr("TienePredial")
                            arrDatos(45) = dr("TienePromocion")
                            arrDatos(46) = dr("TienePresentacion")
                            arrDatos(47) = ""
                            arrDatos(48) = dr("Pedimento")

                            lblNombreProducto.Text = arrDatos(3)
                            txtidProducto.Text = arrDatos(0)
                        End If
                    End Using
                End With
            End Using
        Catch ex As Exception
            For j As Int32 = 0 To 60
                arrDatos(j) = ""
            Next
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            If sqlconn.State = ConnectionState.Open Then sqlconn.Close()
            sqlconn.Dispose()
        End Try
        Return arrDatos
    End Function
    Private Sub frmEmpresaFolios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        FillEstatus(cbEstatus)
        strTableName = "Hologramas"
        hsFields.Clear()
        ' Entries follow the form's controls one for one: the key box, company, product, entry
        ' date (type "D"), the three folio boxes and the status combo.
        hsFields.Add("txtidHolograma", New String() {"idHolograma", "KA", "V"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "V"})
        hsFields.Add("txtidProducto", New String() {"idProducto", "M", "V"})
        hsFields.Add("txtFecha", New String() {"FechaEntrada", "", "D"})
        hsFields.Add("txtFolioInicial", New String() {"FolioInicial", "", "V"})
        hsFields.Add("txtFolioFinal", New String() {"FolioFinal", "M", "V"})
        hsFields.Add("txtUltimoFolioUsado", New String() {"UltimoFolioUsado", "", "V"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})
        ' Loads the batch list for the company; txtidProducto decides whether the list is filtered
        ' by product.
        btnBuscar.PerformClick()
        ' Cleared after setup so that closing straight away does not ask about unsaved changes.
        HuboCambios = False
        cbEstatus.SelectedValue = "A"
    End Sub
    ''' <summary>
    ''' Saves the batch in the controls. With strOptType empty it inserts and requires a chosen
    ''' product; with "U" it updates the selected row. A server error naming idx_Holograma is
    ''' reported as a duplicate folio range.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' Updates skip the product check: loading a grid row fills txtidProducto through
        ' FillControlsOnSelectRow, while arrDatosProducto may still be empty.
        If arrDatosProducto(0) = "" AndAlso strOptType <> "U" Then
            ShowErrorMessage("Debe seleccionar el tipo de Holograma", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Try
            Dim Guardado As Boolean = False
            Using sqlConn As New SqlClient.SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key box is set to "0" before the insert, so no id left over from an
                        ' earlier row is passed to CreateItem.
                        txtidHolograma.Text = "0"
                        CreateItem(hsFields, strTableName, Me, sqlConn)
                        ' Refreshes the list right after the insert. It is refreshed again below
                        ' via Limpiar and the explicit search.
                        btnBuscar.PerformClick()
                        Guardado = True
                    End If
                ElseIf strOptType = "U" Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(dgHolograma, hsFields, strTableName, Me, sqlConn, DatosEmpresa.Nombre)
                        Guardado = True
                    End If
                End If
            End Using
            ' Limpiar resets the controls and txtidProducto to "0" and runs its own search, so the
            ' list reloads twice and ends unfiltered by product.
            If Guardado Then
                btnLimpiar.PerformClick()
                btnBuscar.PerformClick()
                HuboCambios = False
            End If
        Catch ex As Exception
            ' InStr returns the 1-based position of the index name in the message, or 0 when it is
            ' absent.
            If InStr(ex.Message, "idx_Holograma") > 0 Then
                ShowErrorMessage("El rango de folios ya existe.", DatosEmpresa.Nombre)
            Else
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the batch shown in the controls. An empty txtidHolograma means no row was loaded,
    ''' and the delete is refused.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim res As Integer = Nothing
        If Not String.IsNullOrEmpty(txtidHolograma.Text) Then
            ' Deleting is refused once UltimoFolioUsado has reached FolioInicial. For a batch 100
            ' to 200, a last-used value of 0 (what the search returns for NULL) allows deletion,
            ' while 100 or more blocks it. An empty box counts as 0, and both boxes are
            ' filled from the selected row.
            If Val(txtUltimoFolioUsado.Text) >= Val(txtFolioInicial.Text) Then
                ShowErrorMessage("No puede eliminar este folio ya que está en uso", DatosEmpresa.Nombre)
                Exit Sub
            End If
            Using sqlConn As New SqlClient.SqlConnection(StringConection)
                ' DeleteItem's return value is used only to leave update mode when the grid
                ' becomes empty. Limpiar then clears the mode in every case anyway.
                res = DeleteItem(dgHolograma, hsFields, strTableName, sqlConn, DatosEmpresa.Nombre)
                If res = 1 And dgHolograma.RowCount = 0 Then strOptType = String.Empty
            End Using
            btnLimpiar.PerformClick()
        Else
            ShowErrorMessage("Debe seleccionar un registro", DatosEmpresa.Nombre)
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation only when HuboCambios is True; otherwise the form closes at once.
    ''' </summary>
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." + Chr(13) + "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then Me.Close()
        Else
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Only navigation keys (arrows, Enter, PageUp, PageDown) load the current row into the
    ''' controls and switch to update mode. Other keys leave the controls and the mode as they are.
    ''' </summary>
    Private Sub dgFolios_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgHolograma.KeyUp
        Dim keyValue As Integer
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                keyValue = e.KeyValue
                If keyValue = Keys.Up Or keyValue = Keys.Down Or keyValue = Keys.Enter Or keyValue = Keys.PageUp _
                    Or keyValue = Keys.PageDown Then
                    FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                    strOptType = "U"
                    ' Reset after the fill because loading the folio boxes fires opHuboCambios,
                    ' which would otherwise mark the freshly loaded row as edited.
                    HuboCambios = False
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub
    ''' <summary>
    ''' A click on any cell loads that row and switches to update mode. The error message includes
    ''' the stack trace.
    ''' </summary>
    Private Sub dgFolios_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgHolograma.CellClick
        Try
            If (dgHolograma.RowCount > 0) Then
                FillControlsOnSelectRow(CType(sender, DataGridView), hsFields, Me)
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub
    ''' <summary>
    ''' Shared by all three folio boxes: SoloEnterosPositivos filters the keystroke, and Enter in
    ''' any of them moves focus to txtFolioFinal.
    ''' </summary>
    Private Sub txtNumeroAprobacion_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolioInicial.KeyPress, txtUltimoFolioUsado.KeyPress, txtFolioFinal.KeyPress
        Call SoloEnterosPositivos(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            txtFolioFinal.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Fires on programmatic fills as well as typing, which is why every path that fills these
    ''' boxes clears HuboCambios afterwards.
    ''' </summary>
    Private Sub opHuboCambios(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFolioInicial.TextChanged, txtUltimoFolioUsado.TextChanged, txtFolioFinal.TextChanged
        HuboCambios = True
    End Sub
    ''' <summary>
    ''' "/  /" is the trimmed text of the empty date mask and is accepted as blank. Text of any
    ''' length other than 10 is rejected. A 10-character text that is not a real date fails in the
    ''' conversion below and is caught.
    ''' </summary>
    Private Sub txtFecha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Leave
        If txtFecha.Text.Trim <> "/  /" Then
            Try
                If txtFecha.Text.Trim.Length = 10 Then
                    ' The variable is never read; the assignment exists only to force a String to
                    ' Date conversion, which throws on an invalid date.
                    Dim p As Date = txtFecha.Text
                Else
                    ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    txtFecha.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFecha.Focus()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' When focus returns to the box, the product list reopens only if the text is longer than the
    ''' configured threshold. With a threshold of 3, "ABCD" searches and shows the list, while "ABC"
    ''' hides it.
    ''' </summary>
    Private Sub txtIdentificador_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.Enter
        If Not Buscando Then
            If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
                Me.dgProductos.Visible = True
                Me.BuscarProductos()
            Else
                Me.dgProductos.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter does an exact lookup by barcode or identifier. Focus moves on to the first folio only
    ''' when a product was found.
    ''' </summary>
    Private Sub txtIdentificador_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            arrDatosProducto = fnDatosProducto(txtIdentificador.Text)
            If arrDatosProducto(0) <> "" Then txtFolioInicial.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Fills dgProductos with active products of the company whose identifier, Producto, Producto2,
    ''' barcode or model contains the typed text, ordered by name. When PrecioConIVA is null, the
    ''' price with tax is computed instead: Precio 100 with AplicaIVA 1 and a rate of 16 from
    ''' dbo.fnIvaVigente gives 116, and with AplicaIVA 0 it stays 100.
    ''' </summary>
    Private Sub BuscarProductos()
        Using sqlCon As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = System.Windows.Forms.Cursors.WaitCursor
                'Hay que buscar entre los productos de la organizacion existentes actualmente
                Dim sSQL As New System.Text.StringBuilder
                sSQL.Append("SELECT P.idProducto,isnull(ClaveProdServ,'') as ClaveProdServ, ")
                sSQL.Append("P.identificador,P.Producto,")
                sSQL.Append("isnull(P.PrecioConIVA,P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100))) as PrecioConIVA ")
                sSQL.Append("FROM Productos P ")
                sSQL.Append("Where isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
                sSQL.Append(" @idEmp")
                ' Blank text adds no filter and lists every active product. @Busca is added to the
                ' command in either case.
                If Me.txtIdentificador.Text.Trim().Length > 0 Then
                    sSQL.Append(" and (identificador like @Busca ")
                    sSQL.Append(" Or  Producto like @Busca ")
                    sSQL.Append(" Or  Producto2 like @Busca ")
                    sSQL.Append(" Or  CodigoDeBarras like @Busca ")
                    sSQL.Append(" Or  Modelo like @Busca) ")
                End If
                sSQL.Append(" ORDER BY Producto")
                Dim dtProductos As New DataTable
                Using sqlCmd As New SqlClient.SqlCommand(sSQL.ToString, sqlCon)
                    sqlCmd.Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                    ' The text is wrapped in % on both sides, so % or _ typed by the user also act
                    ' as LIKE wildcards.
                    sqlCmd.Parameters.AddWithValue("@Busca", "%" & Me.txtIdentificador.Text.Trim() & "%")
                    Using da As New SqlClient.SqlDataAdapter(sqlCmd)
                        da.Fill(dtProductos)
                    End Using
                End Using
                ' The column names below must match the aliases in the query above; renaming an
                ' alias makes these lookups throw, which lands in the Catch.
                Me.dgProductos.DataSource = dtProductos
                Me.dgProductos.Columns("idProducto").Visible = False
                Me.dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Format = "###,###,##0.00"
                Me.dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgProductos.Columns("identificador").Width = 100
                Me.dgProductos.Columns("Producto").Width = 250
                Me.dgProductos.Columns("PrecioConIVA").Width = 70
                Me.dgProductos.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the cursor on btnBuscar even when the query fails.
                btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Same threshold rule as the Enter handler. A search run from here also marks the form as
    ''' changed.
    ''' </summary>
    Private Sub txtIdentificador_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.TextChanged
        If Not Buscando Then
            If txtIdentificador.Text.Length > CInt(ContaConfiguracion.CantidadCaracteresBusqueda) Then
                Me.dgProductos.Visible = True
                Me.BuscarProductos()
                HuboCambios = True
            Else
                Me.dgProductos.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking a cell in the product list takes that row's id and reloads arrDatosProducto by id.
    ''' A header click has RowIndex -1, so Rows(pos) throws before the pos check and ends in the
    ''' "Seleccione producto" message.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Dim pos As Int32 = Nothing
        Dim lIdProducto As Integer
        Try
            pos = e.RowIndex
            lIdProducto = CInt(sender.Rows(pos).Cells("idProducto").Value)
            If pos >= 0 Then
                Me.txtIdentificador.Text = sender.Rows(pos).Cells("Identificador").Value
                arrDatosProducto = fnDatosProducto(lIdProducto)
            End If
        Catch ex As Exception
            ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try
        ' Moving focus away fires dgProductos_Leave, which reloads the product from the selected
        ' cells and hides the list, and then txtFolioInicial's Enter handler.
        txtFolioInicial.Focus()
    End Sub

    ''' <summary>
    ''' Column 0 is the hidden idProducto and cannot become the current cell, so the first row's
    ''' cell at index 1 is used to give keyboard navigation a starting point.
    ''' </summary>
    Private Sub dgProductos_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>
    ''' Marking Enter as handled stops the grid from moving to the next row, so the KeyUp handler
    ''' leaves with the chosen row still selected.
    ''' </summary>
    Private Sub dgProductos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub

    Private Sub dgProductos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtFolioInicial.Focus()
        End If
    End Sub

    ''' <summary>
    ''' On leaving the list, the product is taken from the row of the second entry in SelectedCells
    ''' and loaded by id. The list is hidden whether or not anything was selected.
    ''' </summary>
    Private Sub dgProductos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgProductos.Leave
        If dgProductos.RowCount > 0 Then
            Dim pos As Int32 = Nothing
            Dim lIdProducto As Integer
            If dgProductos.SelectedCells.Count > 0 Then
                pos = Me.dgProductos.SelectedCells.Item(1).RowIndex
                lIdProducto = CInt(dgProductos.Rows(pos).Cells("idProducto").Value)
                If pos >= 0 Then
                    Me.txtIdentificador.Text = dgProductos.Rows(pos).Cells("Identificador").Value
                    arrDatosProducto = fnDatosProducto(lIdProducto)
                End If
            End If
        End If
        Me.dgProductos.Visible = False
    End Sub
    ''' <summary>
    ''' Entering the date or any folio box hides the product list, so it never covers the batch
    ''' fields.
    ''' </summary>
    Private Sub txtFecha_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Enter, txtFolioFinal.Enter, txtFolioInicial.Enter, txtUltimoFolioUsado.Enter
        Me.dgProductos.Visible = False
    End Sub
    ''' <summary>
    ''' Loads the company's hologram batches with their product names, filtered by product when
    ''' txtidProducto is not 0. A null UltimoFolioUsado comes back as 0, the value the delete check
    ''' compares against. Hidden columns stay in the grid for FillControlsOnSelectRow to read.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using sqlConn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = System.Windows.Forms.Cursors.WaitCursor
                Dim sCmd As New Text.StringBuilder
                sCmd.Append("SELECT H.idHolograma")
                sCmd.Append(",H.idEmpresa")
                sCmd.Append(",H.idProducto")
                sCmd.Append(",P.Producto")
                sCmd.Append(",H.FechaEntrada")
                sCmd.Append(",H.FolioInicial")
                sCmd.Append(",H.FolioFinal")
                sCmd.Append(",isnull(H.UltimoFolioUsado,0) as UltimoFolioUsado")
                sCmd.Append(",H.Estatus ")
                sCmd.Append("FROM Hologramas H  with (NOLOCK) ")
                sCmd.Append("inner Join Productos P with (NOLOCK)  On P.idProducto=H.idProducto ")
                sCmd.Append("WHERE H.idEmpresa = ").Append("@idEmp")
                ' The text is compared with the number 0, so "0" (as set by Limpiar) gives the
                ' unfiltered list. @idProd is still added below even when unused.
                If txtidProducto.Text <> 0 Then
                    sCmd.Append(" AND H.idProducto =").Append("@idProd")
                End If
                sCmd.Append(" ORDER BY idHolograma")

                Dim dt As New DataTable
                Using sqlCmd As New SqlClient.SqlCommand(sCmd.ToString, sqlConn)
                    ' The company id is taken from txtidEmpresa, which Load and Limpiar set from
                    ' DatosEmpresa.
                    sqlCmd.Parameters.AddWithValue("@idEmp", txtidEmpresa.Text)
                    sqlCmd.Parameters.AddWithValue("@idProd", txtidProducto.Text.Trim)
                    Using da As New SqlClient.SqlDataAdapter(sqlCmd)
                        da.Fill(dt)
                    End Using
                End Using
                dgHolograma.DataSource = dt

                'Cambiamos el formato de salida de la Fecha
                dgHolograma.Columns("FechaEntrada").DefaultCellStyle.Format = "dd/MM/yyyy"

                dgHolograma.Columns("idEmpresa").Visible = False
                dgHolograma.Columns("idProducto").Visible = False
                dgHolograma.Columns("idHolograma").Visible = False
                ' Hidden from view but kept in the data source: row selection copies it into
                ' txtUltimoFolioUsado, and the delete check reads it from there.
                dgHolograma.Columns("UltimoFolioUsado").Visible = False
                dgHolograma.Columns("FolioInicial").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgHolograma.Columns("FolioFinal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgHolograma.Columns("UltimoFolioUsado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgHolograma.Columns("Producto").Width = 250
                dgHolograma.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = System.Windows.Forms.Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Passes the grid, field map and form to AddItem, then returns to insert mode with the company
    ''' restored and no product chosen. The txtidProducto "0" makes the following search unfiltered.
    ''' </summary>
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        AddItem(dgHolograma, hsFields, Me)
        strOptType = String.Empty
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        lblNombreProducto.Text = ""
        txtidProducto.Text = "0"
        txtIdentificador.Text = ""
        Dim i As Integer
        ' Slots 0 to 59 are cleared. With slot 0 empty, Guardar refuses an insert until a new
        ' product is chosen; slot 60 is never filled by fnDatosProducto.
        For i = 0 To 59
            arrDatosProducto(i) = ""
        Next
        btnBuscar.PerformClick()
        txtFecha.Focus()
    End Sub

    ''' <summary>
    ''' Only a click in column index 0 acts. It opens frmHologramasDanados modally for the clicked
    ''' batch id and product name, then disposes it once the dialog closes.
    ''' </summary>
    Private Sub dgHolograma_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgHolograma.CellContentClick
        If e.ColumnIndex = 0 Then
            Dim pos As Int32 = e.RowIndex
            Dim idHologramas As String = sender.Rows(pos).Cells("idHolograma").Value
            Dim frmHoloDanados As New frmHologramasDanados(idHologramas, sender.Rows(pos).Cells("Producto").Value)
            frmHoloDanados.StartPosition = FormStartPosition.CenterScreen
            frmHoloDanados.ShowDialog()
            frmHoloDanados.Dispose()
            frmHoloDanados = Nothing
        End If
    End Sub
End Class
