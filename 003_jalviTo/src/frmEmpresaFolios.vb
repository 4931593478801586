' Maintains the authorized folio ranges of the current company: each range has a document type, a
' series, a first folio, a last used folio, a status and a user. Load fills the combos and the
' control-to-column map and then runs the search. Picking a grid row loads it into the controls
' and switches to update mode; an empty mode means a new record. Save validates and then creates
' or updates through the datos helpers, then clears and searches again. HuboCambios tracks unsaved
' edits and is checked when the form closes.
Imports ClassDatos
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Public Class frmEmpresaFolios

#Region "OBJETOS GLOBALES"
    ''' <summary>
    ''' Table name set in Load and passed to CreateItem, UpdateItem and DeleteItem.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the controls hold a new record and "U" means they hold a row picked in the grid;
    ''' btnGuardar branches on it, and txtFolioInicial_Leave acts only while it is empty.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Key is a control name and the first array entry is its SQL column; every datos helper
    ''' receives this map, so it must be filled before any of them run.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    ''' <summary>
    ''' Set by opHuboCambios, cleared after loading, selecting or saving, and read by btnCerrar.
    ''' </summary>
    Public HuboCambios As Boolean
#End Region

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmEmpresaFolios_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RadPanelBarGroupElement1.Caption = "Mantenimiento a folios autorizados para " & DatosEmpresa.Nombre

        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa

        FillTipoDocumentoFolios(cbTipoDocumento)

        FillEstatus(cbEstatus)
        FillUsuarios(cbUsuarioUtiliza)

        '------------------------------------------------
        'NOMBRE DE LA TABLA EN SQL -
        strTableName = "EmpresaFolios"

        '-------------------------------------------------------------------------------------
        'CARGAR NOMBRES DE CONTROLES DE PANTALLLA
        'QUE SERAN USADOS PARA LA CARGA DE INFORMACION 
        hsFields.Clear()
        ' Clear above keeps a repeated Load from failing here, since Dictionary.Add throws on a
        ' key already present.
        hsFields.Add("txtIdEmpresaFolio", New String() {"idEmpresaFolio", "KA", "V"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "V"})
        hsFields.Add("cbTipoDocumento", New String() {"idTipoDocumento", "M", "V"})
        hsFields.Add("txtFolioSerie", New String() {"Serie", "", "V"})
        hsFields.Add("txtFolioInicial", New String() {"FolioInicial", "M", "V"})
        hsFields.Add("cbUsuarioUtiliza", New String() {"idUsuarioUtiliza", "M", "V"})
        hsFields.Add("txtUltimoFolioUsado", New String() {"UltimoFolioUsado", "M", "V"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})

        ' The search runs after the combos are filled because its filters read their
        ' SelectedIndex; the flag is reset afterwards because filling the controls can fire the
        ' change handlers.
        btnBuscar.PerformClick()
        HuboCambios = False
        cbEstatus.SelectedValue = "A"

    End Sub

    ''' <summary>
    ''' Builds the query from the current controls: a series adds a LIKE match anywhere in Serie,
    ''' and type and status filter only when an entry past index 0 is chosen. Example: series "A"
    ''' and type index 2 add "AND Serie like '%A%' AND EF.idTipoDocumento = " plus that item's
    ''' value.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim sb As New Text.StringBuilder
                sb.Append("Select idEmpresaFolio,EF.idEmpresa,E.Nombre,EF.idTipoDocumento,TD.TipoDocumento,Serie ")
                ' Defaults make a missing status read as 'A' and a missing user read as 0 with an
                ' empty name; the LEFT JOIN keeps ranges with no user.
                sb.Append(",FolioInicial,UltimoFolioUsado,isNull(EF.Estatus,'A') as Estatus, isnull(EF.idUsuarioUtiliza,0) as idUsuarioUtiliza, isnull(U.NombreCompleto,'') as NombreCompleto ")
                sb.Append("FROM EmpresaFolios EF  with (NOLOCK)  ")
                sb.Append("INNER JOIN Empresa E  with (NOLOCK) on EF.idEmpresa = E.idEmpresa ")
                sb.Append("INNER JOIN TipoDocumento TD  with (NOLOCK) on EF.idTipoDocumento = TD.idTipoDocumento ")
                sb.Append("LEFT OUTER JOIN Usuarios U  with (NOLOCK) on U.idUsuario = EF.idUsuarioUtiliza ")
                sb.Append("Where  EF.idEmpresa = ").Append(Me.txtidEmpresa.Text)
                ' Single quotes are doubled so the typed series stays inside the SQL literal.
                If Me.txtFolioSerie.Text.Trim.Length > 0 Then sb.Append(" AND Serie like '%").Append(Me.txtFolioSerie.Text.Trim.Replace("'", "''")).Append("%' ")
                If cbTipoDocumento.SelectedIndex > 0 Then sb.Append(" AND EF.idTipoDocumento = ").Append(cbTipoDocumento.SelectedValue).Append("")
                If cbEstatus.SelectedIndex > 0 Then sb.Append(" AND isnull(EF.Estatus,'A') = '").Append(cbEstatus.SelectedValue).Append("' ")

                sb.Append(" ORDER BY idEmpresaFolio")

                Me.dgFolios.DataSource = datos.LoadDataSet(sb.ToString, cn)

                ' These lookups use the column names and aliases of the SELECT, so renaming one
                ' there breaks them.
                Me.dgFolios.Columns("Nombre").HeaderText = "Empresa"
                Me.dgFolios.Columns("TipoDocumento").HeaderText = "Tipo de doc."

                Me.dgFolios.Columns("idEmpresa").Visible = False
                Me.dgFolios.Columns("Nombre").Visible = False
                Me.dgFolios.Columns("idTipoDocumento").Visible = False
                Me.dgFolios.Columns("idEmpresaFolio").Visible = False
                Me.dgFolios.Columns("UltimoFolioUsado").Visible = False
                Me.dgFolios.Columns("idUsuarioUtiliza").Visible = False
                Me.dgFolios.Columns("TipoDocumento").Width = 200
                Me.dgFolios.Columns("Estatus").Width = 80
                Me.dgFolios.Columns("FolioInicial").Width = 80
                Me.dgFolios.Columns("Serie").Width = 80
                ' No row is shown as selected; the controls are only filled on a click or a
                ' navigation key.
                Me.dgFolios.ClearSelection()

                sb = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs even after an error so the button does not stay on the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' After AddItem, the mode is reset to new and the company id and active status are set again,
    ''' so a new range starts on the current company.
    ''' </summary>
    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgFolios, hsFields, Me)
        strOptType = String.Empty
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa
        ActivaControles(True)
        Me.cbEstatus.SelectedValue = "A"

    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            If MessageBox.Show("¿Está correcta la información?", "Folios", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                Using cn As New SqlConnection(StringConection)
                    ' New record: the id is sent as "0" and the last used folio is set one below
                    ' the first, e.g. first 1000 gives 999, which the delete check reads as
                    ' unused.
                    If String.IsNullOrEmpty(Me.strOptType) Then
                        If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            Me.txtidEmpresaFolio.Text = "0"
                            ' A non-numeric first folio makes CInt throw, and the outer Catch
                            ' shows the message.
                            Me.txtUltimoFolioUsado.Text = CInt(Me.txtFolioInicial.Text) - 1
                            datos.CreateItem(hsFields, strTableName, Me, cn)
                            btnBuscar.PerformClick()
                        End If
                    ElseIf Me.strOptType = "U" Then

                        If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then

                            datos.UpdateItem(dgFolios, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)

                        End If
                    End If
                End Using

                ' Both branches end by clearing the controls and reloading the grid.
                btnLimpiar.PerformClick()
                btnBuscar.PerformClick()
                HuboCambios = False
            End If

        Catch ex As Exception
            ' A duplicate hits the idx_EmpresaFolios index, and its name in the exception text
            ' selects the friendlier message about series and folio.
            If InStr(ex.Message, "idx_EmpresaFolios") > 0 Then
                datos.ShowErrorMessage("La combinación de Serie y Folio ya existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Deletion needs a loaded id and is refused once a folio has been used: first 1000 with last
    ''' 999 can be deleted, last 1000 or more cannot.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click

        If Not String.IsNullOrEmpty(txtidEmpresaFolio.Text) Then
            If CInt(Me.txtUltimoFolioUsado.Text) >= CInt(Me.txtFolioInicial.Text) Then
                datos.ShowErrorMessage("No puede eliminar este folio ya que está en uso", DatosEmpresa.Nombre)
                Exit Sub
            End If

            Dim ln As Integer

            Using cn As New SqlConnection(StringConection)
                ln = datos.DeleteItem(dgFolios, hsFields, strTableName, cn, DatosEmpresa.Nombre)
                ' The mode goes back to new only when the helper returns 1 and the grid ends up
                ' empty.
                If ln = 1 And dgFolios.RowCount = 0 Then strOptType = String.Empty

            End Using

            btnLimpiar.PerformClick()
        Else
            datos.ShowErrorMessage("Debe seleccionar un registro", DatosEmpresa.Nombre)
        End If

    End Sub

    ''' <summary>
    ''' The confirmation appears only when HuboCambios is set; otherwise the form closes at once.
    ''' </summary>
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & vbCr &
            "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close() 'cierra la pantalla
        End If

    End Sub

    ''' <summary>
    ''' Unlocks or locks series, first folio and type together; every call here passes True.
    ''' </summary>
    Private Sub ActivaControles(estado As Boolean)
        Me.txtFolioSerie.ReadOnly = Not estado
        Me.txtFolioInicial.ReadOnly = Not estado
        Me.cbTipoDocumento.Enabled = estado
    End Sub

    Private Sub dgFolios_KeyUp(sender As Object, e As KeyEventArgs) Handles dgFolios.KeyUp
        Dim nTecla As Integer

        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                nTecla = e.KeyValue

                ' Only navigation keys and Enter load the current row, so typing other keys in the
                ' grid leaves the controls as they are.
                If nTecla = Keys.Up Or nTecla = Keys.Down Or nTecla = Keys.Enter Or nTecla = Keys.PageUp Or nTecla = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                    ActivaControles(True)
                    strOptType = "U"
                    ' Cleared after filling the controls, because the fill fires the TextChanged
                    ' handlers that set it.
                    HuboCambios = False
                End If

            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgFolios_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFolios.CellClick
        Try
            If Me.dgFolios.RowCount > 0 Then
                datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                ActivaControles(True)
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            ' Unlike the KeyUp handler, the stack trace is added to the message.
            datos.ShowErrorMessage(ex.Message + ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub txtNumeroAprobacion_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUltimoFolioUsado.KeyPress, txtFolioInicial.KeyPress
        ' Both folio boxes accept only positive integers, which the CInt calls in save, delete and
        ' Leave depend on.
        ModuleGenerales.SoloEnterosPositivos(DirectCast(sender, RadTextBox), e)
    End Sub

    ''' <summary>
    ''' Only these four controls set the flag; changes to status or user do not.
    ''' </summary>
    Private Sub opHuboCambios(sender As Object, e As EventArgs) Handles txtFolioSerie.TextChanged, txtFolioInicial.TextChanged, cbTipoDocumento.TextChanged, txtUltimoFolioUsado.TextChanged
        HuboCambios = True

    End Sub

    Private Sub txtFolioInicial_Leave(sender As Object, e As EventArgs) Handles txtFolioInicial.Leave
        ' In update mode the stored last used folio is kept.
        If Me.txtFolioInicial.Text <> "" AndAlso String.IsNullOrEmpty(Me.strOptType) Then
            ' Keeps the last used number one below the first while a new range is typed, matching
            ' what a save will store.
            Me.txtUltimoFolioUsado.Text = (CInt(Me.txtFolioInicial.Text) - 1)
        End If
    End Sub

    Private Sub frmEmpresaFolios_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            ' Ctrl+T opens the document type dialog, then refills the combo and selects its last
            ' entry.
            Case Keys.Control Or Keys.T
                If MessageBox.Show("¿Seguro desea agregar Tipo de documento?", "Agregar Tipo de documento.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    frmTipoDocumento.ShowDialog()
                    FillTipoDocumentoFolios(Me.cbTipoDocumento)
                    cbTipoDocumento.SelectedIndex = cbTipoDocumento.Items.Count - 1
                End If
            ' Escape closes without the unsaved-change prompt that btnCerrar shows.
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

End Class
