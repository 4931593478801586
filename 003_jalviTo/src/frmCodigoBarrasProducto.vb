Imports CrystalDecisions.CrystalReports.Engine
Imports ClassDatos.datos

''' <summary>
''' Barcode labels of a product: as many as asked, in the label format chosen, each with the
''' product's code drawn as a Code 128 barcode, its name and its price.
''' </summary>
Public Class frmCodigoBarrasProducto
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmCodigoBarrasProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cbFormato.Items.AddRange(New Object() {"Etiqueta 60 mm", "Etiqueta 60 mm sin precio", "Etiqueta 40 x 22 mm", "Etiqueta 23 x 23 mm", "Carta 60 mm", "Carta 60 mm sin precio", "Carta 50 mm con logo", "Carta 30 por hoja", "Brother"})
        cbFormato.SelectedIndex = 0
        txtCantidad.Text = "1"
    End Sub

    Private Function fnReporte() As ReportDocument
        Select Case cbFormato.SelectedIndex
            Case 1 : Return New crCodigoBarrasProducto_60mmSINPrecio
            Case 2 : Return New crCodigoBarrasProducto_40X22mm
            Case 3 : Return New crCodigoBarrasProducto_23X23mm
            Case 4 : Return New crCodigoBarras_Carta_60mm
            Case 5 : Return New crCodigoBarras_Carta_60mmSINPrecio
            Case 6 : Return New crCodigoBarras_Carta_50mmConLogo
            Case 7 : Return New crCodigoBarras30PorHoja
            Case 8 : Return New crCodigoBarrasBrother
            Case Else : Return New crCodigoBarrasProducto_60mm
        End Select
    End Function

    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnImprimir.PerformClick()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim Cantidad As Integer = CInt(Val(txtCantidad.Text))
        If txtIdentificador.Text.Trim = "" Or Cantidad <= 0 Then
            ShowErrorMessage("Capture el producto y la cantidad de etiquetas.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim p As DataTable = fnConsultaINV("SELECT TOP 1 Identificador, Producto, ISNULL(PrecioConIVA,0) AS PrecioConIVA, ISNULL(CodigoDeBarras,'') AS CodigoDeBarras FROM Productos WHERE idEmpresa = @idEmpresa AND (Identificador = @Codigo OR CodigoDeBarras = @Codigo) AND ISNULL(Estatus,'A') = 'A'",
                                           "@idEmpresa", DatosEmpresa.idEmpresa, "@Codigo", txtIdentificador.Text.Trim)
        If p.Rows.Count = 0 Then
            ShowErrorMessage("Producto no existe.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim Codigo As String = If(CStr(p.Rows(0)("CodigoDeBarras")) <> "", CStr(p.Rows(0)("CodigoDeBarras")), CStr(p.Rows(0)("Identificador")))
        lblProducto.Text = CStr(p.Rows(0)("Producto"))
        Dim Imagen As Byte()
        Using Barcode As New IDAutomation.Windows.Forms.LinearBarCode.Barcode
            Barcode.DataToEncode = Codigo
            Using ms As New IO.MemoryStream
                Barcode.IndependentEMF.Save(ms, Imaging.ImageFormat.Png)
                Imagen = ms.ToArray
            End Using
        End Using
        Dim t As New DataTable("tbl")
        t.Columns.Add("Identificador", GetType(String))
        t.Columns.Add("Producto", GetType(String))
        t.Columns.Add("PrecioConIVA", GetType(Decimal))
        t.Columns.Add("Codigo", GetType(String))
        t.Columns.Add("CodigoBarras", GetType(Byte()))
        t.Columns.Add("EmisorNombre", GetType(String))
        For i As Integer = 1 To Cantidad
            t.Rows.Add(p.Rows(0)("Identificador"), p.Rows(0)("Producto"), p.Rows(0)("PrecioConIVA"), Codigo, Imagen, DatosEmpresa.Nombre)
        Next
        LiberarReporte()
        Dim Reporte As ReportDocument = fnReporte()
        Reporte.SetDataSource(t)
        crCodigoBarras.ReportSource = Reporte
        crCodigoBarras.Show()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmCodigoBarrasProducto_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        LiberarReporte()
    End Sub

    Private Sub LiberarReporte()
        Dim lo_Reporte = TryCast(Me.crCodigoBarras.ReportSource, ReportDocument)
        Me.crCodigoBarras.ReportSource = Nothing
        If lo_Reporte IsNot Nothing Then
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub
End Class
