Imports System.Data.SqlClient

''' <summary>
''' Leyendas fiscales de la factura (disposición fiscal, norma y texto), una por renglón. Se
''' guardan en FacturasComplementoLeyendasFiscales y quedan en la factura en captura.
''' </summary>
Public Class frmComplementoLeyendasFiscales33
    Private vidFact As String

    Public Sub New(ByVal idFact As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFact = idFact
    End Sub

    Private Sub frmComplementoLeyendasFiscales33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dgLeyendas.AllowUserToAddRows = True
        dgLeyendas.Columns.Add("DisposicionFiscal", "Disposición fiscal")
        dgLeyendas.Columns.Add("Norma", "Norma")
        dgLeyendas.Columns.Add("TextoLeyenda", "Texto de la leyenda")
        dgLeyendas.Columns("TextoLeyenda").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        If Val(vidFact) <> 0 Then
            Using cn As New SqlConnection(StringConection)
                Using cmd As New SqlCommand("SELECT isnull(DisposicionFiscal,'') as DisposicionFiscal, isnull(Norma,'') as Norma, isnull(TextoLeyenda,'') as TextoLeyenda FROM FacturasComplementoLeyendasFiscales WHERE idFactura = @idFactura ORDER BY idComplementoLeyendasFiscales", cn)
                    cmd.Parameters.AddWithValue("@idFactura", Val(vidFact))
                    cn.Open()
                    Using dr As SqlDataReader = cmd.ExecuteReader()
                        While dr.Read()
                            dgLeyendas.Rows.Add(dr("DisposicionFiscal"), dr("Norma"), dr("TextoLeyenda"))
                        End While
                    End Using
                End Using
            End Using
        Else
            Dim vFactura As Object = fnFormaQueAbre(Me, "DatosComplementoLeyendasFiscales")
            If vFactura IsNot Nothing Then
                For Each vLeyenda As TDatosComplementoLeyendasFiscales In vFactura.DatosComplementoLeyendasFiscales
                    dgLeyendas.Rows.Add(vLeyenda.DisposicionFiscal, vLeyenda.Norma, vLeyenda.TextoLeyenda)
                Next
            End If
        End If
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        dgLeyendas.EndEdit()
        Dim vLeyendas As New List(Of TDatosComplementoLeyendasFiscales)
        For Each r As DataGridViewRow In dgLeyendas.Rows
            If r.IsNewRow Then Continue For
            If CStr(r.Cells("TextoLeyenda").Value) = "" Then
                ShowErrorMessage("Cada leyenda requiere su texto.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            Dim vLeyenda As New TDatosComplementoLeyendasFiscales
            vLeyenda.DisposicionFiscal = CStr(r.Cells("DisposicionFiscal").Value)
            vLeyenda.Norma = CStr(r.Cells("Norma").Value)
            vLeyenda.TextoLeyenda = CStr(r.Cells("TextoLeyenda").Value)
            vLeyendas.Add(vLeyenda)
        Next
        If Val(vidFact) <> 0 Then
            Using cn As New SqlConnection(StringConection)
                cn.Open()
                Using tr As SqlTransaction = cn.BeginTransaction()
                    Using cmd As New SqlCommand("DELETE FROM FacturasComplementoLeyendasFiscales WHERE idFactura = @idFactura", cn, tr)
                        cmd.Parameters.AddWithValue("@idFactura", CInt(Val(vidFact)))
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "INSERT INTO FacturasComplementoLeyendasFiscales (idFactura, DisposicionFiscal, Norma, TextoLeyenda) VALUES (@idFactura, @DisposicionFiscal, @Norma, @TextoLeyenda)"
                        For Each vLeyenda As TDatosComplementoLeyendasFiscales In vLeyendas
                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("@idFactura", CInt(Val(vidFact)))
                            cmd.Parameters.AddWithValue("@DisposicionFiscal", If(vLeyenda.DisposicionFiscal, ""))
                            cmd.Parameters.AddWithValue("@Norma", If(vLeyenda.Norma, ""))
                            cmd.Parameters.AddWithValue("@TextoLeyenda", vLeyenda.TextoLeyenda)
                            cmd.ExecuteNonQuery()
                        Next
                    End Using
                    tr.Commit()
                End Using
            End Using
        End If
        Dim vFacturaCaptura As Object = fnFormaQueAbre(Me, "DatosComplementoLeyendasFiscales")
        If vFacturaCaptura IsNot Nothing Then vFacturaCaptura.DatosComplementoLeyendasFiscales = vLeyendas.ToArray
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
