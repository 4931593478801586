' Edits the customs detail record attached to one invoice in a rounded Telerik form. The invoice
' id given to the constructor is kept in vidFact. On Load, TraeDatosDetalle reads the first
' FacturasAduanaDetalle row for that id into the text boxes, or blanks them when there is none.
' btnGuardar_Click then chooses insert or update according to whether that load filled the
' detail-id box, calls the matching stored procedure with every box's text, and closes the form on
' success. Key-press handlers limit the package count, weight and amount boxes to positive numeric
' input.
Imports System.Data.SqlClient

Public Class frmAduanaDetalle33

    Private vidFact As String

    Public Sub New(ByVal idfact As String)

        ' Shape and border are set on the form before InitializeComponent runs: a rounded
        ' rectangle of radius 12 with a 2-pixel gray border.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        vidFact = idfact

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Close()
    End Sub

    ''' <summary>
    ''' Package count keystrokes go through the shared helper SoloEnterosPositivos, which receives
    ''' the event args so it can accept or reject the key.
    ''' </summary>
    Private Sub txtBultos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBultos.KeyPress
        SoloEnterosPositivos(sender, e)
    End Sub

    ''' <summary>
    ''' One handler is wired to six boxes (weight, the four amounts and the total), so they all
    ''' share NumConFracPositivos. A new amount box needs adding to this Handles list.
    ''' </summary>
    Private Sub txtPeso_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPeso.KeyPress, txtImporteUno.KeyPress, txtImporteDos.KeyPress, txtImporteTres.KeyPress, txtImporteCuatro.KeyPress, txtImporteTotal.KeyPress
        NumConFracPositivos(sender, e)
    End Sub

    ''' <summary>
    ''' Load depends on vidFact having been set in the constructor, because the query runs from that
    ''' value.
    ''' </summary>
    Private Sub frmAduanaDetalle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TraeDatosDetalle(vidFact)
    End Sub

    ''' <summary>
    ''' A new connection is opened and disposed for each call. Any exception while reading is shown
    ''' to the user and disables btnGuardar, so saving is blocked after a failed load.
    ''' </summary>
    Private Sub TraeDatosDetalle(ByVal id As String)
        Using con As New SqlConnection(StringConection)

            Try

                Using ComSelect As New SqlCommand
                    With ComSelect
                        .CommandType = CommandType.Text
                        ' The four amounts and Remesa are wrapped in isnull(...,0), so a NULL
                        ' there still loads as 0. The other columns are assigned as they come
                        ' back.
                        .CommandText = "SELECT idFacturaAduanaDetalle,Trafico,Pedimento,FechaPedimento,EmbarcadoPor,Bultos,Peso,Mercancia,Proveedor,Factura,TipoOperacion,ImporteTotal,ConceptoUno,ConceptoDos,ConceptoTres,ConceptoCuatro,isnull(ImporteUno,0) as ImporteUno,isnull(ImporteDos,0) as ImporteDos,isnull(ImporteTres,0) as ImporteTres,isnull(ImporteCuatro,0) as ImporteCuatro,isnull(Remesa,0) as Remesa FROM FacturasAduanaDetalle Where idFactura = @idFact"
                        .Parameters.AddWithValue("@idFact", id)
                        .Connection = con
                        ' The connection has just been created, so it is closed here and this line
                        ' opens it.
                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        Using Registro As SqlDataReader = .ExecuteReader
                            ' Only the first matching row is read. If several detail rows share an
                            ' idFactura, the rest are ignored.
                            Registro.Read()
                            ' HasRows reports whether the query returned any row. False means the
                            ' invoice has no detail yet, which leads to the blank branch below.
                            If Registro.HasRows = True Then
                                ' Filling the detail-id box here is what later makes
                                ' btnGuardar_Click take the update path.
                                txtidFacturaAduanaDetalle.Text = Registro("idFacturaAduanaDetalle")
                                txtTrafico.Text = Registro("Trafico")
                                txtPedimento.Text = Registro("Pedimento")
                                txtFechaPedimento.Text = Registro("FechaPedimento")
                                txtEmbarcadoPor.Text = Registro("EmbarcadoPor")
                                txtBultos.Text = Registro("Bultos")
                                txtPeso.Text = Registro("Peso")
                                txtMercancia.Text = Registro("Mercancia")
                                txtProveedor.Text = Registro("Proveedor")
                                txtFactura.Text = Registro("Factura")
                                txtTipoOperacion.Text = Registro("TipoOperacion")
                                txtImporteTotal.Text = Registro("ImporteTotal")
                                txtConceptoUno.Text = Registro("ConceptoUno")
                                txtConceptoDos.Text = Registro("ConceptoDos")
                                txtConceptoTres.Text = Registro("ConceptoTres")
                                txtConceptoCuatro.Text = Registro("ConceptoCuatro")
                                txtImporteUno.Text = Registro("ImporteUno")
                                txtImporteDos.Text = Registro("ImporteDos")
                                txtImporteTres.Text = Registro("ImporteTres")
                                txtImporteCuatro.Text = Registro("ImporteCuatro")
                                txtRemesa.Text = Registro("Remesa")
                            Else
                                ' Clearing the id box marks the record as new. For example, idfact
                                ' "120" with no detail row leaves this box "", so saving inserts a
                                ' row with @idFactura = "120".
                                txtidFacturaAduanaDetalle.Text = ""
                                txtTrafico.Text = ""
                                txtPedimento.Text = ""
                                txtFechaPedimento.Text = ""
                                txtEmbarcadoPor.Text = ""
                                txtBultos.Text = ""
                                txtPeso.Text = ""
                                txtMercancia.Text = ""
                                txtProveedor.Text = ""
                                txtFactura.Text = ""
                                txtTipoOperacion.Text = ""
                                ' Numeric boxes reset to "0" rather than "", which matches the
                                ' isnull defaults used when a row exists.
                                txtImporteTotal.Text = "0"
                                txtConceptoUno.Text = ""
                                txtConceptoDos.Text = ""
                                txtConceptoTres.Text = ""
                                txtConceptoCuatro.Text = ""
                                txtImporteUno.Text = "0"
                                txtImporteDos.Text = "0"
                                txtImporteTres.Text = "0"
                                txtImporteCuatro.Text = "0"
                                txtRemesa.Text = "0"
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                MsgBox(ex.Message)
                btnGuardar.Enabled = False
            Finally
                ' Explicit close in Finally. The enclosing Using also disposes the connection.
                If con.State = ConnectionState.Open Then con.Close()
            End Try

        End Using
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        ' An empty detail id (set by TraeDatosDetalle when no row existed) selects
        ' SPInsertAduanaDetalle. Any other value selects SPUpdateAduanaDetalle.
        If String.IsNullOrEmpty(txtidFacturaAduanaDetalle.Text) = True Then

            Using con As New SqlConnection(StringConection)
                Try
                    Using ComInsert As New SqlCommand
                        With ComInsert
                            .CommandType = CommandType.StoredProcedure
                            ' A CommandTimeout of 0 lets the stored procedure run without an
                            ' ADO.NET time limit.
                            .CommandTimeout = 0
                            .CommandText = "SPInsertAduanaDetalle"
                            .Parameters.AddWithValue("@idFactura", vidFact)
                            .Parameters.AddWithValue("@Trafico", txtTrafico.Text)
                            .Parameters.AddWithValue("@Pedimento", txtPedimento.Text)
                            ' The date text is passed through FechaISO before it is sent. The
                            ' update branch does the same.
                            .Parameters.AddWithValue("@FechaPedimento", FechaISO(txtFechaPedimento.Text))
                            .Parameters.AddWithValue("@EmbarcadoPor", txtEmbarcadoPor.Text)
                            ' AddWithValue with a String makes every parameter here text.
                            ' Conversion to the procedure's numeric or date parameter types
                            ' happens on the server, and a bad value surfaces as an exception in
                            ' the Catch.
                            .Parameters.AddWithValue("@Bultos", txtBultos.Text)
                            .Parameters.AddWithValue("@Peso", txtPeso.Text)
                            .Parameters.AddWithValue("@Mercancia", txtMercancia.Text)
                            .Parameters.AddWithValue("@Proveedor", txtProveedor.Text)
                            .Parameters.AddWithValue("@Factura", txtFactura.Text)
                            .Parameters.AddWithValue("@TipoOperacion", txtTipoOperacion.Text)
                            .Parameters.AddWithValue("@ImporteTotal", txtImporteTotal.Text)
                            .Parameters.AddWithValue("@ConceptoUno", txtConceptoUno.Text)
                            .Parameters.AddWithValue("@ConceptoDos", txtConceptoDos.Text)
                            .Parameters.AddWithValue("@ConceptoTres", txtConceptoTres.Text)
                            .Parameters.AddWithValue("@ConceptoCuatro", txtConceptoCuatro.Text)
                            .Parameters.AddWithValue("@ImporteUno", txtImporteUno.Text)
                            .Parameters.AddWithValue("@ImporteDos", txtImporteDos.Text)
                            .Parameters.AddWithValue("@ImporteTres", txtImporteTres.Text)
                            .Parameters.AddWithValue("@ImporteCuatro", txtImporteCuatro.Text)
                            .Parameters.AddWithValue("@Remesa", txtRemesa.Text)
                            .Connection = con
                            If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                            .ExecuteNonQuery()
                            ' The success message and Close run only after ExecuteNonQuery
                            ' returns. On an exception the form stays open with the user's input
                            ' intact.
                            ClassDatos.datos.ShowMessage("Correcto!", DatosEmpresa.Nombre)
                            Close()
                        End With
                    End Using
                Catch ex As Exception
                    ' Unlike a load failure, a save failure leaves btnGuardar enabled so the user
                    ' can correct the data and retry.
                    MsgBox(ex.Message)
                Finally
                    If con.State = ConnectionState.Open Then con.Close()
                End Try
            End Using

        Else
            ' Update path for an existing detail row. The parameters are the same as for insert,
            ' except that the detail id replaces the invoice id.
            Using con As New SqlConnection(StringConection)
                Try
                    Using ComUpdate As New SqlCommand
                        With ComUpdate
                            .CommandType = CommandType.StoredProcedure
                            .CommandTimeout = 0
                            .CommandText = "SPUpdateAduanaDetalle"
                            ' The detail id comes from the text box filled during load, so editing
                            ' that box would change which row is updated.
                            .Parameters.AddWithValue("@idFacturaAduanaDetalle", txtidFacturaAduanaDetalle.Text)
                            .Parameters.AddWithValue("@Trafico", txtTrafico.Text)
                            .Parameters.AddWithValue("@Pedimento", txtPedimento.Text)
                            .Parameters.AddWithValue("@FechaPedimento", FechaISO(txtFechaPedimento.Text))
                            .Parameters.AddWithValue("@EmbarcadoPor", txtEmbarcadoPor.Text)
                            .Parameters.AddWithValue("@Bultos", txtBultos.Text)
                            .Parameters.AddWithValue("@Peso", txtPeso.Text)
                            .Parameters.AddWithValue("@Mercancia", txtMercancia.Text)
                            .Parameters.AddWithValue("@Proveedor", txtProveedor.Text)
                            .Parameters.AddWithValue("@Factura", txtFactura.Text)
                            .Parameters.AddWithValue("@TipoOperacion", txtTipoOperacion.Text)
                            .Parameters.AddWithValue("@ImporteTotal", txtImporteTotal.Text)
                            .Parameters.AddWithValue("@ConceptoUno", txtConceptoUno.Text)
                            .Parameters.AddWithValue("@ConceptoDos", txtConceptoDos.Text)
                            .Parameters.AddWithValue("@ConceptoTres", txtConceptoTres.Text)
                            .Parameters.AddWithValue("@ConceptoCuatro", txtConceptoCuatro.Text)
                            .Parameters.AddWithValue("@ImporteUno", txtImporteUno.Text)
                            .Parameters.AddWithValue("@ImporteDos", txtImporteDos.Text)
                            .Parameters.AddWithValue("@ImporteTres", txtImporteTres.Text)
                            .Parameters.AddWithValue("@ImporteCuatro", txtImporteCuatro.Text)
                            .Parameters.AddWithValue("@Remesa", txtRemesa.Text)
                            .Connection = con
                            If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                            .ExecuteNonQuery()
                            ' Same completion as the insert branch: confirmation message, then the
                            ' form closes.
                            ClassDatos.datos.ShowMessage("Correcto!", DatosEmpresa.Nombre)
                            Close()
                        End With
                    End Using
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    ' Releases the connection whether the update succeeded or threw.
                    If con.State = ConnectionState.Open Then con.Close()
                End Try
            End Using
        End If
    End Sub

End Class
