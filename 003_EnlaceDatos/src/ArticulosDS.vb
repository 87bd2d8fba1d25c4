' Adds saving, loading, row event handling and single-value SQL lookups to the typed dataset of
' articles and their barcodes. Both Guardar overloads write inside a TransaccionVALLELOR scope;
' the overload that also takes tariff and stock datasets writes deletes, then modifications, then
' inserts, and after new articles are written it points tariff and stock rows with negative
' ArticuloID at the matching article before writing them. Handlers on the Articulos table fill
' defaults for new rows, uppercase Codigo and refresh the family and supplier display columns. A
' nesting counter shared by QuitarEventos and PonerEventos detaches the two change handlers while
' the dataset edits its own rows, so each QuitarEventos must be paired with a PonerEventos,
' usually in a Finally. The shared functions build SQL text and run it through Comun.
Imports BRANOTRA

Partial Public Class ArticulosDS
    Inherits System.Data.DataSet
    Implements IMantenimiento
    Implements IReglas

#Region " Nuevo Código de Barras "

    ''' <summary>
    ''' Only adds the barcode row to the in-memory table, with surrounding spaces trimmed; it
    ''' reaches the database on the next Actualizar or Guardar. The ID returned is whatever
    ''' IDCodigoBarras the row holds once added, before any database write.
    ''' </summary>
    Public Function NuevoCodigoBarras( _
                        ByVal IDArticulo As Integer, _
                        ByVal CodigoBarras As String _
                        ) As Integer
        Try
            QuitarEventos()
            Dim NuevoCodigoBarrasRow As Codigos_BarrasRow = Me.Codigos_Barras.NewCodigos_BarrasRow()
            NuevoCodigoBarrasRow.ArticuloID = IDArticulo
            NuevoCodigoBarrasRow.CodigoBarras = Trim(CodigoBarras)
            Me.Codigos_Barras.AddCodigos_BarrasRow(NuevoCodigoBarrasRow)
            Return NuevoCodigoBarrasRow.IDCodigoBarras
        Catch ex As System.Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

#End Region

#Region " Guardar "

    Public Function Guardar() As Integer Implements IReglas.Guardar
        Dim NumRegs As Integer
        Try
            ' Complete is reached only when Actualizar returns without throwing.
            Using odbTransaccion As New TransaccionVALLELOR
                NumRegs = Me.Actualizar()
                odbTransaccion.Complete()
            End Using
            Return NumRegs
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The tariff and stock datasets must hold rows for the articles in this dataset, including
    ''' rows whose ArticuloID is the negative TempIDArticulo of an unsaved article.
    ''' </summary>
    Public Function Guardar(ByRef oAlmacen As EstadoAlmacenDS, ByRef oTarifas As TarifasDS) As Integer
        Dim iNumRegs As Integer
        Try
            QuitarEventos()
            Using odbTransaccion As New TransaccionVALLELOR
                ' Deletes go first, tariff rows before article rows, so rows that refer to an
                ' article are written before the article itself.
                iNumRegs += oTarifas.Actualizar(DataViewRowState.Deleted)
                iNumRegs += Me.Actualizar(DataViewRowState.Deleted)
                iNumRegs += oTarifas.Actualizar(DataViewRowState.ModifiedCurrent)
                iNumRegs += Me.Actualizar(DataViewRowState.ModifiedCurrent)
                ' New articles must be written before ActualizaTarifasNuevas and
                ' ActualizaMovimientosNuevos run, because those copy IDArticulo from the article
                ' rows into the dependent rows.
                iNumRegs += Me.Actualizar(DataViewRowState.Added)
                ActualizaTarifasNuevas(oTarifas)
                iNumRegs += oTarifas.Actualizar(DataViewRowState.Added)
                ActualizaMovimientosNuevos(oAlmacen)
                ' Stock rows are written last, all pending states in one call, once every new
                ' article they point to exists.
                iNumRegs += oAlmacen.Actualizar()
                odbTransaccion.Complete()
            End Using
            Return iNumRegs
        Catch ex As System.Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' -1 is not a DataViewRowState member. It means "write every pending change of Articulos and
    ''' Codigos_Barras in one call". Other values write only rows in that state.
    ''' </summary>
    Public Function Actualizar(Optional ByVal TipoRows As DataViewRowState = -1) As Integer
        Dim iNumRegs As Integer
        QuitarEventos()
        Try
            ' -1 writes barcode deletions first, then every article change, then the remaining
            ' barcode changes, so a deleted barcode leaves before its article and an added barcode
            ' is written after its article.
            Select Case TipoRows
                Case -1
                    iNumRegs += taCodigosBarras.Update(Me.Codigos_Barras.Select("", "", DataViewRowState.Deleted))
                    iNumRegs += taArticulos.Update(Me.Articulos)
                    iNumRegs += taCodigosBarras.Update(Me.Codigos_Barras)

                Case DataViewRowState.Added

                    ' Empty codes on new articles are filled in before the insert, so the
                    ' suggested code is stored with the row.
                    SugerenciaCodigos()
                    iNumRegs += taArticulos.Update(Me.Articulos.Select("", "", TipoRows))
                    iNumRegs += taCodigosBarras.Update(Me.Codigos_Barras.Select("", "", TipoRows))

                Case DataViewRowState.Deleted

                    ' Tariff and stock movement rows of each deleted article are removed in the
                    ' database first, and barcodes go before the article row.
                    EliminarMovimientosYTarifas()
                    iNumRegs += taCodigosBarras.Update(Me.Codigos_Barras.Select("", "", TipoRows))
                    iNumRegs += taArticulos.Update(Me.Articulos.Select("", "", TipoRows))

                Case Else

                    ' Any other state, such as ModifiedCurrent, writes barcodes before articles.
                    iNumRegs += taCodigosBarras.Update(Me.Codigos_Barras.Select("", "", TipoRows))
                    iNumRegs += taArticulos.Update(Me.Articulos.Select("", "", TipoRows))

            End Select

            Return iNumRegs

        Catch ex As System.Exception
            Throw ex
        Finally
            ' Runs even when an update throws, so the counter raised by QuitarEventos above is
            ' always lowered again.
            PonerEventos()
        End Try
    End Function

#End Region

#Region " Cargar "

    ''' <summary>
    ''' Clear empties every table in the dataset before Cargar runs, so the result holds only the
    ''' requested IDs.
    ''' </summary>
    Public Function CargarListado(ByVal IDs As ArrayList) As Integer
        Try
            Clear()
            Return Cargar(IDs)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

#Region " Tiene Cambios "

    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios, IReglas.TieneCambios
        Try
            ' GetChanges returns Nothing when a table has no pending changes, so a change in
            ' either table is enough to return True.
            If Not IsNothing(Me.Articulos.GetChanges()) Or Not IsNothing(Me.Codigos_Barras.GetChanges()) Then
                Return True
            Else
                Return False
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

#Region " Propiedades "

#Region " Campos Cabecera "

    ''' <summary>
    ''' Plain pass-through to _CampoCabecera with no checks.
    ''' </summary>
    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal Value As String)
            _CampoCabecera = Value
        End Set
    End Property

#End Region

#End Region

#Region " Funciones Privadas "

    ''' <summary>
    ''' For each article marked deleted, removes its Tarifas and Movimientos_Almacen rows in the
    ''' database with separate statements.
    ''' </summary>
    Private Sub EliminarMovimientosYTarifas()
        Dim vwBorrados As DataView
        Dim iIDArticulo As Integer
        Dim i As Integer

        Try
            'Creamos una vista con los registros borrados
            vwBorrados = New DataView
            vwBorrados.Table = Articulos
            vwBorrados.RowStateFilter = DataViewRowState.Deleted

            For i = 0 To vwBorrados.Count - 1
                ' A deleted row only keeps its Original version, so the ID has to be read from
                ' that version.
                iIDArticulo = CInt(Comun.DameValorSiExiste(vwBorrados(i).Row, Articulos.IDArticuloColumn.ColumnName, DataRowVersion.Original))
                BaseDatos.ConsultaNonQuery("DELETE FROM Tarifas WHERE ArticuloID=" & iIDArticulo, Comun.CadenaConexion)
                BaseDatos.ConsultaNonQuery("DELETE FROM Movimientos_Almacen WHERE ArticuloID=" & iIDArticulo, Comun.CadenaConexion)
            Next
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns False as soon as any of the six line tables has a line that uses the article, and
    ''' True only when all six counts are zero. For example, a single order line with ArticuloID 15
    ''' makes SePuedeEliminar(15) return False without running the other five queries.
    ''' </summary>
    Public Function SePuedeEliminar(ByVal ID As Integer) As Boolean
        Try
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDPedidoLinea) FROM Pedidos_Lineas WHERE ArticuloID=" & ID, Comun.TipoValor.Entero) > 0 Then Return False
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDAlbaranVentaLinea) FROM Albaranes_Venta_Lineas WHERE ArticuloID=" & ID, Comun.TipoValor.Entero) > 0 Then Return False
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDOrdenCompraLinea) FROM Ordenes_Compra_Lineas WHERE ArticuloID=" & ID, Comun.TipoValor.Entero) > 0 Then Return False
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDAlbaranCompraLinea) FROM Albaranes_Compra_Lineas WHERE ArticuloID=" & ID, Comun.TipoValor.Entero) > 0 Then Return False
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDMontajeLinea) FROM Montaje_Lineas WHERE ArticuloID=" & ID, Comun.TipoValor.Entero) > 0 Then Return False
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDTraspasoLinea) FROM Traspasos_Lineas WHERE ArticuloID=" & ID, Comun.TipoValor.Entero) > 0 Then Return False
            Return True
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Gives each new article row non-null starting values, so typed getters on these columns do
    ''' not meet DBNull.
    ''' </summary>
    Private Sub _Articulos_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Articulos.TableNewRow
        Try
            With CType(e.Row, ArticulosRow)
                .Codigo = String.Empty
                .Descripcion = String.Empty
                .Observaciones = String.Empty
                .TempCodFamilia = String.Empty
                .TempCodSubFamilia = String.Empty
                .TempFamilia = String.Empty
                .TempProveedor = String.Empty
                .TempSubFamilia = String.Empty
                ' Keeps the ID the row had when created. ActualizaTarifasNuevas and
                ' ActualizaMovimientosNuevos find the article through this copy, not through
                ' IDArticulo.
                .TempIDArticulo = .IDArticulo
                .TempTarifa = 0
                .TempTarifaConIVA = 0
                .CodigoProveedor = String.Empty
                .Obsoleto = False
                .Param1 = String.Empty
                .Param2 = String.Empty
                .Param3 = String.Empty
                .Param4 = String.Empty
                .Param5 = String.Empty
                .Param6 = String.Empty
                .Param7 = String.Empty
                .Param8 = String.Empty
                .Param9 = String.Empty
                .Param10 = String.Empty
                .Ubicacion1 = String.Empty
                .Ubicacion2 = String.Empty
                .Ubicacion3 = String.Empty
                .Ubicacion4 = String.Empty
                .TempCantidad = 0
                .TempStock = 0
            End With
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Uppercases Codigo after each row change, so "ab1" is stored as "AB1". Handlers are detached
    ''' first, so setting Codigo does not raise this event again.
    ''' </summary>
    Private Sub _Articulos_ArticulosRowChanged(ByVal sender As Object, ByVal e As EnlaceDatos.ArticulosDS.ArticulosRowChangeEvent) Handles _Articulos.ArticulosRowChanged
        Try
            QuitarEventos()
            If Not e.Row.IsCodigoNull Then
                e.Row.Codigo = e.Row.Codigo.ToUpper()
            End If
        Catch ex As System.Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Reads ProposedValue, the value being set, and refreshes the matching Temp display columns.
    ''' Handlers are detached so that writing those columns does not re-enter this handler.
    ''' </summary>
    Private Sub _Articulos_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Articulos.ColumnChanged
        QuitarEventos()
        Try
            Select Case e.Column.ColumnName
                Case Me.Articulos.SubFamiliaIDColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then
                        e.Row(Me.Articulos.TempSubFamiliaColumn.ColumnName) = FamiliasDS.DameDescripcionSubFamilia(CInt(e.ProposedValue))
                        ' The family description comes from two lookups: the subfamily's
                        ' FamiliaID, then that family's description.
                        e.Row(Me.Articulos.TempFamiliaColumn.ColumnName) = FamiliasDS.DameDescripcionFamilia(CInt(FamiliasDS.DameFamiliaID(CInt(e.ProposedValue))))
                    Else
                        ' A null subfamily clears both family and subfamily descriptions.
                        e.Row(Me.Articulos.TempSubFamiliaColumn.ColumnName) = String.Empty
                        e.Row(Me.Articulos.TempFamiliaColumn.ColumnName) = String.Empty
                    End If

                Case Me.Articulos.ProveedorIDColumn.ColumnName

                    If Not IsDBNull(e.ProposedValue) Then
                        e.Row(Me.Articulos.TempProveedorColumn.ColumnName) = ProveedoresDS.DameNombreComercial(CInt(e.ProposedValue))
                    Else
                        e.Row(Me.Articulos.TempProveedorColumn.ColumnName) = String.Empty
                    End If

            End Select

        Catch ex As System.Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Nested calls only raise the counter, and handlers are removed on the first call alone. For
    ''' example, Guardar raises it to 1, the Actualizar it calls raises it to 2, Actualizar's
    ''' PonerEventos lowers it to 1 with handlers still off, and Guardar's PonerEventos lowers it to
    ''' 0 and reattaches them.
    ''' </summary>
    Private Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _Articulos.ArticulosRowChanged, AddressOf _Articulos_ArticulosRowChanged
                RemoveHandler _Articulos.ColumnChanged, AddressOf _Articulos_ColumnChanged
            End If

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Handlers are added back only when the counter returns to exactly 0, so each call must match
    ''' an earlier QuitarEventos.
    ''' </summary>
    Private Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _Articulos.ArticulosRowChanged, AddressOf _Articulos_ArticulosRowChanged
                AddHandler _Articulos.ColumnChanged, AddressOf _Articulos_ColumnChanged
            End If

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Tariff rows with a negative ArticuloID belong to unsaved articles. Each one is matched by
    ''' TempIDArticulo and given that article's IDArticulo, and rows with no match keep their
    ''' negative value.
    ''' </summary>
    Private Sub ActualizaTarifasNuevas(ByVal oTarifas As TarifasDS)
        Dim vwTarifas As DataView
        Dim vwArticulos As DataView
        Dim i As Integer

        Try
            'Creamos Dataviews
            vwTarifas = New DataView
            vwTarifas.Table = oTarifas.Tarifas
            vwTarifas.RowFilter = "ArticuloID < 0"
            vwArticulos = New DataView
            vwArticulos.Table = Articulos
            ' The loop runs backwards because a row whose ArticuloID becomes non-negative drops
            ' out of the filtered view. Going from the end keeps the lower indexes valid: with
            ' three rows, fixing index 2 leaves indexes 0 and 1 unchanged.
            For i = vwTarifas.Count - 1 To 0 Step -1
                ' The view's default row state shows current rows, so deleted articles are never
                ' matched, and only the first match is used.
                vwArticulos.RowFilter = "TempIDArticulo=" & vwTarifas(i)(oTarifas.Tarifas.ArticuloIDColumn.ColumnName)
                If vwArticulos.Count > 0 Then
                    vwTarifas(i)(oTarifas.Tarifas.ArticuloIDColumn.ColumnName) = vwArticulos(0)(Me.Articulos.IDArticuloColumn.ColumnName)
                End If
            Next

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Does the same for stock rows as ActualizaTarifasNuevas does for tariffs, with the same
    ''' backward loop, because fixed rows leave the filtered view.
    ''' </summary>
    Private Sub ActualizaMovimientosNuevos(ByVal oAlmacen As EstadoAlmacenDS)
        Dim vwAlmacen As DataView
        Dim vwArticulos As DataView
        Dim i As Integer

        Try
            'Creamos Dataviews
            vwAlmacen = New DataView
            vwAlmacen.Table = oAlmacen.Estado_Almacen
            vwAlmacen.RowFilter = "ArticuloID < 0"
            vwArticulos = New DataView
            vwArticulos.Table = Articulos
            For i = vwAlmacen.Count - 1 To 0 Step -1
                vwArticulos.RowFilter = "TempIDArticulo=" & vwAlmacen(i)(oAlmacen.Estado_Almacen.ArticuloIDColumn.ColumnName)
                If vwArticulos.Count > 0 Then
                    vwAlmacen(i)(oAlmacen.Estado_Almacen.ArticuloIDColumn.ColumnName) = vwArticulos(0)(Me.Articulos.IDArticuloColumn.ColumnName)
                End If
            Next

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Counts other articles with the same trimmed code, leaving out IDArticulo itself. Single
    ''' quotes are doubled so that they stay inside the SQL literal.
    ''' </summary>
    Public Shared Function ExisteCodigo(ByVal IDArticulo As Integer, ByVal Codigo As String) As Boolean
        Try
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDArticulo) FROM articulos WHERE Codigo='" & Trim(Codigo).Replace("'", "''") & "' AND IDArticulo <> " & IDArticulo, Comun.TipoValor.Entero) > 0 Then
                Return True
            End If
            Return False
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Unlike the overload above, no article is excluded, so any stored article with the code gives
    ''' True.
    ''' </summary>
    Public Shared Function ExisteCodigo(ByVal Codigo As String) As Boolean
        Try
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDArticulo) FROM articulos WHERE Codigo='" & Trim(Codigo).Replace("'", "''") & "'", Comun.TipoValor.Entero) > 0 Then
                Return True
            End If
            Return False
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Checks barcodes across all articles, with the same trimming and quote doubling.
    ''' </summary>
    Public Shared Function ExisteCodigoBarras(ByVal CodigoBarras As String) As Boolean
        Try
            If Comun.ConsultaDevuelveValor("SELECT COUNT(IDCodigoBarras) FROM Codigos_Barras WHERE CodigoBarras='" & Trim(CodigoBarras).Replace("'", "''") & "'", Comun.TipoValor.Entero) > 0 Then
                Return True
            End If
            Return False
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Unlike ExisteCodigo, the code is uppercased before the comparison, and the count itself is
    ''' returned.
    ''' </summary>
    Public Shared Function DameNumCodigosIguales(ByVal IDArticulo As Integer, ByVal Codigo As String) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT COUNT(IDArticulo) FROM articulos WHERE Codigo='" & Trim(Codigo).ToUpper.Replace("'", "''") & "' AND IDArticulo <> " & IDArticulo, Comun.TipoValor.Entero)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameCodigo(ByVal IDArticulo As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT codigo FROM articulos WHERE IDArticulo=" & IDArticulo, Comun.TipoValor.Texto)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameDescripcion(ByVal IDArticulo As Integer) As String
        Try
            Return Comun.ConsultaDevuelveValor("SELECT Descripcion FROM articulos WHERE IDArticulo=" & IDArticulo, Comun.TipoValor.Texto)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns -1 both when no article and when more than one article has the code, so a code
    ''' shared by several articles never resolves to an ID.
    ''' </summary>
    Public Shared Function DameIDArticulo(ByVal Codigo As String) As Integer
        Try
            If DameNumArticulo(Codigo) = 1 Then
                Return Comun.ConsultaDevuelveValor("SELECT IDArticulo FROM articulos WHERE Codigo='" & Trim(Codigo).Replace("'", "''") & "'", Comun.TipoValor.ID)
            Else
                Return -1
            End If
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameSubFamiliaID(ByVal IDArticulo As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT SubFamiliaID FROM articulos WHERE IDArticulo=" & IDArticulo, Comun.TipoValor.ID)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIVAID(ByVal IDArticulo As Integer) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT IVAID FROM articulos WHERE IDArticulo=" & IDArticulo, Comun.TipoValor.ID)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Private Shared Function DameNumArticulo(ByVal Codigo As String) As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT COUNT(IDArticulo) FROM articulos WHERE Codigo='" & Trim(Codigo).Replace("'", "''") & "'", Comun.TipoValor.Entero)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Highest IDArticulo stored in the database; SugerenciaCodigos numbers new codes from here.
    ''' </summary>
    Private Shared Function DameMaxID() As Integer
        Try
            Return Comun.ConsultaDevuelveValor("SELECT MAX(IDArticulo) FROM articulos", Comun.TipoValor.Entero)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Gives new articles with a blank code a suggested one. Settings value 2 uses a sequential
    ''' number, 3 puts ProveedorID before the number, and 4 puts the family code and subfamily code
    ''' before it. Values of 1 or less change nothing, and values above 4 pass the outer check but
    ''' match no inner case.
    ''' </summary>
    Private Sub SugerenciaCodigos()
        Dim iValor As Integer
        Dim iIDInicial As Integer
        Dim i As Integer
        Dim vwArticulos As DataView

        Try
            'Obtenemos el valor
            iValor = Comun.DameSugerenciaCodigo()

            Select Case iValor
                Case Is > 1

                    ' The number is max ID + 1 plus the row's index among all added rows,
                    ' including rows that already have a code. For example, with max ID 120 and
                    ' the second of three new rows blank, value 2 gives "122", and value 3 with
                    ' ProveedorID 7 gives "7122".
                    iIDInicial = DameMaxID() + 1
                    'Recorremos todas los Artículos Nuevos
                    vwArticulos = New DataView
                    vwArticulos.Table = Me.Articulos
                    vwArticulos.RowStateFilter = DataViewRowState.Added
                    For i = 0 To vwArticulos.Count - 1
                        If Trim(vwArticulos(i)(Articulos.CodigoColumn.ColumnName)) = String.Empty Then
                            'Miramos el flag de sugerencia
                            Select Case iValor
                                Case 2
                                    'Secuencial
                                    vwArticulos(i)(Articulos.CodigoColumn.ColumnName) = CStr(iIDInicial + i)
                                Case 3
                                    'Codigo Proveedor, Secuencial
                                    If Not IsDBNull(vwArticulos(i)(Articulos.ProveedorIDColumn.ColumnName)) Then
                                        vwArticulos(i)(Articulos.CodigoColumn.ColumnName) = vwArticulos(i)(Articulos.ProveedorIDColumn.ColumnName).ToString & CStr(iIDInicial + i)
                                    Else
                                        vwArticulos(i)(Articulos.CodigoColumn.ColumnName) = CStr(iIDInicial + i)
                                    End If
                                Case 4
                                    'Codigo Familia, Codigo SubFamilia, Secuencial
                                    vwArticulos(i)(Articulos.CodigoColumn.ColumnName) = _
                                            FamiliasDS.DameCodigoFamilia(CInt(FamiliasDS.DameFamiliaID(CInt(vwArticulos(i)(Articulos.SubFamiliaIDColumn.ColumnName))))) & _
                                            FamiliasDS.DameCodigoSubFamilia(CInt(vwArticulos(i)(Articulos.SubFamiliaIDColumn.ColumnName))) & _
                                            CStr(iIDInicial + i)
                            End Select
                        End If
                    Next
            End Select

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " Funciones Públicas "

    ''' <summary>
    ''' Collects the IDArticulo of each current row in the order the DataView presents them; the
    ''' default view leaves out deleted rows and includes added ones.
    ''' </summary>
    Public Function DameIDsCargados() As ArrayList
        Dim i As Integer
        Dim v As DataView
        Dim arAux As ArrayList

        Try
            'Creamos el dataview
            v = New DataView
            v.Table = Me.Articulos

            'Creamos el object array
            arAux = New ArrayList

            'Recorremos las filas
            For i = 0 To v.Count - 1
                arAux.Add(v(i)(Me.Articulos.IDArticuloColumn.ColumnName))
            Next

            'Asignamos la variable
            Return arAux

        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIDArticulos(ByVal IDSubFamilia As ArrayList) As ArrayList
        Try
            ' The subfamily IDs go into an IN list through Comun.ArrayListToString, so the SQL is
            ' only as valid as that string.
            Return Comun.ConsultaDevuelveVariosValores("SELECT IDArticulo FROM Articulos WHERE SubFamiliaID IN (" & Comun.ArrayListToString(IDSubFamilia) & ")")
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    Public Shared Function DameIDArticuloConCodigoBarras(ByVal CodigoBarras As String) As ArrayList
        Try
            ' Joins articles to barcodes, so every article that carries the barcode is returned,
            ' not just the first.
            Return Comun.ConsultaDevuelveVariosValores("SELECT IDArticulo FROM articulos, Codigos_Barras WHERE IDArticulo=ArticuloID AND CodigoBarras='" & Trim(CodigoBarras).Replace("'", "''") & "'")
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

End Class
