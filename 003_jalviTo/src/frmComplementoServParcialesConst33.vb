Imports System.Data.SqlClient

''' <summary>
''' Captura el complemento de servicios parciales de construcción de una factura (permiso o
''' licencia y domicilio de la obra): guardado en FacturasComplementoServParcialesConst cuando la
''' factura ya tiene id, y en los datos del complemento de la factura abierta cuando aún no.
''' </summary>
Public Class frmComplementoServParcialesConst33
    Private vidFact As String
    Private ReadOnly vCampos() As String = {"NumPerLicoAut", "Calle", "NoExterior", "NoInterior", "Colonia", "Localidad", "Referencia", "Municipio", "Estado", "CodigoPostal"}

    Public Sub New(ByVal idfact As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        vidFact = idfact
    End Sub

    Private Sub frmComplementoServParcialesConst33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If vidFact = "" Then
            Dim f As frmFactura33 = fnFormaAbierta(Of frmFactura33)()
            If f Is Nothing Then Exit Sub
            For Each c As String In vCampos
                Me.Controls("txt" & c).Text = CStr(CallByName(f.DatosComplementoServParcialesConst, c, CallType.Get))
            Next
            Exit Sub
        End If
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT " & String.Join(",", vCampos) & " FROM FacturasComplementoServParcialesConst WHERE idfactura = @idFact", cn)
                cmd.Parameters.AddWithValue("@idFact", Val(vidFact))
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        For Each c As String In vCampos
                            Me.Controls("txt" & c).Text = CStr(If(IsDBNull(dr(c)), "", dr(c)))
                        Next
                    End If
                End Using
            End Using
        End Using
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If txtNumPerLicoAut.Text.Trim = "" Then
            ShowErrorMessage("Capture el número de permiso o licencia de la obra.", DatosEmpresa.Nombre)
            txtNumPerLicoAut.Focus()
            Exit Sub
        End If
        If vidFact <> "" Then
            Using cn As New SqlConnection(StringConection)
                cn.Open()
                Using cmd As New SqlCommand("DELETE FROM FacturasComplementoServParcialesConst WHERE idfactura = @idFact", cn)
                    cmd.Parameters.AddWithValue("@idFact", Val(vidFact))
                    cmd.ExecuteNonQuery()
                End Using
                Using cmd As New SqlCommand("INSERT INTO FacturasComplementoServParcialesConst (idfactura," & String.Join(",", vCampos) & ") VALUES (@idFact,@" & String.Join(",@", vCampos) & ")", cn)
                    cmd.Parameters.AddWithValue("@idFact", Val(vidFact))
                    For Each c As String In vCampos
                        cmd.Parameters.AddWithValue("@" & c, Me.Controls("txt" & c).Text.Trim)
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Else
            Dim f As frmFactura33 = fnFormaAbierta(Of frmFactura33)()
            If f IsNot Nothing Then
                For Each c As String In vCampos
                    CallByName(f.DatosComplementoServParcialesConst, c, CallType.Let, Me.Controls("txt" & c).Text.Trim)
                Next
            End If
        End If
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
