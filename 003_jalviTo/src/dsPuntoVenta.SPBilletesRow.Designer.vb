Option Strict Off
Option Explicit On

Partial Public Class dsPuntoVenta
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SPBilletesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QuinientosTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.QuinientosTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'QuinientosTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.QuinientosTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoscientosCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.DoscientosCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoscientosCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.DoscientosCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoscientosTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.DoscientosTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DoscientosTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.DoscientosTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CienCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.CienCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CienCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.CienCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CienTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.CienTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CienTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.CienTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CincuentaCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.CincuentaCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CincuentaCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.CincuentaCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CincuentaTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.CincuentaTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CincuentaTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.CincuentaTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VeinteCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.VeinteCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VeinteCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.VeinteCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VeinteTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.VeinteTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'VeinteTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.VeinteTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiezCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.DiezCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiezCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.DiezCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiezTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.DiezTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DiezTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.DiezTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CincoCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.CincoCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CincoCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.CincoCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CincoTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.CincoTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CincoTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.CincoTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DosCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.DosCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DosCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.DosCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DosTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.DosTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DosTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.DosTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnoCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.UnoCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnoCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.UnoCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnoTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes.UnoTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnoTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes.UnoTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _50CtvCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes._50CtvCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '50CtvCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes._50CtvCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _50CtvTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes._50CtvTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '50CtvTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes._50CtvTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20CtvCantidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes._20CtvCantidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '20CtvCantidad' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes._20CtvCantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _20CtvTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPBilletes._20CtvTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '20CtvTotal' de la tabla 'SPBilletes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPBilletes._20CtvTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMilCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.MilCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMilCantidadNull()
            Me(Me.tableSPBilletes.MilCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMilTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.MilTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMilTotalNull()
            Me(Me.tableSPBilletes.MilTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuinientosCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.QuinientosCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuinientosCantidadNull()
            Me(Me.tableSPBilletes.QuinientosCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuinientosTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.QuinientosTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuinientosTotalNull()
            Me(Me.tableSPBilletes.QuinientosTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoscientosCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.DoscientosCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoscientosCantidadNull()
            Me(Me.tableSPBilletes.DoscientosCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoscientosTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.DoscientosTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoscientosTotalNull()
            Me(Me.tableSPBilletes.DoscientosTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCienCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.CienCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCienCantidadNull()
            Me(Me.tableSPBilletes.CienCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCienTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.CienTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCienTotalNull()
            Me(Me.tableSPBilletes.CienTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCincuentaCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.CincuentaCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCincuentaCantidadNull()
            Me(Me.tableSPBilletes.CincuentaCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCincuentaTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.CincuentaTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCincuentaTotalNull()
            Me(Me.tableSPBilletes.CincuentaTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVeinteCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.VeinteCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVeinteCantidadNull()
            Me(Me.tableSPBilletes.VeinteCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVeinteTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.VeinteTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVeinteTotalNull()
            Me(Me.tableSPBilletes.VeinteTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiezCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.DiezCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiezCantidadNull()
            Me(Me.tableSPBilletes.DiezCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiezTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.DiezTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiezTotalNull()
            Me(Me.tableSPBilletes.DiezTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCincoCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.CincoCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCincoCantidadNull()
            Me(Me.tableSPBilletes.CincoCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCincoTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.CincoTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCincoTotalNull()
            Me(Me.tableSPBilletes.CincoTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDosCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.DosCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDosCantidadNull()
            Me(Me.tableSPBilletes.DosCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDosTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.DosTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDosTotalNull()
            Me(Me.tableSPBilletes.DosTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnoCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.UnoCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnoCantidadNull()
            Me(Me.tableSPBilletes.UnoCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnoTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes.UnoTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnoTotalNull()
            Me(Me.tableSPBilletes.UnoTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_50CtvCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes._50CtvCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_50CtvCantidadNull()
            Me(Me.tableSPBilletes._50CtvCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_50CtvTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes._50CtvTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_50CtvTotalNull()
            Me(Me.tableSPBilletes._50CtvTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_20CtvCantidadNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes._20CtvCantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_20CtvCantidadNull()
            Me(Me.tableSPBilletes._20CtvCantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_20CtvTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPBilletes._20CtvTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_20CtvTotalNull()
            Me(Me.tableSPBilletes._20CtvTotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SPMedicamentosRecetaRow
        Inherits Global.System.Data.DataRow
        
        Private tableSPMedicamentosReceta As SPMedicamentosRecetaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSPMedicamentosReceta = CType(Me.Table,SPMedicamentosRecetaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMedicamentosReceta.OperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Operacion' de la tabla 'SPMedicamentosReceta' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMedicamentosReceta.OperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSPMedicamentosReceta.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha' de la tabla 'SPMedicamentosReceta' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMedicamentosReceta.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Denominacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMedicamentosReceta.DenominacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Denominacion' de la tabla 'SPMedicamentosReceta' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMedicamentosReceta.DenominacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Presentacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMedicamentosReceta.PresentacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Presentacion' de la tabla 'SPMedicamentosReceta' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMedicamentosReceta.PresentacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPMedicamentosReceta.CantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'SPMedicamentosReceta' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMedicamentosReceta.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnidadMedida() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPMedicamentosReceta.UnidadMedidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UnidadMedida' de la tabla 'SPMedicamentosReceta' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPMedicamentosReceta.UnidadMedidaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
