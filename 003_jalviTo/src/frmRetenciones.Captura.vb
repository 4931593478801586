' Captures a withholding record in this form. On load it fixes the thread culture to es-MX with
' dot decimals and comma grouping, fills the lookup combos, stamps two date fields and builds the
' year list. The nationality combo switches the receptor between RFC/CURP fields and a foreign tax
' registration field, and ErrorProvider marks the required box. Tax lines are checked, added as
' grid rows and made editable in two columns only while clicked; rows can be reordered by
' drag-and-drop using row-index fields declared elsewhere in the class. Closing asks for
' confirmation while HuboCambios is set.
Imports System.Globalization
Imports System.Threading
Imports Ionic.Utils.Zip
Partial Public Class frmRetenciones
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents cbTipoPagoRetenido As System.Windows.Forms.ComboBox
    Public WithEvents lblTipoPagoRetenido As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents cbComplemento As System.Windows.Forms.ComboBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents lblEstatus As System.Windows.Forms.Label

#Region "Declaraciones"
    ' Contador de Folio Actual
    Public FolioActual As Integer = 0
    ''' <summary>
    ''' Cleared on both close paths of btnCerrar_Click; nothing shown here sets it True.
    ''' </summary>
    Public Buscando As Boolean = False
#End Region

    ''' <summary>
    ''' The rounded shape (corner radius 12) and zero border width are set before
    ''' InitializeComponent, so designer code runs on a form that already has them.
    ''' </summary>
    Public Sub New()
        ' Llamada necesaria para el Diseñador.
        Shape = New Telerik.WinControls.RoundRectShape(12)

        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 0
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' With unsaved changes only a Yes answer closes the form; No leaves it open with its data
        ' intact.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & vbCr & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Buscando = False
                Me.Close()
            End If
        Else
            Me.Close()
            Buscando = False
        End If
    End Sub

    Private Sub frmRetenciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' es-MX is kept for names and dates, but both currency and number separators are forced to
        ' "." and ",", so "1,234.50" typed in an amount box parses on this thread as 1234.5.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("es-MX")
        Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = "."
        Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyGroupSeparator = ","
        Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = "."
        Thread.CurrentThread.CurrentCulture.NumberFormat.NumberGroupSeparator = ","

        FillClaveRetencion(cbClaveRetencion)
        FillRetencionesNacionalidad(cbNacionalidad)
        FillRetencionesImpuesto(cbImpuesto)
        FillRetencionesTipoPagoRetenido(cbTipoPagoRetenido)

        ' The issue date comes from the server, while txtFechaSat uses the local clock in ISO
        ' form, where zzz appends the UTC offset such as -06:00.
        txtFechaExp.Text = fnFechaServidor()
        txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:sszzz")

        LlenarCamposcbEjercicio()
        cbMesFinal.SelectedIndex = 0
        cbMesInicial.SelectedIndex = 0
        cbComplemento.SelectedIndex = 0


    End Sub

    Sub LlenarCamposcbEjercicio()
        ' Years run from 2014 through two past the current year, so the list holds Today.Year -
        ' 2011 entries.
        For i As Integer = 2014 To Today.Year + 2
            cbEjercicio.Items.Add(i)
        Next

        ' The boxed Integer matches the Integer item added above by value, which selects the
        ' current year.
        cbEjercicio.SelectedItem = Today.Year
    End Sub

    Private Sub cbClaveRetencion_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbClaveRetencion.SelectedValueChanged
        ' Only retention key "25" enables the free-text description; every other key disables it.
        If Me.cbClaveRetencion.SelectedValue.ToString = "25" Then
            Me.txtDescripcion.Enabled = True
        Else
            Me.txtDescripcion.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' One handler filters keystrokes for all six amount boxes through NumConFracTextBox.
    ''' </summary>
    Private Sub txtMontoTotOperacion_KeyPress_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMontoTotGravado.KeyPress, txtMontoTotalOperacion.KeyPress, txtMontoTotExcento.KeyPress, txtMontoTotRetenido.KeyPress, txtBaseRet.KeyPress, txtMontoRetenido.KeyPress
        NumConFracTextBox(sender, e)
    End Sub

    Private Sub cbNacionalidad_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNacionalidad.SelectedIndexChanged

        ErrorProvider1.Clear()
        ' Index 0 shows RFC and CURP and makes RFC required; index 1 hides and empties them, shows
        ' the foreign registration number and moves the required mark to the business name.
        If cbNacionalidad.SelectedIndex = 0 Then
            lbRFCReceptor.Visible = True
            txtRFCReceptor.Visible = True

            lblCURPReceptor.Visible = True
            txtCURPReceptor.Visible = True

            lblRegistroIdentificacionFiscal.Visible = False
            txtNumRegIdTrib.Visible = False

            txtNumRegIdTrib.Visible = False
            ErrorProvider1.SetError(txtRFCReceptor, "Este campo es obligatorio")
            ErrorProvider1.SetError(txtRazonSocial, "")
        ElseIf cbNacionalidad.SelectedIndex = 1 Then

            lbRFCReceptor.Visible = False
            txtRFCReceptor.Visible = False
            txtRFCReceptor.Text = ""

            lblCURPReceptor.Visible = False
            txtCURPReceptor.Visible = False
            txtCURPReceptor.Text = ""

            lblRegistroIdentificacionFiscal.Visible = True
            txtNumRegIdTrib.Visible = True

            ErrorProvider1.SetError(txtRFCReceptor, "")
            ErrorProvider1.SetError(txtRazonSocial, "Este campo es obligatorio")
        End If

    End Sub

    Private Sub btnAgregarImpuesto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarImpuesto.Click

        ' Checks run in order, amount first and then payment type, and the first failure stops the
        ' add.
        If txtMontoRetenido.Text = "" Then
            ShowErrorMessage("El Monto Retenido es Obligatorio", DatosEmpresa.Nombre)
            Return
        End If
        If cbTipoPagoRetenido.SelectedValue = -1 Then
            ShowErrorMessage("El Tipo de Pago Retenido es Obligatorio", DatosEmpresa.Nombre)
            Return
        End If

        Dim TxtImpuesto As String = ""
        Dim TxtIdImpuesto As String = ""
        ' Maps the tax code to a display name and a numeric id; an unlisted code leaves both empty
        ' and the row is still added.
        Select Case cbImpuesto.SelectedValue

            Case "01"
                TxtImpuesto = "ISR"
                TxtIdImpuesto = "0"
            Case "02"
                TxtImpuesto = "IVA"
                TxtIdImpuesto = "1"

            Case "03"
                TxtImpuesto = "IEPS"
                TxtIdImpuesto = "2"
        End Select

        ' Values follow the grid's column order: base, tax id, tax name, amount, payment type
        ' text, payment type value.
        Me.dgDetalleImpuestosRetenidos.Rows.Add(txtBaseRet.Text, TxtIdImpuesto, TxtImpuesto, txtMontoRetenido.Text, Me.cbTipoPagoRetenido.Text, Me.cbTipoPagoRetenido.SelectedValue)

        LimpiarCamposImpuestos()

    End Sub

    Private Sub dgDetalleImpuestosRetenidos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalleImpuestosRetenidos.CellClick

        ' Clicking a cell in the base or tax-type column of a data row makes the grid editable;
        ' header clicks have index -1 and are ignored.
        If e.ColumnIndex >= 0 AndAlso (sender.Columns(e.ColumnIndex).Name = "clBaseImpuesto" Or sender.Columns(e.ColumnIndex).Name = "clBaseImpuesto" Or sender.Columns(e.ColumnIndex).Name = "clTipoImpuestoRetenido" Or sender.Columns(e.ColumnIndex).Name = "clTipoImpuestoRetenido") Then
            If e.RowIndex >= 0 Then
                sender.ReadOnly = False
            End If

        End If
    End Sub

    Private Sub dgDetalleImpuestosRetenidos_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalleImpuestosRetenidos.CellLeave

        ' Leaving such a cell puts the grid back to read-only, so edits are possible only between
        ' a click and the next leave.
        If sender.Columns(e.ColumnIndex).Name = "clBaseImpuesto" Or sender.Columns(e.ColumnIndex).Name = "clBaseImpuesto" Or sender.Columns(e.ColumnIndex).Name = "clTipoImpuestoRetenido" Or sender.Columns(e.ColumnIndex).Name = "clTipoImpuestoRetenido" Then
            If e.RowIndex >= 0 Then
                sender.ReadOnly = True
            End If
        End If

    End Sub

#Region "Drag & Drop"

    Private Sub Grid_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles dgDetalleImpuestosRetenidos.DragDrop

        ' The drop point arrives in screen coordinates and must be converted to grid client
        ' coordinates for HitTest; a drop outside any row gives -1 and nothing moves.
        Dim clientPoint As Point = sender.PointToClient(New Point(e.X, e.Y))

        Me.rowIndexOfItemUnderMouseToDrop = sender.HitTest(clientPoint.X, clientPoint.Y).RowIndex


        If Me.rowIndexOfItemUnderMouseToDrop = -1 Then Return

        ' Removal happens before insertion, so later indexes shift: moving row 1 of rows 0-4 onto
        ' row 3 yields 0, 2, 3, 1, 4.
        If e.Effect = DragDropEffects.Move Then

            ' Get the row that is being dragged. 
            Dim rowToMove As DataGridViewRow = TryCast(e.Data.GetData(GetType(DataGridViewRow)), DataGridViewRow)

            ' Remove the row. 
            sender.Rows.RemoveAt(Me.rowIndexFromMouseDown)

            ' Insert the row in the new location. 
            sender.Rows.Insert(Me.rowIndexOfItemUnderMouseToDrop, rowToMove)

        End If

    End Sub

    Private Sub Grid_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles dgDetalleImpuestosRetenidos.DragOver


        ' A drag carrying a grid row is accepted as a move; any other data is refused, so
        ' DragDrop takes the Move branch only for rows.
        If e.Data.GetDataPresent(GetType(DataGridViewRow)) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

#End Region

End Class
