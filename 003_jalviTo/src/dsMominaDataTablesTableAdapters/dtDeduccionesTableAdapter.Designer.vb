Namespace dsMominaDataTablesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class dtDeduccionesTableAdapter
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
            tableMapping.DataSetTable = "dtDeducciones"
            tableMapping.ColumnMappings.Add("idNominaDeduccion", "idNominaDeduccion")
            tableMapping.ColumnMappings.Add("idNominaMovimiento", "idNominaMovimiento")
            tableMapping.ColumnMappings.Add("TipoDeduccion", "TipoDeduccion")
            tableMapping.ColumnMappings.Add("ClaveDeduccion", "ClaveDeduccion")
            tableMapping.ColumnMappings.Add("ConceptoDeduccion", "ConceptoDeduccion")
            tableMapping.ColumnMappings.Add("ImporteGravadoDeduccion", "ImporteGravadoDeduccion")
            tableMapping.ColumnMappings.Add("ImporteExentoDeduccion", "ImporteExentoDeduccion")
            tableMapping.ColumnMappings.Add("ObservacionesDeduccion", "ObservacionesDeduccion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[NOMINA_MovimientosDeducciones] WHERE (([idNominaDeduccion] = @"& _ 
                "Original_idNominaDeduccion) AND ([idNominaMovimiento] = @Original_idNominaMovim"& _ 
                "iento) AND ([TipoDeduccion] = @Original_TipoDeduccion) AND ([ClaveDeduccion] = @"& _ 
                "Original_ClaveDeduccion) AND ([ConceptoDeduccion] = @Original_ConceptoDeduccion)"& _ 
                " AND ([ImporteGravadoDeduccion] = @Original_ImporteGravadoDeduccion) AND ([Impor"& _ 
                "teExentoDeduccion] = @Original_ImporteExentoDeduccion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaDeduccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDeduccion", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClaveDeduccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConceptoDeduccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConceptoDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImporteGravadoDeduccion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImporteGravadoDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImporteExentoDeduccion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImporteExentoDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[NOMINA_MovimientosDeducciones] ([idNominaMovimiento], [TipoDed"& _ 
                "uccion], [ClaveDeduccion], [ConceptoDeduccion], [ImporteGravadoDeduccion], [Impor"& _ 
                "teExentoDeduccion]) VALUES (@idNominaMovimiento, @TipoDeduccion, @ClaveDeduccion"& _ 
                ", @ConceptoDeduccion, @ImporteGravadoDeduccion, @ImporteExentoDeduccion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id"& _ 
                "NominaDeduccion, idNominaMovimiento, TipoDeduccion, ClaveDeduccion, ConceptoDedu"& _ 
                "ccion, ImporteGravadoDeduccion, ImporteExentoDeduccion, ISNULL(ObservacionesDedu"& _ 
                "ccion, '') AS ObservacionesDeduccion FROM NOMINA_MovimientosDeducciones WHERE (i"& _ 
                "dNominaDeduccion = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDeduccion", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClaveDeduccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConceptoDeduccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConceptoDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImporteGravadoDeduccion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImporteGravadoDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImporteExentoDeduccion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImporteExentoDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[NOMINA_MovimientosDeducciones] SET [idNominaMovimiento] = @idNomina"& _ 
                "Movimiento, [TipoDeduccion] = @TipoDeduccion, [ClaveDeduccion] = @ClaveDeduccion,"& _ 
                " [ConceptoDeduccion] = @ConceptoDeduccion, [ImporteGravadoDeduccion] = @ImporteG"& _ 
                "ravadoDeduccion, [ImporteExentoDeduccion] = @ImporteExentoDeduccion WHERE (([idN"& _ 
                "ominaDeduccion] = @Original_idNominaDeduccion) AND ([idNominaMovimiento] = @Orig"& _ 
                "inal_idNominaMovimiento) AND ([TipoDeduccion] = @Original_TipoDeduccion) AND ([C"& _ 
                "laveDeduccion] = @Original_ClaveDeduccion) AND ([ConceptoDeduccion] = @Original_"& _ 
                "ConceptoDeduccion) AND ([ImporteGravadoDeduccion] = @Original_ImporteGravadoDedu"& _ 
                "ccion) AND ([ImporteExentoDeduccion] = @Original_ImporteExentoDeduccion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT idNominaDeduccion, idNominaMovimiento, TipoDeduccion, ClaveDeducci"& _ 
                "on, ConceptoDeduccion, ImporteGravadoDeduccion, ImporteExentoDeduccion, ISNULL(Obs"& _ 
                "ervacionesDeduccion, '') AS ObservacionesDeduccion FROM NOMINA_MovimientosDeducc"& _ 
                "iones WHERE (idNominaDeduccion = @idNominaDeduccion)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDeduccion", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClaveDeduccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConceptoDeduccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConceptoDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImporteGravadoDeduccion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImporteGravadoDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImporteExentoDeduccion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImporteExentoDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaDeduccion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDeduccion", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClaveDeduccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConceptoDeduccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConceptoDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImporteGravadoDeduccion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImporteGravadoDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImporteExentoDeduccion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImporteExentoDeduccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idNominaDeduccion", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaDeduccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.jalviTo.My.MySettings.Default.ixdaToRALNEZO_CFDiConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idNominaDeduccion, idNominaMovimiento, TipoDeduccion, ClaveDeduccion, Conc"& _ 
                "eptoDeduccion, ImporteGravadoDeduccion, ImporteExentoDeduccion, isnull(Observacio"& _ 
                "nesDeduccion,'') as  ObservacionesDeduccion  FROM dbo.NOMINA_MovimientosDeducciones"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsMominaDataTables.dtDeduccionesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As dsMominaDataTables.dtDeduccionesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsMominaDataTables.dtDeduccionesDataTable = New dsMominaDataTables.dtDeduccionesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsMominaDataTables.dtDeduccionesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsMominaDataTables) As Integer
            Return Me.Adapter.Update(dataSet, "dtDeducciones")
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
        Public Overloads Overridable Function Delete(ByVal Original_idNominaDeduccion As Integer, ByVal Original_idNominaMovimiento As Integer, ByVal Original_TipoDeduccion As String, ByVal Original_ClaveDeduccion As String, ByVal Original_ConceptoDeduccion As String, ByVal Original_ImporteGravadoDeduccion As Decimal, ByVal Original_ImporteExentoDeduccion As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_idNominaDeduccion,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_idNominaMovimiento,Integer)
            If (Original_TipoDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TipoDeduccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TipoDeduccion,String)
            End If
            If (Original_ClaveDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClaveDeduccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ClaveDeduccion,String)
            End If
            If (Original_ConceptoDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConceptoDeduccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ConceptoDeduccion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ImporteGravadoDeduccion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ImporteExentoDeduccion,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal idNominaMovimiento As Integer, ByVal TipoDeduccion As String, ByVal ClaveDeduccion As String, ByVal ConceptoDeduccion As String, ByVal ImporteGravadoDeduccion As Decimal, ByVal ImporteExentoDeduccion As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(idNominaMovimiento,Integer)
            If (TipoDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TipoDeduccion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TipoDeduccion,String)
            End If
            If (ClaveDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClaveDeduccion")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ClaveDeduccion,String)
            End If
            If (ConceptoDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConceptoDeduccion")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ConceptoDeduccion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(ImporteGravadoDeduccion,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ImporteExentoDeduccion,Decimal)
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
        Public Overloads Overridable Function Update(ByVal idNominaMovimiento As Integer, ByVal TipoDeduccion As String, ByVal ClaveDeduccion As String, ByVal ConceptoDeduccion As String, ByVal ImporteGravadoDeduccion As Decimal, ByVal ImporteExentoDeduccion As Decimal, ByVal Original_idNominaDeduccion As Integer, ByVal Original_idNominaMovimiento As Integer, ByVal Original_TipoDeduccion As String, ByVal Original_ClaveDeduccion As String, ByVal Original_ConceptoDeduccion As String, ByVal Original_ImporteGravadoDeduccion As Decimal, ByVal Original_ImporteExentoDeduccion As Decimal, ByVal idNominaDeduccion As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idNominaMovimiento,Integer)
            If (TipoDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TipoDeduccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TipoDeduccion,String)
            End If
            If (ClaveDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClaveDeduccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ClaveDeduccion,String)
            End If
            If (ConceptoDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConceptoDeduccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ConceptoDeduccion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ImporteGravadoDeduccion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ImporteExentoDeduccion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_idNominaDeduccion,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_idNominaMovimiento,Integer)
            If (Original_TipoDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TipoDeduccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_TipoDeduccion,String)
            End If
            If (Original_ClaveDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClaveDeduccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ClaveDeduccion,String)
            End If
            If (Original_ConceptoDeduccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConceptoDeduccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_ConceptoDeduccion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_ImporteGravadoDeduccion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ImporteExentoDeduccion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(idNominaDeduccion,Integer)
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
        Public Overloads Overridable Function Update(ByVal idNominaMovimiento As Integer, ByVal TipoDeduccion As String, ByVal ClaveDeduccion As String, ByVal ConceptoDeduccion As String, ByVal ImporteGravadoDeduccion As Decimal, ByVal ImporteExentoDeduccion As Decimal, ByVal Original_idNominaDeduccion As Integer, ByVal Original_idNominaMovimiento As Integer, ByVal Original_TipoDeduccion As String, ByVal Original_ClaveDeduccion As String, ByVal Original_ConceptoDeduccion As String, ByVal Original_ImporteGravadoDeduccion As Decimal, ByVal Original_ImporteExentoDeduccion As Decimal) As Integer
            Return Me.Update(idNominaMovimiento, TipoDeduccion, ClaveDeduccion, ConceptoDeduccion, ImporteGravadoDeduccion, ImporteExentoDeduccion, Original_idNominaDeduccion, Original_idNominaMovimiento, Original_TipoDeduccion, Original_ClaveDeduccion, Original_ConceptoDeduccion, Original_ImporteGravadoDeduccion, Original_ImporteExentoDeduccion, Original_idNominaDeduccion)
        End Function
    End Class
    
End Namespace
