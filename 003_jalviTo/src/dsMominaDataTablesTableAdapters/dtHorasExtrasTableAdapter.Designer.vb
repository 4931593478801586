Option Strict Off
Option Explicit On

Namespace dsMominaDataTablesTableAdapters
#Region "TableAdapter for dtHorasExtras"
	'''<summary>
	''' Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
	 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
	 Global.System.ComponentModel.ToolboxItem(True), _
	 Global.System.ComponentModel.DataObjectAttribute(True), _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Vers" & _
		"ion=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
	Public Class dtHorasExtrasTableAdapter
		Inherits Global.System.ComponentModel.Component

		Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

		Private _connection As Global.System.Data.SqlClient.SqlConnection

		Private _transaction As Global.System.Data.SqlClient.SqlTransaction

		Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

		Private _clearBeforeFill As Boolean

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub New()
			MyBase.New()
			Me.ClearBeforeFill = True
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
			Get
				If (Me._adapter Is Nothing) Then
					Me.InitAdapter()
				End If
				Return Me._adapter
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
			Get
				If (Me._connection Is Nothing) Then
					Me.InitConnection()
				End If
				Return Me._connection
			End Get
			Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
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
						CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
					End If
					i = (i + 1)
				Loop
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
			Get
				Return Me._transaction
			End Get
			Set(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
				Me._transaction = value
				Dim i As Integer = 0
				Do While (i < Me.CommandCollection.Length)
					Me.CommandCollection(i).Transaction = Me._transaction
					i = (i + 1)
				Loop
				If ((Not (Me.Adapter) Is Nothing) _
							AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
					Me.Adapter.DeleteCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing) _
							AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
					Me.Adapter.InsertCommand.Transaction = Me._transaction
				End If
				If ((Not (Me.Adapter) Is Nothing) _
							AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
					Me.Adapter.UpdateCommand.Transaction = Me._transaction
				End If
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
			Get
				If (Me._commandCollection Is Nothing) Then
					Me.InitCommandCollection()
				End If
				Return Me._commandCollection
			End Get
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property ClearBeforeFill() As Boolean
			Get
				Return Me._clearBeforeFill
			End Get
			Set(ByVal value As Boolean)
				Me._clearBeforeFill = value
			End Set
		End Property

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Private Sub InitAdapter()
			Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
			Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
			tableMapping.SourceTable = "Table"
			tableMapping.DataSetTable = "dtHorasExtras"
			tableMapping.ColumnMappings.Add("idNominaHoraExtra", "idNominaHoraExtra")
			tableMapping.ColumnMappings.Add("idNominaMovimiento", "idNominaMovimiento")
			tableMapping.ColumnMappings.Add("Dias", "Dias")
			tableMapping.ColumnMappings.Add("TipoHoras", "TipoHoras")
			tableMapping.ColumnMappings.Add("HorasExtra", "HorasExtra")
			tableMapping.ColumnMappings.Add("ImportePagadoHorasExtra", "ImportePagadoHorasExtra")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[NOMINA_MovimientosHorasExtras] WHERE (([idNominaHoraExtra] = "& _
				"@Original_idNominaHoraExtra) AND ([idNominaMovimiento] = @Original_idNominaMovi"& _
				"miento) AND ([Dias] = @Original_Dias) AND ([TipoHoras] = @Original_TipoHoras) A"& _
				"ND ([HorasExtra] = @Original_HorasExtra) AND ([ImportePagadoHorasExtra] = @Origi"& _
				"nal_ImportePagadoHorasExtra))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaHoraExtra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaHoraExtra", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoHoras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoHoras", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasExtra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasExtra", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportePagadoHorasExtra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImportePagadoHorasExtra", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[NOMINA_MovimientosHorasExtras] ([idNominaMovimiento], [Dias], "& _
				"[TipoHoras], [HorasExtra], [ImportePagadoHorasExtra]) VALUES (@idNominaMovimient"& _
				"o, @Dias, @TipoHoras, @HorasExtra, @ImportePagadoHorasExtra);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT idNominaHo"& _
				"raExtra, idNominaMovimiento, Dias, TipoHoras, HorasExtra, ImportePagadoHorasExtr"& _
				"a FROM NOMINA_MovimientosHorasExtras WHERE (idNominaHoraExtra = SCOPE_IDENTITY("& _
				"))"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoHoras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoHoras", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasExtra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasExtra", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportePagadoHorasExtra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImportePagadoHorasExtra", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[NOMINA_MovimientosHorasExtras] SET [idNominaMovimiento] = @idNomina"& _
				"Movimiento, [Dias] = @Dias, [TipoHoras] = @TipoHoras, [HorasExtra] = @HorasExtra"& _
				", [ImportePagadoHorasExtra] = @ImportePagadoHorasExtra WHERE (([idNominaHoraExtr"& _
				"a] = @Original_idNominaHoraExtra) AND ([idNominaMovimiento] = @Original_idNomina"& _
				"Movimiento) AND ([Dias] = @Original_Dias) AND ([TipoHoras] = @Original_TipoHoras"& _
				") AND ([HorasExtra] = @Original_HorasExtra) AND ([ImportePagadoHorasExtra] = @Or"& _
				"iginal_ImportePagadoHorasExtra));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT idNominaHoraExtra, idNominaMovimiento, Dias"& _
				", TipoHoras, HorasExtra, ImportePagadoHorasExtra FROM NOMINA_MovimientosHorasEx"& _
				"tras WHERE (idNominaHoraExtra = @idNominaHoraExtra)"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoHoras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoHoras", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasExtra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasExtra", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImportePagadoHorasExtra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImportePagadoHorasExtra", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaHoraExtra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaHoraExtra", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idNominaMovimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaMovimiento", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoHoras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoHoras", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasExtra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HorasExtra", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImportePagadoHorasExtra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 18, 6, "ImportePagadoHorasExtra", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idNominaHoraExtra", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idNominaHoraExtra", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Private Sub InitConnection()
			Me._connection = New Global.System.Data.SqlClient.SqlConnection()
			Me._connection.ConnectionString = My.MySettings.Default.ixdaToRALNEZO_CFDiConnectionString
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
			Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT idNominaHoraExtra, idNominaMovimiento, Dias, TipoHoras, HorasExtra, Import"& _
				"ePagadoHorasExtra FROM dbo.NOMINA_MovimientosHorasExtras"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
		Public Overloads Overridable Function Fill(ByVal dataTable As dsMominaDataTables.dtHorasExtrasDataTable) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			If (Me.ClearBeforeFill = True) Then
				dataTable.Clear()
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
		Public Overloads Overridable Function GetData() As dsMominaDataTables.dtHorasExtrasDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As dsMominaDataTables.dtHorasExtrasDataTable = New dsMominaDataTables.dtHorasExtrasDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
		Public Overloads Overridable Function Update(ByVal dataTable As dsMominaDataTables.dtHorasExtrasDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
		Public Overloads Overridable Function Update(ByVal dataSet As dsMominaDataTables) As Integer
			Return Me.Adapter.Update(dataSet, "dtHorasExtras")
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
		Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
		Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(dataRows)
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
		Public Overloads Overridable Function Delete(ByVal Original_idNominaHoraExtra As Integer, ByVal Original_idNominaMovimiento As Integer, ByVal Original_Dias As Integer, ByVal Original_TipoHoras As String, ByVal Original_HorasExtra As Integer, ByVal Original_ImportePagadoHorasExtra As Decimal) As Integer
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_idNominaHoraExtra, Integer)
			Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_idNominaMovimiento, Integer)
			Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Dias, Integer)
			If (Original_TipoHoras Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_TipoHoras")
			Else
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_TipoHoras, String)
			End If
			Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_HorasExtra, Integer)
			Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ImportePagadoHorasExtra, Decimal)
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
			If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
						 <> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.DeleteCommand.Connection.Open()
			End If
			Try
				Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.DeleteCommand.Connection.Close()
				End If
			End Try
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
		Public Overloads Overridable Function Insert(ByVal idNominaMovimiento As Integer, ByVal Dias As Integer, ByVal TipoHoras As String, ByVal HorasExtra As Integer, ByVal ImportePagadoHorasExtra As Decimal) As Integer
			Me.Adapter.InsertCommand.Parameters(0).Value = CType(idNominaMovimiento, Integer)
			Me.Adapter.InsertCommand.Parameters(1).Value = CType(Dias, Integer)
			If (TipoHoras Is Nothing) Then
				Throw New Global.System.ArgumentNullException("TipoHoras")
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(TipoHoras, String)
			End If
			Me.Adapter.InsertCommand.Parameters(3).Value = CType(HorasExtra, Integer)
			Me.Adapter.InsertCommand.Parameters(4).Value = CType(ImportePagadoHorasExtra, Decimal)
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
						 <> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open()
			End If
			Try
				Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.InsertCommand.Connection.Close()
				End If
			End Try
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
		Public Overloads Overridable Function Update(ByVal idNominaMovimiento As Integer, ByVal Dias As Integer, ByVal TipoHoras As String, ByVal HorasExtra As Integer, ByVal ImportePagadoHorasExtra As Decimal, ByVal Original_idNominaHoraExtra As Integer, ByVal Original_idNominaMovimiento As Integer, ByVal Original_Dias As Integer, ByVal Original_TipoHoras As String, ByVal Original_HorasExtra As Integer, ByVal Original_ImportePagadoHorasExtra As Decimal, ByVal idNominaHoraExtra As Integer) As Integer
			Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idNominaMovimiento, Integer)
			Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Dias, Integer)
			If (TipoHoras Is Nothing) Then
				Throw New Global.System.ArgumentNullException("TipoHoras")
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TipoHoras, String)
			End If
			Me.Adapter.UpdateCommand.Parameters(3).Value = CType(HorasExtra, Integer)
			Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ImportePagadoHorasExtra, Decimal)
			Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_idNominaHoraExtra, Integer)
			Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_idNominaMovimiento, Integer)
			Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_Dias, Integer)
			If (Original_TipoHoras Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_TipoHoras")
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_TipoHoras, String)
			End If
			Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_HorasExtra, Integer)
			Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_ImportePagadoHorasExtra, Decimal)
			Me.Adapter.UpdateCommand.Parameters(11).Value = CType(idNominaHoraExtra, Integer)
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
			If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
						 <> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.UpdateCommand.Connection.Open()
			End If
			Try
				Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.UpdateCommand.Connection.Close()
				End If
			End Try
		End Function

		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
		Public Overloads Overridable Function Update(ByVal idNominaMovimiento As Integer, ByVal Dias As Integer, ByVal TipoHoras As String, ByVal HorasExtra As Integer, ByVal ImportePagadoHorasExtra As Decimal, ByVal Original_idNominaHoraExtra As Integer, ByVal Original_idNominaMovimiento As Integer, ByVal Original_Dias As Integer, ByVal Original_TipoHoras As String, ByVal Original_HorasExtra As Integer, ByVal Original_ImportePagadoHorasExtra As Decimal) As Integer
			Return Me.Update(idNominaMovimiento, Dias, TipoHoras, HorasExtra, ImportePagadoHorasExtra, Original_idNominaHoraExtra, Original_idNominaMovimiento, Original_Dias, Original_TipoHoras, Original_HorasExtra, Original_ImportePagadoHorasExtra, Original_idNominaHoraExtra)
		End Function
	End Class

#End Region

End Namespace
