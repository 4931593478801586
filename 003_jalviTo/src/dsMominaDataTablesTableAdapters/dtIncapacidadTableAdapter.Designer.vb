Namespace dsMominaDataTablesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class dtIncapacidadTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "dtIncapacidad"
            tableMapping.ColumnMappings.Add("idNominaIncapacidad", "idNominaIncapacidad")
            tableMapping.ColumnMappings.Add("idNominaMovimiento", "idNominaMovimiento")
            tableMapping.ColumnMappings.Add("DiasIncapacidad", "DiasIncapacidad")
            tableMapping.ColumnMappings.Add("TipoIncapacidad", "TipoIncapacidad")
            tableMapping.ColumnMappings.Add("ConceptoIncapacidad", "ConceptoIncapacidad")
            tableMapping.ColumnMappings.Add("DescuentoIncapacidad", "DescuentoIncapacidad")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[NOMINA_MovimientosIncapacidad] WHERE (([idNominaIncapacidad] ="& _ 
                " @Original_idNominaIncapacidad) AND ([idNominaMovimiento] = @Original_idNominaM"& _ 
                "ovimiento) AND ([DiasIncapacidad] = @Original_DiasIncapacidad) AND ([TipoIncapac"& _ 
                "idad] = @Original_TipoIncapacidad) AND ([ConceptoIncapacidad] = @Original_Conce"& _ 
                "ptoIncapacidad) AND ([DescuentoIncapacidad] = @Original_DescuentoIncapacidad))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaIncapacidad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiasIncapacidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "DiasIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoIncapacidad", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConceptoIncapacidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConceptoIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescuentoIncapacidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "DescuentoIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[NOMINA_MovimientosIncapacidad] ([idNominaMovimiento], [DiasInca"& _ 
                "pacidad], [TipoIncapacidad], [ConceptoIncapacidad], [DescuentoIncapacidad]) VALU"& _ 
                "ES (@idNominaMovimiento, @DiasIncapacidad, @TipoIncapacidad, @ConceptoIncapacida"& _ 
                "d, @DescuentoIncapacidad);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT idNominaIncapacidad, idNominaMovimiento, Dias"& _ 
                "Incapacidad, TipoIncapacidad, ConceptoIncapacidad, DescuentoIncapacidad FROM NOMI"& _ 
                "NA_MovimientosIncapacidad WHERE (idNominaIncapacidad = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiasIncapacidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "DiasIncapacidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoIncapacidad", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoIncapacidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConceptoIncapacidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConceptoIncapacidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescuentoIncapacidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "DescuentoIncapacidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[NOMINA_MovimientosIncapacidad] SET [idNominaMovimiento] = @idNomina"& _ 
                "Movimiento, [DiasIncapacidad] = @DiasIncapacidad, [TipoIncapacidad] = @TipoIncap"& _ 
                "acidad, [ConceptoIncapacidad] = @ConceptoIncapacidad, [DescuentoIncapacidad] = @"& _ 
                "DescuentoIncapacidad WHERE (([idNominaIncapacidad] = @Original_idNominaIncapacid"& _ 
                "ad) AND ([idNominaMovimiento] = @Original_idNominaMovimiento) AND ([DiasIncapaci"& _ 
                "dad] = @Original_DiasIncapacidad) AND ([TipoIncapacidad] = @Original_TipoIncapac"& _ 
                "idad) AND ([ConceptoIncapacidad] = @Original_ConceptoIncapacidad) AND ([Descuent"& _ 
                "oIncapacidad] = @Original_DescuentoIncapacidad));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT idNominaIncapacidad, idNominaM"& _ 
                "ovimiento, DiasIncapacidad, TipoIncapacidad, ConceptoIncapacidad, DescuentoIncapa"& _ 
                "cidad FROM NOMINA_MovimientosIncapacidad WHERE (idNominaIncapacidad = @idNominaI"& _ 
                "ncapacidad)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiasIncapacidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "DiasIncapacidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoIncapacidad", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoIncapacidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConceptoIncapacidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConceptoIncapacidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescuentoIncapacidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "DescuentoIncapacidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaIncapacidad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiasIncapacidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "DiasIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoIncapacidad", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConceptoIncapacidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConceptoIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescuentoIncapacidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "DescuentoIncapacidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idNominaIncapacidad", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaIncapacidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.ixdaToRALNEZO_CFDiConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idNominaIncapacidad, idNominaMovimiento, DiasIncapacidad, TipoIncapacidad,"& _ 
                " ConceptoIncapacidad, DescuentoIncapacidad FROM dbo.NOMINA_MovimientosIncapacid"& _ 
                "ad"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsMominaDataTables.dtIncapacidadDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsMominaDataTables.dtIncapacidadDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsMominaDataTables.dtIncapacidadDataTable = New dsMominaDataTables.dtIncapacidadDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsMominaDataTables.dtIncapacidadDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsMominaDataTables) As Integer
            Return Me.Adapter.Update(dataSet, "dtIncapacidad")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_idNominaIncapacidad As Integer, ByVal Original_idNominaMovimiento As Integer, ByVal Original_DiasIncapacidad As Decimal, ByVal Original_TipoIncapacidad As String, ByVal Original_ConceptoIncapacidad As String, ByVal Original_DescuentoIncapacidad As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_idNominaIncapacidad,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_idNominaMovimiento,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_DiasIncapacidad,Decimal)
            If (Original_TipoIncapacidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TipoIncapacidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_TipoIncapacidad,String)
            End If
            If (Original_ConceptoIncapacidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConceptoIncapacidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ConceptoIncapacidad,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_DescuentoIncapacidad,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal idNominaMovimiento As Integer, ByVal DiasIncapacidad As Decimal, ByVal TipoIncapacidad As String, ByVal ConceptoIncapacidad As String, ByVal DescuentoIncapacidad As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(idNominaMovimiento,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(DiasIncapacidad,Decimal)
            If (TipoIncapacidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TipoIncapacidad")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TipoIncapacidad,String)
            End If
            If (ConceptoIncapacidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConceptoIncapacidad")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ConceptoIncapacidad,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(DescuentoIncapacidad,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal idNominaMovimiento As Integer, ByVal DiasIncapacidad As Decimal, ByVal TipoIncapacidad As String, ByVal ConceptoIncapacidad As String, ByVal DescuentoIncapacidad As Decimal, ByVal Original_idNominaIncapacidad As Integer, ByVal Original_idNominaMovimiento As Integer, ByVal Original_DiasIncapacidad As Decimal, ByVal Original_TipoIncapacidad As String, ByVal Original_ConceptoIncapacidad As String, ByVal Original_DescuentoIncapacidad As Decimal, ByVal idNominaIncapacidad As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idNominaMovimiento,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DiasIncapacidad,Decimal)
            If (TipoIncapacidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TipoIncapacidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TipoIncapacidad,String)
            End If
            If (ConceptoIncapacidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConceptoIncapacidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ConceptoIncapacidad,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DescuentoIncapacidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_idNominaIncapacidad,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_idNominaMovimiento,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_DiasIncapacidad,Decimal)
            If (Original_TipoIncapacidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TipoIncapacidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_TipoIncapacidad,String)
            End If
            If (Original_ConceptoIncapacidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConceptoIncapacidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ConceptoIncapacidad,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_DescuentoIncapacidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(idNominaIncapacidad,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal idNominaMovimiento As Integer, ByVal DiasIncapacidad As Decimal, ByVal TipoIncapacidad As String, ByVal ConceptoIncapacidad As String, ByVal DescuentoIncapacidad As Decimal, ByVal Original_idNominaIncapacidad As Integer, ByVal Original_idNominaMovimiento As Integer, ByVal Original_DiasIncapacidad As Decimal, ByVal Original_TipoIncapacidad As String, ByVal Original_ConceptoIncapacidad As String, ByVal Original_DescuentoIncapacidad As Decimal) As Integer
            Return Me.Update(idNominaMovimiento, DiasIncapacidad, TipoIncapacidad, ConceptoIncapacidad, DescuentoIncapacidad, Original_idNominaIncapacidad, Original_idNominaMovimiento, Original_DiasIncapacidad, Original_TipoIncapacidad, Original_ConceptoIncapacidad, Original_DescuentoIncapacidad, Original_idNominaIncapacidad)
        End Function
    End Class
    
End Namespace
