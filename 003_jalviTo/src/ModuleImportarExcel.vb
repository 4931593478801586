Imports System.Data.SqlClient

''' <summary>
''' The Importar pages of the clients' and products' catalogs: a workbook whose first row names
''' columns of the table is shown in a grid and its rows are inserted; the template offered for
''' download is a workbook holding that header row.
''' </summary>
Module ModuleImportarExcel

    ''' <summary>
    ''' Asks for a workbook and shows its first sheet in dg, with its path in lblRuta.
    ''' </summary>
    Public Sub AbrirHojaImportar(ByVal dg As DataGridView, ByVal lblRuta As Label)
        Using dialogo As New OpenFileDialog With {.Filter = "Libros de Excel|*.xls;*.xlsx"}
            If dialogo.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim libro As New DataSet
            LeerHojaExcel(dialogo.FileName, ObtenerNombrePrimeraHoja(dialogo.FileName), libro)
            lblRuta.Text = dialogo.FileName
            dg.DataSource = libro.Tables(0)
        End Using
    End Sub

    ''' <summary>
    ''' Inserts into tabla each row of the sheet shown in dg that has a value: the sheet's columns
    ''' named in columnas, plus the fixed values (such as idEmpresa). Returns the rows inserted.
    ''' </summary>
    Public Function GuardarHojaImportar(ByVal dg As DataGridView, ByVal tabla As String, ByVal columnas As IEnumerable(Of String), ByVal fijos As Dictionary(Of String, Object)) As Integer
        Dim hoja As DataTable = TryCast(dg.DataSource, DataTable)
        If hoja Is Nothing Then Return 0
        ' Only the known column names reach the SQL text; the values go as parameters.
        Dim usadas As List(Of String) = columnas.Where(Function(c) hoja.Columns.Contains(c)).ToList()
        Dim nombres As List(Of String) = fijos.Keys.Concat(usadas).ToList()
        Dim sql As String = "INSERT INTO " & tabla & " (" & String.Join(",", nombres) & ") VALUES (" & String.Join(",", nombres.Select(Function(c) "@" & c)) & ")"
        Dim insertadas As Integer = 0
        Using conn As New SqlConnection(StringConection)
            conn.Open()
            For Each fila As DataRow In hoja.Rows
                If usadas.All(Function(c) fila.IsNull(c)) Then Continue For
                Using cmd As New SqlCommand(sql, conn)
                    For Each fijo As KeyValuePair(Of String, Object) In fijos
                        cmd.Parameters.AddWithValue("@" & fijo.Key, fijo.Value)
                    Next
                    For Each columna As String In usadas
                        cmd.Parameters.AddWithValue("@" & columna, fila(columna))
                    Next
                    insertadas += cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Return insertadas
    End Function

    ''' <summary>
    ''' Saves, where the user says, a workbook whose first row names columnas: the template of an
    ''' import sheet.
    ''' </summary>
    Public Sub GuardarPlantillaImportar(ByVal columnas As IEnumerable(Of String))
        Using dialogo As New SaveFileDialog With {.Filter = "Libro de Excel (*.xlsx)|*.xlsx"}
            If dialogo.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim excel As Object = CreateObject("Excel.Application")
            Dim libro As Object = excel.Workbooks.Add
            Dim hoja As Object = libro.Worksheets(1)
            Dim n As Integer = 0
            For Each columna As String In columnas
                n += 1
                hoja.Cells(1, n).Value = columna
            Next
            libro.SaveAs(dialogo.FileName)
            excel.Quit()
        End Using
    End Sub

End Module
