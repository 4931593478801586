' Fills Windows Forms list controls with lookup choices. Each method builds one SQL text, binds
' the returned rows as the control's DataSource, and names the column to show and the column to
' use as the value. Most methods open a SqlConnection from the shared StringConection and pass it
' with the SQL to ClassDatos.datos.LoadDataSet. They catch any failure by showing a generic error
' labeled with DatosEmpresa.Nombre. The four ComboBox methods instead pass the SQL to
' LlenaComboBox and AutoCompleteComboBox and have no local error handling. Many queries put a
' placeholder row in through UNION, and a few filter by the current company's
' DatosEmpresa.idEmpresa.
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Partial Module ModuleGenerales

    ''' <summary>
    ''' Public module field, so one value is shared by all code that reaches ModuleGenerales for the
    ''' life of the process.
    ''' </summary>
    Public idUsuario As Integer

#Region "Llenar catalogos"

    ''' <summary>
    ''' Lists only document types whose TipoComprobante is 'traslado', with a placeholder row whose
    ''' key is an empty string.
    ''' </summary>
    Public Sub FillTipoDocumentoCartaPorte(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                ' UNION takes its column names from the first SELECT, so these aliases are the
                ' names DisplayMember and ValueMember must match. UNION also drops duplicate rows.
                _SQL = New StringBuilder("select '' as idTipoDocumento,'--Seleccione Tipo de Documento--' as TipoDocumento UNION ")
                _SQL.Append("select idTipoDocumento,TipoDocumento ")
                ' The trailing ORDER BY sorts the whole combined set by key, placeholder row
                ' included, not just the table rows.
                _SQL.Append("from TipoDocumento   with (NOLOCK) where TipoComprobante = 'traslado' order by idTipoDocumento")

                ' The connection is only created here and handed over; the Using block disposes it
                ' when the method exits, whether the load succeeded or threw.
                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ' The member names must match the aliases exactly; the control rejects a name
                ' absent from the result, and that exception lands in the Catch below.
                ctrlList.DisplayMember = "TipoDocumento"
                ctrlList.ValueMember = "idTipoDocumento"

                _SQL = Nothing
            Catch ex As Exception
                ' The exception details are not passed on, so the user sees only the generic
                ' "Error" text with the company name. If the load itself failed, the control keeps
                ' whatever DataSource it had before.
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Same pattern as the carta porte list, but with no filter on TipoDocumento. The placeholder
    ''' key is the number 0 instead of an empty string, so a caller reads 0 for no choice.
    ''' </summary>
    Public Sub FillTipoDocumentoFolios(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select 0 as idTipoDocumento,'--Seleccione Tipo de Documento--' as TipoDocumento UNION ")
                _SQL.Append("select idTipoDocumento,TipoDocumento ")
                _SQL.Append("from TipoDocumento  with (NOLOCK)  order by idTipoDocumento")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "TipoDocumento"
                ctrlList.ValueMember = "idTipoDocumento"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Payroll list restricted to the current company; the placeholder key is an empty string.
    ''' </summary>
    Public Sub FillNomina(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '' as idNomina,'--Seleccione Nómina--' as Descripcion UNION ")
                _SQL.Append("select idNomina,Descripcion ")
                _SQL.Append("from NOMINA  with (NOLOCK) Where idEmpresa =")
                ' The company id is appended into the SQL text at call time, so the list always
                ' reflects DatosEmpresa.idEmpresa as it stands when the method runs.
                _SQL.Append(DatosEmpresa.idEmpresa)
                _SQL.Append(" order by idNomina")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "idNomina"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Two fixed rows built from literals, with no table read and no placeholder.
    ''' </summary>
    Public Sub FillTipoNomina(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                ' No ORDER BY follows, so the order of 'O' and 'E' in the list is left to the
                ' database.
                _SQL = New StringBuilder("select 'O' as idTipoNomina,'Nómina ordinaria' as TipoNomina UNION ")
                _SQL.Append("select 'E' as idTipoNomina,'Nómina extraordinaria' as TipoNomina ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "TipoNomina"
                ctrlList.ValueMember = "idTipoNomina"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Fixed choices keyed by two-letter codes. The first row has an empty key and the caption
    ''' 'Origen recurso', acting as the unselected entry rather than a real origin.
    ''' </summary>
    Public Sub FillOrigenRecurso(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '' as idOrigenRecurso,'Origen recurso' as OrigenRecurso UNION ")
                _SQL.Append("select 'IP' as idOrigenRecurso,'Ingresos propios' as OrigenRecurso UNION ")
                _SQL.Append("select 'IF' as idOrigenRecurso,'Ingresos federales' as OrigenRecurso UNION ")
                _SQL.Append("select 'IM' as idOrigenRecurso,'Ingresos mixtos' as OrigenRecurso ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "OrigenRecurso"
                ctrlList.ValueMember = "idOrigenRecurso"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The values are the comparison symbols '&gt;' and '&lt;' as text, shown as 'Positivos' and
    ''' 'Negativos'. There is no placeholder row, so the list holds exactly these two entries.
    ''' </summary>
    Public Sub FillFiltroExistencias(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '>' as idFiltro,'Positivos' as Filtro UNION ")
                _SQL.Append("select '<' as idFiltro,'Negativos' as Filtro ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "Filtro"
                ctrlList.ValueMember = "idFiltro"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillFacturado(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select -1 as idFacturado,'Todos' as Facturado UNION ")
                _SQL.Append("select 0 as idFacturado,'No Facturado' as Facturado UNION ")
                _SQL.Append("select 1 as idFacturado,'Facturado' as Facturado  ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "Facturado"
                ctrlList.ValueMember = "idFacturado"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#Region "Catalogos SAT"

    ''' <summary>
    ''' Payment method catalog with a '0' placeholder. The display text joins key and description
    ''' with a space, so a row with key K and description D shows as "K D" while the value stays K.
    ''' </summary>
    Public Sub FillMetodoPago33(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '0' as ClaveMetodoPago,'--Seleccione Método de pago--' as MetodoPago UNION ")
                _SQL.Append("select ClaveMetodoPago,ClaveMetodoPago + ' ' + MetodoPago as MetodoPago ")
                _SQL.Append("from MetodoPago33  with (NOLOCK) order by ClaveMetodoPago ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "MetodoPago"
                ctrlList.ValueMember = "ClaveMetodoPago"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Same shape as FillMetodoPago33 but over FormaPago33: '0' placeholder, display text of key,
    ''' space and description, rows ordered by key.
    ''' </summary>
    Public Sub FillFormaPago33(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '0' as ClaveFormaPago,'--Seleccione Forma de pago--' as FormaPago UNION ")
                _SQL.Append("select ClaveFormaPago,ClaveFormaPago + ' ' + FormaPago as FormaPago ")
                _SQL.Append("from FormaPago33  with (NOLOCK) order by ClaveFormaPago ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "FormaPago"
                ctrlList.ValueMember = "ClaveFormaPago"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' No table read here: a '0' placeholder plus a single literal entry keyed '01' and shown as
    ''' 'SPEI'.
    ''' </summary>
    Public Sub FillCadenaPago(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '0' as ClaveTipoCadenaPago,'--Seleccione cadena de pago--' as CadenaPago UNION ")
                _SQL.Append("select '01' as ClaveTipoCadenaPago,'SPEI' as CadenaPago ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "CadenaPago"
                ctrlList.ValueMember = "ClaveTipoCadenaPago"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Relation types from CatalogoTipoRelacion, shown as key plus description and ordered by key.
    ''' The '0' placeholder is sorted in the same ORDER BY as the table rows.
    ''' </summary>
    Public Sub FillTipoRelacion(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '0' as ClaveTipoRelacion,'--Seleccione relación--' as TipoRelacion UNION ")
                _SQL.Append("select ClaveTipoRelacion,ClaveTipoRelacion + ' ' + TipoRelacion as TipoRelacion ")
                _SQL.Append("from CatalogoTipoRelacion  with (NOLOCK) order by ClaveTipoRelacion ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "TipoRelacion"
                ctrlList.ValueMember = "ClaveTipoRelacion"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Fixed list: an empty-key placeholder, then 'M' and 'F'.
    ''' </summary>
    Public Sub FillSexo(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '' as idSexo,'--Seleccione Sexo--' as Sexo UNION ")
                _SQL.Append("select 'M' as idSexo, 'Masculino' as Sexo UNION  ")
                _SQL.Append("select 'F' as idSexo, 'Femenino' as Sexo   ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "Sexo"
                ctrlList.ValueMember = "idSexo"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Business lines are ordered by name rather than id, so the placeholder's position comes from
    ''' its caption text under the database collation, not from its key 0.
    ''' </summary>
    Public Sub FillGiroComercial(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select 0 as idGiroComercial,'@Seleccione Giro Comercial--' as GiroComercial UNION ")
                _SQL.Append("select idGiroComercial,GiroComercial from GiroComercial with (NOLOCK) ")
                _SQL.Append("order by GiroComercial")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "GiroComercial"
                ctrlList.ValueMember = "idGiroComercial"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' LongitudRFC picks the filter. Only the value 12 adds the PersonaMoral=1 condition; any other
    ''' number lists every use.
    ''' </summary>
    Public Sub FillusoCFDi(ByVal ctrlList As ListControl, LongitudRFC As Integer)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '0' as ClaveUsoCFDi,'..Seleccione uso..' as UsoCFDi UNION ")
                _SQL.Append("select ClaveUsoCFDi,ClaveUsoCFDi + '-' + UsoCFDi as UsoCFDi from CatalogoUsoCFDi  with (NOLOCK) ")
                ' For 12 the SQL ends "...CatalogoUsoCFDi with (NOLOCK) Where PersonaMoral=1 order
                ' by ClaveUsoCFDi"; for 13 the WHERE is skipped. The WHERE belongs only to the
                ' second SELECT, so the '0' placeholder row stays in both cases.
                If LongitudRFC = 12 Then
                    _SQL.Append("Where PersonaMoral=1 ")
                End If
                _SQL.Append("order by ClaveUsoCFDi")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "UsoCFDi"
                ctrlList.ValueMember = "ClaveUsoCFDi"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Sellers of the current company. There is no Try block here, so a failure in either helper
    ''' reaches the caller instead of the generic message.
    ''' </summary>
    Public Sub FillComisionista(ByVal ctrlList As ComboBox)

        Dim _SQL As StringBuilder

        _SQL = New StringBuilder("select 0 as idComisionista,'@Seleccione Vendedor--' as Nombre UNION ")
        _SQL.Append("select idComisionista,Nombre ")
        ' ISNULL turns a missing Estatus into 'A', so a row is dropped only when Estatus holds
        ' some other non-null value.
        _SQL.Append("from Comisionista  with (NOLOCK) where isnull(Estatus,'A')='A' and idEmpresa = ")
        _SQL.Append(DatosEmpresa.idEmpresa)
        _SQL.Append(" order by Nombre")

        ' The same SQL text goes to both helpers: once for the bound rows and once for the
        ' autocomplete source.
        ctrlList.DataSource = LlenaComboBox(_SQL.ToString, ctrlList)
        ctrlList.DisplayMember = "Nombre"
        ctrlList.ValueMember = "idComisionista"
        ctrlList.AutoCompleteCustomSource = AutoCompleteComboBox(_SQL.ToString, ctrlList)

    End Sub

    Public Sub FillUsuarios(ByVal ctrlList As ComboBox)

        Dim _SQL As StringBuilder

        _SQL = New StringBuilder("select 0 as idUsuario,'--TODOS--' as Usuario UNION ")
        _SQL.Append("select idUsuario,NombreCompleto as Usuario ")
        ' Ordered by idUsuario, so the key-0 row comes first whenever the real ids are positive.
        _SQL.Append("from Usuarios  with (NOLOCK) where isnull(Estatus,'A') ='A'  order by idUsuario")

        ctrlList.DataSource = LlenaComboBox(_SQL.ToString, ctrlList)
        ctrlList.DisplayMember = "Usuario"
        ctrlList.ValueMember = "idUsuario"
        ctrlList.AutoCompleteCustomSource = AutoCompleteComboBox(_SQL.ToString, ctrlList)

    End Sub

    ''' <summary>
    ''' Product families ordered by their description. The placeholder caption starts with a space,
    ''' so its position comes from that text in the sort, not from its empty key.
    ''' </summary>
    Public Sub FillTipoProducto(ByVal ctrlList As ComboBox)

        Dim _SQL As StringBuilder

        _SQL = New StringBuilder("select '' as idTipoProducto,' --Seleccione Familia--' as TipoProducto UNION ")
        _SQL.Append("select idTipoProducto,Descripcion as TipoProducto ")
        _SQL.Append("from TipoProducto with (NOLOCK)  ")
        _SQL.Append(" order by TipoProducto")

        ctrlList.DataSource = LlenaComboBox(_SQL.ToString, ctrlList)
        ctrlList.DisplayMember = "TipoProducto"
        ctrlList.ValueMember = "idTipoProducto"
        ctrlList.AutoCompleteCustomSource = AutoCompleteComboBox(_SQL.ToString, ctrlList)

    End Sub

    ''' <summary>
    ''' idTipo arrives as text and is parsed before use, so only a whole number or the literal NULL
    ''' ever lands in the SQL.
    ''' </summary>
    Public Sub FillTipoProductoDetalle(ByVal ctrlList As ComboBox, idTipo As String)

        Dim _SQL As StringBuilder
        Dim idTipoNum As Long

        _SQL = New StringBuilder("select 0 as idTipoProductoDetalle,' --Seleccione Sub familia--' as TipoProductoDetalle UNION ")
        _SQL.Append("select idTipoProductoDetalle,TipoProductoDetalle ")
        _SQL.Append("from TipoProductoDetalle  with (NOLOCK) Where idTipoProducto = ")
        ' Example: "5" yields "...Where idTipoProducto = 5 order by idTipoProductoDetalle".
        If Long.TryParse(idTipo, idTipoNum) Then
            _SQL.Append(idTipoNum)
        Else
            ' Empty or non-numeric input, such as the empty key of FillTipoProducto's placeholder,
            ' becomes "= NULL". Under SQL Server's default NULL handling that matches no row,
            ' leaving only the placeholder.
            _SQL.Append("NULL")
        End If
        _SQL.Append(" order by idTipoProductoDetalle")

        ctrlList.DataSource = LlenaComboBox(_SQL.ToString, ctrlList)
        ctrlList.DisplayMember = "TipoProductoDetalle"
        ctrlList.ValueMember = "idTipoProductoDetalle"
        ctrlList.AutoCompleteCustomSource = AutoCompleteComboBox(_SQL.ToString, ctrlList)

    End Sub

    ''' <summary>
    ''' Uses the same Comisionista table and company filter as FillComisionista, but has no Estatus
    ''' condition. It also uses the Try/Using pattern instead of the ComboBox helpers.
    ''' </summary>
    Public Sub FillCobrador(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select 0 as idComisionista,'@Seleccione Cobrador--' as Nombre UNION ")
                _SQL.Append("select idComisionista,Nombre ")
                ' Because no status filter is applied, every seller of the company appears,
                ' whatever its Estatus.
                _SQL.Append("from Comisionista  with (NOLOCK) where idEmpresa = ")
                _SQL.Append(DatosEmpresa.idEmpresa)
                _SQL.Append(" order by Nombre")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "Nombre"
                ctrlList.ValueMember = "idComisionista"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Twenty fixed price levels keyed 0 to 19, each caption one more than its key: key 0 is
    ''' 'Precio público', key 1 'Precio 2', up to key 19 'Precio 20'.
    ''' </summary>
    Public Sub FillListaPrecios(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                ' No ORDER BY follows the union, so the database may return these rows in any
                ' order.
                _SQL = New StringBuilder("select 0 as idPrecio,'Precio público' as Nombre UNION ")
                _SQL.Append("select 1 as idPrecio,'Precio 2' as Nombre UNION ")
                _SQL.Append("select 2 as idPrecio,'Precio 3' as Nombre UNION ")
                _SQL.Append("select 3 as idPrecio,'Precio 4' as Nombre UNION ")
                _SQL.Append("select 4 as idPrecio,'Precio 5' as Nombre UNION ")
                _SQL.Append("select 5 as idPrecio,'Precio 6' as Nombre UNION ")
                _SQL.Append("select 6 as idPrecio,'Precio 7' as Nombre UNION ")
                _SQL.Append("select 7 as idPrecio,'Precio 8' as Nombre UNION ")
                _SQL.Append("select 8 as idPrecio,'Precio 9' as Nombre UNION ")
                _SQL.Append("select 9 as idPrecio,'Precio 10' as Nombre UNION ")
                _SQL.Append("select 10 as idPrecio,'Precio 11' as Nombre UNION ")
                _SQL.Append("select 11 as idPrecio,'Precio 12' as Nombre UNION ")
                _SQL.Append("select 12 as idPrecio,'Precio 13' as Nombre UNION ")
                _SQL.Append("select 13 as idPrecio,'Precio 14' as Nombre UNION ")
                _SQL.Append("select 14 as idPrecio,'Precio 15' as Nombre UNION ")
                _SQL.Append("select 15 as idPrecio,'Precio 16' as Nombre UNION ")
                _SQL.Append("select 16 as idPrecio,'Precio 17' as Nombre UNION ")
                _SQL.Append("select 17 as idPrecio,'Precio 18' as Nombre UNION ")
                _SQL.Append("select 18 as idPrecio,'Precio 19' as Nombre UNION ")
                _SQL.Append("select 19 as idPrecio,'Precio 20' as Nombre  ")


                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "Nombre"
                ctrlList.ValueMember = "idPrecio"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Uses the same keys 0 to 19 as FillListaPrecios, but each caption is read from
    ''' nombrelistaprecios. Key n takes column Precio(n+1) and falls back to that column's name when
    ''' the value is NULL.
    ''' </summary>
    Public Sub FillNombreListaPrecios(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                ' Each scalar subquery must find at most one row in nombrelistaprecios, or SQL
                ' Server raises an error that ends in the Catch. If the table has no row, ISNULL
                ' never runs and the caption comes back NULL.
                _SQL = New StringBuilder("select 0 as idPrecio, (select isnull(Precio1,'Precio1')  from nombrelistaprecios) as Nombre UNION ")
                _SQL.Append("select 1 as idPrecio, (select isnull(Precio2,'Precio2')  from nombrelistaprecios) as Nombre UNION ")
                _SQL.Append("select 2 as idPrecio, (select isnull(Precio3,'Precio3')  from nombrelistaprecios) as Nombre UNION ")
                _SQL.Append("select 3 as idPrecio, (select isnull(Precio4,'Precio4')  from nombrelistaprecios) as Nombre UNION  ")
                _SQL.Append("select 4 as idPrecio, (select isnull(Precio5,'Precio5')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 5 as idPrecio, (select isnull(Precio6,'Precio6')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 6 as idPrecio, (select isnull(Precio7,'Precio7')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 7 as idPrecio, (select isnull(Precio8,'Precio8')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 8 as idPrecio, (select isnull(Precio9,'Precio9')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 9 as idPrecio, (select isnull(Precio10,'Precio10')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 10 as idPrecio, (select isnull(Precio11,'Precio11')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 11 as idPrecio, (select isnull(Precio12,'Precio12')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 12 as idPrecio, (select isnull(Precio13,'Precio13')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 13 as idPrecio, (select isnull(Precio14,'Precio14')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 14 as idPrecio, (select isnull(Precio15,'Precio15')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 15 as idPrecio, (select isnull(Precio16,'Precio16')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 16 as idPrecio, (select isnull(Precio17,'Precio17')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 17 as idPrecio, (select isnull(Precio18,'Precio18')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 18 as idPrecio, (select isnull(Precio19,'Precio19')  from nombrelistaprecios) as Nombre  UNION ")
                _SQL.Append("select 19 as idPrecio, (select isnull(Precio20,'Precio20')  from nombrelistaprecios) as Nombre  ")


                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "Nombre"
                ctrlList.ValueMember = "idPrecio"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Combines a placeholder, a fixed 'Cobro en caja' entry keyed 9999999 and every
    ''' TipoOperacionCaja row. The later SELECTs have no aliases and take their column names from
    ''' the first.
    ''' </summary>
    Public Sub FillTipoOperacionCaja(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try
                _SQL = New StringBuilder("select '' as idTipoOperacionCaja, '---- Seleccione Operación ----' as OperacionCaja UNION ")
                ' The first key is the text '' and this one is the integer 9999999, so SQL Server
                ' settles the key column's type by type precedence. With no ORDER BY, row order is
                ' left to the database.
                _SQL.Append("select 9999999, 'Cobro en caja' UNION ")
                _SQL.Append("select idTipoOperacionCaja, OperacionCaja FROM  TipoOperacionCaja with (NOLOCK) ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "OperacionCaja"
                ctrlList.ValueMember = "idTipoOperacionCaja"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Two literal rows: 'Ingreso' with value 1 and 'Egreso' with value -1.
    ''' </summary>
    Public Sub FillMultiplicador(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try
                _SQL = New StringBuilder()
                ' Both SELECTs are written as one appended string into an empty builder; the
                ' aliases in the first SELECT fix the column names.
                _SQL.Append("select 1  as idMultiplicador, 'Ingreso'  as Multiplicador UNION Select -1  as idMultiplicador, 'Egreso'  as Multiplicador")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "Multiplicador"
                ctrlList.ValueMember = "idMultiplicador"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Payment conditions ordered by id, with a text '0' placeholder key unioned in.
    ''' </summary>
    Public Sub FillCondicionesPago(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select '0' as idCondicionesPago,'--Seleccione Condiciones de pago--' as CondicionesPago UNION ")
                _SQL.Append("select idCondicionesPago,CondicionesPago ")
                _SQL.Append("from CondicionesPago  with (NOLOCK) order by idCondicionesPago")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "CondicionesPago"
                ctrlList.ValueMember = "idCondicionesPago"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Three literal choices keyed 0, 1 and 2, where 0 shows 'NO' and is a real option rather than
    ''' a prompt.
    ''' </summary>
    Public Sub FillComplementoSATConcepto(ByVal ctrlList As ListControl)
        Using Con As New SqlConnection(StringConection)
            Dim _SQL As StringBuilder
            Try

                _SQL = New StringBuilder("select 0 as idComplementoSAT,'NO' as ComplementoSAT UNION ")
                _SQL.Append("select 1 as idComplementoSAT,'VENTA VEHICULO' as ComplementoSAT UNION ")
                _SQL.Append("select 2 as idComplementoSAT,'EDUCATIVO' as ComplementoSAT ")

                ctrlList.DataSource = ClassDatos.datos.LoadDataSet(_SQL.ToString, Con)
                ctrlList.DisplayMember = "ComplementoSAT"
                ctrlList.ValueMember = "idComplementoSAT"

                _SQL = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#End Region
End Module
