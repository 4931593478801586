' Form for editing the current company's invoice message and supplier message in the Empresa
' table. On load it maps the text boxes to their columns in hsFields and then clicks the search
' button. The search binds the company's row to the grid, copies it into the controls and switches
' to update mode. Saving writes the edited values back through the shared helpers and reloads the
' company data. Edits in either message box raise HuboCambios, which the close button checks
' before leaving.
Imports ClassDatos

Public Class frmMensajesProveedor


    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Each text box name maps to an array whose first item is the column name; the other two flags
    ''' are passed unchanged to FillControlsOnSelectRow, ValidateInfo and UpdateItem.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    Public HuboCambios As Boolean

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub

    Private Sub frmMensajesProveedor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa

        strTableName = "Empresa"
        hsFields.Clear()

        ' hsFields is cleared and refilled here, before the search runs, because the search and
        ' save handlers read it.
        hsFields.Add("txtidEmpresa", {"idEmpresa", "KA", "V"})
        hsFields.Add("txtMensajeFactura", {"MensajeFactura", "", "V"})
        hsFields.Add("txtMensajeProveedor", {"MensajeProveedor", "", "V"})


        ' Loads the record as soon as the form opens, so the boxes never start out empty.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cnSQL As New SqlClient.SqlConnection(StringConection)
            Try

                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strSQL As New System.Text.StringBuilder
                strSQL.Append("SELECT idEmpresa,isnull(MensajeFactura,'') as MensajeFactura,isnull(Mensajeproveedor,'') as Mensajeproveedor ")
                strSQL.Append("FROM Empresa")
                strSQL.Append(" Where idEmpresa =")
                ' CInt throws on a non-numeric id; the Catch below shows that as an error message.
                strSQL.Append(CInt(txtidEmpresa.Text))

                dgEmisor.DataSource = LoadDataSet(strSQL.ToString, cnSQL)

                If dgEmisor.RowCount = 1 Then strOptType = "U"

                ' Exactly one row is required; with zero rows the message is shown and the whole
                ' application exits, not just this form.
                If dgEmisor.RowCount = 1 Then
                    FillControlsOnSelectRow(dgEmisor, hsFields, Me)
                    strOptType = "U"
                    ' Filling the boxes fires TextChanged, which sets HuboCambios, so it is reset
                    ' only after FillControlsOnSelectRow.
                    HuboCambios = False
                Else
                    MessageBox.Show("No existe ninguna empresa configurada." & Chr(13) & _
                                    "Comuníquese con su proveedor y con gusto le atenderemos")

                    Application.Exit()
                End If
                strSQL = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        'salir del formulario
        If HuboCambios = True Then
            ' Closing asks for confirmation only when there are unsaved edits; answering No keeps
            ' the form open.
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & _
                               "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If



    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        'Guardar datos del formulario

        Try
            Using cnSQL As New SqlClient.SqlConnection(StringConection)
                ' Without a successful search strOptType stays empty, so nothing is saved, yet
                ' fnDatosEmpresa still reloads.
                If strOptType = "U" Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        UpdateItem(dgEmisor, hsFields, strTableName, Me, cnSQL, DatosEmpresa.Nombre)
                        HuboCambios = False
                    End If
                End If
            End Using
            'Cargar datos iniciales
            fnDatosEmpresa(CInt(txtidEmpresa.Text))

        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try


    End Sub

    ''' <summary>
    ''' One handler serves both message boxes.
    ''' </summary>
    Private Sub txtMensajeFactura_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMensajeFactura.TextChanged, txtMensajeProveedor.TextChanged
        HuboCambios = True
    End Sub





End Class
