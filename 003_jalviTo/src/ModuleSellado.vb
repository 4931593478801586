' Produces and applies a digital seal to an XML invoice in three steps. GeneraCadenaOriginal33
' runs an XSLT over the XML and saves the resulting text to utf8.txt. CrearSello33 then signs that
' file through a generated batch script that calls openssl, and returns the Base64 seal read from
' sello.txt. AplicarSello33 writes the seal into the XML and deletes sello.txt. The functions
' share these files under RutaAplicacion, so they must be called in this order.
Imports System.Xml
Imports System.IO

Module ModuleSellado

    Function CrearSello33() As String
        Dim BatArchivo As StreamWriter
        Dim Sello As String = ""


        ' The key must already exist as a PEM file; without it no signing is attempted and an
        ' empty seal is returned.
        If Not IO.File.Exists(RutaAplicacion & "pkey.key.pem") Then
            MsgBox("Es necesario abrir nuevamente la llave privada.")
            Return ""
        End If

        BatArchivo = New StreamWriter(RutaAplicacion & "sello.bat")
        ' Signs the bytes of utf8.txt with SHA-256 and the private key, writing a raw binary
        ' signature to sha1.txt despite its name.
        BatArchivo.WriteLine(ControlChars.Quote & RutaAplicacion & "openssl" & ControlChars.Quote & " dgst -sha256 -sign " & ControlChars.Quote & RutaAplicacion & "pkey.key.pem" & ControlChars.Quote & "  -out " & ControlChars.Quote & RutaAplicacion & "sha1.txt" & ControlChars.Quote & " " & ControlChars.Quote & RutaAplicacion & "utf8.txt" & ControlChars.Quote)
        BatArchivo.WriteLine(ControlChars.Quote & RutaAplicacion & "openssl" & ControlChars.Quote & " enc -base64 -in " & ControlChars.Quote & RutaAplicacion & "sha1.txt" & ControlChars.Quote & " -out " & ControlChars.Quote & RutaAplicacion & "sello.txt" & ControlChars.Quote)

        BatArchivo.Close()

        System.Threading.Thread.Sleep(1000)

        EjecutarPrograma(RutaAplicacion & "sello.bat")

        ' Intermediate files are removed once the batch has run; sello.txt stays so the seal can
        ' be read.
        IO.File.Delete(RutaAplicacion & "sha1.txt")
        IO.File.Delete(RutaAplicacion & "sello.bat")
        IO.File.Delete(RutaAplicacion & "utf8.txt")

        ' openssl enc wraps Base64 output across lines; removing line breaks joins it into the
        ' single-line seal.
        Sello = My.Computer.FileSystem.ReadAllText(RutaAplicacion & "sello.txt").Trim().Replace(ControlChars.Cr, "").Replace(ControlChars.Lf, "")

        Return Sello
    End Function

    Sub AplicarSello33(ByVal Arch As String, ByVal Sello As String)
        Dim xmlDoc As New XmlDocument
        xmlDoc.XmlResolver = Nothing
        xmlDoc.Load(Arch)
        ' Each cfdi:Comprobante element must already carry a Sello attribute, otherwise
        ' Attributes("Sello") yields Nothing and the assignment throws.
        For Each Nodo As XmlNode In xmlDoc.GetElementsByTagName("cfdi:Comprobante")
            Nodo.Attributes("Sello").Value = Sello
        Next

        xmlDoc.Save(Arch)

        IO.File.Delete(System.AppDomain.CurrentDomain.BaseDirectory + "sello.txt")
    End Sub


    Public Function GeneraCadenaOriginal33(ByVal ArchivoXML As String, Optional ByVal ArchivoXSLT As String = "") As String
        Dim Salida As String
        Dim ArchivoSalida As String

        ' A null or empty stylesheet argument falls back to the bundled 3.3 stylesheet.
        If String.IsNullOrEmpty(ArchivoXSLT) Then
            ArchivoXSLT = RutaAplicacion & "cadenaoriginal_3_3.xslt"
        End If

        Salida = ""
        ArchivoSalida = Path.GetTempFileName()
        Try
            Dim xslt_transform As New System.Xml.Xsl.XslCompiledTransform()
            xslt_transform.Load(ArchivoXSLT)
            xslt_transform.Transform(ArchivoXML, ArchivoSalida)

            xslt_transform = Nothing
            Using Reader As New StreamReader(ArchivoSalida)
                Salida = Reader.ReadToEnd()
                Reader.Close()
            End Using

        Catch ex As Exception
            Throw
        Finally
            ' Runs even when loading or transforming fails; the original exception is still
            ' rethrown.
            File.Delete(ArchivoSalida)
        End Try
        ' Saves the string as CrearSello33's signing input; StreamWriter's default UTF-8 encoding
        ' adds no byte-order mark.
        Using Grabar As New StreamWriter(RutaAplicacion + "utf8.txt")
            Grabar.Write(Salida)
            Grabar.Close()
        End Using

        Return Salida
    End Function

End Module
