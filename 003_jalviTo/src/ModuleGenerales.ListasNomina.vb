' Fills Windows list controls such as combo boxes with catalog rows from SQL Server so forms can
' offer a choice and read back a key. Each method builds a SELECT, usually a literal placeholder
' row joined by UNION to a table's rows, and binds the result to DataSource. It then names the
' text column in DisplayMember and the key column in ValueMember. Every method reads the shared
' StringConection, datos and DatosEmpresa, and several filter rows by the current
' DatosEmpresa.idEmpresa. Any exception becomes a generic message box titled with the company name
' rather than reaching the caller, except for a failed Open in FillEstados.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Imports ClassDatos.SqlHelper

Partial Module ModuleGenerales


    'COMPLEMENTO DE CFDI     
    Public Sub FillComplementoSATComprobante(ByVal ctrlList As ListControl)
        ' The connection lives only for this call, and Using disposes it even when the load
        ' throws. It is passed to datos.LoadDataSet unopened.
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' The literal row with key 0 and the text 'NO' lets the user pick no complement.
                ' UNION also drops duplicate rows, and the ORDER BY at the end sorts the combined
                ' result, so 0 sorts ahead of any positive id.
                Dim sqlSelect As New StringBuilder("select 0 as idComplementoSAT,'NO' as ComplementoSAT UNION ")
                sqlSelect.Append("select idComplementoSAT,ComplementoSAT ")
                ' Only complements whose NivelConcepto is NULL or 0 are listed. isnull turns NULL
                ' into 0, so a row with NivelConcepto 1 is left out.
                sqlSelect.Append("from ComplementosSAT  with (NOLOCK) Where isnull(NivelConcepto,0) =0 order by idComplementoSAT")

                ' DataSource is set first, and the two member names must match the column aliases
                ' of the first SELECT, because a UNION takes its column names from there.
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "ComplementoSAT"
                ctrlList.ValueMember = "idComplementoSAT"
                sqlSelect = Nothing
            Catch ex As Exception
                ' The exception itself is discarded. If LoadDataSet throws, DataSource is never
                ' replaced, so the control keeps whatever items it showed before.
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Complemento de CFDi

    'COMPLEMENTO DE PROCESOS TEMPLADORA 
    Public Sub FillProcesoTempladora(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' The placeholder carries key 0, so a caller can treat a selected value of 0 as
                ' "nothing chosen".
                Dim sqlSelect As New StringBuilder("select 0 as idProcesoTempladora,'--Seleccione estatus--' as ClaveProcesoTempladora UNION ")
                sqlSelect.Append("select idProcesoTempladora,ClaveProcesoTempladora ")
                sqlSelect.Append("from ProcesoTempladora  with (NOLOCK) order by idProcesoTempladora")

                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "ClaveProcesoTempladora"
                ctrlList.ValueMember = "idProcesoTempladora"
                sqlSelect = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Complemento de Proceso Templadora

    'Tipos de Comisionistas 
    Public Sub FillTipoComisionista(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' The placeholder key is an empty string. If idTipoComisionista is numeric, SQL
                ' Server converts '' to 0 under data type precedence, and the row sorts first by
                ' id.
                Dim sqlSelect As New StringBuilder("select '' as idTipoComisionista,' --Seleccione Tipo de Comisionista--' as TipoComisionista UNION ")
                sqlSelect.Append("select idTipoComisionista,TipoComisionista ")
                sqlSelect.Append("from TipoComisionista  with (NOLOCK)  order by idTipoComisionista")

                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "TipoComisionista"
                ctrlList.ValueMember = "idTipoComisionista"
                sqlSelect = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try

        End Using
    End Sub
    'Fin de los Tipos de Comisionistas 

    'Almacenes FillAlmacen
    Public Sub FillAlmacenes(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' Unlike most lists here, this one is ordered by name, not id. The placeholder
                ' '..Seleccione Almacén..' therefore takes the place its text gets under the
                ' column's collation among the warehouse names.
                Dim sqlSelect As New StringBuilder("select 0 as idAlmacen,'..Seleccione Almacén..' as Almacen UNION ")
                sqlSelect.Append("select idAlmacen,Almacen ")
                sqlSelect.Append("from Almacenes  with (NOLOCK) order by Almacen")

                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "Almacen"
                ctrlList.ValueMember = "idAlmacen"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    'Fin de Almacenes FillAlmacen


    'Catalogo de Unidades de Transporte
    Public Sub FillUnidaddesTransportista(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' Key 0 marks "no unit selected", and ordering by idTransporteUnidad keeps it
                ' ahead of positive ids.
                Dim sqlSelect As New StringBuilder("select 0 as idTransporteUnidad,'--Seleccione Unidad--' as Unidad UNION ")
                sqlSelect.Append("select idTransporteUnidad,Unidad ")
                sqlSelect.Append("from TransportistaUnidades  with (NOLOCK) order by idTransporteUnidad")

                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "Unidad"
                ctrlList.ValueMember = "idTransporteUnidad"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    'COMPLEMENTO DE NÓMINA 
    'Catalogo de Tipos de Regimen 
    Public Sub FillNominaRegimen(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                Dim sqlSelect As New StringBuilder("select 0 as idTipoRegimen,'..Seleccione Tipo de Régimen..' as ClaveTipoRegimen UNION ")
                ' The shown text is the key and the description joined by a space. If either is
                ' NULL, the joined text is NULL under SQL Server's default concatenation rules.
                sqlSelect.Append("select idTipoRegimen,ClaveTipoRegimen + ' ' + TipoRegimen as ClaveTipoRegimen ")
                ' In a UNION, ORDER BY uses the result column, which is the joined display text.
                ' The placeholder is sorted by its leading dots among the key-prefixed entries,
                ' not by its 0 key.
                sqlSelect.Append("from NOMINA_TipoRegimen  with (NOLOCK) order by ClaveTipoRegimen")

                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "ClaveTipoRegimen"
                ctrlList.ValueMember = "idTipoRegimen"
                sqlSelect = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Tipos de Regimen 

    Public Sub FillNivelCuentaContable(ByVal ctrlList As ComboBox)

        ' The connection is still handed to LoadDataSet, although the query below reads no table.
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' The six account levels are literals, with idNivel 1 to 6 shown as the text '1'
                ' to '6'. There is no placeholder, so a level is always selected once the list is
                ' bound.
                Dim sqlSelect As New StringBuilder("select 1 as idNivel,'1' as Nivel UNION ")

                sqlSelect.Append("select 2 as idNivel,'2' as Nivel UNION ")
                sqlSelect.Append("select 3 as idNivel,'3' as Nivel UNION ")
                sqlSelect.Append("select 4 as idNivel,'4' as Nivel UNION ")
                sqlSelect.Append("select 5 as idNivel,'5' as Nivel UNION ")
                ' There is no ORDER BY, so the order of the six rows is left to the server. UNION
                ' would also merge any repeated row.
                sqlSelect.Append("select 6 as idNivel,'6' as Nivel  ")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "Nivel"
                ctrlList.ValueMember = "idNivel"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillTipoCuentaContable(ByVal ctrlList As ComboBox)

        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' Here the placeholder key is the string '0', not the number 0. A caller comparing
                ' SelectedValue must allow for whatever type the combined column ends up with.
                Dim sqlSelect As New StringBuilder("select '0' as idTipoCuentaContable,'--Seleccione Tipo--' as TipoCuentaContable UNION ")
                sqlSelect.Append("select idTipoCuentaContable,TipoCuentaContable FROM CONTA_TiposCuentaContable with (NOLOCK)  order by idTipoCuentaContable")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "TipoCuentaContable"
                ctrlList.ValueMember = "idTipoCuentaContable"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Public Sub FillNaturalezaCuentaContable(ByVal ctrlList As ComboBox)

        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' The two natures are fixed literals with one-letter keys, 'D' for Deudora and 'A'
                ' for Acreedora. They are not read from a table and have no placeholder.
                Dim sqlSelect As New StringBuilder("select 'D' as idNaturaleza,'Deudora' as Naturaleza UNION ")
                ' With no ORDER BY, the server decides whether 'A' or 'D' comes first.
                sqlSelect.Append("select 'A' as idNaturaleza,'Acreedora' as Naturaleza ")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "Naturaleza"
                ctrlList.ValueMember = "idNaturaleza"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    'Catalogo de Estados
    Public Sub FillEntidadFederativa(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' States are keyed by ClaveEntidadFederativa. The placeholder uses '0' so it can
                ' share the key column, and ordering by that key puts '0' before keys that begin
                ' with a higher digit or a letter.
                Dim sqlSelect As New StringBuilder("select '0' as ClaveEntidadFederativa,'--Seleccione Estado--' as EntidadFederativa UNION ")
                sqlSelect.Append("select ClaveEntidadFederativa,EntidadFederativa FROM EntidadFederativa  with (NOLOCK) order by ClaveEntidadFederativa")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "EntidadFederativa"
                ctrlList.ValueMember = "ClaveEntidadFederativa"

                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    'Catalogo de Pais
    Public Sub FillPais(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try

                ' The placeholder text is just '..Pais..' with key '0'. FillEstados can take the
                ' selected ClavePais from this list as its Pais argument.
                Dim sqlSelect As New StringBuilder("select '0' as ClavePais,'..Pais..' as Pais UNION ")
                sqlSelect.Append("select ClavePais,Pais FROM Paises  with (NOLOCK) order by ClavePais")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "Pais"
                ctrlList.ValueMember = "ClavePais"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Pais


    Public Sub FillEstados(ByVal ctrlList As ListControl, ByVal Pais As String)
        Using cnGeneral As New SqlConnection(StringConection)
            ' The connection is opened before the Try. A failure to connect therefore goes to the
            ' caller instead of the error message, and the Finally only runs once Open has
            ' succeeded.
            cnGeneral.Open()
            Try
                ' arParams(1) declares two slots, and only the first is filled before the array
                ' reaches ExecuteDataset.
                Dim arParams(1) As SqlParameter
                ' The country key travels as a typed VarChar(3) parameter, so the state query
                ' filters by @Pais without building the value into the SQL text.
                arParams(0) = New SqlParameter("@Pais", SqlDbType.VarChar, 3) : arParams(0).Value = Pais

                Dim ds As DataSet
                Dim sqlSelect As New StringBuilder("select '0' as ClaveEstado,'..Seleccione Estado..' as Estado UNION ")
                sqlSelect.Append("SELECT ClaveEstado, Descripcion as Estado ")
                sqlSelect.Append("from Estados with (NOLOCK)  WHERE ClavePais = @Pais order by ClaveEstado")

                ' ExecuteDataset comes from the imported SqlHelper. Its first table is the bound
                ' result: the '0' placeholder plus the states whose ClavePais matches, ordered by
                ' ClaveEstado.
                ds = ExecuteDataset(cnGeneral, CommandType.Text, sqlSelect.ToString, arParams)
                ctrlList.DataSource = ds.Tables(0)
                ctrlList.DisplayMember = "Estado"
                ctrlList.ValueMember = "ClaveEstado"

                ctrlList.SelectedValue = 0
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            Finally
                ' Close runs on success and on error. Using then disposes the same connection.
                cnGeneral.Close()
            End Try
        End Using
    End Sub

    Public Sub FillTipoInmueble(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' The property-type catalog is ordered by ClaveTipoInmueble, with '0' as the "none
                ' selected" key.
                Dim sqlSelect As New StringBuilder("select '0' as ClaveTipoInmueble,'--Seleccione Inmueble--' as TipoInmueble UNION ")
                sqlSelect.Append("select ClaveTipoInmueble,TipoInmueble FROM NOTARIA_TipoInmueble  with (NOLOCK) order by ClaveTipoInmueble")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "TipoInmueble"
                ctrlList.ValueMember = "ClaveTipoInmueble"

                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    'Catalogo de Departamento
    Public Sub FillNominaDepartamento(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                Dim sqlSelect As New StringBuilder("select 0 as idDepartamento,'..Seleccione Departamento..' as Departamento UNION ")
                sqlSelect.Append("select idDepartamento,Departamento ")
                ' Departments are limited to the current company. DatosEmpresa.idEmpresa is
                ' appended straight into the SQL text, so its value must be present before this
                ' runs.
                sqlSelect.Append("from NOMINA_Departamento with (NOLOCK) Where idEmpresa = ")
                sqlSelect.Append(DatosEmpresa.idEmpresa)
                ' The leading space keeps the appended company id apart from the ORDER BY keyword.
                sqlSelect.Append(" order by idDepartamento")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "Departamento"
                ctrlList.ValueMember = "idDepartamento"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Departamento

    'Catalogo de Bancos
    Public Sub FillNominaBanco(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                Dim sqlSelect As New StringBuilder("select 0 as idBanco,'..Seleccione Banco..' as Banco UNION ")
                ' Banks show as key plus name, for example a ClaveBanco followed by a space and
                ' the bank's name. Ordering by idBanco keeps the 0 placeholder on top when ids are
                ' positive.
                sqlSelect.Append("select idBanco,ClaveBanco + ' ' + Banco as Banco ")
                sqlSelect.Append("from NOMINA_Banco  with (NOLOCK) order by idBanco")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "Banco"
                ctrlList.ValueMember = "idBanco"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Bancos

    'Catalogo de Riesgo Puesto
    Public Sub FillNominaRiesgoPuesto(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                Dim sqlSelect As New StringBuilder("select 0 as idRiesgoPuesto,'..Seleccione tipo de Riesgo..' as RiesgoPuesto UNION ")
                ' Risk classes show as ClaveRiesgoPuesto plus description, while the bound value
                ' is the numeric idRiesgoPuesto.
                sqlSelect.Append("select idRiesgoPuesto,ClaveRiesgoPuesto + ' ' + RiesgoPuesto as RiesgoPuesto ")
                sqlSelect.Append("from NOMINA_RiesgoPuesto  with (NOLOCK) order by idRiesgoPuesto")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "RiesgoPuesto"
                ctrlList.ValueMember = "idRiesgoPuesto"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Riesgo Puesto

    'Catalogo de Tipo de Contrato de Nomina
    Public Sub FillNominaTipoContrato(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                Dim sqlSelect As New StringBuilder("select 0 as idTipoContrato,'..Seleccione Tipo Contrato..' as ClaveTipoContrato UNION ")
                sqlSelect.Append("select idTipoContrato,ClaveTipoContrato + ' ' + TipoContrato as ClaveTipoContrato ")
                ' Rows whose ClaveTipoContrato is NULL or empty are skipped, because isnull maps
                ' NULL to '' and the filter drops ''.
                sqlSelect.Append("from NOMINA_TipoContrato  with (NOLOCK) WHERE isnull(ClaveTipoContrato,'')<> '' ")
                ' As in the regime list, this sorts by the joined display text. The placeholder's
                ' position follows from its leading dots.
                sqlSelect.Append("order by ClaveTipoContrato")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "ClaveTipoContrato"
                ctrlList.ValueMember = "idTipoContrato"
                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Tipo de Contrato de Nomina

    'Catalogo de Registro Patronal
    Public Sub FillRegistroPatronal(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' The value column is the registration text itself, and the placeholder's value is
                ' ''. A caller reading an empty SelectedValue gets "no employer registration
                ' chosen".
                Dim sqlSelect As New StringBuilder("select '' as RegistroPatronal,'..Seleccione Reg Patronal..' as Descripcion UNION ")
                ' Each entry shows the registration followed by its description, and only
                ' registrations of the current company are kept.
                sqlSelect.Append("SELECT RegistroPatronal  ,RegistroPatronal + ' ' + Descripcion as Descripcion  ")
                sqlSelect.Append("FROM EmpresaRegistroPatronal  with (NOLOCK) WHERE idEmpresa = ")
                sqlSelect.Append(DatosEmpresa.idEmpresa)
                ' Ordering by Descripcion sorts by that joined text, so the registrations appear
                ' in order of their registration code.
                sqlSelect.Append(" order by Descripcion")

                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "RegistroPatronal"

                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Registro Patronal

    'Catalogo de Tipo Jornada de Nomina
    Public Sub FillNominaTipoJornada(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                Dim sqlSelect As New StringBuilder("select 0 as idTipoJornada,'..Seleccione Tipo Jornada..' as ClaveTipoJornada UNION ")
                sqlSelect.Append("select idTipoJornada, ClaveTipoJornada + ' ' + TipoJornada as ClaveTipoJornada ")
                ' Working-day types with a NULL or empty ClaveTipoJornada are left out of the
                ' list.
                sqlSelect.Append("from NOMINA_TipoJornada   with (NOLOCK) WHERE isnull(ClaveTipoJornada,'')<> '' ")
                sqlSelect.Append("order by ClaveTipoJornada")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "ClaveTipoJornada"
                ctrlList.ValueMember = "idTipoJornada"

                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Tipo Jornada de Nomina

    'Catalogo de Periodicidad del Pago
    Public Sub FillNominaPeriodicidadPago(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                Dim sqlSelect As New StringBuilder("select 0 as idPeriodicidadPago,'..Seleccione Periodicidad..' as ClavePeriodicidadPago UNION ")
                sqlSelect.Append("select idPeriodicidadPago,ClavePeriodicidadPago + ' ' + PeriodicidadPago as ClavePeriodicidadPago ")
                ' Only periodicities that have a ClavePeriodicidadPago are listed. Each shows as
                ' key plus description, sorted by that text.
                sqlSelect.Append("from NOMINA_PeriodicidadPago  with (NOLOCK)   WHERE isnull(ClavePeriodicidadPago,'')<> '' ")
                sqlSelect.Append("order by ClavePeriodicidadPago")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "ClavePeriodicidadPago"
                ctrlList.ValueMember = "idPeriodicidadPago"

                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Periodicidad del Pago

    'Catalogo de Regimen Fiscal
    Public Sub FillRegimenFiscal(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' The placeholder key '000' is a string like the other fiscal-regime keys. Sorted
                ' as text, it comes before keys starting with '1' to '9'.
                Dim sqlSelect As New StringBuilder("select '000' as ClaveRegimenFiscal,'...Seleccione Regimen Fiscal...' as RegimenFiscal UNION ")
                sqlSelect.Append("select ClaveRegimenFiscal,RegimenFiscal ")
                ' No WHERE clause, so every fiscal regime in the table is listed.
                sqlSelect.Append("from RegimenFiscal   with (NOLOCK)   ")
                sqlSelect.Append("order by ClaveRegimenFiscal")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "RegimenFiscal"
                ctrlList.ValueMember = "ClaveRegimenFiscal"

                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Regimen Fiscal

    'Catalogo de Tipo de Horas Extra
    Public Sub FillNominaTipoHoraExtra(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                ' The three overtime kinds are literal rows, and their two-character keys are
                ' returned instead of a numeric id.
                Dim sqlSelect As New StringBuilder("select '01' as idTipoHoras,'Dobles' as TipoHoras UNION ")
                sqlSelect.Append("select '02' as idTipoHoras,'Triples' as TipoHoras UNION ")
                sqlSelect.Append("select '03' as idTipoHoras,'Simples' as TipoHoras ")
                ' The keys sort as text: '01', '02', '03'. The list therefore shows Dobles, then
                ' Triples, then Simples.
                sqlSelect.Append("order by idTipoHoras")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "TipoHoras"
                ctrlList.ValueMember = "idTipoHoras"

                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Tipo de Horas Extra

    'Catalogo de Tipos de Otros Pagos
    Public Sub FillNominaTipoOtroPago(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                Dim sqlSelect As New StringBuilder("select 0 as idTipoOtroPago,'..Seleccione Tipo Otro Pago..' as ClaveTipoOtroPago UNION ")
                sqlSelect.Append("select idTipoOtroPago,ClaveTipoOtroPago + ' ' + TipoOtroPago as ClaveTipoOtroPago ")
                ' As with contracts and working days, other-payment types without a key are
                ' filtered out before the placeholder is joined in.
                sqlSelect.Append("from NOMINA_TipoOtroPago  with (NOLOCK)   WHERE isnull(ClaveTipoOtroPago,'')<> '' ")
                sqlSelect.Append("order by ClaveTipoOtroPago")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "ClaveTipoOtroPago"
                ctrlList.ValueMember = "idTipoOtroPago"

                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Tipos de Otros Pagos


    'Catalogo de Plantilla de Recibos
    Public Sub FillPlantillaRecibo(ByVal ctrlList As ListControl)
        Using cnGeneral As New SqlConnection(StringConection)
            Try
                Dim sqlSelect As New StringBuilder("select 0 as idPlantillaRecibo,'..Seleccione Plantilla..' as NombrePlantilla UNION ")
                sqlSelect.Append("select idPlantillaRecibo,NombrePlantilla ")
                ' Receipt templates belong to a company, so only the current
                ' DatosEmpresa.idEmpresa's templates are offered.
                sqlSelect.Append("from NOMINA_PlantillaRecibos  with (NOLOCK) Where idEmpresa=  ")
                sqlSelect.Append(DatosEmpresa.idEmpresa)
                ' Ordered by idPlantillaRecibo, so the placeholder's 0 key puts it ahead of
                ' positive template ids.
                sqlSelect.Append(" order by idPlantillaRecibo")
                ctrlList.DataSource = datos.LoadDataSet(sqlSelect.ToString, cnGeneral)
                ctrlList.DisplayMember = "NombrePlantilla"
                ctrlList.ValueMember = "idPlantillaRecibo"

                sqlSelect = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
    'Fin de Catalogo de Plantilla de Recibos


End Module
