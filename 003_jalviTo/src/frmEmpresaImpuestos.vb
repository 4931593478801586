' Edits the single EmpresaImpuestos row that belongs to the current company. On load, the form
' maps each text box to its column and runs the search button to query the table. If exactly one
' row comes back, its values go into the text boxes and the form switches to update mode.
' Otherwise it stays in insert mode, with strOptType empty. Saving validates the boxes and then
' creates or updates the row according to strOptType. HuboCambios records edits made in the tax
' boxes so that closing the form can warn before discarding them.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Public Class frmEmpresaImpuestos

#Region "Declaraciones"

    Protected strTableName As String = String.Empty 'Nombre de la tabla que se va a manejar
    Protected strOptType As String = String.Empty 'Para identificar si el registro se va a crear o modificar
    ''' <summary>
    ''' Keyed by control name; each value holds the column name followed by two codes that the datos
    ''' helper methods read when validating, filling and building queries.
    ''' </summary>
    Protected hsFields As New Generic.Dictionary(Of String, String()) 'Para poder crear el query de inserción o modificación
    ''' <summary>
    ''' Set by any TextChanged in the five tax boxes and cleared after loading an existing row or
    ''' after a successful save.
    ''' </summary>
    Public HuboCambios As Boolean 'Para identificar si hubieron cambios en el registro y poder guardarlos 

#End Region

#Region "Procedimientos del Formulario"

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()

    End Sub

#End Region

#Region "Botones y Controles"

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click

        ' The form only asks for confirmation when there are pending edits; otherwise it closes at
        ' once.
        If Me.HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & vbCr & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else
                'No hacemos nada, el usuario se arrepintió de salir.
            End If
        Else
            Me.Close()
        End If
        
    End Sub

    Private Sub frmEmpresaImpuestos_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' btnBuscar later turns this text into a number with CInt, so the company id must be
        ' numeric.
        txtidEmpresa.Text = DatosEmpresa.idEmpresa

        strTableName = "EmpresaImpuestos"
        ' Dictionary.Add throws on a duplicate key, so clearing the map lets this setup run again
        ' without failing.
        hsFields.Clear()

        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "K", "V"})

        'Los campos de la forma
        hsFields.Add("txtIVA", New String() {"IVA", "M", "N"})
        hsFields.Add("txtRetencionISR", New String() {"RetencionISR", "M", "N"})
        hsFields.Add("txtRetencionIVA", New String() {"RetencionIVA", "M", "N"})
        hsFields.Add("txtISSH", New String() {"ISSH", "M", "N"})
        hsFields.Add("txtIMCD", New String() {"IMCD", "M", "N"})

        ' PerformClick runs the query synchronously, so the grid is already filled when RowCount
        ' is checked.
        btnBuscar.PerformClick()
        
        If dgEmpresaImpuesto.RowCount = 1 Then
            dgEmpresaImpuesto.Rows(0).Selected = True
            ' Filling the boxes fires their TextChanged handlers and sets HuboCambios to True,
            ' which is why it is reset right after.
            datos.FillControlsOnSelectRow(Me.dgEmpresaImpuesto, hsFields, Me)
            'Indicamos que es una modificación
            strOptType = "U"
            'y que no hubo cambios todavía que guardar.
            HuboCambios = False
        Else
            'Limpiamos la variable para que ahora sea captura de un nuevo registro.
            strOptType = String.Empty
        End If

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Using cn As New SqlConnection(StringConection)

            Try

                Me.btnBuscar.Cursor = Cursors.WaitCursor

                Dim sql As New StringBuilder

                sql.Append("SELECT * ")
                sql.Append("FROM EmpresaImpuestos Where idEmpresa =")
                ' Because the value goes through CInt, only integer text reaches the SQL. Text
                ' such as "abc" throws and is reported by the Catch below.
                sql.Append(CInt(txtidEmpresa.Text).ToString())

                dgEmpresaImpuesto.DataSource = datos.LoadDataSet(sql.ToString, cn)

                sql = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Because it is in Finally, the cursor goes back to the hand even when the query
                ' fails.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using

    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Try

            Using cn As New SqlConnection(StringConection)

                ' An empty strOptType means insert and "U" means update; any other value saves
                ' nothing.
                If String.IsNullOrEmpty(strOptType) Then
                    'Si la cadena está vacía es porque estamos creando un nuevo registro
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.CreateItem(hsFields, strTableName, Me, cn)
                        'Refrescamos el grid
                        btnBuscar.PerformClick()
                        ' The table is queried again after the insert. Once the new row is found,
                        ' the form switches to "U", so the next save updates that row instead of
                        ' inserting a second one.
                        If dgEmpresaImpuesto.RowCount = 1 Then
                            dgEmpresaImpuesto.Rows(0).Selected = True
                            strOptType = "U"
                        End If
                        HuboCambios = False
                        datos.ShowMessage("Información guardada correctamente.", DatosEmpresa.Nombre)
                    End If
                ElseIf strOptType = "U" Then
                    'Estamos modificando un registro existente
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The grid is passed along with the field map. Its row was selected either
                        ' during load or right after the insert.
                        datos.UpdateItem(dgEmpresaImpuesto, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                        HuboCambios = False
                    End If
                End If

            End Using

            'Volvemos a cargar los datos
            fnDatosEmpresaImpuestos(CInt(DatosEmpresa.idEmpresa))

        Catch ex As Exception
            ' Errors from validation, the query or the reload all end here and show the company
            ' name as the caption.
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try

    End Sub

    Private Sub txtIVA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIVA.KeyPress, txtRetencionISR.KeyPress, txtRetencionIVA.KeyPress

        ' NumConFrac filters the keystrokes for IVA and the two retention boxes only.
        NumConFrac(sender, e)

    End Sub

    Private Sub opHuboCambios(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIVA.TextChanged, _
                                                                                                  txtRetencionISR.TextChanged, _
                                                                                                  txtRetencionIVA.TextChanged, _
                                                                                                  txtISSH.TextChanged, _
                                                                                                  txtIMCD.TextChanged
        HuboCambios = True
    End Sub

#End Region

End Class
