' Fills Windows Forms list controls with lookup rows from SQL Server, and exports a DataGridView's
' contents to an Excel workbook or an XML file. Each Fill method follows the same path. It builds
' a query, usually a placeholder row UNIONed with catalog or literal rows, and opens its own
' SqlConnection from ModuleGenerales.StringConection. It passes both to LoadDataSet and binds the
' result through DataSource, DisplayMember and ValueMember. Several queries are limited to the
' current company through DatosEmpresa.idEmpresa. Every method catches its own exceptions and
' shows only a generic message titled with the company name, so callers never receive the error.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos.datos

Partial Module ModuleGenerales
    ''' <summary>
    ''' Module-level public field, so one value is shared by every form that reads ModuleGenerales.
    ''' </summary>
    Public idTipoUsuario As Integer
#Region "Variables"
    'Seccion de Variables Publicas
#End Region
#Region "Exportar a Excel y XML"
    ''' <summary>
    ''' Drives Excel through late-bound COM, so Excel must be installed and registered on the
    ''' machine. Row 1 receives headers and grid rows start at row 2. Only visible
    ''' DataGridViewTextBoxColumn columns are written, each to Excel column grid index + 1, so
    ''' skipped columns leave blanks. Example: grid columns [checkbox, hidden text, visible text]
    ''' put the single header in column C, with A and B empty.
    ''' </summary>
    Sub ExportarDataGridAExcel(ByVal dgData As DataGridView)
        Dim filename As String
        ' Using disposes the dialog on every exit path, including after the Catch block runs.
        Using DialogSave As New SaveFileDialog
            ' Declared as Object for late binding and outside the Try, so the Catch block can
            ' still reach the Excel instance to shut it down.
            Dim XL As Object
            Dim WB As Object
            Dim SH As Object
            Dim FC As Integer
            Try
                ' An empty grid returns silently, without showing the dialog or starting Excel.
                If dgData.RowCount > 0 Then
                    DialogSave.Filter = "XLS files (*.xls)|*.xls"
                    DialogSave.FilterIndex = 2
                    DialogSave.RestoreDirectory = True
                    ' Cancelling the dialog leaves before any Excel process is created.
                    If DialogSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        filename = DialogSave.FileName
                        If Not filename Is Nothing Then
                            ' Starts a new Excel process by its COM ProgID. If Excel is not
                            ' registered this throws while XL is still Nothing, so the Catch block
                            ' only shows the message.
                            XL = CreateObject("Excel.Application")
                            WB = XL.WorkBooks.add
                            ' Excel sheet and cell indexes are 1-based, unlike the 0-based grid
                            ' indexes used below.
                            SH = WB.WorkSheets(1)
                            FC = 0
                            For ColIndex As Integer = 0 To dgData.Columns.Count - 1
                                ' The type is compared by its runtime name string, so a class
                                ' derived from DataGridViewTextBoxColumn has a different Name and
                                ' is treated as a non-text column.
                                If dgData.Columns(ColIndex).GetType.Name <> "DataGridViewTextBoxColumn" Or dgData.Columns(ColIndex).Visible = False Then
                                    FC = FC + 1
                                End If
                                If dgData.Columns(ColIndex).GetType.Name = "DataGridViewTextBoxColumn" Then
                                    If dgData.Columns(ColIndex).Visible Then
                                        ' Headers come from HeaderText, not from the column's Name
                                        ' or DataPropertyName.
                                        SH.cells(1, ColIndex + 1).value = dgData.Columns(ColIndex).HeaderText
                                    End If
                                End If
                            Next
                            FC = 0
                            For RowIndex As Integer = 0 To dgData.RowCount - 1
                                For ColIndex As Integer = 0 To dgData.Columns.Count - 1
                                    If dgData.Columns(ColIndex).GetType.Name <> "DataGridViewTextBoxColumn" Or dgData.Columns(ColIndex).Visible = False Then
                                        FC = FC + 1
                                    End If
                                    If dgData.Columns(ColIndex).GetType.Name = "DataGridViewTextBoxColumn" Then
                                        If dgData.Columns(ColIndex).Visible Then
                                            ' RowIndex + 2 skips the header row, so grid row 0
                                            ' lands in Excel row 2. The cell's raw Value is
                                            ' assigned, so Excel decides how to type and format
                                            ' it.
                                            SH.cells(RowIndex + 2, ColIndex + 1).value = dgData.Item(ColIndex, RowIndex).Value
                                        End If
                                    End If
                                Next
                            Next
                            ' Saves to the path chosen in the dialog. Failures here, such as a
                            ' locked file, fall to the Catch block, which closes Excel.
                            WB.saveas(filename)

                            SH = Nothing
                            WB = Nothing
                            ' Quit ends the Excel process started above; without it a hidden Excel
                            ' instance would stay running after every export.
                            XL.quit()
                            XL = Nothing
                        End If
                    End If
                End If
            Catch ex As Exception
                ' DisplayAlerts is turned off so that Quit does not stop to ask about saving the
                ' half-filled workbook, which would leave an invisible Excel waiting for input.
                If XL IsNot Nothing Then
                    XL.DisplayAlerts = False
                    XL.quit()
                    XL = Nothing
                End If
                ' The exception text is discarded; the user sees only "Error" with the company
                ' name as the title.
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Writes the grid's bound DataTable, not what the grid displays, so hidden columns are
    ''' included and the grid's sorting or filtering is ignored. If DataSource is not a DataTable
    ''' (for example a DataView or BindingSource), the CType throws and the user sees the generic
    ''' error.
    ''' </summary>
    Sub ExportToXML(ByVal dgData As DataGridView)
        Dim filename As String
        Using DialogSave As New SaveFileDialog
            Try
                If dgData.RowCount > 0 Then
                    DialogSave.Filter = "XML files (*.xml)|*.xml"
                    DialogSave.FilterIndex = 2
                    DialogSave.RestoreDirectory = True
                    If DialogSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        filename = DialogSave.FileName
                        If Not filename Is Nothing Then
                            ' The single-argument WriteXml writes the rows without an inline
                            ' schema, so column types are not recorded in the file.
                            CType(dgData.DataSource, DataTable).WriteXml(filename)
                        End If
                    End If
                End If
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Lists active table zones, preceded by a placeholder with id 0. ORDER BY applies to the whole
    ''' UNION, so the placeholder comes first only while every real idZona is greater than 0.
    ''' </summary>
    Public Sub FillZonaMesa(ctrlList As ListControl)
        ' A new connection is built for each call and disposed when the Using block ends, whether
        ' LoadDataSet succeeds or throws.
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                ' UNION rather than UNION ALL removes duplicate rows across the whole result,
                ' placeholder included.
                Dim objSQL As New StringBuilder("select 0 as idZona,'--Seleccione Zona--' as Nombre UNION ")
                objSQL.Append("select idZona,Nombre ")
                objSQL.Append("from RestaurantZonaMesas  with (NOLOCK) Where Estatus ='A' order by idZona")

                ' If the query fails, DataSource is never assigned and the binding steps below are
                ' skipped.
                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "Nombre"
                ctrlList.ValueMember = "idZona"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>The company's active products, for the restaurant's complement and modifier catalogs.</summary>
    Public Sub FillProductos(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                ' Unlike most methods here, the company id is passed as the @idEmpresa parameter
                ' instead of being appended to the text. The result is sorted by Producto, so the
                ' placeholder text is ordered alphabetically among the product names and is not
                ' guaranteed to be first.
                ctrlList.DataSource = LoadDataSet("select 0 as idProducto,'--Seleccione Producto--' as Producto UNION " &
                    "select idProducto,Producto from Productos with (NOLOCK) Where idEmpresa = @idEmpresa and Estatus ='A' order by Producto",
                    {New SqlParameter("@idEmpresa", DatosEmpresa.idEmpresa)}, cn)
                ctrlList.DisplayMember = "Producto"
                ctrlList.ValueMember = "idProducto"
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillTipoUsuario(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                ' The placeholder id is an empty string. If idTipoUsuario is numeric, SQL Server
                ' converts that '' to 0 under data type precedence, so the placeholder's value
                ' would be 0.
                Dim objSQL As New StringBuilder("select '' as idTipoUsuario,'--Seleccione Tipo de Usuario--' as TipoUsuario UNION ")
                objSQL.Append("select idTipoUsuario,TipoUsuario ")
                objSQL.Append("from TipoUsuarios  with (NOLOCK) order by idTipoUsuario")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "TipoUsuario"
                ctrlList.ValueMember = "idTipoUsuario"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillEstatus(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                ' Every row is a literal, so the database supplies no data; the round trip only
                ' produces a table to bind. No ORDER BY is given, so the row order is not
                ' guaranteed.
                Dim objSQL As New StringBuilder("select '' as idStatus, '---- Seleccione Estatus ----' as Descripcion UNION ")
                objSQL.Append("select 'A' as idStatus, 'Activo' as Descripcion UNION ")
                objSQL.Append("select 'I' as idStatus, 'Inactivo' as Descripcion")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "idStatus"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The empty-value row is labelled as "all", so selecting it gives '' as the value instead of
    ''' P, A or R.
    ''' </summary>
    Public Sub FillEstatusSolicitudCancelacion(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select '' as idStatus, '---- Todas ----' as Descripcion UNION ")
                objSQL.Append("select 'P' as idStatus, 'Pendiente' as Descripcion UNION ")
                objSQL.Append("select 'A' as idStatus, 'Aceptada' as Descripcion UNION ")
                objSQL.Append("select 'R' as idStatus, 'Rechazada' as Descripcion")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "idStatus"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Reuses the codes A and C with the meanings open and closed, so a code's meaning depends on
    ''' which Fill method populated the control.
    ''' </summary>
    Public Sub FillEstatusDocumentoParaRemisiones(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select '' as idStatus, '---- Seleccione Estatus ----' as Descripcion UNION ")
                objSQL.Append("select 'A' as idStatus, 'Abierta' as Descripcion UNION ")
                objSQL.Append("select 'C' as idStatus, 'Cerrada' as Descripcion")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "idStatus"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' No status filter is applied, so every row in CatalogoServiciosRALNEZO is listed.
    ''' </summary>
    Public Sub FillCatalogoServiciosRALNEZO(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select 0 as idCatalogoServiciosRALNEZO,'--Seleccione Servicio--' as ServiciosRALNEZO UNION ")
                objSQL.Append("select idCatalogoServiciosRALNEZO,ServiciosRALNEZO  ")
                objSQL.Append("from CatalogoServiciosRALNEZO  with (NOLOCK) order by idCatalogoServiciosRALNEZO")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "ServiciosRALNEZO"
                ctrlList.ValueMember = "idCatalogoServiciosRALNEZO"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' No status filter is applied, so every operator is listed. The placeholder id 0 sorts first
    ''' only while real ids are positive.
    ''' </summary>
    Public Sub FillTransportistaOperador(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select 0 as idTransporteOperador,'--Seleccione Operador--' as Nombre UNION ")
                objSQL.Append("select idTransporteOperador,Nombre  ")
                objSQL.Append("from TransportistaOperadores  with (NOLOCK) order by idTransporteOperador")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "Nombre"
                ctrlList.ValueMember = "idTransporteOperador"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillCategoriaClienteObservaciones(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select 0 as idCategoriaClienteObservaciones,'--Seleccione Categoria--' as Categoria UNION ")
                objSQL.Append("select idCategoriaClienteObservaciones,Categoria ")
                ' isnull(Estatus, 'A') treats a NULL status as active, so categories with no
                ' status are listed.
                objSQL.Append("from CategoriaClienteObservaciones  with (NOLOCK) Where isnull(Estatus, 'A') ='A' order by idCategoriaClienteObservaciones")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "Categoria"
                ctrlList.ValueMember = "idCategoriaClienteObservaciones"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Same empty placeholder as FillEstatus, but with the document codes A, C and F.
    ''' </summary>
    Public Sub FillEstatusDocumento(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select '' as idStatus, '---- Seleccione Estatus ----' as Descripcion UNION ")
                objSQL.Append("select 'A' as idStatus, 'Activa' as Descripcion UNION ")
                objSQL.Append("select 'C' as idStatus, 'Cancelada' as Descripcion UNION ")
                objSQL.Append("select 'F' as idStatus, 'Facturada' as Descripcion")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "idStatus"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The inner join keeps only document types that have an EmpresaFolios row for the current
    ''' company. A type with several folio rows would appear more than once from the join, but UNION
    ''' collapses identical rows. Only types with esCFD = 1 whose name contains NOMINA or REMANENTE
    ''' are kept.
    ''' </summary>
    Public Sub FillTipoDocumentoNomina(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select 0 as idTipoDocumento,'--Seleccione Tipo de Documento--' as TipoDocumento UNION ")
                objSQL.Append("select TipoDocumento.idTipoDocumento,TipoDocumento ")
                objSQL.Append("from TipoDocumento   with (NOLOCK) ")
                objSQL.Append("inner join EmpresaFolios  with (NOLOCK) on EmpresaFolios.idTipoDocumento = TipoDocumento.idTipoDocumento ")
                objSQL.Append("where esCFD =1 and (TipoDocumento like '%NOMINA%' or TipoDocumento like '%REMANENTE%') and EmpresaFolios.idEmpresa = ")
                ' The company id is appended as text, so the query is rebuilt for whichever
                ' company is current when the method is called.
                objSQL.Append(DatosEmpresa.idEmpresa)
                objSQL.Append(" order by idTipoDocumento")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "TipoDocumento"
                ctrlList.ValueMember = "idTipoDocumento"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillEmpleados(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                ' Only employees of the current company whose status is NULL or 'A' are listed.
                ' Sorting by NombreEmpleado places the dotted placeholder among the names wherever
                ' its text collates.
                Dim objSQL As New StringBuilder("select '' as idEmpleado,'..Seleccione Empleado..' as NombreEmpleado UNION ")
                objSQL.Append("select idEmpleado,NombreEmpleado ")
                objSQL.Append("from Empleados  with (NOLOCK)  ")
                objSQL.Append("where isnull(Estatus,'A') = 'A' and  idEmpresa = ")
                objSQL.Append(DatosEmpresa.idEmpresa)
                objSQL.Append(" order by NombreEmpleado")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "NombreEmpleado"
                ctrlList.ValueMember = "idEmpleado"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Keeps active folios and excludes any type whose name contains NOMINA or PARCIAL; payroll
    ''' types come from FillTipoDocumentoNomina instead.
    ''' </summary>
    Public Sub FillTipoDocumento(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select '' as idTipoDocumento,'--Seleccione Tipo de Documento--' as TipoDocumento UNION ")
                objSQL.Append("select TipoDocumento.idTipoDocumento,TipoDocumento ")
                objSQL.Append("from TipoDocumento  with (NOLOCK)  ")
                objSQL.Append("inner join EmpresaFolios  with (NOLOCK) on EmpresaFolios.idTipoDocumento = TipoDocumento.idTipoDocumento ")
                objSQL.Append("where isnull(EmpresaFolios.Estatus,'A')='A' and TipoDocumento.TipoDocumento not like  '%NOMINA%' and TipoDocumento.TipoDocumento not like  '%PARCIAL%' and EmpresaFolios.idEmpresa = ")
                objSQL.Append(DatosEmpresa.idEmpresa)
                objSQL.Append(" order by idTipoDocumento")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "TipoDocumento"
                ctrlList.ValueMember = "idTipoDocumento"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Same filter as FillTipoDocumento, plus exclusion of names containing TICKET. Those types are
    ''' the ones FillTipoDocumentoTicket lists.
    ''' </summary>
    Public Sub FillTipoDocumentoSinTicket(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select '' as idTipoDocumento,'--Seleccione Tipo de Documento--' as TipoDocumento UNION ")
                objSQL.Append("select TipoDocumento.idTipoDocumento,TipoDocumento ")
                objSQL.Append("from TipoDocumento  with (NOLOCK)  ")
                objSQL.Append("inner join EmpresaFolios  with (NOLOCK)  on EmpresaFolios.idTipoDocumento = TipoDocumento.idTipoDocumento ")
                objSQL.Append("where isnull(EmpresaFolios.Estatus,'A')='A' and TipoDocumento.TipoDocumento not like  '%TICKET%' and TipoDocumento.TipoDocumento not like  '%NOMINA%' and TipoDocumento.TipoDocumento not like  '%PARCIAL%' and EmpresaFolios.idEmpresa = ")
                objSQL.Append(DatosEmpresa.idEmpresa)
                objSQL.Append(" order by idTipoDocumento")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "TipoDocumento"
                ctrlList.ValueMember = "idTipoDocumento"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The reverse of the ticket exclusion: only types whose name contains TICKET or DEVOL,
    ''' restricted to active folios of the current company.
    ''' </summary>
    Public Sub FillTipoDocumentoTicket(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select '' as idTipoDocumento,'--Seleccione Tipo de Documento--' as TipoDocumento UNION ")
                objSQL.Append("select TipoDocumento.idTipoDocumento,TipoDocumento ")
                objSQL.Append("from TipoDocumento with (NOLOCK) ")
                objSQL.Append("inner join EmpresaFolios with (NOLOCK) on EmpresaFolios.idTipoDocumento = TipoDocumento.idTipoDocumento ")
                objSQL.Append("where  isnull(EmpresaFolios.Estatus,'A')='A' and (TipoDocumento.TipoDocumento  like  '%TICKET%' or TipoDocumento.TipoDocumento  like  '%DEVOL%') and EmpresaFolios.idEmpresa = ")
                objSQL.Append(DatosEmpresa.idEmpresa)
                objSQL.Append(" order by idTipoDocumento")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "TipoDocumento"
                ctrlList.ValueMember = "idTipoDocumento"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub


    ''' <summary>
    ''' Filters by the esCFD flag rather than by name, so any active, company-enabled type marked
    ''' esCFD = 1 is listed, including the payroll ones.
    ''' </summary>
    Public Sub FillTipoDocumentoCFDi(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select '' as idTipoDocumento,'--Seleccione Tipo de Documento--' as TipoDocumento UNION ")
                objSQL.Append("select TipoDocumento.idTipoDocumento,TipoDocumento ")
                objSQL.Append("from TipoDocumento  with (NOLOCK)  ")
                objSQL.Append("inner join EmpresaFolios  with (NOLOCK) on EmpresaFolios.idTipoDocumento = TipoDocumento.idTipoDocumento ")
                objSQL.Append("where isnull(EmpresaFolios.Estatus,'A')='A' and TipoDocumento.esCFD = 1 and EmpresaFolios.idEmpresa = ")
                objSQL.Append(DatosEmpresa.idEmpresa)
                objSQL.Append(" order by idTipoDocumento")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "TipoDocumento"
                ctrlList.ValueMember = "idTipoDocumento"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' No placeholder row is added, so the list offers no empty choice and contains only types with
    ''' esCFD = 0.
    ''' </summary>
    Public Sub FillTipoDocumentoNoCFD(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("")
                objSQL.Append("select TipoDocumento.idTipoDocumento,TipoDocumento ")
                objSQL.Append("from TipoDocumento  with (NOLOCK)  ")
                objSQL.Append("inner join EmpresaFolios  with (NOLOCK) on EmpresaFolios.idTipoDocumento = TipoDocumento.idTipoDocumento ")
                objSQL.Append("where isnull(EmpresaFolios.Estatus,'A')='A' and TipoDocumento.esCFD = 0 and EmpresaFolios.idEmpresa = ")
                objSQL.Append(DatosEmpresa.idEmpresa)
                objSQL.Append("order by idTipoDocumento")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "TipoDocumento"
                ctrlList.ValueMember = "idTipoDocumento"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Each id equals its label in lowercase, so the selected value is the text itself, with '' for
    ''' the placeholder. No ORDER BY is given, so the row order is not guaranteed.
    ''' </summary>
    Public Sub FillIngresoEgreso(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("select '' as idTipoComprobante, '--Selecciones tipo--' as TipoComprobante UNION ")
                objSQL.Append("select 'ingreso' as idTipoComprobante, 'ingreso' as TipoComprobante UNION ")
                objSQL.Append("select 'egreso' as idTipoComprobante, 'egreso' as TipoComprobante UNION ")
                objSQL.Append("select 'traslado' as idTipoComprobante, 'traslado' as TipoComprobante UNION ")
                objSQL.Append("select 'pago' as idTipoComprobante, 'pago' as TipoComprobante ")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "TipoComprobante"
                ctrlList.ValueMember = "idTipoComprobante"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' No placeholder is added, and 0 is a real choice (INGRESO), unlike the lists above where 0 or
    ''' '' means nothing is selected. The ORDER BY sorts the whole UNION by id, 0 to 2.
    ''' </summary>
    Public Sub FillTipoComprobante(ctrlList As ListControl)
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim objSQL As New StringBuilder("")
                objSQL.Append("Select 0 as idTipoComprobante, 'INGRESO' as  TipoComprobante UNION ")
                objSQL.Append("Select 1 as idTipoComprobante,  'EGRESO' as  TipoComprobante UNION ")
                objSQL.Append("Select 2 as idTipoComprobante,  'TRASLADO' as  TipoComprobante order by idTipoComprobante ")

                ctrlList.DataSource = LoadDataSet(objSQL.ToString, cn)
                ctrlList.DisplayMember = "TipoComprobante"
                ctrlList.ValueMember = "idTipoComprobante"

                objSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

End Module
