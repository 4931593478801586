' Shared helpers for the forms: module-level paths and certificate state, conversion of the
' company certificate and key to PEM through openssl, folder creation for stored files, date-text
' reshaping, database calls with generic error messages, key-press filters for numeric text boxes,
' and list controls bound to small catalog queries. FabricaPEM fills CertificadoPEM and LlavePEM
' from DatosEmpresaCertificado and PassPhrassFINKOK, and it relies on EjecutarPrograma waiting for
' the batch file to finish. Every database helper opens its own connection from StringConection
' and reports failures through ShowErrorMessage instead of throwing.
Imports System.Text
Imports ClassDatos.datos
Imports System.Xml.Serialization
Imports System.IO
Imports System.Data.SqlClient
Imports System.Net.Security
Imports System.Xml
Imports ThoughtWorks.QRCode.Codec
Imports ClassCFDi
Imports Telerik.WinControls.UI

Partial Module ModuleGenerales

#Region "Declaraciones Globales"

    ''' <summary>
    ''' Holds server time as text. Unlike this field, fnFechaServidor returns a Date and does not
    ''' store its result here.
    ''' </summary>
    Public FechaServidor As String
    Public RutaAplicacion As String                  'Ruta Donde se ejecuta la Aplicacion
    ''' <summary>
    ''' Base folder for fnMesActual. It is joined to the year with no separator, so it must end with
    ''' a path separator.
    ''' </summary>
    Public RutaArchivos As String
    ''' <summary>
    ''' Base folder for fnRutaNominaActual. Like RutaArchivos, it must end with a path separator.
    ''' </summary>
    Public RutaArchivosNomina As String
    ''' <summary>
    ''' Read by FabricaPEM for the default certificate path (RutaCertificado) and for the private
    ''' key text (LlavePrivada).
    ''' </summary>
    Public DatosEmpresaCertificado As TEmpresaCertificado
    ''' <summary>
    ''' Output of FabricaPEM: the whole text that openssl wrote, which is the public key block
    ''' followed by the PEM certificate, because the x509 command uses -pubkey.
    ''' </summary>
    Public CertificadoPEM As String
    ''' <summary>
    ''' Output of FabricaPEM: the private key re-encrypted with DES3 under PassPhrassFINKOK, as PEM
    ''' text.
    ''' </summary>
    Public LlavePEM As String
    ''' <summary>
    ''' Passphrase handed to openssl in FabricaPEM to encrypt LlavePEM. Code that later reads
    ''' LlavePEM needs this same value to decrypt it.
    ''' </summary>
    Public PassPhrassFINKOK As String

#End Region

#Region "Funciones Globales" 'Funciones utiles en otros formularios

    ''' <summary>
    ''' Builds CertificadoPEM and LlavePEM from a DER certificate file and the stored private key.
    ''' It writes temporary files under RutaAplicacion, runs two openssl commands from one batch
    ''' file, reads the results back and deletes every temporary file. RutaAplicacion must end with
    ''' a separator and must contain openssl.exe.
    ''' </summary>
    Public Sub FabricaPEM(Optional ByVal RutaCer As String = Nothing)
        Dim RutaCertificado As String
        ' A null or empty argument falls back to the company's configured certificate path.
        If String.IsNullOrEmpty(RutaCer) Then
            RutaCertificado = DatosEmpresaCertificado.RutaCertificado
        Else
            RutaCertificado = RutaCer
        End If
        Dim NomCertificado As String = Path.GetFileName(RutaCertificado)
        '---------------------------------------Iniciando Proceso de Generacion de Archivo PEM--------------------------------------
        Dim Cadena1, Cadena2 As String
        ' Earlier output is removed first, so a failed openssl run cannot leave stale files behind
        ' to be read back as if they were new.
        If File.Exists(RutaAplicacion + NomCertificado + ".pem") Then : File.Delete(RutaAplicacion + NomCertificado + ".pem") : End If
        If File.Exists(RutaAplicacion + "pkey.key.pem") Then : File.Delete(RutaAplicacion + "pkey.key.pem") : End If

        Try
        ' This check always passes, because the file was deleted just above.
        If File.Exists(RutaAplicacion + "pkey.key.pem") = False Then
            Using SW1 As StreamWriter = New StreamWriter(RutaAplicacion + "pkey.key.pem")
                ' The key text is written unchanged. openssl rsa reads PEM by default, so
                ' LlavePrivada must already be PEM-encoded text.
                SW1.Write(DatosEmpresaCertificado.LlavePrivada)
                SW1.Close()
            End Using
        End If


        ' Converts the DER certificate to PEM in a file named after the certificate, for example
        ' "cert.cer.pem". Every path is quoted so that folders with spaces still work inside the
        ' batch file.
        Cadena1 = """" & RutaAplicacion + "openssl.exe"" x509 -inform DER -outform PEM -in """ & RutaCertificado & """ -pubkey -out """ & RutaAplicacion & NomCertificado & ".pem"""
        ' Reads the plain key file and writes an encrypted copy with the passphrase given on the
        ' command line. This command runs after the first one because both sit in the same batch
        ' file.
        Cadena2 = """" & RutaAplicacion + "openssl.exe"" rsa -in """ & RutaAplicacion & "pkey.key.pem"" -des3 -out """ & RutaAplicacion & "pkey.key.pem.enc"" -passout pass:""" + PassPhrassFINKOK + """"

        Using SW As StreamWriter = New StreamWriter(RutaAplicacion + "Certificado.bat")
            SW.WriteLine(Cadena1)
            SW.WriteLine(Cadena2)
            SW.Close()
        End Using

        ' Runs synchronously. EjecutarPrograma waits for the batch to exit, which is why the
        ' output files can be read straight after.
        EjecutarPrograma(RutaAplicacion + "Certificado.bat")

        ' If openssl produced no file, opening it throws. The exception leaves this method after
        ' the Finally cleanup, and both PEM fields keep their earlier values.
        Using SR As StreamReader = New StreamReader(RutaAplicacion + NomCertificado + ".pem")
            CertificadoPEM = SR.ReadToEnd
            SR.Close()
        End Using
        Using SR As StreamReader = New StreamReader(RutaAplicacion + "pkey.key.pem.enc")
            LlavePEM = SR.ReadToEnd
            SR.Close()
        End Using

        Finally
        ' This cleanup also runs when a step above throws, so the plain key and the batch file
        ' are not left on disk.
        If File.Exists(RutaAplicacion + NomCertificado + ".pem") Then : File.Delete(RutaAplicacion + NomCertificado + ".pem") : End If
        If File.Exists(RutaAplicacion + "pkey.key.pem") Then : File.Delete(RutaAplicacion + "pkey.key.pem") : End If
        If File.Exists(RutaAplicacion + "pkey.key.pem.enc") Then : File.Delete(RutaAplicacion + "pkey.key.pem.enc") : End If
        If File.Exists(RutaAplicacion + "Certificado.bat") Then : File.Delete(RutaAplicacion + "Certificado.bat") : End If
        End Try
    End Sub

    ''' <summary>
    ''' Maps an RFC to a provider id. Two specific RFC values give 2, and any other value, including
    ''' Nothing, gives 1. The integer is returned as text, "2" or "1".
    ''' </summary>
    Public Function fnDameidPAC(ByVal RFC As String) As String
        If RFC = "FIN1203015JA" Or RFC = "CVD110412TF6" Then
            fnDameidPAC = 2
        Else
            fnDameidPAC = 1
        End If
    End Function

    ''' <summary>
    ''' Process.Start opens the file through its shell association, which runs a .bat; where there
    ''' is no such association (Unix), a .bat runs through /bin/sh. There is no timeout, so a hung
    ''' process blocks the caller indefinitely.
    ''' </summary>
    Public Sub EjecutarPrograma(ByVal ruta As String)
        Dim codigo As Integer = -1
        Dim proceso As Process
        ' On Unix a .bat cannot run through shell association, so it is passed to /bin/sh as a
        ' script. Only the extension is checked, ignoring case.
        If Environment.OSVersion.Platform = PlatformID.Unix AndAlso ruta.ToLower().EndsWith(".bat") Then
            proceso = Process.Start("/bin/sh", """" & ruta & """")
        Else
            proceso = Process.Start(ruta)
        End If
        Dim valor1 = proceso.Id
        ' The exit code is captured below but not returned, so callers cannot tell success from
        ' failure. FabricaPEM instead detects failure when its output files are missing.
        proceso.WaitForExit()
        If proceso.HasExited Then
            codigo = proceso.ExitCode
        End If
    End Sub

    ''' <summary>
    ''' Ensures that RutaArchivos\year\MM exists, creating the year folder and then the month
    ''' folder. It returns the relative part "year\MM\" with the month padded to two digits, so
    ''' March gives "03".
    ''' </summary>
    Public Function fnMesActual(ByVal vfecha As Date) As String
        If Not Directory.Exists(RutaArchivos & Year(vfecha)) Then
            Directory.CreateDirectory(RutaArchivos & Year(vfecha))
        End If
        If Not Directory.Exists(RutaArchivos & Year(vfecha) & "\" & Month(vfecha).ToString.PadLeft(2, "0")) Then
            Directory.CreateDirectory(RutaArchivos & Year(vfecha) & "\" & Month(vfecha).ToString.PadLeft(2, "0"))
        End If
        fnMesActual = Year(vfecha) & "\" & Month(vfecha).ToString.PadLeft(2, "0") & "\"
    End Function

    ''' <summary>
    ''' Like fnMesActual but under RutaArchivosNomina, and the second level is the full date from
    ''' FechaISO, giving "year\yyyyMMdd\".
    ''' </summary>
    Public Function fnRutaNominaActual(ByVal vfecha As Date) As String
        ' The Date is turned into text with the current culture before FechaISO slices it, so the
        ' folder name is only right when the short date prints as dd/MM/yyyy.
        Dim dpart = FechaISO(vfecha)
        If Not Directory.Exists(RutaArchivosNomina & Year(vfecha)) Then
            Directory.CreateDirectory(RutaArchivosNomina & Year(vfecha))
        End If
        If Not Directory.Exists(RutaArchivosNomina & Year(vfecha) & "\" & dpart) Then
            Directory.CreateDirectory(RutaArchivosNomina & Year(vfecha) & "\" & dpart)
        End If
        fnRutaNominaActual = Year(vfecha) & "\" & dpart & "\"
    End Function

    ''' <summary>
    ''' Removes every Addenda element that sits directly under the Comprobante root of a CFDI
    ''' version 3 file, then overwrites the same file.
    ''' </summary>
    Public Sub DeleteAddenda(ByVal xmlFile As String)
        Dim xmlDoc As New XmlDocument
        Dim root As XmlElement
        xmlDoc.Load(xmlFile)

        Dim xnm As XmlNamespaceManager = New XmlNamespaceManager(xmlDoc.NameTable)
        ' Matching is by namespace URI. A document whose Comprobante uses a different namespace
        ' matches nothing and is saved unchanged.
        xnm.AddNamespace("cfdi", "http://www.sat.gob.mx/cfd/3")

        root = xmlDoc.DocumentElement

        ' The XPath is absolute, so each match is a direct child of the root, which is what makes
        ' root.RemoveChild valid.
        For Each nodeItem In root.SelectNodes("/cfdi:Comprobante/cfdi:Addenda", xnm)
            root.RemoveChild(nodeItem)
        Next

        xmlDoc.Save(xmlFile)
    End Sub

    ''' <summary>
    ''' Runs a statement that returns no rows. Any error, from opening or from running, is swallowed
    ''' and shown as a generic message, so callers cannot tell whether the statement took effect.
    ''' </summary>
    Public Sub EjecutarQuerySinResultados(ByVal Qry As String)
        Using SqlCon As New SqlConnection(StringConection)
            Try
                Using Command As New SqlCommand(Qry, SqlCon)
                    ' A timeout of 0 lets the command wait with no limit.
                    Command.CommandTimeout = 0
                    SqlCon.Open()
                    Command.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                ShowErrorMessage("Error", "")
            Finally
                SqlCon.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Returns True unconditionally, without testing any connection.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Reads the first row of SPFechaServidor and converts its FechaServidor column to a Date. When
    ''' there are no rows or an error occurs, control falls off the end and the function returns the
    ''' default Date (Nothing).
    ''' </summary>
    Public Function fnFechaServidor() As Date
        Using SqlCon As New SqlConnection(StringConection)
            Using Command As New SqlCommand
                Try
                    With Command
                        .CommandType = Data.CommandType.StoredProcedure
                        .CommandTimeout = 0
                        .CommandText = "SPFechaServidor"
                        .Connection = SqlCon
                        .Connection.Open()
                        Using Lector As SqlDataReader = .ExecuteReader
                            Lector.Read()
                            If Lector.HasRows Then
                                Return CDate(Lector.Item("FechaServidor"))
                            End If
                        End Using
                    End With
                Catch ex As Exception
                    ShowErrorMessage("Error", "")
                Finally
                    If SqlCon.State = Data.ConnectionState.Open Then SqlCon.Close()
                End Try
            End Using 'command
        End Using 'sqlcon
    End Function

    ''' <summary>
    ''' KeyPress filter that accepts digits, control keys such as Backspace, and one decimal point.
    ''' A "." is rejected when the whole text already contains one, even if that text is selected
    ''' and about to be replaced.
    ''' </summary>
    Public Sub NumConFrac(ByVal CajaTexto As TextBox, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf (e.KeyChar = ".") And (CajaTexto.Text.IndexOf(".") <> -1) Then
            e.Handled = True
        ElseIf e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' RadTextBox overload with the same rules as the TextBox version.
    ''' </summary>
    Public Sub NumConFrac(ByVal CajaTexto As RadTextBox, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf (e.KeyChar = ".") And (CajaTexto.Text.IndexOf(".") <> -1) Then
            e.Handled = True
        ElseIf e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The explicit "-" branch gives the same result as the final Else would, so the accepted keys
    ''' match NumConFrac: digits, control keys and one ".".
    ''' </summary>
    Public Sub NumConFracPositivos(ByVal CajaTexto As RadTextBox, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf (e.KeyChar = ".") And (CajaTexto.Text.IndexOf(".") <> -1) Then
            e.Handled = True
        ElseIf e.KeyChar = "-" Then
            e.Handled = True
        ElseIf e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox overload of NumConFracPositivos with identical rules.
    ''' </summary>
    Public Sub NumConFracPositivos(ByVal CajaTexto As TextBox, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf (e.KeyChar = ".") And (CajaTexto.Text.IndexOf(".") <> -1) Then
            e.Handled = True
        ElseIf e.KeyChar = "-" Then
            e.Handled = True
        ElseIf e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Meant for use once editing is done, not per key. Empty text becomes "0.00". Then Val reads
    ''' the leading number, and anything below 0 or above 100 becomes "0". For example, "150" and
    ''' "-5" both give "0", "12abc" stays as it is because Val reads 12, and "abc" stays because Val
    ''' gives 0.
    ''' </summary>
    Public Sub SoloPorcientos(ByVal CajaTexto As TextBox)
        If String.IsNullOrEmpty(CajaTexto.Text) Then
            CajaTexto.Text = "0.00"
        End If
        If Val(CajaTexto.Text) < 0 Or Val(CajaTexto.Text) > 100 Then
            CajaTexto.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' RadTextBox overload with identical behaviour.
    ''' </summary>
    Public Sub SoloPorcientos(ByVal CajaTexto As RadTextBox)
        If String.IsNullOrEmpty(CajaTexto.Text) Then
            CajaTexto.Text = "0.00"
        End If
        If Val(CajaTexto.Text) < 0 Or Val(CajaTexto.Text) > 100 Then
            CajaTexto.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Accepts digits, control keys, one "." and one "-". The position of "-" is not checked, so
    ''' "5-3" can be typed.
    ''' </summary>
    Public Sub NumConFracTextBox(ByVal CajaTexto As TextBox, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf (e.KeyChar = ".") And (CajaTexto.Text.IndexOf(".") <> -1) Then
            e.Handled = True
        ElseIf (e.KeyChar = "-") And (CajaTexto.Text.IndexOf("-") <> -1) Then
            e.Handled = True
        ElseIf e.KeyChar = "." Then
            e.Handled = False
        ElseIf e.KeyChar = "-" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' RadTextBox overload of NumConFracTextBox with identical rules.
    ''' </summary>
    Public Sub NumConFracRadTextBox(ByVal CajaTexto As RadTextBox, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf (e.KeyChar = ".") And (CajaTexto.Text.IndexOf(".") <> -1) Then
            e.Handled = True
        ElseIf (e.KeyChar = "-") And (CajaTexto.Text.IndexOf("-") <> -1) Then
            e.Handled = True
        ElseIf e.KeyChar = "." Then
            e.Handled = False
        ElseIf e.KeyChar = "-" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses Char.IsNumber, which accepts a wider Unicode set than IsDigit, such as superscript
    ''' digits and vulgar fractions. SoloEnteros uses IsDigit, so the two filters differ on those
    ''' characters.
    ''' </summary>
    Public Sub SoloEnterosPositivos(ByVal CajaTexto As RadTextBox, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsNumber(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Public Sub SoloEnteros(ByVal CajaTexto As RadTextBox, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Public Sub SoloEnterosTextBox(ByVal CajaTexto As TextBox, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Slices fixed positions from text shaped dd/MM/yyyy: day at 0–1, month at 3–4, year at 6–9.
    ''' It returns yyyyMMdd, so "07/03/yyyy" becomes "yyyy0307". Text shorter than 10 characters
    ''' makes Substring throw.
    ''' </summary>
    Public Function FechaISO(ByVal Fecha As String) As String
        Dim aa, mm, dd As String
        With Fecha
            aa = .Substring(6, 4)
            mm = .Substring(3, 2)
            dd = .Substring(0, 2)
        End With
        Return aa & mm & dd
    End Function

    ''' <summary>
    ''' Same slicing as FechaISO, but the parts are joined with hyphens as yyyy-MM-dd.
    ''' </summary>
    Public Function FechaSAT(ByVal Fecha As String) As String
        Dim aa, mm, dd As String
        With Fecha
            aa = .Substring(6, 4)
            mm = .Substring(3, 2)
            dd = .Substring(0, 2)
        End With
        Return aa & "-" & mm & "-" & dd
    End Function

    ''' <summary>
    ''' Expects dd/MM/yyyy HH:mm with optional :ss, taking hours at 11–12, minutes at 14–15 and
    ''' seconds at 17–18. With no seconds part (length 17 or less), "00" is used, so "dd/MM/yyyy
    ''' 09:05" gives "yyyyMMdd 09:05:00".
    ''' </summary>
    Public Function FechaISOconHora(ByVal Fecha As String) As String
        Dim aa, mm, dd, hh, tt, ss As String
        With Fecha
            aa = .Substring(6, 4)
            mm = .Substring(3, 2)
            dd = .Substring(0, 2)

            hh = .Substring(11, 2)
            tt = .Substring(14, 2)
            ss = ""
            If Fecha.Length > 17 Then : ss = .Substring(17, 2) : Else : ss = "00" : End If
        End With
        Return aa & mm & dd & " " & hh & ":" & tt & ":" & ss
    End Function

    Public Function LimpiarFecha(ByVal Fecha As String) As String
        Return Fecha.Replace("/", "")
    End Function

    ''' <summary>
    ''' Has the signature of a RemoteCertificateValidationCallback. It accepts the server
    ''' certificate only when the handshake reported no SSL policy errors.
    ''' </summary>
    Public Function validarCertificado(ByVal sender As Object, ByVal certificado As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal cadena As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslErrores As SslPolicyErrors) As Boolean
        Return sslErrores = SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Binds active templates for the current company to a list control. A placeholder row with id
    ''' 0 is unioned in, and ORDER BY applies to the whole union, so the placeholder sorts by its id
    ''' among the real rows.
    ''' </summary>
    Public Sub FillPlantillaFactura(ByVal ctrlList As ListControl)
        Using sqlCon As New SqlConnection(StringConection)
            Try
                Dim sdsList As New System.Text.StringBuilder("select 0 as idPlantillaFactura,'--Seleccione plantilla--' as NombrePlantillaFactura UNION ")
                sdsList.Append("select idPlantillaFactura,NombrePlantillaFactura ")
                sdsList.Append("from PantillaFacturas with (NOLOCK) where idEmpresa= ")
                ' idEmpresa is appended straight into the SQL text rather than passed as a
                ' parameter.
                sdsList.Append(DatosEmpresa.idEmpresa)
                sdsList.Append(" and Estatus ='A' ")
                sdsList.Append("order by idPlantillaFactura ")
                ctrlList.DataSource = LoadDataSet(sdsList.ToString, sqlCon)
                ctrlList.DisplayMember = "NombrePlantillaFactura"
                ctrlList.ValueMember = "idPlantillaFactura"
                sdsList = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Display text is the key, " |" and the description, so each entry shows its code; the value
    ''' is the key alone.
    ''' </summary>
    Public Sub FillCatalogoDividendos(ByVal ctrlList As ListControl)
        Using sqlCon As New SqlConnection(StringConection)
            Try
                Dim sdsList As New System.Text.StringBuilder("SELECT ClaveTipoDividendo, ClaveTipoDividendo + ' |' + DescripcionTipoDividendo  as Descripcion")
                sdsList.Append(" from RET_CatalogoTipoDividendo with (NOLOCK) order by ClaveTipoDividendo")
                ctrlList.DataSource = LoadDataSet(sdsList.ToString, sqlCon)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "ClaveTipoDividendo"
                sdsList = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Same placeholder pattern as FillPlantillaFactura, with id 0 meaning nothing has been chosen.
    ''' </summary>
    Public Sub FillZonaImpresion(ByVal ctrlList As ListControl)
        Using sqlCon As New SqlConnection(StringConection)
            Try
                Dim sdsList As New System.Text.StringBuilder("select 0 as idZonaImpresion,'--Seleccione zona--' as Nombre UNION ")
                sdsList.Append("SELECT idZonaImpresion, Nombre ")
                sdsList.Append("from RestaurantZonasImpresion with (NOLOCK) order by idZonaImpresion")
                ctrlList.DataSource = LoadDataSet(sdsList.ToString, sqlCon)
                ctrlList.DisplayMember = "Nombre"
                ctrlList.ValueMember = "idZonaImpresion"
                sdsList = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Same code-plus-description display as FillCatalogoDividendos, applied to the retention
    ''' catalog.
    ''' </summary>
    Public Sub FillClaveRetencion(ByVal ctrlList As ListControl)
        Using sqlCon As New SqlConnection(StringConection)
            Try
                Dim sdsList As New System.Text.StringBuilder("SELECT ClaveRetencion, ClaveRetencion + ' |' + DescripcionRetencion  as Descripcion ")
                sdsList.Append(" from dbo.RET_CatalogoRetencion with (NOLOCK) order by ClaveRetencion")
                ctrlList.DataSource = LoadDataSet(sdsList.ToString, sqlCon)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "ClaveRetencion"
                sdsList = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' No table is read. The two rows are literals, so the server is contacted only to produce
    ''' them. The values are 0 and 1.
    ''' </summary>
    Public Sub FillRetencionesNacionalidad(ByVal ctrlList As ListControl)
        Using sqlCon As New SqlConnection(StringConection)
            Try
                Dim sdsList As New System.Text.StringBuilder("select 0 as idNacionalidad,'Nacional' as Nacionalidad UNION ")
                sdsList.Append("select 1 as idNacionalidad,'Extranjero' as Nacionalidad  ")
                ctrlList.DataSource = LoadDataSet(sdsList.ToString, sqlCon)
                ctrlList.DisplayMember = "Nacionalidad"
                ctrlList.ValueMember = "idNacionalidad"
                sdsList = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The ids are two-character strings, so SelectedValue is text such as "01", and "00" is the
    ''' placeholder.
    ''' </summary>
    Public Sub FillRetencionesImpuesto(ByVal ctrlList As ListControl)
        Using sqlCon As New SqlConnection(StringConection)
            Try
                Dim sdsList As New System.Text.StringBuilder("select '00' as idImpuesto,'--Seleccione--' as Impuesto UNION ")
                sdsList.Append("select '01' as idImpuesto,'ISR' as Impuesto UNION ")
                sdsList.Append("select '02' as idImpuesto,'IVA' as Impuesto UNION ")
                sdsList.Append("select '03' as idImpuesto,'IEPS' as Impuesto  ")
                ctrlList.DataSource = LoadDataSet(sdsList.ToString, sqlCon)
                ctrlList.DisplayMember = "Impuesto"
                ctrlList.ValueMember = "idImpuesto"
                sdsList = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The placeholder uses -1 because 0 is a real choice here.
    ''' </summary>
    Public Sub FillRetencionesTipoPagoRetenido(ByVal ctrlList As ListControl)
        Using sqlCon As New SqlConnection(StringConection)
            Try
                Dim sdsList As New System.Text.StringBuilder("select -1 as idTipoPagoRetenido,'--Seleccione--' as TipoPagoRetenido UNION ")
                sdsList.Append("select 0 as idTipoPagoRetenido,'Pago Definitivo' as TipoPagoRetenido UNION ")
                sdsList.Append("select 1 as idTipoPagoRetenido,'Pago Provisional' as TipoPagoRetenido ")
                ctrlList.DataSource = LoadDataSet(sdsList.ToString, sqlCon)
                ctrlList.DisplayMember = "TipoPagoRetenido"
                ctrlList.ValueMember = "idTipoPagoRetenido"
                sdsList = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The ids are the strings "0" and "1", not numbers, so callers comparing SelectedValue must
    ''' compare text.
    ''' </summary>
    Public Sub FillSiNo(ByVal ctrlList As ListControl)
        Using sqlCon As New SqlConnection(StringConection)
            Try
                Dim sdsList As New System.Text.StringBuilder("")
                sdsList.Append("select '0' as id, 'No' as Descripcion UNION ")
                sdsList.Append("select '1' as id, 'Si' as Descripcion")
                ctrlList.DataSource = LoadDataSet(sdsList.ToString, sqlCon)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                sdsList = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
#End Region

End Module
