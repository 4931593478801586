' Collects dividend or profit amounts from the form, builds a Dividendos complement with an
' optional Remanente, and hands it to frmRetenciones by setting that form's complement object,
' type, namespace prefix and schema location. Load fills the dividend-type combo and selects the
' first company type. Key-press handlers filter what the amount boxes and the remanente box
' accept. btnGuardar builds and validates the complement and then closes the form, and btnCerrar
' can trigger that save through PerformClick.
Imports ClassCFDiv33
Imports ClassDatos

Public Class frmComplementoDividendos

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click_1(sender As Object, e As EventArgs) Handles btnCerrar.Click
        If MsgBox("Desea guardar la información? ", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            btnGuardar.PerformClick()
            Me.Close()
        Else
            If MsgBox("Los cambios que no haya guardado se perderán. ", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim ComplementoCFDi As New Dividendos
        ComplementoCFDi.Version = "1.0"
        Dim DividOUtil As New DividendosDividOUtil
        Dim Remanente As DividendosRemanente

        ' The combo's SelectedValue is reduced by one before the cast, so a catalog value of 1
        ' maps to the enumeration member whose value is 0.
        DividOUtil.CveTipDivOUtil = CType(cbCveTipDivOUtil.SelectedValue - 1, DividendosDividOUtilCveTipDivOUtil)
        ' Both retained ISR amounts are required, and a blank in either stops the save before
        ' anything reaches frmRetenciones.
        If txtMontISRAcredRetMexico.Text.Trim = "" OrElse txtMontISRAcredRetExtranjero.Text.Trim = "" Then
            datos.ShowErrorMessage("Debe capturar los montos de ISR acreditable retenido", DatosEmpresa.Nombre)
            Exit Sub
        End If
        DividOUtil.MontISRAcredRetMexico = CDec(txtMontISRAcredRetMexico.Text.Trim)
        DividOUtil.MontISRAcredRetExtranjero = CDec(txtMontISRAcredRetExtranjero.Text.Trim)
        ' Each optional amount sets its Specified flag from whether its box has text, so an empty
        ' box marks the amount as not supplied instead of writing zero.
        DividOUtil.MontRetExtDivExtSpecified = txtMontRetExtDivExt.Text <> ""
        If txtMontRetExtDivExt.Text <> "" Then DividOUtil.MontRetExtDivExt = CDec(txtMontRetExtDivExt.Text)
        ' SelectedIndex is cast with no offset, unlike the dividend-type combo above, so list
        ' position 0 maps to the enumeration member whose value is 0.
        DividOUtil.TipoSocDistrDiv = CType(cbTipoSocDistrDiv.SelectedIndex, DividendosDividOUtilTipoSocDistrDiv)
        If txtMontISRAcredNal.Text <> "" Then
            DividOUtil.MontISRAcredNal = CDec(txtMontISRAcredNal.Text)
            DividOUtil.MontISRAcredNalSpecified = True
        Else
            DividOUtil.MontISRAcredNalSpecified = False
        End If
        If txtMontDivAcumNal.Text <> "" Then
            DividOUtil.MontDivAcumNal = CDec(txtMontDivAcumNal.Text)
            DividOUtil.MontDivAcumNalSpecified = True
        Else
            DividOUtil.MontDivAcumNalSpecified = False
        End If
        If txtMontDivAcumExt.Text <> "" Then
            DividOUtil.MontDivAcumExt = CDec(txtMontDivAcumExt.Text)
            DividOUtil.MontDivAcumExtSpecified = True
        Else
            DividOUtil.MontDivAcumExtSpecified = False
        End If

        ComplementoCFDi.DividOUtil = DividOUtil
        Remanente = New DividendosRemanente
        ''complemento remanente
        If txtRemanente.Text <> "0" AndAlso txtRemanente.Text.Trim <> "" Then
            Remanente.ProporcionRem = CDec(txtRemanente.Text.Trim)
            If Remanente.ProporcionRem < 0 Or Remanente.ProporcionRem > 100 Then
                datos.ShowErrorMessage("Debe ser un valor entre 0 y 100", DatosEmpresa.Nombre)
                txtRemanente.Focus()
                Exit Sub
            End If
            Remanente.ProporcionRemSpecified = True
            ComplementoCFDi.Remanente = Remanente
        Else
            Remanente.ProporcionRemSpecified = False
        End If

        'Pasa el complemento
        frmRetenciones.ObjetoComplemento = ComplementoCFDi
        frmRetenciones.TipoComplemento = ComplementoCFDi.GetType
        frmRetenciones.EspaciodeNombres = "dividendos"
        frmRetenciones.DireccionEsquema = "http://www.sat.gob.mx/esquemas/retencionpago/1/dividendos"

        ' The form closes only after the complement has been handed over, and every validation
        ' failure above exits earlier and keeps it open.
        Me.Close()

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmComplementoDividendos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillCatalogoDividendos(cbCveTipDivOUtil)
        cbTipoSocDistrDiv.SelectedIndex = 0

    End Sub

    Private Sub txtMontISRAcredRetMexico_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMontISRAcredRetMexico.KeyPress,
           txtMontISRAcredRetExtranjero.KeyPress, txtMontDivAcumNal.KeyPress, txtMontDivAcumExt.KeyPress, txtMontRetExtDivExt.KeyPress, txtMontISRAcredNal.KeyPress
        ' This is a single filter for all six amount boxes, which accept numbers with a fractional
        ' part.
        NumConFracTextBox(CType(sender, TextBox), e)
    End Sub

    Private Sub txtRemanente_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRemanente.KeyPress
        Dim valRemanente As Integer

        SoloEnterosTextBox(CType(sender, TextBox), e)

        If txtRemanente.Text <> "" Then
            ' KeyPress fires before the pressed character is inserted, so the range test sees the
            ' previous text. After "15", typing a third digit checks 15, not 150.
            valRemanente = CInt(txtRemanente.Text)
            If (valRemanente < 0) Or (valRemanente > 100) Then
                datos.ShowErrorMessage("Debe ser un valor entre 0 y 100", DatosEmpresa.Nombre)
                txtRemanente.Text = ""
                txtRemanente.Focus()
            End If
        End If

    End Sub
End Class
