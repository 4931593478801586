Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports ClassDatos

''' <summary>
''' The company's digital seal (CSD): its certificate (.cer) and private key (.key) with the key's
''' password. Saving reads the certificate's number, validity and contents, opens the key with the
''' password through openssl into the PEM text the stamping screens sign with, and stores a new
''' EmpresaCertificado row, which becomes the company's current seal.
''' </summary>
Public Class frmEmpresaCertificado

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
    End Sub

    Private Sub frmEmpresaCertificado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If DatosEmpresaCertificado IsNot Nothing Then
            txtRutaCertificado.Text = DatosEmpresaCertificado.RutaCertificado
            txtRutaLlavePrivada.Text = DatosEmpresaCertificado.RutaLlavePrivada
            txtSerie.Text = DatosEmpresaCertificado.Serie
            If IsDate(DatosEmpresaCertificado.VigenciaDesde) And IsDate(DatosEmpresaCertificado.VigenciaHasta) Then
                txtVigencia.Text = CDate(DatosEmpresaCertificado.VigenciaDesde).ToShortDateString & " - " & CDate(DatosEmpresaCertificado.VigenciaHasta).ToShortDateString
            End If
        End If
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnCertificado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCertificado.Click
        OpenFileDialog1.Filter = "Certificado (*.cer)|*.cer|Todos los archivos (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then txtRutaCertificado.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub btnLlavePrivada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLlavePrivada.Click
        OpenFileDialog1.Filter = "Llave privada (*.key)|*.key|Todos los archivos (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then txtRutaLlavePrivada.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(StringConection)
            Try
                Dim parametros() As SqlParameter = {New SqlParameter("@idEmpresa", CInt(Val(DatosEmpresa.idEmpresa)))}
                dgCertificados.DataSource = LoadDataSet("SELECT idEmpresaCertificado, Serie, VigenciaDesde, VigenciaHasta, RutaCertificado, RutaLlavePrivada " &
                                                        "FROM EmpresaCertificado WHERE idEmpresa = @idEmpresa ORDER BY idEmpresaCertificado DESC", parametros, cn)
                dgCertificados.Columns("idEmpresaCertificado").Visible = False
                dgCertificados.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        If Not File.Exists(txtRutaCertificado.Text) Then
            ShowErrorMessage("Seleccione el archivo del certificado (.cer).", "Información requerida.")
            Exit Sub
        End If
        If Not File.Exists(txtRutaLlavePrivada.Text) Then
            ShowErrorMessage("Seleccione el archivo de la llave privada (.key).", "Información requerida.")
            Exit Sub
        End If
        If txtContrasena.Text = "" Then
            ShowErrorMessage("Escriba la contraseña de la llave privada.", "Información requerida.")
            Exit Sub
        End If

        Dim certificado As X509Certificate2
        Try
            certificado = New X509Certificate2(File.ReadAllBytes(txtRutaCertificado.Text))
        Catch ex As Exception
            ShowErrorMessage("El archivo no es un certificado válido.", DatosEmpresa.Nombre)
            Exit Sub
        End Try
        Dim llavePEM As String = fnLlavePrivadaPEM(txtRutaLlavePrivada.Text, txtContrasena.Text)
        If llavePEM = "" Then
            ShowErrorMessage("La contraseña no abre la llave privada.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        Dim sello As New TEmpresaCertificado
        sello.idEmpresa = DatosEmpresa.idEmpresa
        sello.RutaCertificado = txtRutaCertificado.Text
        sello.RutaLlavePrivada = txtRutaLlavePrivada.Text
        sello.VigenciaDesde = certificado.NotBefore.ToString("yyyy-MM-dd HH:mm:ss")
        sello.VigenciaHasta = certificado.NotAfter.ToString("yyyy-MM-dd HH:mm:ss")
        sello.Serie = fnNumeroCertificado(certificado)
        sello.Certificado = Convert.ToBase64String(certificado.RawData)
        sello.LlavePrivada = llavePEM
        sello.Contrasea = txtContrasena.Text

        Try
            Using cn As New SqlConnection(StringConection)
                Using cmd As New SqlCommand("INSERT INTO EmpresaCertificado (idEmpresa, RutaCertificado, RutaLlavePrivada, VigenciaDesde, VigenciaHasta, Serie, Certificado, LlavePrivada, Contrasena) " &
                                            "VALUES (@idEmpresa, @RutaCertificado, @RutaLlavePrivada, @VigenciaDesde, @VigenciaHasta, @Serie, @Certificado, @LlavePrivada, @Contrasena); SELECT SCOPE_IDENTITY()", cn)
                    cmd.Parameters.AddWithValue("@idEmpresa", CInt(Val(sello.idEmpresa)))
                    cmd.Parameters.AddWithValue("@RutaCertificado", sello.RutaCertificado)
                    cmd.Parameters.AddWithValue("@RutaLlavePrivada", sello.RutaLlavePrivada)
                    cmd.Parameters.AddWithValue("@VigenciaDesde", certificado.NotBefore)
                    cmd.Parameters.AddWithValue("@VigenciaHasta", certificado.NotAfter)
                    cmd.Parameters.AddWithValue("@Serie", sello.Serie)
                    cmd.Parameters.AddWithValue("@Certificado", sello.Certificado)
                    cmd.Parameters.AddWithValue("@LlavePrivada", sello.LlavePrivada)
                    cmd.Parameters.AddWithValue("@Contrasena", sello.Contrasea)
                    cn.Open()
                    sello.idEmpresaCertificado = cmd.ExecuteScalar & ""
                End Using
            End Using
            DatosEmpresaCertificado = sello
            txtSerie.Text = sello.Serie
            txtVigencia.Text = certificado.NotBefore.ToShortDateString & " - " & certificado.NotAfter.ToShortDateString
            txtContrasena.Text = ""
            ShowMessage("Certificado guardado.", DatosEmpresa.Nombre)
            btnBuscar.PerformClick()
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' The certificate number the SAT gives: the serial number's bytes are the digits as text.
    ''' </summary>
    Private Function fnNumeroCertificado(ByVal certificado As X509Certificate2) As String
        Dim serie As String = certificado.SerialNumber
        Dim numero As New System.Text.StringBuilder
        For i As Integer = 0 To serie.Length - 2 Step 2
            numero.Append(ChrW(Convert.ToInt32(serie.Substring(i, 2), 16)))
        Next
        Return numero.ToString
    End Function

    ''' <summary>
    ''' Opens the DER private key (PKCS#8, encrypted) with the password through openssl, the one in
    ''' the program's folder or else the system's, and returns it as PEM; empty when it cannot.
    ''' </summary>
    Private Function fnLlavePrivadaPEM(ByVal rutaLlave As String, ByVal contrasena As String) As String
        Dim openssl As String = RutaAplicacion & "openssl.exe"
        If Not File.Exists(openssl) Then openssl = "openssl"
        Try
            Dim info As New ProcessStartInfo(openssl, "pkcs8 -inform DER -in """ & rutaLlave & """ -passin stdin")
            info.UseShellExecute = False
            info.CreateNoWindow = True
            info.RedirectStandardInput = True
            info.RedirectStandardOutput = True
            info.RedirectStandardError = True
            Using proceso As Process = Process.Start(info)
                proceso.StandardInput.WriteLine(contrasena)
                proceso.StandardInput.Close()
                Dim pem As String = proceso.StandardOutput.ReadToEnd()
                proceso.StandardError.ReadToEnd()
                proceso.WaitForExit()
                If proceso.ExitCode <> 0 OrElse Not pem.Contains("PRIVATE KEY") Then Return ""
                Return pem
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
