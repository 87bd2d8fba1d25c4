' Keeps the list of maintenance columns for three record types in Columnas_Mantenimiento, where
' TipoParametrizableID 1, 2 and 3 are paired with ArticulosDS, ClientesDS and ProveedoresDS. The
' list is loaded and saved through one table adapter, takes display captions from those data sets,
' and holds a per-type Num sequence that sets column order. A call counter turns the RowChanged
' handler on and off. That handler keeps at most one non-empty Orden per type, and the counter
' stops it from running during Fill or during this class's own bulk edits. The expected order of
' use is Initialized, then Cargar, then any in-memory edits, then Actualizar to write them back.
Imports System.Data.SqlClient

Partial Public Class ColumnasMantenimientoDS

   ''' <summary>
   ''' Created in Initialized and shared by Cargar and Actualizar, so both need initialization to
   ''' have run first.
   ''' </summary>
   Private taColumnas As ColumnasMantenimientoDSTableAdapters.Columnas_MantenimientoTableAdapter
   ''' <summary>
   ''' Refers to the same table as Columnas_Mantenimiento, declared WithEvents so the Handles
   ''' clauses work and RowChanged can be detached and reattached at run time.
   ''' </summary>
   Private WithEvents _Columnas As Columnas_MantenimientoDataTable
   ''' <summary>
   ''' Holds the number of QuitarEventos calls not yet matched by PonerEventos; the RowChanged
   ''' handler is attached only while this is 0.
   ''' </summary>
   Private iEventos As Integer = 0

#Region " Cargar "

   Private Sub ColumnasMantenimientoDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
      _Columnas = Columnas_Mantenimiento

      taColumnas = New ColumnasMantenimientoDSTableAdapters.Columnas_MantenimientoTableAdapter
      taColumnas.Connection.ConnectionString = Comun.CadenaConexion
   End Sub

   Function Cargar() As Integer
      Try
         ' Detaching during Fill keeps rows loaded from the database from running the Orden rule.
         QuitarEventos()
         taColumnas.Fill(Columnas_Mantenimiento)

         Return Columnas_Mantenimiento.Count
      Catch ex As Exception
         Throw ex
      Finally
         ' Runs even when Fill throws, so the counter stays balanced and the handler comes back.
         PonerEventos()
      End Try
   End Function

   Sub QuitarEventos()
      Try
         ' Only the outermost call detaches. For example, Cargar takes the counter from 0 to 1 and
         ' removes the handler; a nested call goes from 1 to 2 and does nothing; the matching
         ' PonerEventos calls then step it back down.
         iEventos += 1
         If iEventos = 1 Then
            RemoveHandler _Columnas.Columnas_MantenimientoRowChanged, AddressOf _Columnas_Columnas_MantenimientoRowChanged
         End If
      Catch ex As Exception
         Throw ex
      End Try
   End Sub

   Sub PonerEventos()
      Try
         ' Each call must pair with an earlier QuitarEventos; the handler is added again only when
         ' the count returns to exactly 0.
         iEventos -= 1
         If iEventos = 0 Then
            AddHandler _Columnas.Columnas_MantenimientoRowChanged, AddressOf _Columnas_Columnas_MantenimientoRowChanged
         End If
      Catch ex As Exception
         Throw ex
      End Try
   End Sub

   ''' <summary>
   ''' For each type, reads the saved column names from the database in Num order. It copies the
   ''' caption of the same-named column in a fresh Articulos, Clientes or Proveedores table onto
   ''' TempCaption of the first in-memory row that matches. Names with no in-memory row, or unknown
   ''' to the target table, are skipped.
   ''' </summary>
   Sub CargaNombresCaption()
      Try
         Dim dsArti As New ArticulosDS
         ' The names come from the database rather than from memory, so rows added but not yet
         ' saved get no caption here.
         Dim listColumnas As ArrayList = DameColumnasMantenimiento(1)
         For i As Integer = 0 To listColumnas.Count - 1
            Dim filasColumnas() As DataRow = Columnas_Mantenimiento.Select("TipoParametrizableID=1 AND Columna='" & listColumnas.Item(i) & "'")
            If filasColumnas.Length > 0 Then
               ' Columns.Item returns Nothing for an unknown name, which this check guards against
               ' before reading Caption.
               If Not IsNothing(dsArti.Articulos.Columns.Item(listColumnas.Item(i))) Then
                  CType(filasColumnas(0), Columnas_MantenimientoRow).TempCaption = dsArti.Articulos.Columns.Item(listColumnas.Item(i)).Caption
               End If
            End If
         Next

         Dim dsClie As New ClientesDS
         listColumnas = DameColumnasMantenimiento(2)
         For i As Integer = 0 To listColumnas.Count - 1
            Dim filasColumnas() As DataRow = Columnas_Mantenimiento.Select("TipoParametrizableID=2 AND Columna='" & listColumnas.Item(i) & "'")
            If filasColumnas.Length > 0 Then
               If Not IsNothing(dsClie.Clientes.Columns.Item(listColumnas.Item(i))) Then
                  CType(filasColumnas(0), Columnas_MantenimientoRow).TempCaption = dsClie.Clientes.Columns.Item(listColumnas.Item(i)).Caption
               End If
            End If
         Next

         Dim dsProv As New ProveedoresDS
         listColumnas = DameColumnasMantenimiento(3)
         For i As Integer = 0 To listColumnas.Count - 1
            Dim filasColumnas() As DataRow = Columnas_Mantenimiento.Select("TipoParametrizableID=3 AND Columna='" & listColumnas.Item(i) & "'")
            If filasColumnas.Length > 0 Then
               If Not IsNothing(dsProv.Proveedores.Columns.Item(listColumnas.Item(i))) Then
                  CType(filasColumnas(0), Columnas_MantenimientoRow).TempCaption = dsProv.Proveedores.Columns.Item(listColumnas.Item(i)).Caption
               End If
            End If
         Next

      Catch ex As Exception
         Throw ex
      End Try
   End Sub

   Sub Actualizar()
      Try
         ' Sends the table's pending inserts, updates and deletes to the database according to
         ' each row's RowState.
         taColumnas.Update(Columnas_Mantenimiento)
      Catch ex As Exception
         Throw ex
      End Try
   End Sub

   ''' <summary>
   ''' Sets defaults as soon as NewColumnas_MantenimientoRow creates a row, so callers such as Nuevo
   ''' and CreaColumnasRestantes only override the fields they care about.
   ''' </summary>
   Private Sub _Columnas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Columnas.TableNewRow
      Try
         QuitarEventos()

         With CType(e.Row, Columnas_MantenimientoRow)
            .Columna = String.Empty
            .Num = 0
            .Orden = String.Empty
            .TempCaption = String.Empty
         End With
      Catch ex As Exception
         Throw ex
      Finally
         PonerEventos()
      End Try
   End Sub

   ''' <summary>
   ''' Keeps at most one non-empty Orden per type. For example, if row 5 of type 2 has Orden set and
   ''' the user then sets Orden on row 7 of the same type, row 5's Orden is cleared. Events are
   ''' detached so those clearing edits do not re-enter this handler.
   ''' </summary>
   Private Sub _Columnas_Columnas_MantenimientoRowChanged(ByVal sender As Object, ByVal e As ColumnasMantenimientoDS.Columnas_MantenimientoRowChangeEvent) Handles _Columnas.Columnas_MantenimientoRowChanged
      Try
         QuitarEventos()

         ' Only edits to existing rows count; adds, deletes and commits are ignored.
         If e.Action = DataRowAction.Change Then
            If Not e.Row.IsOrdenNull AndAlso Not e.Row.Orden = String.Empty Then
               Dim row As Columnas_MantenimientoRow
               ' ISNULL(Orden,'') treats null and empty as the same, and the edited row is
               ' excluded by its ID.
               For Each row In Columnas_Mantenimiento.Select("ISNULL(Orden,'')<>'' AND TipoParametrizableID=" & e.Row.TipoParametrizableID & " AND IDColumnaMantenimiento <> " & e.Row.IDColumnaMantenimiento)
                  row.Orden = String.Empty
               Next
            End If
         End If


      Catch ex As Exception
         Throw ex
      Finally
         PonerEventos()
      End Try
   End Sub


#End Region

   ''' <summary>
   ''' Builds a row for the given type and column and gives it the next Num for that type. It takes
   ''' TempCaption from the target data set after that set loads its maintenance columns, adds the
   ''' row, and returns the row's IDColumnaMantenimiento. With an IDTipo other than 1 to 3,
   ''' TempCaption keeps its empty default.
   ''' </summary>
   Public Function Nuevo(ByVal IDTipo As Integer, ByVal Columna As String) As Integer
      Try
         Dim row As Columnas_MantenimientoRow = Columnas_Mantenimiento.NewColumnas_MantenimientoRow

         row.TipoParametrizableID = IDTipo
         row.Columna = Columna
         ' Computed before the row is added, so the new row is not counted in its own number.
         row.Num = DameNumSiguiente(IDTipo)

         Select Case IDTipo
            Case 1
               Dim DsArti As New ArticulosDS
               With DsArti
                  .CargaColumnasMantenimiento()
                  If Not IsNothing(.Articulos.Columns.Item(Columna)) Then
                     row.TempCaption = .Articulos.Columns.Item(Columna).Caption
                  End If
               End With
            Case 2
               Dim DsClie As New ClientesDS
               With DsClie
                  .CargarColumnasMantenimiento()
                  If Not IsNothing(.Clientes.Columns.Item(Columna)) Then
                     row.TempCaption = .Clientes.Columns.Item(Columna).Caption
                  End If
               End With
            Case 3
               Dim DsProv As New ProveedoresDS
               With DsProv
                  .CargarColumnasMantenimiento()
                  If Not IsNothing(.Proveedores.Columns.Item(Columna)) Then
                     row.TempCaption = .Proveedores.Columns.Item(Columna).Caption
                  End If
               End With
         End Select

         Columnas_Mantenimiento.AddColumnas_MantenimientoRow(row)

         Nuevo = row.IDColumnaMantenimiento
      Catch ex As Exception
         Throw ex
      End Try
   End Function

   ''' <summary>
   ''' Returns the highest Num of the type plus one; for Nums 1, 2 and 4 it returns 5. A type with
   ''' no rows, or whose first sorted row has a null Num, gives 1.
   ''' </summary>
   Private Function DameNumSiguiente(ByVal IDTipo As Integer) As Integer
      Try
         Dim rows() As DataRow = Columnas_Mantenimiento.Select("TipoParametrizableID=" & IDTipo, "Num DESC")
         If rows.Length > 0 Then
            Dim row As Columnas_MantenimientoRow = CType(rows(0), Columnas_MantenimientoRow)
            If Not row.IsNumNull Then
               Return row.Num + 1
            End If
         End If
         Return 1
      Catch ex As Exception
         Throw ex
      End Try
   End Function

   ''' <summary>
   ''' Reads the database rather than the in-memory table, ordered by Num.
   ''' </summary>
   Shared Function DameColumnasMantenimiento(ByVal IDTipo As Integer) As ArrayList
      Try
         Return Comun.ConsultaDevuelveVariosValores("SELECT Columna FROM Columnas_Mantenimiento WHERE TipoParametrizableID=" & IDTipo & " ORDER BY Num ASC")
      Catch ex As Exception
         Throw ex
      End Try
   End Function

   Shared Function DameColumnaOrden(ByVal IDTipo As Integer) As String
      Try
         ' Returns the first column, by Num, that has a non-empty Orden for the type, read as
         ' text.
         Return Comun.ConsultaDevuelveValor("SELECT TOP 1 Columna FROM Columnas_Mantenimiento WHERE ISNULL(Orden,'')<>'' AND TipoParametrizableID=" & IDTipo & " ORDER BY Num Asc", Comun.TipoValor.Texto)
      Catch ex As Exception
         Throw ex
      End Try
   End Function
   Shared Function DameOrdenColumna(ByVal IDTipo As Integer, ByVal Columna As String) As String
      Try
         ' Single quotes in the column name are doubled so the name stays inside the SQL string
         ' literal.
         Return Comun.ConsultaDevuelveValor("SELECT Orden FROM Columnas_Mantenimiento WHERE Columna='" & Replace(Columna, "'", "''") & "' AND TipoParametrizableID=" & IDTipo, Comun.TipoValor.Texto)
      Catch ex As Exception
         Throw ex
      End Try
   End Function

#Region " ACCIONES "

   ''' <summary>
   ''' Renumbers the type's rows as 1..n in their current Num order, closing gaps; for example, Nums
   ''' 2, 5 and 9 become 1, 2 and 3. Events are detached during the edits.
   ''' </summary>
   Sub ReordenaColumnas(ByVal IDTipo As Integer)
      Try
         QuitarEventos()
         Dim rows() As Columnas_MantenimientoRow = Columnas_Mantenimiento.Select("TipoParametrizableID=" & IDTipo, "Num ASC")
         Dim i As Integer
         For i = 0 To rows.Length - 1
            rows(i).Num = i + 1
         Next

      Catch ex As Exception
         Throw ex
      Finally
         PonerEventos()
      End Try
   End Sub


   ''' <summary>
   ''' Swaps the row with its neighbour one place up. For example, a row with Num 3 becomes 2 and
   ''' the row at 2 becomes 3. A row already at Num 1 is left as it is, and if no row holds Num-1
   ''' the row is still moved up by one.
   ''' </summary>
   Sub ColumnaUp(ByVal IDTipo As Integer, ByVal IDColumnaMantenimiento As Integer)
      Try
         If Columnas_Mantenimiento.FindByIDColumnaMantenimiento(IDColumnaMantenimiento).Num > 1 Then
            Dim rows() As Columnas_MantenimientoRow = Columnas_Mantenimiento.Select("TipoParametrizableID=" & IDTipo & " AND Num = " & Columnas_Mantenimiento.FindByIDColumnaMantenimiento(IDColumnaMantenimiento).Num - 1)
            If rows.Length > 0 Then
               rows(0).Num = rows(0).Num + 1
            End If
            Dim filaActual As Columnas_MantenimientoRow = Columnas_Mantenimiento.FindByIDColumnaMantenimiento(IDColumnaMantenimiento)
            filaActual.Num = filaActual.Num - 1
         End If

      Catch ex As Exception
         Throw ex
      End Try
   End Sub

   ''' <summary>
   ''' Swaps with the row at Num+1 only when such a row exists; otherwise nothing changes, so the
   ''' last row stays last.
   ''' </summary>
   Sub ColumnaDown(ByVal IDTipo As Integer, ByVal IDColumnaMantenimiento As Integer)
      Try

         Dim rows() As Columnas_MantenimientoRow = Columnas_Mantenimiento.Select("TipoParametrizableID=" & IDTipo & " AND Num = " & Columnas_Mantenimiento.FindByIDColumnaMantenimiento(IDColumnaMantenimiento).Num + 1)
         If rows.Length > 0 Then
            rows(0).Num = rows(0).Num - 1
            Dim filaActual As Columnas_MantenimientoRow = Columnas_Mantenimiento.FindByIDColumnaMantenimiento(IDColumnaMantenimiento)
            filaActual.Num = filaActual.Num + 1
         End If

      Catch ex As Exception
         Throw ex
      End Try
   End Sub

#End Region

   ''' <summary>
   ''' Appends a row for each column of the type's maintenance table that is allowed by
   ''' DameColumnasPosiblesFMantenimiento and is not already in ColumnasActuales. New rows are
   ''' numbered in sequence after the current maximum.
   ''' </summary>
   Public Sub CreaColumnasRestantes(ByVal IDTipo As Integer, ByVal ColumnasActuales As ArrayList)
      Try
         Dim DtS As IMantenimiento
         Dim ColumnasPosibles As ArrayList
         Select Case IDTipo
            Case 1
               DtS = New ArticulosDS
               ColumnasPosibles = ArticulosDS.DameColumnasPosiblesFMantenimiento
               CType(DtS, ArticulosDS).CargaColumnasMantenimiento()
            Case 2
               DtS = New ClientesDS
               ColumnasPosibles = ClientesDS.DameColumnasPosiblesFMantenimiento
               CType(DtS, ClientesDS).CargarColumnasMantenimiento()
            Case 3
               DtS = New ProveedoresDS
               ColumnasPosibles = ProveedoresDS.DameColumnasPosiblesFMantenimiento
               CType(DtS, ProveedoresDS).CargarColumnasMantenimiento()
         End Select

         ' For example, if existing Nums go up to 4 and three columns are missing, they get 5, 6
         ' and 7 in the table's column order.
         Dim ColNum As Integer = DameNumSiguiente(IDTipo)
         For i As Integer = 0 To DtS.TablaMantenimiento.Columns.Count - 1
            If Not ColumnasActuales.Contains(DtS.TablaMantenimiento.Columns.Item(i).ColumnName) And ColumnasPosibles.Contains(DtS.TablaMantenimiento.Columns.Item(i).ColumnName) Then
               With DtS.TablaMantenimiento.Columns.Item(i)
                  Dim newRow As ColumnasMantenimientoDS.Columnas_MantenimientoRow = Me.Columnas_Mantenimiento.NewColumnas_MantenimientoRow
                  newRow.Columna = .ColumnName
                  ' Falls back to the column name when no caption is set, so TempCaption is never
                  ' left empty for added rows.
                  If .Caption <> String.Empty Then
                     newRow.TempCaption = .Caption
                  Else
                     newRow.TempCaption = .ColumnName
                  End If

                  newRow.Num = ColNum
                  newRow.TipoParametrizableID = IDTipo

                  Me.Columnas_Mantenimiento.AddColumnas_MantenimientoRow(newRow)

                  ColNum += 1
               End With
            End If
         Next

      Catch ex As Exception
         Throw ex
      End Try
   End Sub

   ''' <summary>
   ''' Lists the in-memory column names of the type in Num order, including unsaved rows, in the
   ''' form CreaColumnasRestantes expects for ColumnasActuales.
   ''' </summary>
   Function DameColumnasActuales(ByVal IDTipo As Integer) As ArrayList
      Try
         Dim listaColumnas As New ArrayList
         Dim filasColumnas() As ColumnasMantenimientoDS.Columnas_MantenimientoRow
         filasColumnas = Me.Columnas_Mantenimiento.Select("TipoParametrizableID=" & IDTipo, "Num ASC")
         For i As Integer = 0 To filasColumnas.Length - 1
            listaColumnas.Add(filasColumnas(i).Columna)
         Next

         Return listaColumnas
      Catch ex As Exception
         Throw ex
      End Try
   End Function
End Class
