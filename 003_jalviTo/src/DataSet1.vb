' Gives typed read and write access to the fields of one SPFacturaAduana row in the DataSet, plus
' a test-and-clear pair of methods for many other columns. Every property reads the field through
' the DataRow indexer, keyed by a column object of the row's table, and converts it with CType.
' When the field holds DBNull, that conversion fails with InvalidCastException. The getter
' rethrows it as a StrongTypingException whose Spanish message names the column and the table.
' Writes go straight into the same indexer, so the DataRow's own type checks and change tracking
' apply. A caller that may meet an empty field should call the matching IsXNull method before
' reading, and clear a field with SetXNull rather than through a typed setter.
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    Partial Public Class SPFacturaAduanaRow
        Inherits DataRow

        ''' <summary>
        ''' Decimal amount kept in the ImporteDos column. A row holding 150.25 returns 150.25. A row
        ''' whose field was set to DBNull cannot be cast to Decimal, so the read throws instead of
        ''' returning zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteDos() As Decimal
            Get
                Try 
                    ' Me(column) is the DataRow indexer. It returns the current field value as
                    ' Object, so CType must unbox it to Decimal, and that fails on DBNull.
                    Return CType(Me(Me.tableSPFacturaAduana.ImporteDosColumn),Decimal)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is translated here, and the original exception is
                    ' kept as the inner exception. Other exceptions from the indexer pass through
                    ' unchanged. The message says that the value of column 'ImporteDos' in table
                    ' 'SPFacturaAduana' is DBNull.
                    Throw New StrongTypingException("El valor de la columna 'ImporteDos' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the boxed Decimal into the row. The DataRow checks the value against the
                ' column's data type, and an attached row whose state was Unchanged becomes
                ' Modified.
                Me(Me.tableSPFacturaAduana.ImporteDosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read pattern as ImporteDos, for the ImporteTres column. A DBNull field raises
        ''' StrongTypingException on read, and a stored value such as 0 is returned as 0, not as a
        ''' null marker.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteTres() As Decimal
            Get
                Try 
                    ' The cast unboxes the Object from the indexer. A field holding DBNull makes
                    ' it throw InvalidCastException.
                    Return CType(Me(Me.tableSPFacturaAduana.ImporteTresColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'ImporteTres' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Decimal can never store DBNull, so this setter cannot be used to clear
                ' the field.
                Me(Me.tableSPFacturaAduana.ImporteTresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ImporteCuatro. Its behaviour on DBNull and on write matches the
        ''' ImporteDos and ImporteTres properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ImporteCuatro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ImporteCuatroColumn),Decimal)
                Catch e As InvalidCastException
                    ' The message text differs from its siblings only by the column name, so a
                    ' stack trace shows which field was empty.
                    Throw New StrongTypingException("El valor de la columna 'ImporteCuatro' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ImporteCuatroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Remesa is read and written as a Decimal, like the amount columns above. A DBNull field
        ''' throws StrongTypingException rather than returning a default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Remesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.RemesaColumn),Decimal)
                Catch e As InvalidCastException
                    ' Rethrown with the Remesa column named, so a caller can tell this failure
                    ' apart from failures on the amount columns.
                    Throw New StrongTypingException("El valor de la columna 'Remesa' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.RemesaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text accessor for GMasterGHouse. Under Visual Basic conversion rules, CType of DBNull to
        ''' String also throws InvalidCastException, so the same Catch covers text columns. An empty
        ''' string is a real value and is returned as it is.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GMasterGHouse() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.GMasterGHouseColumn),String)
                Catch e As InvalidCastException
                    ' A text column that holds DBNull throws here just as a Decimal column does. A
                    ' caller must not assume that a missing value reads back as an empty string.
                    Throw New StrongTypingException("El valor de la columna 'GMasterGHouse' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given. The DataRow applies the column's own checks, such
                ' as its data type, when the value is assigned.
                Me(Me.tableSPFacturaAduana.GMasterGHouseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ClienteImporteUno. It follows the same cast-then-translate pattern,
        ''' so a field left as DBNull by the data source throws on read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClienteImporteUno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ClienteImporteUnoColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'ClienteImporteUno' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning, for example, 1200.50 stores that boxed Decimal in the row. It marks
                ' an attached unchanged row as Modified.
                Me(Me.tableSPFacturaAduana.ClienteImporteUnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ClienteImporteDos. It reads through the table's column object, so
        ''' it does not depend on the column's position in the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClienteImporteDos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ClienteImporteDosColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'ClienteImporteDos' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ClienteImporteDosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ClienteImporteTres. It has the same DBNull behaviour: a
        ''' StrongTypingException, with the InvalidCastException as its inner exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClienteImporteTres() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ClienteImporteTresColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'ClienteImporteTres' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ClienteImporteTresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ClienteImporteCuatro. Reading and writing work as in the other
        ''' Cliente amount properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClienteImporteCuatro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.ClienteImporteCuatroColumn),Decimal)
                Catch e As InvalidCastException
                    ' The message is split into two literals joined with &. The resulting text has
                    ' the same form as the other messages: the value of column
                    ' 'ClienteImporteCuatro' in table 'SPFacturaAduana' is DBNull.
                    Throw New StrongTypingException("El valor de la columna 'ClienteImporteCuatro' de la tabla 'SPFacturaAduana' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.ClienteImporteCuatroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text accessor for FacturaUno. A DBNull field throws StrongTypingException, so a caller
        ''' has to handle that exception when the field may be empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FacturaUno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.FacturaUnoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'FacturaUno' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the string into the FacturaUno field of this row only. Other rows in the
                ' table are not touched.
                Me(Me.tableSPFacturaAduana.FacturaUnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text accessor for FacturaDos. It uses the same CType conversion and the same translation
        ''' of DBNull into StrongTypingException as FacturaUno.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FacturaDos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.FacturaDosColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'FacturaDos' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.FacturaDosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text accessor for FacturaTres. The getter and setter follow the FacturaUno pattern, with
        ''' only the column object and the message changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FacturaTres() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.FacturaTresColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'FacturaTres' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.FacturaTresColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text accessor for FacturaCuatro, the last typed property in the class. It has the same
        ''' read and write behaviour as the other Factura columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FacturaCuatro() As String
            Get
                Try 
                    Return CType(Me(Me.tableSPFacturaAduana.FacturaCuatroColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'FacturaCuatro' de la tabla 'SPFacturaAduana' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSPFacturaAduana.FacturaCuatroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull returns True only when the field holds DBNull. An empty string or a zero
        ''' counts as a value. Test this before reading a typed accessor, because a typed accessor
        ''' throws on DBNull instead of returning a default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSerieNull() As Boolean
            ' Passing the DataColumn object rather than a column name avoids a lookup by name on
            ' each call.
            Return Me.IsNull(Me.tableSPFacturaAduana.SerieColumn)
        End Function

        ''' <summary>
        ''' Clears the Serie field. System.Convert.DBNull is the same object as DBNull.Value, so
        ''' IsSerieNull returns True afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSerieNull()
            ' Storing DBNull goes through the same indexer as a typed write, so it also marks an
            ' attached unchanged row as Modified.
            Me(Me.tableSPFacturaAduana.SerieColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Folio field holds DBNull. This is the only check that separates an empty
        ''' field from a stored value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFolioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.FolioColumn)
        End Function

        ''' <summary>
        ''' Sets Folio to DBNull. Calling it twice in a row leaves the field as DBNull, with nothing
        ''' else changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFolioNull()
            Me(Me.tableSPFacturaAduana.FolioColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests SerieCertificado for DBNull with the same IsNull call used by every test method in
        ''' this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSerieCertificadoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.SerieCertificadoColumn)
        End Function

        ''' <summary>
        ''' Clears SerieCertificado. A later typed read of that column would then need
        ''' IsSerieCertificadoNull to avoid an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSerieCertificadoNull()
            Me(Me.tableSPFacturaAduana.SerieCertificadoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only for DBNull in CadenaOriginal. A string of zero length is reported as not null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCadenaOriginalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CadenaOriginalColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCadenaOriginalNull()
            Me(Me.tableSPFacturaAduana.CadenaOriginalColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same DBNull test for CadenaOriginalTFD. This column is separate from CadenaOriginal, so
        ''' each one must be checked on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCadenaOriginalTFDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CadenaOriginalTFDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCadenaOriginalTFDNull()
            Me(Me.tableSPFacturaAduana.CadenaOriginalTFDColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests SelloDigital for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSelloDigitalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.SelloDigitalColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSelloDigitalNull()
            Me(Me.tableSPFacturaAduana.SelloDigitalColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests ImporteDescuento. A discount stored as 0 returns False here, because only DBNull
        ''' counts as null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImporteDescuentoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in ImporteDescuento. An absent discount is then told apart from a stored
        ''' zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteDescuentoNull()
            Me(Me.tableSPFacturaAduana.ImporteDescuentoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for SubTotalConDescuento. A stored 0 returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSubTotalConDescuentoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.SubTotalConDescuentoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSubTotalConDescuentoNull()
            Me(Me.tableSPFacturaAduana.SubTotalConDescuentoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for the Total column. A total of 0 is a value and returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.TotalColumn)
        End Function

        ''' <summary>
        ''' Clears Total to DBNull. Afterwards only IsTotalNull, not a typed read, can safely
        ''' inspect the field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotalNull()
            Me(Me.tableSPFacturaAduana.TotalColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for DatosEnvio.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDatosEnvioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.DatosEnvioColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDatosEnvioNull()
            Me(Me.tableSPFacturaAduana.DatosEnvioColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for the Importe column, which is a separate field from the ImporteDos,
        ''' ImporteTres and ImporteCuatro properties above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImporteColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteNull()
            Me(Me.tableSPFacturaAduana.ImporteColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for IEPSDetalle.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIEPSDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.IEPSDetalleColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIEPSDetalleNull()
            Me(Me.tableSPFacturaAduana.IEPSDetalleColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Tara.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTaraNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.TaraColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTaraNull()
            Me(Me.tableSPFacturaAduana.TaraColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for SubTotalSinDescuentoDetalle. It is a different column from
        ''' SubTotalConDescuentoDetalle.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSubTotalSinDescuentoDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.SubTotalSinDescuentoDetalleColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSubTotalSinDescuentoDetalleNull()
            Me(Me.tableSPFacturaAduana.SubTotalSinDescuentoDetalleColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for SubTotalConDescuentoDetalle.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSubTotalConDescuentoDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.SubTotalConDescuentoDetalleColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSubTotalConDescuentoDetalleNull()
            Me(Me.tableSPFacturaAduana.SubTotalConDescuentoDetalleColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for TotalDetalle. It is independent of the Total column tested above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotalDetalleNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.TotalDetalleColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotalDetalleNull()
            Me(Me.tableSPFacturaAduana.TotalDetalleColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ClienteNombre.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsClienteNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ClienteNombreColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetClienteNombreNull()
            Me(Me.tableSPFacturaAduana.ClienteNombreColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for DireccionCliente.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDireccionClienteNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.DireccionClienteColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDireccionClienteNull()
            Me(Me.tableSPFacturaAduana.DireccionClienteColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for EmisorNombre.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmisorNombreNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.EmisorNombreColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmisorNombreNull()
            Me(Me.tableSPFacturaAduana.EmisorNombreColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDireccionEmisorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.DireccionEmisorColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDireccionEmisorNull()
            Me(Me.tableSPFacturaAduana.DireccionEmisorColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for EmisorTelefonos.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmisorTelefonosNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.EmisorTelefonosColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmisorTelefonosNull()
            Me(Me.tableSPFacturaAduana.EmisorTelefonosColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Emisoremail. The method name keeps the column's mixed casing exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmisoremailNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.EmisoremailColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmisoremailNull()
            Me(Me.tableSPFacturaAduana.EmisoremailColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for EmisorPaginaWeb.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmisorPaginaWebNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.EmisorPaginaWebColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmisorPaginaWebNull()
            Me(Me.tableSPFacturaAduana.EmisorPaginaWebColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ObservacionesProducto.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObservacionesProductoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ObservacionesProductoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetObservacionesProductoNull()
            Me(Me.tableSPFacturaAduana.ObservacionesProductoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUnidadMedidaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.UnidadMedidaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUnidadMedidaNull()
            Me(Me.tableSPFacturaAduana.UnidadMedidaColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Logotipo. It checks only for DBNull and does not inspect the stored
        ''' content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLogotipoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.LogotipoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLogotipoNull()
            Me(Me.tableSPFacturaAduana.LogotipoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for TotalLetras, which is independent of the numeric Total column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTotalLetrasNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.TotalLetrasColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTotalLetrasNull()
            Me(Me.tableSPFacturaAduana.TotalLetrasColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ExpedicionDireccion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpedicionDireccionNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ExpedicionDireccionColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpedicionDireccionNull()
            Me(Me.tableSPFacturaAduana.ExpedicionDireccionColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLeyendaNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.LeyendaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLeyendaNull()
            Me(Me.tableSPFacturaAduana.LeyendaColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for RetencionIVA. A retention stored as 0 returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRetencionIVANull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.RetencionIVAColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRetencionIVANull()
            Me(Me.tableSPFacturaAduana.RetencionIVAColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for RetencionISR. Like RetencionIVA, a stored zero is a value, not null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRetencionISRNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.RetencionISRColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRetencionISRNull()
            Me(Me.tableSPFacturaAduana.RetencionISRColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ImporteIEPS. It is a separate column from IEPSDetalle.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteIEPSNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImporteIEPSColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteIEPSNull()
            Me(Me.tableSPFacturaAduana.ImporteIEPSColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ImporteIMCD.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteIMCDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImporteIMCDColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteIMCDNull()
            Me(Me.tableSPFacturaAduana.ImporteIMCDColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for ImporteISSH.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsImporteISSHNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ImporteISSHColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetImporteISSHNull()
            Me(Me.tableSPFacturaAduana.ImporteISSHColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Identificador.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdentificadorNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.IdentificadorColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdentificadorNull()
            Me(Me.tableSPFacturaAduana.IdentificadorColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.ModeloColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetModeloNull()
            Me(Me.tableSPFacturaAduana.ModeloColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Municipio.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMunicipioNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.MunicipioColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMunicipioNull()
            Me(Me.tableSPFacturaAduana.MunicipioColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLocalidadNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.LocalidadColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLocalidadNull()
            Me(Me.tableSPFacturaAduana.LocalidadColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for Estado.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.EstadoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEstadoNull()
            Me(Me.tableSPFacturaAduana.EstadoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for FormaPago.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.FormaPagoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFormaPagoNull()
            Me(Me.tableSPFacturaAduana.FormaPagoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for MetodoPago.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMetodoPagoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.MetodoPagoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMetodoPagoNull()
            Me(Me.tableSPFacturaAduana.MetodoPagoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for FechaSAT.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaSATNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.FechaSATColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaSATNull()
            Me(Me.tableSPFacturaAduana.FechaSATColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for UUID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUUIDNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.UUIDColumn)
        End Function

        ''' <summary>
        ''' Clears UUID to DBNull through the same indexer write used by the other Set methods.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUUIDNull()
            Me(Me.tableSPFacturaAduana.UUIDColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSelloSATNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.SelloSATColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSelloSATNull()
            Me(Me.tableSPFacturaAduana.SelloSATColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for noCertificadoSAT. The lowercase start of the column name is kept in the
        ''' method name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnoCertificadoSATNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.noCertificadoSATColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnoCertificadoSATNull()
            Me(Me.tableSPFacturaAduana.noCertificadoSATColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for FechaTimbrado.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFechaTimbradoNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.FechaTimbradoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFechaTimbradoNull()
            Me(Me.tableSPFacturaAduana.FechaTimbradoColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for CodigoBarras. Like every test method here, it returns True only when the
        ''' field holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCodigoBarrasNull() As Boolean
            Return Me.IsNull(Me.tableSPFacturaAduana.CodigoBarrasColumn)
        End Function

    End Class

End Class
