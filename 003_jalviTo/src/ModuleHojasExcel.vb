''' <summary>
''' Reads the Excel workbooks (.xls and .xlsx) that the import screens open, through
''' ExcelDataReader.
''' </summary>
Module ModuleHojasExcel

    ''' <summary>
    ''' Returns the name of the first sheet of the workbook at ruta, or "" when the file cannot be
    ''' read (for example when the file dialog was cancelled), so that the read which follows fails
    ''' inside the caller's Try.
    ''' </summary>
    Public Function ObtenerNombrePrimeraHoja(ByVal ruta As String) As String
        Try
            Using archivo As New IO.FileStream(ruta, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Using lector = ExcelDataReader.ExcelReaderFactory.CreateReader(archivo)
                    Return lector.Name
                End Using
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Adds the sheet named hoja of the workbook at ruta to datos as a table. The first row gives
    ''' the column names (an empty header becomes F1, F2, ... by position) and every later row is a
    ''' data row, with DBNull for an empty cell. A column whose values are all of one type keeps it
    ''' (Double for numbers, DateTime for dates); a column of mixed values holds them as text.
    ''' </summary>
    Public Sub LeerHojaExcel(ByVal ruta As String, ByVal hoja As String, ByVal datos As DataSet)
        Using archivo As New IO.FileStream(ruta, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            Using lector = ExcelDataReader.ExcelReaderFactory.CreateReader(archivo)
                Do Until String.Equals(lector.Name, hoja, StringComparison.OrdinalIgnoreCase)
                    If Not lector.NextResult() Then Throw New ArgumentException("El libro no tiene la hoja '" & hoja & "'.")
                Loop

                Dim filas As New List(Of Object())
                While lector.Read()
                    Dim valores(lector.FieldCount - 1) As Object
                    For col As Integer = 0 To valores.Length - 1
                        valores(col) = lector.GetValue(col)
                    Next
                    filas.Add(valores)
                End While

                Dim tabla As New DataTable(hoja)
                If filas.Count > 0 Then
                    For col As Integer = 0 To filas(0).Length - 1
                        Dim nombre As String = If(filas(0)(col) Is Nothing, "", filas(0)(col).ToString().Trim())
                        If nombre = "" OrElse tabla.Columns.Contains(nombre) Then nombre &= "F" & (col + 1)
                        Dim tipo As Type = Nothing
                        For fila As Integer = 1 To filas.Count - 1
                            Dim valor As Object = filas(fila)(col)
                            If valor Is Nothing Then Continue For
                            If tipo Is Nothing Then
                                tipo = valor.GetType()
                            ElseIf tipo IsNot valor.GetType() Then
                                tipo = GetType(String)
                            End If
                        Next
                        tabla.Columns.Add(nombre, If(tipo, GetType(String)))
                    Next
                    For fila As Integer = 1 To filas.Count - 1
                        Dim renglon As DataRow = tabla.NewRow()
                        For col As Integer = 0 To tabla.Columns.Count - 1
                            Dim valor As Object = filas(fila)(col)
                            If valor Is Nothing Then
                                renglon(col) = DBNull.Value
                            ElseIf tabla.Columns(col).DataType Is GetType(String) Then
                                renglon(col) = valor.ToString()
                            Else
                                renglon(col) = valor
                            End If
                        Next
                        tabla.Rows.Add(renglon)
                    Next
                End If
                datos.Tables.Add(tabla)
            End Using
        End Using
    End Sub

End Module
