Imports ClassDatos.datos

''' <summary>
''' Loads an inventory count taken outside the program: a workbook whose first row names the
''' columns Identificador and Conteo. Applying it sets each product's stock (in the warehouse
''' chosen, or any) to its count and logs each difference as a stock adjustment.
''' </summary>
Public Class frmCargarConteoInventarios
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmCargarConteoInventarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillAlmacenes(cbAlmacen)
    End Sub

    Private Sub btnAbrir_Click(sender As Object, e As EventArgs) Handles btnAbrir.Click
        Try
            AbrirHojaImportar(dgConteo, lblRuta)
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim hoja As DataTable = TryCast(dgConteo.DataSource, DataTable)
        If hoja Is Nothing OrElse Not hoja.Columns.Contains("Identificador") OrElse Not hoja.Columns.Contains("Conteo") Then
            ShowErrorMessage("Abra un libro con las columnas Identificador y Conteo.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim Ajustados As Integer = 0
        Dim NoEncontrados As New List(Of String)
        For Each r As DataRow In hoja.Rows
            If IsDBNull(r("Identificador")) OrElse IsDBNull(r("Conteo")) OrElse Not IsNumeric(r("Conteo")) Then Continue For
            Dim Identificador As String = CStr(r("Identificador")).Trim
            Dim id As Object = fnEjecutaINV("SELECT idProducto FROM Productos WHERE idEmpresa = @idEmpresa AND Identificador = @Identificador AND ISNULL(Estatus,'A') = 'A' AND (@idAlmacen = 0 OR idAlmacen = @idAlmacen)",
                                            "@idEmpresa", DatosEmpresa.idEmpresa, "@Identificador", Identificador, "@idAlmacen", CInt(Val(CStr(cbAlmacen.SelectedValue))))
            If id Is Nothing OrElse IsDBNull(id) Then
                NoEncontrados.Add(Identificador)
            ElseIf AjustarExistencia(CInt(id), CDbl(r("Conteo")), "CONTEO DE INVENTARIO") Then
                Ajustados += 1
            End If
        Next
        ShowMessage("Conteo aplicado: " & Ajustados & " productos ajustados." & If(NoEncontrados.Count > 0, vbCrLf & "No existen: " & String.Join(", ", NoEncontrados), ""), DatosEmpresa.Nombre)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
