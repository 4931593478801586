Imports System.Data.SqlClient

Partial Public Class frmContaConfiguracion

    Protected strTableName As String = "CONTA_Configuracion"
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name: {column of CONTA_Configuracion, role, type, name of the tab page that
    ''' holds the control}, the form UpdateItemLocal reads.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    ''' <summary>
    ''' Maps each column to the control named after it (txt or cb and the column's name) and loads
    ''' the company's row; with no row yet, saving inserts it. The combos hold "0"/"1" except
    ''' AplicaIVA and LeerXMLCompras, which have their own lists; the scale port, price rounding and
    ''' gas format combos have no list to fill them from and stay unmapped, as do the columns whose
    ''' controls have other names.
    ''' </summary>
    Private Sub frmContaConfiguracion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargando = True
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        btnBuscar.PerformClick()
        hsFields.Clear()
        For Each columna As DataGridViewColumn In dgContaConfiguracion.Columns
            Dim encontrados As Control() = TabControlConfiguracion.Controls.Find("txt" & columna.Name, True)
            If encontrados.Length = 0 Then encontrados = TabControlConfiguracion.Controls.Find("cb" & columna.Name, True)
            If encontrados.Length = 0 OrElse {"PuertoBascula", "RedondeaPrecio", "SeleccionarFormatoGas"}.Contains(columna.Name) Then Continue For
            Dim control As Control = encontrados(0)
            If control Is cbAplicaIVA Then
                FillAplicaIVA(cbAplicaIVA)
            ElseIf control Is cbLeerXMLCompras Then
                FillLeerCompras(cbLeerXMLCompras)
            ElseIf TypeOf control Is ComboBox Then
                FillSiNo(CType(control, ComboBox))
            End If
            hsFields.Add(control.Name, {columna.Name, If(control Is txtidEmpresa, "K", "M"), If(TypeOf control Is ComboBox, "V", "N"), control.Parent.Name})
        Next
        If dgContaConfiguracion.RowCount = 1 Then
            dgContaConfiguracion.Rows(0).Selected = True
            FillControlsOnSelectRowLocal(dgContaConfiguracion, hsFields, TabControlConfiguracion)
            strOptType = "U"
        Else
            strOptType = String.Empty
        End If
        cargando = False
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                dgContaConfiguracion.DataSource = datos.LoadDataSet("SELECT * FROM CONTA_Configuracion WHERE idEmpresa = @idEmpresa",
                                                                    {New SqlParameter("@idEmpresa", CInt(txtidEmpresa.Text))}, conn)
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Inserts the company's row the first time and updates it afterwards, then reloads
    ''' ContaConfiguracion so the session works with the new values.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, New PaginasTab(TabControlConfiguracion), String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    datos.CreateItem(hsFields, strTableName, New PaginasTab(TabControlConfiguracion), conn)
                    btnBuscar.PerformClick()
                    dgContaConfiguracion.Rows(0).Selected = True
                    strOptType = "U"
                Else
                    UpdateItemLocal(dgContaConfiguracion, hsFields, strTableName, TabControlConfiguracion, conn, DatosEmpresa.Nombre)
                End If
            End Using
            fnDatosEmpresa(CInt(DatosEmpresa.idEmpresa))
            datos.ShowMessage("Información guardada correctamente.", DatosEmpresa.Nombre)
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' The company's latest purchase (Compras), which the purchase formats are previewed with; 0
    ''' when it has none.
    ''' </summary>
    Private Function fnDameUltimoidCompra() As Integer
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT ISNULL(MAX(idCompra), 0) FROM Compras WHERE idEmpresa = @idEmpresa", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", CInt(Val(DatosEmpresa.idEmpresa)))
                cn.Open()
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

End Class
