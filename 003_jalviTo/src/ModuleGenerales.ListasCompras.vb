' Fills Windows Forms list controls with id/description pairs for the purchase, expense, bank,
' work, inventory and catalog screens. Every routine follows the same path. It opens a
' SqlConnection scope on StringConection, builds a SELECT in a StringBuilder, and passes it with
' the connection to LoadDataSet. It then binds the result and sets DisplayMember and ValueMember
' to the query's column aliases. Some lists are fixed rows built from literal UNIONs; the rest
' read a catalog table, often under a placeholder row, and several restrict rows to
' DatosEmpresa.idEmpresa. Every exception is caught and turned into a generic ShowErrorMessage
' call, so no caller receives an exception from these routines.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Text
Imports System.Web
Imports System.Security.Cryptography
Imports System.Xml.XPath

Partial Module ModuleGenerales

#Region "GASTOS"
    ''' <summary>
    ''' Fixed three-row list with string ids '0', '1' and '2', so SelectedValue comes back as a
    ''' String, not a number. UNION (not UNION ALL) drops duplicate rows, and with no ORDER BY SQL
    ''' Server does not promise the row order, so the control shows rows in whatever order
    ''' LoadDataSet returns them.
    ''' </summary>
    Public Sub FillLeerCompras(ByVal ctrlList As System.Windows.Forms.ListControl)
        ' The Using block disposes the connection when the method leaves, including after the
        ' Catch has run, so each call holds a connection only for the length of one fill.
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("")
                sql.Append("select '0' as id, 'No' as Descripcion UNION ")
                sql.Append("select '1' as id, 'Por identificador' as Descripcion UNION ")
                sql.Append("select '2' as id, 'Por descripción' as Descripcion  ")
                ' DataSource is assigned only after LoadDataSet returns, so if the query fails the
                ' control keeps its previous list. The member names set next must match the column
                ' aliases exactly; otherwise WinForms raises an ArgumentException that lands in
                ' the Catch below.
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                ' Setting the builder to Nothing only drops the local reference; the connection is
                ' released by the Using block, not by this line.
                sql = Nothing
            Catch ex As Exception
                ' The exception itself is discarded and the method returns normally. Only the
                ' fixed text and DatosEmpresa.Nombre reach ShowErrorMessage, so a caller cannot
                ' tell a failed fill from a successful one except by inspecting the control.
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' String ids '-1', '0' and '1' sit behind 'EXENTO', 'No' and 'Si'. Code reading SelectedValue
    ''' gets these as strings and must convert them before comparing numerically.
    ''' </summary>
    Public Sub FillAplicaIVA(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("")
                sql.Append("select '-1' as id, 'EXENTO' as Descripcion UNION ")
                sql.Append("select '0' as id, 'No' as Descripcion UNION ")
                sql.Append("select '1' as id, 'Si' as Descripcion")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Unlike the lists above, the ids here are integer literals 1 to 3, so SelectedValue is an
    ''' Integer. There is no placeholder row for "nothing selected".
    ''' </summary>
    Public Sub FillPAC(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("")
                sql.Append("select 1 as id, 'DFacture' as Descripcion UNION ")
                sql.Append("select 2 as id, 'FINKOK' as Descripcion UNION ")
                sql.Append("select 3 as id, 'RALNEZO' as Descripcion ")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' A placeholder row comes first, then the TipoDocumento rows whose TipoComprobante is
    ''' 'ingreso'. The single ORDER BY at the end sorts the whole UNION, not only the table part. If
    ''' idTipoDocumento is numeric, SQL Server converts the '' literal to 0 under data-type
    ''' precedence. The placeholder then sorts ahead of positive ids, and its value reads back as 0
    ''' rather than an empty string.
    ''' </summary>
    Public Sub FillTipoDocumentoCompras(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select '' as idTipoDocumento,'--Seleccione Tipo de Documento--' as TipoDocumento UNION ")
                sql.Append("select idTipoDocumento,TipoDocumento ")
                ' WITH (NOLOCK) reads without waiting on other transactions' locks, at the cost of
                ' possibly seeing uncommitted rows; the same hint recurs in the other catalog
                ' queries.
                sql.Append("from TipoDocumento with (NOLOCK) WHERE TipoComprobante ='ingreso' order by idTipoDocumento")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "TipoDocumento"
                ctrlList.ValueMember = "idTipoDocumento"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
#End Region

#Region "COMPRAS-VENTAS"
    ''' <summary>
    ''' Fixed list with an empty-string placeholder followed by 'C' and 'V'. With no ORDER BY, the
    ''' placeholder's position is up to the server, but callers can still recognise it by its empty
    ''' value.
    ''' </summary>
    Public Sub FillComprasVentas(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select '' as idTipo,'--Seleccione Tipo --' as Tipo UNION ")
                sql.Append("select 'C' as idTipo, 'Compras' as Tipo UNION ")
                sql.Append("select 'V' as idTipo, 'Ventas' as Tipo")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Tipo"
                ctrlList.ValueMember = "idTipo"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#End Region

#Region "Facturas Obras"
    ''' <summary>
    ''' Same shape as FillComprasVentas: an empty-string placeholder plus 'A' and 'T'. The 'A' code
    ''' is the value that FillObra's isnull(Estatus,'A') = 'A' filter keeps, and that filter also
    ''' treats a null Estatus as 'A'.
    ''' </summary>
    Public Sub FillEstatusOrdenTrabajo(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select '' as idStatus, '---- Seleccione Estatus ----' as Descripcion UNION ")
                sql.Append("select 'A' as idStatus, 'Activa' as Descripcion UNION ")
                sql.Append("select 'T' as idStatus, 'Terminada' as Descripcion")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "idStatus"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Reads every bank, with no company filter. The value chosen here is passed as text to
    ''' FillCuentasBancos(ctrlList, idBanco), which converts it with CLng.
    ''' </summary>
    Public Sub FillBancos(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select '' as idBanco,'--Seleccione Banco--' as Banco UNION ")
                sql.Append("select idBanco,Banco ")
                sql.Append("from Bancos with (NOLOCK) order by idBanco")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Banco"
                ctrlList.ValueMember = "idBanco"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The catalogs from here to FillObraTipoOtroDocumento share one pattern: a placeholder row
    ''' with id 0 unioned with the whole table, ordered by id. Because the placeholder is 0, it
    ''' sorts first whenever the table's ids are positive, and a caller checks SelectedValue = 0 to
    ''' detect no selection.
    ''' </summary>
    Public Sub FillTallas(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idTalla,'..Talla..' as Talla UNION ")
                sql.Append("select idTalla,Talla ")
                sql.Append("from Tallas with (NOLOCK)  order by idTalla")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Talla"
                ctrlList.ValueMember = "idTalla"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillColores(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idColor,'..Color..' as Color UNION ")
                sql.Append("select idColor,Color ")
                sql.Append("from Colores with (NOLOCK)  order by idColor")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Color"
                ctrlList.ValueMember = "idColor"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillTipoObra(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idTipoObra,'..Seleccione Tipo Obra..' as TipoObra UNION ")
                sql.Append("select idTipoObra,TipoObra ")
                sql.Append("from TipoObra with (NOLOCK)  order by idTipoObra")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "TipoObra"
                ctrlList.ValueMember = "idTipoObra"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillTipoViatico(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idTipoViatico,'..Seleccione Tipo..' as TipoViatico UNION ")
                sql.Append("select idTipoViatico,TipoViatico ")
                sql.Append("from TipoViatico  with (NOLOCK) order by idTipoViatico")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "TipoViatico"
                ctrlList.ValueMember = "idTipoViatico"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Canal and MotivoDescuento follow the same placeholder-0 shape; their tables are read with no
    ''' company or status filter.
    ''' </summary>
    Public Sub FillCanal(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idCanal,'..Seleccione Canal..' as Canal UNION ")
                sql.Append("select idCanal,Canal ")
                sql.Append("from Canal  with (NOLOCK) order by idCanal")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Canal"
                ctrlList.ValueMember = "idCanal"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillMotivoDescuento(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idMotivoDescuento,'..Seleccione Motivo..' as MotivoDescuento UNION ")
                sql.Append("select idMotivoDescuento,MotivoDescuento ")
                sql.Append("from MotivoDescuento  with (NOLOCK) order by idMotivoDescuento")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "MotivoDescuento"
                ctrlList.ValueMember = "idMotivoDescuento"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' ObraTipoDocumento and ObraTipoOtroDocumento differ from each other only in table and column
    ''' names. Id 0 stands for "nothing selected" here, so a real row with id 0 would be
    ''' indistinguishable from no selection.
    ''' </summary>
    Public Sub FillObraTipoDocumento(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idObraTipoDocumento,'..Seleccione Tipo..' as ObraTipoDocumento UNION ")
                sql.Append("select idObraTipoDocumento,ObraTipoDocumento ")
                sql.Append("from ObraTipoDocumento  with (NOLOCK) order by idObraTipoDocumento")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "ObraTipoDocumento"
                ctrlList.ValueMember = "idObraTipoDocumento"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillObraTipoOtroDocumento(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idObraTipoOtroDocumento,'..Seleccione Otro..' as ObraTipoOtroDocumento UNION ")
                sql.Append("select idObraTipoOtroDocumento,ObraTipoOtroDocumento ")
                sql.Append("from ObraTipoOtroDocumento  with (NOLOCK) order by idObraTipoOtroDocumento")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "ObraTipoOtroDocumento"
                ctrlList.ValueMember = "idObraTipoOtroDocumento"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Lists only active works of the current company: isnull(Estatus,'A') = 'A' keeps rows whose
    ''' Estatus is 'A' or null. DatosEmpresa.idEmpresa is appended as text into the SQL, so it must
    ''' be set before the call. Unlike the catalogs above, ORDER BY Descripcion sorts the
    ''' placeholder among the work names, so its position depends on how its leading dots compare
    ''' with those names under the column's collation.
    ''' </summary>
    Public Sub FillObra(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idObra,'..Seleccione Obra..' as Descripcion UNION ")
                sql.Append("select idObra,Descripcion ")
                sql.Append("from Obras  with (NOLOCK) ")
                sql.Append(" Where isnull(Estatus,'A') = 'A' And idEmpresa = ")
                sql.Append(DatosEmpresa.idEmpresa)
                sql.Append(" order by Descripcion")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "idObra"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#End Region
#Region "Bancos"
    ''' <summary>
    ''' Lists the active accounts of one bank in the current company; a null Estatus counts as
    ''' active. CLng converts idBanco before it is appended, so only a number reaches the SQL. An
    ''' empty or non-numeric string throws InvalidCastException, which ends in the generic error
    ''' message with the list unchanged. "0" yields just the placeholder unless a bank with id 0
    ''' exists.
    ''' </summary>
    Public Sub FillCuentasBancos(ByVal ctrlList As System.Windows.Forms.ListControl, idBanco As String)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select '' as idCuentaBanco,'--Seleccione Cuenta--' as CuentaBanco UNION ")
                ' The display text joins the bank name and the account number, so Banco 'Norte'
                ' and NumeroCuenta '0123' give 'Norte - 0123'. Under default settings, a null in
                ' either column makes the whole text null.
                sql.Append("select CB.idCuentaBanco,B.Banco + ' - ' + CB.NumeroCuenta as CuentaBanco ")
                ' In this comma join the NOLOCK hint binds only to Bancos B; CuentasBancos is read
                ' with normal locking. Because the join condition sits in WHERE, accounts with no
                ' matching bank row are dropped.
                sql.Append("from CuentasBancos CB, Bancos B  with (NOLOCK) Where isnull(CB.Estatus,'A')='A' And CB.idBanco = B.idBanco and CB.idbanco = ")
                sql.Append(CLng(idBanco))
                sql.Append(" And CB.idEmpresa = ")
                sql.Append(DatosEmpresa.idEmpresa)
                sql.Append(" order by idCuentaBanco")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "CuentaBanco"
                ctrlList.ValueMember = "idCuentaBanco"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Overload without a bank: every account of the current company across all banks. It has no
    ''' Estatus filter, so inactive accounts appear here although the other overload hides them.
    ''' </summary>
    Public Sub FillCuentasBancos(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select '' as idCuentaBanco,'--Seleccione Cuenta--' as CuentaBanco UNION ")
                sql.Append("select CB.idCuentaBanco,B.Banco + ' - ' + CB.NumeroCuenta as CuentaBanco ")
                sql.Append("FROM CuentasBancos CB, Bancos B  with (NOLOCK) ")
                sql.Append(" Where CB.idBanco = B.idBanco and CB.idEmpresa =")
                sql.Append(DatosEmpresa.idEmpresa)
                sql.Append(" order by idCuentaBanco ")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "CuentaBanco"
                ctrlList.ValueMember = "idCuentaBanco"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
#End Region

#Region "Monedas"
    ''' <summary>
    ''' No placeholder row, so every entry is a real currency, shown by its Abreviatura and ordered
    ''' by idMoneda.
    ''' </summary>
    Public Sub FillMonedas(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("")
                sql.Append("select idMoneda,Abreviatura as Moneda ")
                sql.Append("from Monedas  with (NOLOCK) order by idMoneda")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Moneda"
                ctrlList.ValueMember = "idMoneda"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
#End Region

#Region "OPERACIONEXISTENCIA"
    Public Sub FillOperacionExistencia(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("")
                sql.Append("select '-1' as id, 'Salida' as Descripcion UNION ")
                sql.Append("select '1' as id, 'Entrada' as Descripcion")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Report variant in which the extra '0' row stands for no filter. Without ORDER BY, the row
    ''' order is whatever the server returns.
    ''' </summary>
    Public Sub FillOperacionExistenciaParaReporte(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select '0' as id, 'Todos' as Descripcion UNION ")
                sql.Append("select '-1' as id, 'Salida' as Descripcion UNION ")
                sql.Append("select '1' as id, 'Entrada' as Descripcion")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
#End Region

    ''' <summary>
    ''' Placeholder id '' as in FillTipoDocumentoCompras; if idTipoOperacion is numeric, SQL
    ''' Server's implicit conversion turns the placeholder's value into 0.
    ''' </summary>
    Public Sub FillTipoOperacion(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select '' as idTipoOperacion,'--Seleccione Tipo de Operación--' as TipoOperacion UNION ")
                sql.Append("select idTipoOperacion,TipoOperacion ")
                sql.Append("from TipoOperacion  with (NOLOCK) order by idTipoOperacion")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "TipoOperacion"
                ctrlList.ValueMember = "idTipoOperacion"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Takes a ComboBox rather than a ListControl and lists every company, not only
    ''' DatosEmpresa.idEmpresa. isnull(Alias,Nombre) shows the alias when present and falls back to
    ''' the name, so a null Alias with Nombre 'Comercial' shows 'Comercial'.
    ''' </summary>
    Public Sub FillEmpresas(ByVal ctrlList As System.Windows.Forms.ComboBox)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idEmpresa,'--Seleccione Empresa--' as Empresa UNION ")
                sql.Append("select idEmpresa,isnull(Alias,Nombre)  as Empresa ")
                sql.Append("from Empresa  with (NOLOCK) order by idEmpresa")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Empresa"
                ctrlList.ValueMember = "idEmpresa"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#Region "Lista de Series"
    ''' <summary>
    ''' Lists the series for one document type in the current company, active folios only. Both
    ''' columns come from the same isnull(Serie,'') expression, so display text and value are
    ''' identical and a null Serie appears as a blank entry. There is no placeholder and no ORDER
    ''' BY. If no folio row matches, the control is bound to an empty table.
    ''' </summary>
    Public Sub FillSeries(ByVal ctrlList As System.Windows.Forms.ListControl, TipoDoc As Integer)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("")
                sql.Append("select isnull(Serie,'') as Serie, isNull(Serie,'') as Descrip ")
                sql.Append("from EmpresaFolios  with (NOLOCK) Where  isNull(Estatus,'A') = 'A' and idTipoDocumento =")
                sql.Append(TipoDoc)
                sql.Append(" and idEmpresa =")
                sql.Append(DatosEmpresa.idEmpresa)
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "Serie"
                ctrlList.ValueMember = "Descrip"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Active units only. The placeholder text starts with a space, but ordering is by id, so the
    ''' space does not move it. The display text is key, space, name: ClaveUnidadMedida 'KGM' with
    ''' UnidadMedida 'Kilogramo' gives 'KGM Kilogramo', and a null key gives ' Kilogramo' with a
    ''' leading space. Under default settings, a null UnidadMedida makes the whole text null.
    ''' </summary>
    Public Sub FillUnidadMedida(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idUnidadMedida,' --Seleccione U.Medida--' as UnidadMedida UNION ")
                sql.Append("select idUnidadMedida,ISNULL(ClaveUnidadMedida,'') +' '+ UnidadMedida as UnidadMedida ")
                sql.Append("from UnidadMedida  with (NOLOCK) Where isnull(Estatus,'A')='A' order by idUnidadMedida")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "UnidadMedida"
                ctrlList.ValueMember = "idUnidadMedida"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Same placeholder-0 pattern as the catalogs above; it reads every TipoGasto row with no
    ''' status or company filter.
    ''' </summary>
    Public Sub FillTipoGasto(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder("select 0 as idTipoGasto, '--Seleccione Tipo Gasto--' as TipoGasto UNION ")
                sql.Append("select idTipoGasto,TipoGasto ")
                sql.Append("from TipoGasto  with (NOLOCK) order by idTipoGasto")
                ctrlList.DataSource = LoadDataSet(sql.ToString, cnn)
                ctrlList.DisplayMember = "TipoGasto"
                ctrlList.ValueMember = "idTipoGasto"
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

End Module
