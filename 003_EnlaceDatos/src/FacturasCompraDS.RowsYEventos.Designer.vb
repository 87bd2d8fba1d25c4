Option Strict Off
Option Explicit On

Partial Public Class FacturasCompraDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Facturas_CompraRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param7' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param8' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param9' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Param10() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.Param10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Param10' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.Param10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_Compra.TempFormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFormaPago' de la tabla 'Facturas_Compra' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_Compra.TempFormaPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazonSocialNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.RazonSocialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazonSocialNull()
            Me(Me.tableFacturas_Compra.RazonSocialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreComercialNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.NombreComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreComercialNull()
            Me(Me.tableFacturas_Compra.NombreComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.DireccionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDireccionNull()
            Me(Me.tableFacturas_Compra.DireccionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodPostalNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.CodPostalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodPostalNull()
            Me(Me.tableFacturas_Compra.CodPostalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.PoblacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoblacionNull()
            Me(Me.tableFacturas_Compra.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.ProvinciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvinciaNull()
            Me(Me.tableFacturas_Compra.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaisNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.PaisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaisNull()
            Me(Me.tableFacturas_Compra.PaisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIFNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.CIFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIFNull()
            Me(Me.tableFacturas_Compra.CIFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteVariacionFNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.ImporteVariacionFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteVariacionFNull()
            Me(Me.tableFacturas_Compra.ImporteVariacionFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.ObservacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObservacionesNull()
            Me(Me.tableFacturas_Compra.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaseRetencionNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.BaseRetencionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaseRetencionNull()
            Me(Me.tableFacturas_Compra.BaseRetencionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetencionNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.RetencionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetencionNull()
            Me(Me.tableFacturas_Compra.RetencionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempImporteTotalNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.TempImporteTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempImporteTotalNull()
            Me(Me.tableFacturas_Compra.TempImporteTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempImporteNetoNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.TempImporteNetoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempImporteNetoNull()
            Me(Me.tableFacturas_Compra.TempImporteNetoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempPortesNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.TempPortesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempPortesNull()
            Me(Me.tableFacturas_Compra.TempPortesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempIDFacturaCompraNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.TempIDFacturaCompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempIDFacturaCompraNull()
            Me(Me.tableFacturas_Compra.TempIDFacturaCompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempImporteVariacionNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.TempImporteVariacionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempImporteVariacionNull()
            Me(Me.tableFacturas_Compra.TempImporteVariacionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempCuotaNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.TempCuotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempCuotaNull()
            Me(Me.tableFacturas_Compra.TempCuotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteSOLO_LISTADONull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.ImporteSOLO_LISTADOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteSOLO_LISTADONull()
            Me(Me.tableFacturas_Compra.ImporteSOLO_LISTADOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam1Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam1Null()
            Me(Me.tableFacturas_Compra.Param1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam2Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam2Null()
            Me(Me.tableFacturas_Compra.Param2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam3Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam3Null()
            Me(Me.tableFacturas_Compra.Param3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam4Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam4Null()
            Me(Me.tableFacturas_Compra.Param4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam5Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam5Null()
            Me(Me.tableFacturas_Compra.Param5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam6Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam6Null()
            Me(Me.tableFacturas_Compra.Param6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam7Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam7Null()
            Me(Me.tableFacturas_Compra.Param7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam8Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam8Null()
            Me(Me.tableFacturas_Compra.Param8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam9Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam9Null()
            Me(Me.tableFacturas_Compra.Param9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParam10Null() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.Param10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParam10Null()
            Me(Me.tableFacturas_Compra.Param10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_Compra.TempFormaPagoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFormaPagoNull()
            Me(Me.tableFacturas_Compra.TempFormaPagoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetBases_ImponiblesRows() As Bases_ImponiblesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Facturas_Compra_Bases_Imponibles")),Bases_ImponiblesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Bases_ImponiblesRow
        Inherits Global.System.Data.DataRow
        
        Private tableBases_Imponibles As Bases_ImponiblesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBases_Imponibles = CType(Me.Table,Bases_ImponiblesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDBaseImponible() As Integer
            Get
                Return CType(Me(Me.tableBases_Imponibles.IDBaseImponibleColumn),Integer)
            End Get
            Set
                Me(Me.tableBases_Imponibles.IDBaseImponibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FacturaCompraID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.FacturaCompraIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FacturaCompraID' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.FacturaCompraIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVAID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.IVAIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVAID' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.IVAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BaseImponible() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.BaseImponibleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'BaseImponible' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.BaseImponibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecargoEquivalencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RecargoEquivalencia' de la tabla 'Bases_Imponibles' es DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.ImporteIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteIVA' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.ImporteIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImporteRecargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.ImporteRecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ImporteRecargo' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.ImporteRecargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TieneRecargo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.TieneRecargoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TieneRecargo' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.TieneRecargoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBases_Imponibles.TempFechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFecha' de la tabla 'Bases_Imponibles' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBases_Imponibles.TempFechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Facturas_CompraRow() As Facturas_CompraRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Facturas_Compra_Bases_Imponibles")),Facturas_CompraRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Facturas_Compra_Bases_Imponibles"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFacturaCompraIDNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.FacturaCompraIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFacturaCompraIDNull()
            Me(Me.tableBases_Imponibles.FacturaCompraIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVAIDNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.IVAIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVAIDNull()
            Me(Me.tableBases_Imponibles.IVAIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBaseImponibleNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.BaseImponibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBaseImponibleNull()
            Me(Me.tableBases_Imponibles.BaseImponibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableBases_Imponibles.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecargoEquivalenciaNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.RecargoEquivalenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecargoEquivalenciaNull()
            Me(Me.tableBases_Imponibles.RecargoEquivalenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteIVANull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.ImporteIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteIVANull()
            Me(Me.tableBases_Imponibles.ImporteIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteRecargoNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.ImporteRecargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteRecargoNull()
            Me(Me.tableBases_Imponibles.ImporteRecargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTieneRecargoNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.TieneRecargoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTieneRecargoNull()
            Me(Me.tableBases_Imponibles.TieneRecargoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFechaNull() As Boolean
            Return Me.IsNull(Me.tableBases_Imponibles.TempFechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFechaNull()
            Me(Me.tableBases_Imponibles.TempFechaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Facturas_CompraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Facturas_CompraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Facturas_CompraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Facturas_CompraRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Bases_ImponiblesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Bases_ImponiblesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Bases_ImponiblesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Bases_ImponiblesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub Bases_ImponiblesRowChangeEventHandler(ByVal sender As Object, ByVal e As Bases_ImponiblesRowChangeEvent)
    
    Public Delegate Sub Facturas_CompraRowChangeEventHandler(ByVal sender As Object, ByVal e As Facturas_CompraRowChangeEvent)
    
    Public Delegate Sub onEliminacionFacturasExportadasEventHandler(ByVal Codigos As ArrayList)
End Class
