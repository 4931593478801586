' Checks whether a ticket number is already recorded in the Facturas table for the current
' company, serializes a Comprobante into an XmlDocument under the cfdi namespace, and builds a
' standalone iedu education complement element. The three functions do not call one another. The
' complement builder's parameters share names with the four public fields and shadow them, so it
' uses only the values passed in.
Option Strict Off
Option Explicit On
Imports ClassCFDiv33
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports Telerik.WinControls
Imports System.Security.Cryptography.X509Certificates
Imports System.Web
Imports System.Data
Imports Newtonsoft.Json
Imports System.Linq
Imports Telerik.WinControls.UI
Imports ClassDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ThoughtWorks.QRCode.Codec
Imports ThoughtWorks.QRCode.Codec.Data
Imports System.Drawing.Imaging

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    Public vNombreAlumno As String
    Public vCURP As String
	Public vnivelEducativo As String
	Public vautRVOE As String

	'----------------------------------
	' ESTA FUNCION VERIFICA SI EL NO__TICKET YA EXISTE
	'---------------------------------
	Private Function fnExisteTicketGasolinera(ByVal NoTicket As String) As Boolean
		Using cnn As New SqlConnection(StringConection)
			cnn.Open()
			Using cmd As SqlCommand = cnn.CreateCommand
				Dim Existe As String
				Dim sql As String = ""

				cmd.Connection = cnn
				Try
					cmd.CommandText = "Select isnull(AutoSiniestro,'') from Facturas Where idEmpresa =  " & DatosEmpresa.idEmpresa & " and AutoSiniestro = @NoTicket"
					' A Nothing ticket is sent as an empty string.
					cmd.Parameters.AddWithValue("@NoTicket", If(NoTicket, ""))

					' With no matching row ExecuteScalar returns Nothing; in VB, Nothing compares
					' equal to "", so the next test yields False.
					Existe = cmd.ExecuteScalar()

					If Existe <> "" Then
						Return True
					End If

					Return False

				Catch ex As Exception
					Throw
				Finally
					If cnn.State = ConnectionState.Open Then
						cnn.Close()
					End If
				End Try
			End Using
		End Using
	End Function

    Private Function serializarFactura33(ByVal Nom As Comprobante) As XmlDocument
        Dim mins As New XmlSerializerNamespaces()
        ' Maps the cfdi prefix to the SAT namespace so serialized elements carry the cfdi: prefix.
        mins.Add("cfdi", "http://www.sat.gob.mx/cfd/3")

        Dim ser As New XmlSerializer(Nom.GetType())
        Dim doc As New XmlDocument()
        Dim nav As XPath.XPathNavigator = doc.CreateNavigator()

        ' The writer appends straight into doc; doc holds the full XML only once the writer is
        ' flushed and disposed.
        Using writer As XmlWriter = nav.AppendChild
            writer.WriteStartDocument()
            ser.Serialize(writer, Nom, mins)
            writer.WriteEndDocument()
            writer.Flush()
        End Using

        Return doc
    End Function

    Private Function AgregarComplementoIEDU(ByVal vNombreAlumno As String,ByVal vCURP As String,ByVal vnivelEducativo As String,ByVal vautRVOE As String ) As XmlElement
        Dim documento As XmlDocument = New XmlDocument
        Dim elemento As XmlElement
        Try
            ' The element belongs to this temporary document, so a caller must import it before
            ' inserting it into another XmlDocument.
            elemento = documento.CreateElement("iedu", "instEducativas", "http://www.sat.gob.mx/iedu")

            Dim Atributo As XmlAttribute = documento.CreateAttribute("xsi", "schemaLocation", "http://www.w3.org/2001/XMLSchema-instance")
            Atributo.Value = "http://www.sat.gob.mx/iedu http://www.sat.gob.mx/sitio_internet/cfd/iedu/iedu.xsd"
            elemento.Attributes.Append(Atributo)

            elemento.SetAttribute("version", "1.0")
            elemento.SetAttribute("nombreAlumno", vNombreAlumno)
            elemento.SetAttribute("CURP", vCURP)
            elemento.SetAttribute("nivelEducativo", vnivelEducativo)
            elemento.SetAttribute("autRVOE", vautRVOE)

            Return elemento
        Catch ex As Exception
            ' Any failure yields Nothing, so callers must test the result before using it.
            Return Nothing
        End Try

    End Function

End Class
