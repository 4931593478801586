' A form for browsing, creating, updating and deleting rows of the Viaticos table for the current
' company. On load it fills the employee combo, maps control names to column metadata in hsFields,
' and runs a search that fills the grid from a query joined to Empleados. Selecting a grid row
' copies its values into the edit controls and sets strOptType to "U", so Save updates; an empty
' strOptType makes Save insert instead. Save and Delete each open and dispose their own
' connection, and a successful save clears the controls and reruns the search.
Imports System.Text
Imports System.Data.SqlClient
Imports ClassDatos.datos
Public Class frmViaticos

#Region "Variables"
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save creates a row; "U" means it updates the row selected in the grid.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; each value holds the column name followed by two codes, and it is
    ''' read by the shared helpers ValidateInfo, CreateItem, UpdateItem, DeleteItem, AddItem and
    ''' FillControlsOnSelectRow.
    ''' </summary>
    Public hsFields As New Dictionary(Of String, String())
#End Region

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        ' This call is required by the designer.
        InitializeComponent()


    End Sub


    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Close()

    End Sub
    Dim cargando As Boolean

    Private Sub frmViaticos_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        cargando = True
        ' The search query reads this text box directly, and hsFields maps it to idEmpresa so
        ' saved rows carry the company id.
        txtidEmpresa.Text = DatosEmpresa.idEmpresa

        FillEmpleados(cbEmpleado)

        strTableName = "Viaticos"

        ' Dictionary.Add throws on a duplicate key, so the map is emptied first in case Load runs
        ' again.
        hsFields.Clear()
        hsFields.Add("txtidViatico", New String() {"idViatico", "KA", "V"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "V"})
        hsFields.Add("cbEmpleado", New String() {"idEmpleado", "M", "V"})
        hsFields.Add("txtFolio", New String() {"Folio", "M", "V"})
        hsFields.Add("txtFecha", New String() {"Fecha", "M", "D"})
        hsFields.Add("txtPrecioImporteEntregado", New String() {"ImporteEntregado", "M", "V"})

        ' With the date, folio and employee filters still empty, the first search lists every
        ' record of the company.
        btnBuscar.PerformClick()

    End Sub
    Private Sub dgViaticos_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgViaticos.CellClick
        Try
            If dgViaticos.RowCount > 0 Then
                FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                ' Comprobado is not in hsFields, so it is copied on its own; the row comes from
                ' the second selected cell, so fewer than two selected cells raises an exception
                ' that the Catch reports.
                txtImporteComprobado.Text = CStr(Me.dgViaticos.Rows(Me.dgViaticos.SelectedCells.Item(1).RowIndex).Cells("Comprobado").Value)
                strOptType = "U"
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub dgViaticos_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgViaticos.KeyUp

        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                Dim KeyCode As Integer = e.KeyValue
                ' Only arrow, page and Enter keys refresh the edit controls; other keys leave them
                ' unchanged.
                If KeyCode = Keys.Up Or KeyCode = Keys.Down Or KeyCode = Keys.Enter Or KeyCode = Keys.PageUp Or KeyCode = Keys.PageDown Then
                    FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                    txtImporteComprobado.Text = CStr(Me.dgViaticos.Rows(Me.dgViaticos.SelectedCells.Item(1).RowIndex).Cells("Comprobado").Value)

                    strOptType = "U"
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click

        Dim cnx As New SqlClient.SqlConnection(StringConection)

        Try
            Me.btnBuscar.Cursor = Cursors.WaitCursor
            Dim CadB As New StringBuilder
            CadB.Append("SELECT V.idViatico ")
            CadB.Append(",V.idEmpresa ")
            CadB.Append(",V.idEmpleado ")
            CadB.Append(",E.NombreEmpleado as Empleado ")
            CadB.Append(",isNull(V.Folio,'') as Folio ")

            CadB.Append(",V.Fecha ")
            CadB.Append(",V.ImporteEntregado ")

            ' The checked amount is computed per row by a database function given the record id.
            CadB.Append(",dbo.fnViaticoComprobacion(V.idViatico) as Comprobado ")

            CadB.Append("FROM Viaticos V  with (NOLOCK) ")
            CadB.Append("INNER JOIN Empleados E  with (NOLOCK) On E.idEmpleado = V.idEmpleado ")
            CadB.Append("Where V.idEmpresa = ")
            ' The company id text is appended as is, without quotes.
            CadB.Append(txtidEmpresa.Text)

            ' A date filter is added only if LimpiarFecha leaves text; CDate parses it using the
            ' current culture, and FechaISO formats it for the quoted comparison.
            If LimpiarFecha(txtFecha.Text).Trim.Length > 0 Then
                CadB.Append(" AND V.Fecha = '")
                CadB.Append(FechaISO(CStr(CDate(txtFecha.Text)))).Append("' ")
            End If

            ' Index 0, like no selection, adds no employee filter.
            If cbEmpleado.SelectedIndex > 0 Then
                CadB.Append(" AND V.idEmpleado = ")
                CadB.Append(cbEmpleado.SelectedValue)
            End If

            If txtFolio.Text.Trim.Length > 0 Then
                CadB.Append(" AND V.Folio = '")
                ' Single quotes are doubled so the folio stays inside the SQL literal, e.g. A'1
                ' becomes A''1.
                CadB.Append(txtFolio.Text.Trim.Replace("'", "''")).Append("' ")
            End If

            CadB.Append(" ORDER BY V.idViatico")

            Me.dgViaticos.DataSource = LoadDataSet(CadB.ToString, cnx)

            ' These names must match the aliases in the SELECT; if one does not, Columns returns
            ' Nothing and the resulting exception is shown.
            dgViaticos.Columns("ImporteEntregado").HeaderText = "Entregado"

            dgViaticos.Columns("idViatico").Visible = False
            dgViaticos.Columns("idEmpleado").Visible = False
            dgViaticos.Columns("idEmpresa").Visible = False

            dgViaticos.Columns("Empleado").Width = 400
            dgViaticos.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            dgViaticos.Columns("ImporteEntregado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            dgViaticos.Columns("Comprobado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            dgViaticos.Columns("ImporteEntregado").DefaultCellStyle.Format = "c"
            dgViaticos.Columns("Comprobado").DefaultCellStyle.Format = "c"

            ' No row appears selected after loading until the user clicks or navigates.
            dgViaticos.ClearSelection()
            CadB = Nothing
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            Me.btnBuscar.Cursor = Cursors.Hand
            If Not cnx Is Nothing Then cnx.Dispose()
        End Try
    End Sub
    Private Sub btnLimpiar_Click(sender As Object, e As System.EventArgs) Handles btnLimpiar.Click
        ' AddItem resets the edit controls through the shared helper; the company id is then set
        ' again so the next insert and search still have it.
        AddItem(dgViaticos, hsFields, Me)
        strOptType = String.Empty
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
    End Sub
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click


        Try
            Dim cnn As New SqlConnection(StringConection)
            Dim bGuardado As Boolean = False
            Try
                If String.IsNullOrEmpty(strOptType) Then
                    ' Creando Item
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The key field gets "0" before CreateItem builds the insert.
                        txtidViatico.Text = "0"
                        CreateItem(hsFields, strTableName, Me, cnn)
                        strOptType = "U"
                        bGuardado = True
                    End If
                ElseIf strOptType = "U" Then
                    ' Actualizando Item
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(dgViaticos, hsFields, strTableName, Me, cnn, DatosEmpresa.Nombre)
                        bGuardado = True
                    End If
                End If

            Finally
                If Not cnn Is Nothing Then cnn.Dispose()
            End Try

            ' The clear and refresh happen only after a successful save, so failed validation
            ' leaves the entered values for correction.
            If bGuardado Then
                btnLimpiar.PerformClick()
                btnBuscar.PerformClick()
            End If

        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

        End Try


    End Sub
    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click


        Dim cnn As New SqlConnection(StringConection)
        Try
            Dim iRes As Integer = DeleteItem(dgViaticos, hsFields, strTableName, cnn, DatosEmpresa.Nombre)
            ' strOptType is reset only when DeleteItem returns 1 and the grid is left empty;
            ' otherwise it stays "U".
            If iRes = 1 And dgViaticos.RowCount = 0 Then strOptType = String.Empty
        Finally
            If Not cnn Is Nothing Then cnn.Dispose()
        End Try
    End Sub

    Private Sub btnComprobacion_Click(sender As System.Object, e As System.EventArgs) Handles btnComprobacion.Click
        ' Needs a loaded id and at least two selected cells, since Item(1) is read next.
        If txtidViatico.Text <> "" AndAlso Me.dgViaticos.SelectedCells.Count > 1 Then
            Dim ix As Integer = Me.dgViaticos.SelectedCells.Item(1).RowIndex
            ' Passes the row index as text, the id, a caption built from the employee name and the
            ' currency-formatted amount, and the amount; CDbl needs the amount text to be numeric.
            Dim frmVComprobacion As New frmViaticoComprobacion(CStr(ix), txtidViatico.Text, cbEmpleado.Text + " por " + Format(CDbl(txtPrecioImporteEntregado.Text), "c"), CDbl(txtPrecioImporteEntregado.Text))
            frmVComprobacion.StartPosition = FormStartPosition.CenterScreen
            ' ShowDialog blocks this form until the checking form closes.
            frmVComprobacion.ShowDialog()

        Else
            ShowErrorMessage("Debe seleccionar el registro a comprobar.", DatosEmpresa.Nombre)

        End If

    End Sub


End Class
