' Keeps a loaded set of accounting entry rows in memory. It fills them through the table adapter
' with a WHERE clause added at runtime, and writes changes back with Actualizar, or inside a
' transaction with Guardar. New rows get defaults from the TableNewRow handler before Nuevo fills
' them, and DameProximoNumeroAsiento combines the database maximum with unsaved rows to number the
' next entry. The pending exports first reload only unexported rows and flag them in
' TempSeleccionado. They then either append fixed-width lines to a file or pass rows to an
' ElnotraContabilidadDS, marking them Exportado and saving. Every load clears the whole dataset,
' so unsaved edits are lost.
Partial Public Class AsientosDS

    ''' <summary>
    ''' Raised during the Elnotra export after each row has been handed over and marked Exportado.
    ''' It carries that row's zero-based index, so a caller can show progress against
    ''' Asientos.Count.
    ''' </summary>
    Public Event onSiguienteAsiento(ByVal i As Integer)

#Region "propiedades apoyo"
    ''' <summary>
    ''' Alias of the Asientos table, declared WithEvents so that _Asientos_TableNewRow can handle
    ''' its TableNewRow event. It is Nothing until the Initialized handler assigns it.
    ''' </summary>
    Private WithEvents _Asientos As AsientosDataTable
    Public Const Debe = "Debe", Haber = "Haber"
#End Region

#Region "DEFINICION TableAdapter"
    ''' <summary>
    ''' Adapter that loads and saves the Asientos table. Its connection string is replaced in the
    ''' Initialized handler, and Cargar rewrites its select command text for the length of one load.
    ''' </summary>
    Private taAsientos As AsientosDSTableAdapters.AsientosTableAdapter
#End Region

    ''' <summary>
    ''' The value CadenaConexion holds at this moment is copied into the adapter's connection, so
    ''' later changes to it are not picked up. Setting DefaultValue makes TempSeleccionado start as
    ''' False on every new row.
    ''' </summary>
    Private Sub AsientosDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taAsientos = New AsientosDSTableAdapters.AsientosTableAdapter
        _Asientos = Me.Asientos
        Me.Asientos.TempSeleccionadoColumn.DefaultValue = False
        taAsientos.Connection.ConnectionString = CadenaConexion
    End Sub

#Region "uso del controlador de errores para el filtrado de errores"
    ''' <summary>
    ''' Gives every new row empty strings, zero amounts and False flags, so these columns are not
    ''' DBNull when the export reads them through the typed properties. Asiento, Fecha and the two
    ''' document IDs are left for Nuevo to set.
    ''' </summary>
    Private Sub _Asientos_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Asientos.TableNewRow
        Try
            With CType(e.Row, AsientosDS.AsientosRow)
                .BaseImponible = 0
                .CodigoDocumento = String.Empty
                .Concepto = String.Empty
                .Contra = String.Empty
                .Cuenta = String.Empty
                .Debe = 0
                .Exportado = False
                .Haber = 0
                .Iva = 0
                .RecargoEqu = 0
                .RegIva = False
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "traspaso"
    ''' <summary>
    ''' Adds one entry line to the in-memory table and returns its IDAsiento; nothing reaches the
    ''' database until Actualizar or Guardar runs. Calls that share an Asiento number are written
    ''' next to each other by the ContaPlus export, which sorts on Asiento.
    ''' </summary>
    Public Function Nuevo(ByVal Asiento As Integer, _
                                    ByVal Cuenta As String, _
                                    ByVal ContraPartida As String, _
                                    ByVal Fecha As Date, _
                                    ByVal Concepto As String, _
                                    ByVal Debe As Decimal, _
                                    ByVal Haber As Decimal, _
                                    ByVal IVA As Decimal, _
                                    ByVal RecargoEqu As Decimal, _
                                    ByVal BaseImponible As Decimal, _
                                    ByVal IDDocumento As Integer, _
                                    ByVal CodigoDocumento As String, _
                                    ByVal IDTipoDocumento As Integer, _
                                    ByVal RegIva As Boolean) As Integer
        Dim oASientosRow As AsientosDS.AsientosRow

        Try
            ' NewAsientosRow fires TableNewRow, so the defaults are applied first and the
            ' assignments below overwrite them.
            oASientosRow = Asientos.NewAsientosRow
            With oASientosRow
                .Asiento = Asiento
                .BaseImponible = BaseImponible
                .CodigoDocumento = CodigoDocumento
                .Concepto = Concepto
                .Contra = ContraPartida
                .Cuenta = Cuenta
                .Debe = Debe
                .DocumentoID = IDDocumento
                .Fecha = Fecha
                .Haber = Haber
                .Iva = IVA
                .RecargoEqu = RecargoEqu
                .TipoDocumentoID = IDTipoDocumento
                .RegIva = RegIva

            End With
            Asientos.AddAsientosRow(oASientosRow)
            Return oASientosRow.IDAsiento

        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "persistencia"
    ''' <summary>
    ''' Complete is called only when Actualizar returns without throwing, and the Using block
    ''' disposes the transaction either way. Returns the row count that Actualizar reports.
    ''' </summary>
    Public Function Guardar() As Integer
        Try
            Using oTransaccion As New TransaccionVALLELOR
                Dim i As Integer = Actualizar()
                oTransaccion.Complete()
                Return i
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Sends the added, changed and deleted Asientos rows through the adapter and returns the
    ''' number of rows affected. The exports call it to persist their Exportado flags.
    ''' </summary>
    Public Function Actualizar() As Integer
        Try
            Return taAsientos.Update(Asientos)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Filter is SQL text appended after WHERE to the adapter's select statement, so it must be a
    ''' valid condition for that query. A blank filter loads every row. The Finally block restores
    ''' the saved text even when Fill throws, so the next call starts from the plain statement
    ''' instead of stacking a second WHERE.
    ''' </summary>
    Private Function Cargar(ByVal Filtro As String) As Integer
        Dim SqlBak As String = taAsientos.daAsientos.SelectCommand.CommandText
        Try
            ' Clear empties every table of the dataset, unsaved changes included, so afterwards
            ' the tables hold only what this query loads.
            Clear()
            If Trim(Filtro) <> String.Empty Then taAsientos.daAsientos.SelectCommand.CommandText = SqlBak & " WHERE " & Trim(Filtro)
            taAsientos.Fill(Asientos)
            Return Asientos.Count
        Catch ex As Exception
            Throw ex
        Finally
            taAsientos.daAsientos.SelectCommand.CommandText = SqlBak
        End Try
    End Function

    Public Function Cargar() As Integer
        Try
            Return Cargar("")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads only rows with Exportado=0; both pending export methods start here.
    ''' </summary>
    Public Function CargarPendientes() As Integer
        Try
            Return Cargar("Exportado=0")
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Wraps the single ID in a list so that one query shape serves both overloads.
    ''' </summary>
    Public Function CargarDocumento(ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer) As Integer
        Try
            Dim IDDocumentos As New ArrayList
            IDDocumentos.Add(IDDocumento)
            Return CargarDocumento(IDTipoDocumento, IDDocumentos)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' With no IDs it returns 0 without calling Cargar, so the dataset keeps whatever was loaded
    ''' before. Otherwise the IDs joined by ArrayListToString go into an IN list, combined with the
    ''' document type.
    ''' </summary>
    Public Function CargarDocumento(ByVal IDTipoDocumento As Integer, ByVal IDDocumentos As ArrayList) As Integer
        Try
            If IDDocumentos.Count > 0 Then
                Return Cargar("TipoDocumentoID=" & IDTipoDocumento & " AND DocumentoID IN " & "(" & ArrayListToString(IDDocumentos) & ")")
            Else
                Return 0
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns one more than the highest Asiento found either in the database or among the loaded
    ''' rows, so numbers given to unsaved Nuevo rows are not reused. Example: database maximum 40
    ''' and an unsaved row with Asiento 42 give 43; without that row the result would be 41.
    ''' </summary>
    Public Function DameProximoNumeroAsiento() As Integer
        Try
            Dim ProximoNumero As Integer = ConsultaDevuelveValor("SELECT MAX(Asiento) FROM Asientos", TipoValor.Entero)
            If Asientos.Count > 0 Then
                ' A new view shows only current rows, so deleted rows are ignored. Sorting
                ' descending puts the largest Asiento first. dv.Count is checked because
                ' Asientos.Count also counts rows marked deleted.
                Dim dv As New DataView
                dv.Table = Asientos
                dv.Sort = "Asiento DESC"
                If dv.Count > 0 AndAlso dv(0)(Asientos.AsientoColumn.ColumnName) > ProximoNumero Then
                    ProximoNumero = dv(0)(Asientos.AsientoColumn.ColumnName)
                End If
            End If
            Return ProximoNumero + 1
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "exportaciones de asientos"

    ''' <summary>
    ''' Reloads the unexported rows, selects them all and writes them to Fichero. Returns the path,
    ''' or an empty string when nothing was pending.
    ''' </summary>
    Public Function ExportacionAsientosPendientesContaPlus(ByVal Fichero As String) As String
        Try
            CargarPendientes()
            MarcarTodo()
            Return ExportacionAsientosContaPlus(Fichero)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' MarcarTodo does not change which rows are sent here, because that export walks the whole
    ''' table regardless of TempSeleccionado.
    ''' </summary>
    Public Function ExportacionAsientosPendientesElnotraContabilidad(ByRef oElnotraContabilidad As ElnotraContabilidadDS, ByVal IDEmpresa As Integer) As String
        Try
            CargarPendientes()
            MarcarTodo()
            Return ExportacionAsientosElnotraContabilidad(oElnotraContabilidad, IDEmpresa)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Writes one fixed-width line per row flagged in TempSeleccionado, ordered by Asiento, then
    ''' Debe, then Haber. Amounts use the right-aligned pattern #.00, so 0 is written as ".00"
    ''' padded to 16 characters, and an Iva of 4 becomes " 4.00" in its 5-character field. Widths
    ''' pad short values but never cut long ones, which is why the text fields are cut with
    ''' Substring first.
    ''' </summary>
    Private Function ExportacionAsientosContaPlus(ByVal Fichero As String) As String
        Dim i As Integer
        Dim dv As DataView
        Try
            dv = New DataView
            dv.Table = Asientos
            dv.RowFilter = "TempSeleccionado=1"
            dv.Sort = "Asiento, Debe, Haber"
            If dv.Count > 0 Then
                ' The file is opened in append mode with ASCII encoding, so any non-ASCII
                ' character is written as '?'. A failure removes only the lines added by this
                ' call.
                Dim lLongitudPrevia As Long = 0
                If IO.File.Exists(Fichero) Then lLongitudPrevia = New IO.FileInfo(Fichero).Length
                Dim sw As New IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)
                Dim bAdd As Boolean = False
                Try
                    Dim sbLinea As New Text.StringBuilder
                    For i = 0 To dv.Count - 1
                        With CType(dv(i).Row, AsientosDS.AsientosRow)
                            ' The builder is reused, so it is emptied at the start of each row.
                            sbLinea.Remove(0, sbLinea.Length)

                            'Asiento
                            sbLinea.AppendFormat("{0,6:}", .Asiento)
                            'Fecha
                            sbLinea.Append(FechaToString(.Fecha, False))

                            ' Cuenta is cut to its first 12 characters and then left-aligned in a
                            ' 12-character field. For example, "4300000012345" becomes
                            ' "430000001234", and "X" becomes "X" followed by 11 spaces.
                            sbLinea.AppendFormat("{0,-12:}", .Cuenta.Substring(0, IIf(.Cuenta.Length > 12, 12, .Cuenta.Length)))

                            'Contrapartida
                            sbLinea.AppendFormat("{0,-12:}", .Contra.Substring(0, IIf(.Contra.Length > 12, 12, .Contra.Length)))

                            'IMPORTE 1
                            sbLinea.AppendFormat("{0,16:#.00}", 0)

                            'Descripción
                            sbLinea.AppendFormat("{0,-25:}", .Concepto.Substring(0, IIf(.Concepto.Length > 25, 25, .Concepto.Length)))

                            'IMPORTE 2
                            sbLinea.AppendFormat("{0,16:#.00}", 0)

                            'ESPACIOS BLANCOS
                            sbLinea.AppendFormat(Space(8))

                            'AIMPORTE EQ
                            sbLinea.AppendFormat("{0,16:#.00}", 0)

                            'PORCENTAJE IVA
                            sbLinea.AppendFormat("{0,5:#.00}", .Iva)

                            'PORCENTAJE RECARGO EQUIVALENCIA
                            sbLinea.AppendFormat("{0,5:#.00}", .RecargoEqu)

                            'DOCUMENTO
                            sbLinea.AppendFormat("{0,-10:}", .CodigoDocumento.Substring(0, IIf(.CodigoDocumento.Length > 10, 10, .CodigoDocumento.Length)))

                            'Clave de un efecto que usa Asientos
                            sbLinea.Append(Space(3))

                            'Campo FECHA EFECTO
                            sbLinea.Append(Space(6))

                            sbLinea.Append(Space(1))

                            'Campo FECHA_2
                            sbLinea.Append(Space(6))

                            sbLinea.Append(Space(1))

                            'Campo FECHA_OPERACION
                            sbLinea.Append(Space(6))

                            'AIMPORTE CUENTA PUENTE
                            sbLinea.Append(Space(16))

                            'IMPORTE BASE
                            sbLinea.Append(Space(16))

                            'IMPORTE IVA
                            sbLinea.Append(Space(16))

                            'Campo INVERSION SUJETO PASIVO
                            sbLinea.Append(Space(1))

                            'Campo TOTAL FACTURA
                            sbLinea.Append(Space(1))

                            'Campo CENTRO DE COSTE
                            sbLinea.Append(Space(4))

                            'Campo FECHA ARQUI
                            sbLinea.Append(Space(5))

                            'Campo INVERSION
                            sbLinea.Append(Space(16))

                            'Campo TIPO (DEBE/HABER)
                            sbLinea.Append("2")

                            'DEBE
                            sbLinea.AppendFormat("{0,16:#.00}", .Debe)

                            'HABER
                            sbLinea.AppendFormat("{0,16:#.00}", .Haber)

                            'BASE IMPONIBLE
                            sbLinea.AppendFormat("{0,16:#.00}", .BaseImponible)

                            'Campo IMPORTE DIVISA
                            sbLinea.Append(Space(99))

                            sw.WriteLine(sbLinea.ToString)

                            ' The flag is set in memory only; it reaches the database through the
                            ' single Actualizar call after the loop.
                            .Exportado = True
                        End With
                    Next
                    ' Closing flushes every line to the file before the database save. If
                    ' Actualizar then fails, the Finally block cuts those lines off again.
                    sw.Close()
                    Actualizar()
                    bAdd = True
                    Return Fichero
                Catch ex As Exception
                    Throw ex
                Finally
                    ' bAdd is set only after the save succeeds. Any earlier exception closes the
                    ' writer and removes the lines written by this call.
                    If Not bAdd AndAlso Not IsNothing(sw) Then
                        sw.Close()
                        If Fichero <> String.Empty Then
                            ' A previous length of 0 covers both a missing file and an empty one,
                            ' so the file is deleted. Otherwise a file that had 1,000 bytes before
                            ' the call is cut back to exactly 1,000 bytes.
                            If lLongitudPrevia > 0 Then
                                Using fs As New IO.FileStream(Fichero, IO.FileMode.Open, IO.FileAccess.Write)
                                    fs.SetLength(lLongitudPrevia)
                                End Using
                            Else
                                System.IO.File.Delete(Fichero)
                            End If
                        End If
                    End If
                End Try
            Else
                ' With no selected rows the file is never opened or created.
                Return String.Empty
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Hands every row in the table to NuevoAsiento in table order, marks it Exportado and raises
    ''' the progress event, then saves all the flags with one Actualizar. If NuevoAsiento throws
    ''' partway, the rows already handled stay marked in memory, but nothing has been saved.
    ''' </summary>
    Private Function ExportacionAsientosElnotraContabilidad(ByRef oElnotraContabilidad As ElnotraContabilidadDS, ByVal IDEmpresa As Integer) As String
        Dim i As Integer
        Try
            For i = 0 To Asientos.Count - 1
                oElnotraContabilidad.NuevoAsiento(Asientos(i), IDEmpresa)
                Asientos(i).Exportado = True
                RaiseEvent onSiguienteAsiento(i)
            Next
            Actualizar()
        Catch ex As Exception
            Throw ex
        End Try
    End Function


#End Region

#Region "marcar desmarcar"

    ''' <summary>
    ''' The loop runs backwards because each changed row leaves the filtered view and dv shrinks.
    ''' Walking from the end keeps the remaining indexes valid.
    ''' </summary>
    Public Sub MarcarTodo()
        Try
            Dim dv As New DataView
            Dim i As Integer
            dv.Table = Asientos
            dv.RowFilter = "TempSeleccionado=0"
            For i = dv.Count - 1 To 0 Step -1
                dv(i)(Asientos.TempSeleccionadoColumn.ColumnName) = True
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Clears TempSeleccionado on every selected row, walking backwards for the same reason as
    ''' MarcarTodo.
    ''' </summary>
    Public Sub DesmarcarTodo()
        Try
            Dim dv As New DataView
            Dim i As Integer
            dv.Table = Asientos
            dv.RowFilter = "TempSeleccionado=1"
            For i = dv.Count - 1 To 0 Step -1
                dv(i)(Asientos.TempSeleccionadoColumn.ColumnName) = False
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when at least one loaded row of the document is marked Exportado. Only loaded
    ''' rows are checked, so a load such as CargarDocumento has to come first.
    ''' </summary>
    Public Function EstanExportados(ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer) As Boolean
        Dim dv As DataView
        Try
            dv = New DataView
            dv.Table = Asientos
            dv.RowFilter = "TipoDocumentoID=" & IDTipoDocumento & _
                            " AND DocumentoID=" & IDDocumento & _
                            " AND Exportado=1"
            If dv.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "eliminación de asientos"

    ''' <summary>
    ''' Unlike CargarDocumento and EstanExportados, the document ID comes before the type ID here.
    ''' Rows loaded from the database are only marked deleted, and are removed there on the next
    ''' Actualizar or Guardar. Rows added with Nuevo and never saved are removed at once.
    ''' </summary>
    Public Sub EliminaAsientos(ByVal IDDocumento As Integer, ByVal IDTipoDocumento As Integer)
        Try
            Dim dv As New DataView
            Dim i As Integer
            dv.Table = Asientos

            dv.RowFilter = "DocumentoID=" & IDDocumento & _
                            " AND TipoDocumentoID=" & IDTipoDocumento

            ' Walks backwards because each deleted row drops out of the view.
            For i = dv.Count - 1 To 0 Step -1
                dv(i).Delete()
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

End Class
