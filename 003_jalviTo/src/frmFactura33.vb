' Part of an invoice form class that keeps complement data objects and fixed-size arrays for
' client, product, folio and currency values, and looks up records in SQL Server. Each lookup
' opens its own connection from StringConection, runs one query, and closes the connection in
' Finally. The product and client lookups only match rows for DatosEmpresa.idEmpresa. The two
' client lookups write the found client id into arrDatosCliente(0), so a caller reads that slot
' after checking the returned count. Failures are handled differently: one lookup shows the error,
' one rethrows it, and two discard it.
Imports ClassCFDiv33
Imports Newtonsoft.Json
Imports System
Imports System.ServiceProcess
Imports System.Web
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports ThoughtWorks.QRCode.Codec
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.IO.File
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Imports Telerik.WinControls.UI
Imports Telerik.WinControls

Partial Public Class frmFactura33 : Inherits ShapedForm

    ''' <summary>
    ''' Complement data objects are created with the form. The legend and related-CFDI arrays start
    ''' as empty arrays rather than Nothing, so reading their Length gives zero.
    ''' </summary>
    Public DatosComplementoDonataria As New TDatosComplementoDonataria
    Public DatosComplementoDetallista As New TDatosComplementoDetallista
    Public DatosComplementoServParcialesConst As New TDatosComplementoServParcialesConst
    Public DatosComplementoINE As New TDatosComplementoINE
    Public DatosComplementoDivisas As New TDatosComplementoDivisas
    Public DatosComplementoCoordinados As New TDatosComplementoCoordinados
    Public DatosComplementoPagoEspecies As New TDatosComplementoPagoEspecies
    Public DatosComplementoLeyendasFiscales() As TDatosComplementoLeyendasFiscales = {}
    Public DatosCFDiRelacionados() As TDatosCFDiRelacionados = {}

    Private Buscando As Boolean = False
    ''' <summary>
    ''' VB array bounds are upper indexes, so this holds 11 slots (0 to 10). Likewise
    ''' arrDatosCliente has 33, arrDatosProducto 61 and arrMoneda 4.
    ''' </summary>
    Private arrFolioDocumento(10) As String

    Public arrDatosCliente(32) As String
    Public arrDatosProducto(60) As String
    Public TipoComprobante As String
    Private CantidadSeries As Integer = 1

    Public arrMoneda(3) As String
    ''' <summary>
    ''' Only describes a process named Calc. Nothing is started here.
    ''' </summary>
    Dim MyApp As New ProcessStartInfo("Calc")

    Friend WithEvents clPrecioCompra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents clComplemento As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clInfoAduanera As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clBtnSeries As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clBtnLotes As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clBtnTallas As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clComplementoSAT As System.Windows.Forms.DataGridViewButtonColumn
    Private mensajeMinimo As Boolean = True
    Public vidNotaVenta As Integer = 0
    Public vAutorizadoFactura33 As Boolean = False

    Public Sub New()
        ' The rounded outline, radius 12, is set before the designer-built controls are created.
        Me.Shape = New RoundRectShape(12)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' With no row for the document type, the result falls back to "ingreso". If the query throws,
    ''' the error is shown and the function returns Nothing, not "ingreso".
    ''' </summary>
    Public Function fnGetTipoComprobante(ByVal TipoDoc As String) As String

        Using cn As New SqlConnection(StringConection)
            Try

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select TipoComprobante From TipoDocumento Where idTipoDocumento= @TipoDoc"
                        .Parameters.AddWithValue("@TipoDoc", TipoDoc)
                        .Connection = cn
                        .Connection.Open()

                        Using dr As SqlDataReader = .ExecuteReader()
                            ' Only the first row is read. When the query returns any rows, HasRows
                            ' is true and that row's TipoComprobante is the result.
                            dr.Read()
                            If dr.HasRows Then
                                Return dr.Item("TipoComprobante")
                            Else
                                Return "ingreso"
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

            Finally
                ' Runs on every path, including the Returns inside the Using blocks, before the
                ' Using disposes the connection.
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using

    End Function
    ''' <summary>
    ''' Returns True when a product with this Identificador exists for the current company. If the
    ''' query throws, the error is discarded and the function ends without a Return, giving False.
    ''' </summary>
    Private Function fnBuscarProducto(ByVal codProd As String) As Boolean

        Using cn As New SqlConnection(StringConection)
            Try

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto FROM Productos  WHERE Identificador = @CodProd And idEmpresa = @idEmp "
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = cn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            dr.Read()
                            If dr.HasRows Then
                                Return True
                            Else
                                Return False
                            End If


                        End Using

                    End With
                End Using

            Catch ex As Exception

            Finally
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try


        End Using

    End Function

    ''' <summary>
    ''' Returns how many rows SPBuscarCliente yields for the RFC. arrDatosCliente(0) holds the
    ''' client id only on exactly one match. For ids 5 then 9, the first row sets 5, the second sets
    ''' 9 and then clears the slot to "" because cont is 2. With no rows, the slot keeps whatever it
    ''' held before.
    ''' </summary>
    Public Function fnBuscarCliente(ByVal RFCCli As String) As Integer
        Dim cont As Integer = 0
        Using cn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "SPBuscarCliente"
                        .Parameters.AddWithValue("@RFCCli", RFCCli)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = cn
                        .Connection.Open()

                        Using dr As SqlDataReader = .ExecuteReader()
                            While dr.Read()
                                cont += 1
                                arrDatosCliente(0) = dr.Item("idCliente")
                                ' Every row after the first writes its id and then blanks it, so a
                                ' duplicate RFC never leaves an id behind.
                                If cont > 1 Then
                                    arrDatosCliente(0) = ""
                                End If
                            End While
                        End Using

                    End With
                End Using

            Catch ex As Exception
                ' Rethrows to the caller with the original stack. The Finally still closes the
                ' connection.
                Throw

            Finally
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using
        Return cont
    End Function
    ''' <summary>
    ''' Counts the general-public clients of the current company, matched by the fixed RFC and by
    ''' name compared in upper case. With several matches, arrDatosCliente(0) ends with the last
    ''' row's id. If the query throws, the error is discarded and the count reached so far is
    ''' returned, which is 0 when nothing was read.
    ''' </summary>
    Public Function fnBuscarClientePublicoGeneral(ByVal RFCCli As String) As Integer
        Dim cont As Integer = 0
        Using cn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idCliente FROM Cliente Where RFC='XAXX010101000' and upper(Nombre)='PUBLICO EN GENERAL' and idEmpresa=@idEmp"
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = cn
                        .Connection.Open()

                        Using dr As SqlDataReader = .ExecuteReader()
                            While dr.Read()
                                cont += 1
                                arrDatosCliente(0) = dr.Item("idCliente")
                            End While
                        End Using

                    End With
                End Using

            Catch ex As Exception

            Finally
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using
        Return cont
    End Function

End Class
