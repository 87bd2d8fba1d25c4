Partial Public Class AlbaranesCompraDS
	Inherits DataSet
	Implements IMantenimiento
	Implements IReglas

	Partial Public Class Albaranes_CompraRow
		Inherits DataRow

		''' <summary>
		''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code,
		''' so an exception thrown inside one is reported at the caller's line.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property RazonSocial() As String
			Get
				' The Try is needed because a CType from DBNull to String throws
				' InvalidCastException. The catch rethrows it as StrongTypingException and
				' keeps the original as the inner exception, so every guarded column reports a
				' missing value with one exception type.
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.RazonSocialColumn), String)
				Catch e As InvalidCastException
					' The message always names DBNull as the cause, but any
					' InvalidCastException from the cast above ends up here. Check the inner
					' exception when the cause is unclear.
					Throw New StrongTypingException("El valor de la columna 'RazonSocial' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				' Writing through the row indexer raises the table's ColumnChanging and
				' ColumnChanged events and applies the column's constraints. A setter can
				' therefore throw, for example on a read-only column, and an Unchanged row
				' becomes Modified.
				Me(Me.tableAlbaranes_Compra.RazonSocialColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property NombreComercial() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.NombreComercialColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'NombreComercial' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.NombreComercialColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Direccion() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.DireccionColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Direccion' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.DireccionColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property CodPostal() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.CodPostalColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'CodPostal' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.CodPostalColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Poblacion() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.PoblacionColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Poblacion' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.PoblacionColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Provincia() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.ProvinciaColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Provincia' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.ProvinciaColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Pais() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.PaisColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Pais' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.PaisColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property CIF() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.CIFColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'CIF' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.CIFColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Observaciones() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.ObservacionesColumn), String)
				Catch e As InvalidCastException
					' The message is split with & only for line length. Both halves are
					' constants, so the text is the same as an unsplit message.
					Throw New StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'Albaranes_Compra' es DBNu" & _
							"ll.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.ObservacionesColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property TempIDAlbaranCompra() As Integer
			Get
				Try
					' The column is Integer, so a stored 0 and DBNull are different states. A
					' 0 reads back as 0, while DBNull throws. Use IsTempIDAlbaranCompraNull to
					' tell them apart.
					Return CType(Me(Me.tableAlbaranes_Compra.TempIDAlbaranCompraColumn), Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'TempIDAlbaranCompra' de la tabla 'Albaranes_Compra' es " & _
							"DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableAlbaranes_Compra.TempIDAlbaranCompraColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Portes() As Decimal
			Get
				Try
					' A missing freight amount is not read as zero; it throws. Any sum that
					' includes Portes must test IsPortesNull first or catch
					' StrongTypingException.
					Return CType(Me(Me.tableAlbaranes_Compra.PortesColumn), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Portes' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableAlbaranes_Compra.PortesColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property PortesPagados() As Boolean
			Get
				' This getter has no Try, so a DBNull in PortesPagados reaches the caller as a
				' plain InvalidCastException, not StrongTypingException. The row also offers
				' no IsPortesPagadosNull to test it first.
				Return CType(Me(Me.tableAlbaranes_Compra.PortesPagadosColumn), Boolean)
			End Get
			Set(ByVal value As Boolean)
				Me(Me.tableAlbaranes_Compra.PortesPagadosColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property TempNeto() As Decimal
			Get
				Try
					' TempNeto, TempImporteTotal and TempImporteSinPortes follow the same rule
					' as Portes: DBNull throws instead of reading as 0.
					Return CType(Me(Me.tableAlbaranes_Compra.TempNetoColumn), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'TempNeto' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableAlbaranes_Compra.TempNetoColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property TempImporteTotal() As Decimal
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.TempImporteTotalColumn), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'TempImporteTotal' de la tabla 'Albaranes_Compra' es DBN" & _
							"ull.", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableAlbaranes_Compra.TempImporteTotalColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property FormaPagoID() As Integer
			Get
				' There is no Try here either. A DBNull in FormaPagoID surfaces as
				' InvalidCastException, and the row has no null test or clear method for this
				' column.
				Return CType(Me(Me.tableAlbaranes_Compra.FormaPagoIDColumn), Integer)
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableAlbaranes_Compra.FormaPagoIDColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property FacturaCompraID() As Integer
			Get
				Try
					' An unset FacturaCompraID throws here rather than returning 0.
					' IsFacturaCompraIDNull is the way to test it without catching.
					Return CType(Me(Me.tableAlbaranes_Compra.FacturaCompraIDColumn), Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'FacturaCompraID' de la tabla 'Albaranes_Compra' es DBNu" & _
							"ll.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableAlbaranes_Compra.FacturaCompraIDColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Abono() As Boolean
			Get
				' This is the same unguarded cast as PortesPagados. A caller that catches only
				' StrongTypingException will not catch a DBNull in Abono.
				Return CType(Me(Me.tableAlbaranes_Compra.AbonoColumn), Boolean)
			End Get
			Set(ByVal value As Boolean)
				Me(Me.tableAlbaranes_Compra.AbonoColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property CodigoProveedor() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.CodigoProveedorColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'CodigoProveedor' de la tabla 'Albaranes_Compra' es DBNu" & _
							"ll.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.CodigoProveedorColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property ImporteSOLO_LISTADO() As Decimal
			Get
				Try
					' ImporteSOLO_LISTADO follows the same rule as the other amounts: DBNull
					' throws, and there is no fallback to 0.
					Return CType(Me(Me.tableAlbaranes_Compra.ImporteSOLO_LISTADOColumn), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'ImporteSOLO_LISTADO' de la tabla 'Albaranes_Compra' es D" & _
							"BNull.", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableAlbaranes_Compra.ImporteSOLO_LISTADOColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param1() As String
			Get
				Try
					' Param1 to Param10 share one contract: free text, and reading one that
					' holds DBNull throws StrongTypingException.
					Return CType(Me(Me.tableAlbaranes_Compra.Param1Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param1' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param1Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param2() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.Param2Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param2' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param2Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param3() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.Param3Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param3' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param3Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param4() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.Param4Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param4' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param4Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param5() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.Param5Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param5' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param5Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param6() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.Param6Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param6' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param6Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param7() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.Param7Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param7' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param7Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param8() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.Param8Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param8' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param8Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param9() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.Param9Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param9' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param9Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property Param10() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.Param10Column), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'Param10' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.Param10Column) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property TempImporteSinPortes() As Decimal
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.TempImporteSinPortesColumn), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'TempImporteSinPortes' de la tabla 'Albaranes_Compra' es " & _
							"DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableAlbaranes_Compra.TempImporteSinPortesColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property TempObservacionesPreparacion() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.TempObservacionesPreparacionColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'TempObservacionesPreparacion' de la tabla 'Albaranes_Com" & _
							"pra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.TempObservacionesPreparacionColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Property TempFormaPago() As String
			Get
				Try
					Return CType(Me(Me.tableAlbaranes_Compra.TempFormaPagoColumn), String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("El valor de la columna 'TempFormaPago' de la tabla 'Albaranes_Compra' es DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableAlbaranes_Compra.TempFormaPagoColumn) = value
			End Set
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsRazonSocialNull() As Boolean
			' Test this before reading RazonSocial. It returns True in exactly the case where
			' the getter would throw StrongTypingException.
			Return Me.IsNull(Me.tableAlbaranes_Compra.RazonSocialColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetRazonSocialNull()
			' Convert.DBNull is DBNull.Value. After this call the getter throws until a new
			' value is written. The assignment counts as an edit for RowState like any other
			' write, and it can throw if the column does not allow nulls.
			Me(Me.tableAlbaranes_Compra.RazonSocialColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsNombreComercialNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.NombreComercialColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetNombreComercialNull()
			Me(Me.tableAlbaranes_Compra.NombreComercialColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsDireccionNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.DireccionColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetDireccionNull()
			Me(Me.tableAlbaranes_Compra.DireccionColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsCodPostalNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.CodPostalColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetCodPostalNull()
			Me(Me.tableAlbaranes_Compra.CodPostalColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsPoblacionNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.PoblacionColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetPoblacionNull()
			Me(Me.tableAlbaranes_Compra.PoblacionColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsProvinciaNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.ProvinciaColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetProvinciaNull()
			Me(Me.tableAlbaranes_Compra.ProvinciaColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsPaisNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.PaisColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetPaisNull()
			Me(Me.tableAlbaranes_Compra.PaisColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsCIFNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.CIFColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetCIFNull()
			Me(Me.tableAlbaranes_Compra.CIFColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsObservacionesNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.ObservacionesColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetObservacionesNull()
			' After this call, Observaciones throws on read, so display code that expects text
			' has to check IsObservacionesNull.
			Me(Me.tableAlbaranes_Compra.ObservacionesColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsTempIDAlbaranCompraNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.TempIDAlbaranCompraColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetTempIDAlbaranCompraNull()
			Me(Me.tableAlbaranes_Compra.TempIDAlbaranCompraColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsPortesNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.PortesColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetPortesNull()
			Me(Me.tableAlbaranes_Compra.PortesColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsTempNetoNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.TempNetoColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetTempNetoNull()
			Me(Me.tableAlbaranes_Compra.TempNetoColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsTempImporteTotalNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.TempImporteTotalColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetTempImporteTotalNull()
			Me(Me.tableAlbaranes_Compra.TempImporteTotalColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsFacturaCompraIDNull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.FacturaCompraIDColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetFacturaCompraIDNull()
			Me(Me.tableAlbaranes_Compra.FacturaCompraIDColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsCodigoProveedorNull() As Boolean
			' CodigoProveedor is nullable independently of RazonSocial and CIF. A row can
			' carry a name without a supplier code, so test each one separately.
			Return Me.IsNull(Me.tableAlbaranes_Compra.CodigoProveedorColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetCodigoProveedorNull()
			Me(Me.tableAlbaranes_Compra.CodigoProveedorColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsImporteSOLO_LISTADONull() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.ImporteSOLO_LISTADOColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetImporteSOLO_LISTADONull()
			Me(Me.tableAlbaranes_Compra.ImporteSOLO_LISTADOColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsParam1Null() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.Param1Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetParam1Null()
			' Clearing a parameter stores DBNull, not an empty string, so IsParam1Null returns
			' True afterward while an empty string would return False.
			Me(Me.tableAlbaranes_Compra.Param1Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsParam2Null() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.Param2Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetParam2Null()
			Me(Me.tableAlbaranes_Compra.Param2Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsParam3Null() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.Param3Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetParam3Null()
			Me(Me.tableAlbaranes_Compra.Param3Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Function IsParam4Null() As Boolean
			Return Me.IsNull(Me.tableAlbaranes_Compra.Param4Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub SetParam4Null()
			Me(Me.tableAlbaranes_Compra.Param4Column) = System.Convert.DBNull
		End Sub

	End Class

End Class
