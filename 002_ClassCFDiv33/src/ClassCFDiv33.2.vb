' Decides whether an RFC value is licensed by asking ten activation checks, accepting it if any
' one returns True; otherwise it warns the user and clears the shared RFCValido flag.
Imports System.Xml.XPath
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography.X509Certificates
Imports ClassCFDiv33.ClassCFDiv33

Partial Public NotInheritable Class ClassCFDiv33

    Public Shared Function LicenciaIxdato(ByVal rfc As String) As Boolean

        ' Because And does not short-circuit, all ten checks run on every call, even after one
        ' returns True.
        If fnRFCActivado(rfc) = False And fnRFCActivado1(rfc) = False And fnRFCActivado2(rfc) = False And
            fnRFCActivado3(rfc) = False And fnRFCActivado4(rfc) = False And fnRFCActivado5(rfc) = False And
            fnRFCActivado6(rfc) = False And fnRFCActivado7(rfc) = False And fnRFCActivado8(rfc) = False And
            fnRFCActivado9(rfc) = False Then
            MsgBox("RFC no autorizado. Comuníquese con su proveedor para obtener una licencia válida")
            ' The True path leaves RFCValido as it was.
            RFCValido = False
            Return False

        Else
            Return True
        End If

    End Function


End Class
