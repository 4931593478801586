Imports ClassDatos.datos

''' <summary>
''' The notary's data of the company (table NOTARIA_DatosNotario, one row per company): number of
''' the notary's office, federal entity, adscription and CURP, which the notaries' complement carries.
''' </summary>
Public Class frmDatosNotario

    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmDatosNotario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim t As DataTable = fnConsultaINV("SELECT idDatosNotario, NumNotaria, EntidadFederativa, Adscripcion, CURP FROM NOTARIA_DatosNotario WHERE idEmpresa = @idEmpresa", "@idEmpresa", DatosEmpresa.idEmpresa)
        If t.Rows.Count > 0 Then
            txtidDatosNotario.Text = t.Rows(0)("idDatosNotario").ToString
            txtNumNotaria.Text = t.Rows(0)("NumNotaria").ToString
            txtEntidadFederativa.Text = t.Rows(0)("EntidadFederativa").ToString
            txtAdscripcion.Text = t.Rows(0)("Adscripcion").ToString
            txtCURP.Text = t.Rows(0)("CURP").ToString
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        If Not IsNumeric(txtNumNotaria.Text) Or txtEntidadFederativa.Text.Trim = "" Or txtAdscripcion.Text.Trim = "" Or txtCURP.Text.Trim = "" Then
            ShowErrorMessage("Capture el número de notaría, la entidad federativa, la adscripción y la CURP.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Try
            Dim sql As String = If(txtidDatosNotario.Text = "",
                "INSERT INTO NOTARIA_DatosNotario (idEmpresa, NumNotaria, EntidadFederativa, Adscripcion, CURP) VALUES (@idEmpresa, @NumNotaria, @Entidad, @Adscripcion, @CURP)",
                "UPDATE NOTARIA_DatosNotario SET NumNotaria = @NumNotaria, EntidadFederativa = @Entidad, Adscripcion = @Adscripcion, CURP = @CURP WHERE idEmpresa = @idEmpresa")
            fnEjecutaINV(sql, "@idEmpresa", DatosEmpresa.idEmpresa, "@NumNotaria", CInt(txtNumNotaria.Text), "@Entidad", txtEntidadFederativa.Text.Trim,
                         "@Adscripcion", txtAdscripcion.Text.Trim, "@CURP", txtCURP.Text.Trim.ToUpper)
            ShowMessage("Datos del notario guardados.", DatosEmpresa.Nombre)
            Me.Close()
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
