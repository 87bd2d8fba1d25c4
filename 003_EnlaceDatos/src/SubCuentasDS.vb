' Keeps an in-memory table of subaccounts in step with the database and exports it. A table
' adapter is set up when the dataset initializes and is used to load rows, optionally filtered by
' a WHERE clause, and to write pending changes back. Rows come from loading or from Nuevo, are
' flagged through the TempSeleccionado column, and are then either written to a fixed-width text
' file or passed one by one to another dataset. DameProximaSubCuenta and ExisteSubCuenta look at
' both the database and the rows held in memory, so rows added but not yet saved also count.
Partial Class SubCuentasDS
    Inherits DataSet
    Private taSubCuentas As SubCuentasDSTableAdapters.SubCuentasTableAdapter

    Private Sub SubCuentasDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Initialized
        ' The connection string is set here, before any Fill or Update. The table is also assigned
        ' to the WithEvents field so that its TableNewRow handler is attached.
        Me.taSubCuentas = New SubCuentasDSTableAdapters.SubCuentasTableAdapter
        Me._SubCuentas = Me.SubCuentas

        ' New rows start unselected, so they match the "TempSeleccionado=0" filter used by
        ' MarcarTodo.
        Me.SubCuentas.TempSeleccionadoColumn.DefaultValue = False
        Me.taSubCuentas.Connection.ConnectionString = CadenaConexion
    End Sub
    Private WithEvents _SubCuentas As SubCuentasDataTable
    Private Sub _SubCuentas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _SubCuentas.TableNewRow
        Try
            ' New rows start with empty strings instead of nulls in the text columns. The export
            ' calls Length and Substring on these columns and relies on this.
            With CType(e.Row, SubCuentasRow)
                .CIF = String.Empty
                .CodPostal = String.Empty
                .Concepto = String.Empty
                .CuentaContable = String.Empty
                .Direccion = String.Empty
                .Poblacion = String.Empty
                .Provincia = String.Empty
            End With
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Event onSiguienteSubCuenta(ByVal i As Integer)
    Public Sub Nuevo(ByVal CuentaContable As String, ByVal CIF As String, ByVal CodPostal As String, ByVal Concepto As String, ByVal Direccion As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal IDSujeto As Integer, ByVal IDTipoSujeto As Integer)
        Try
            Dim R As SubCuentasRow = Me.SubCuentas.NewSubCuentasRow
            With R
                .CIF = CIF
                .CodPostal = CodPostal
                ' Text longer than the column allows is cut rather than rejected. For example,
                ' with a MaxLength of 40, a 50-character concept keeps only its first 40
                ' characters.
                If Concepto.Length > Me.SubCuentas.ConceptoColumn.MaxLength Then
                    .Concepto = Concepto.Substring(0, Me.SubCuentas.ConceptoColumn.MaxLength)
                Else
                    .Concepto = Concepto
                End If
                .CuentaContable = CuentaContable
                .Direccion = Direccion
                .Poblacion = Poblacion
                .Provincia = Provincia
                .SujetoID = IDSujeto
                .TipoSujetoID = IDTipoSujeto
            End With
            Me.SubCuentas.AddSubCuentasRow(R)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Function Guardar() As Integer
        Try
            ' Complete is reached only if Actualizar returns without throwing.
            Using ta As New TransaccionVALLELOR
                Dim res As Integer = Actualizar()
                ta.Complete()
                Return res
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function Actualizar() As Integer
        Try
            ' Returns the count the adapter reports for the rows it wrote.
            Return Me.taSubCuentas.Update(Me.SubCuentas)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Private Function Cargar(ByVal Filtro As String) As Integer
        ' The original select text is saved so that the Finally block can put it back. Without
        ' this, each filtered call would add another WHERE clause to the next one.
        Dim tmp As String = taSubCuentas.daSubCuentas.SelectCommand.CommandText
        Try
            ' Clears the whole dataset, so any unsaved rows are lost before the reload.
            Me.Clear()
            If Trim(Filtro) <> String.Empty Then
                ' For example, the filter "CuentaContable IN ('430','431')" is appended as " WHERE
                ' CuentaContable IN ('430','431')".
                taSubCuentas.daSubCuentas.SelectCommand.CommandText &= " WHERE " & Trim(Filtro)
            End If
            Me.taSubCuentas.Fill(Me.SubCuentas)
            Return Me.SubCuentas.Count
        Catch ex As Exception
            Throw ex
        Finally
            taSubCuentas.daSubCuentas.SelectCommand.CommandText = tmp
        End Try
    End Function
    Public Function Cargar() As Integer
        Try
            Return Cargar("")
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function Cargar(ByVal Cuentas As ArrayList) As Integer
        Try
            ' With an empty list nothing is loaded and the table is left as it is. The function
            ' then returns VB's default of 0.
            If Cuentas.Count > 0 Then
                Return Cargar("CuentaContable IN (" & ArrayListStringsToString(Cuentas) & ")")
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function ExportacionSubCuentasContaPlus(ByVal Fichero As String) As String
        Try
            ' Reloads every row and marks them all, so the filtered view below always holds the
            ' whole table.
            Me.Cargar()
            MarcarTodo()

            Dim dv As New DataView
            dv.Table = Me.SubCuentas
            dv.RowFilter = "TempSeleccionado=1"

            If dv.Count > 0 Then
                Dim i As Integer
                Dim largoPrevio As Long = -1
                ' The file's size before the append is recorded, or -1 if the file does not exist,
                ' so a failed write can be undone.
                If System.IO.File.Exists(Fichero) Then largoPrevio = New System.IO.FileInfo(Fichero).Length
                Dim s As System.IO.StreamWriter = New System.IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)
                Dim ok As Boolean = False
                Try
                    Dim linea As New System.Text.StringBuilder
                    For i = 0 To dv.Count - 1
                        With CType(dv(i).Row, SubCuentasRow)
                            linea.Remove(0, linea.Length)
                            ' Each field is cut to its width and left-aligned with spaces. For
                            ' example, the 8-character account "43000001" is padded to 12
                            ' characters. The widths are 12, 40, 15, 35, 25, 20 and 5, followed by
                            ' fixed filler, the concept again at 40, and more filler.
                            linea.AppendFormat("{0,-12:}", .CuentaContable.Substring(0, IIf(.CuentaContable.Length > 12, 12, .CuentaContable.Length)))
                            linea.AppendFormat("{0,-40:}", .Concepto.Substring(0, IIf(.Concepto.Length > 40, 40, .Concepto.Length)))
                            linea.AppendFormat("{0,-15:}", .CIF.Substring(0, IIf(.CIF.Length > 15, 15, .CIF.Length)))
                            linea.AppendFormat("{0,-35:}", .Direccion.Substring(0, IIf(.Direccion.Length > 35, 35, .Direccion.Length)))
                            linea.AppendFormat("{0,-25:}", .Poblacion.Substring(0, IIf(.Poblacion.Length > 25, 25, .Poblacion.Length)))
                            linea.AppendFormat("{0,-20:}", .Provincia.Substring(0, IIf(.Provincia.Length > 20, 20, .Provincia.Length)))
                            linea.AppendFormat("{0,-5:}", .CodPostal.Substring(0, IIf(.CodPostal.Length > 5, 5, .CodPostal.Length)))
                            linea.Append("F     FF                                  F             0.00 0.00                                                                 ")
                            linea.AppendFormat("{0,-40:}", .Concepto.Substring(0, IIf(.Concepto.Length > 40, 40, .Concepto.Length)))
                            linea.Append("                                                            0                                                   FF")
                            s.WriteLine(linea.ToString)
                        End With
                    Next
                    s.Close()
                    ok = True
                    ' The path is returned only when at least one line was written. Otherwise the
                    ' function returns an empty string.
                    Return Fichero
                Catch ex As Exception
                    Throw ex
                Finally
                    ' If writing fails, the file is put back to the content it had before the
                    ' append, or deleted if it did not exist.
                    If Not ok AndAlso Not IsNothing(s) Then
                        s.Close()
                        If Fichero <> String.Empty Then
                            If largoPrevio < 0 Then
                                System.IO.File.Delete(Fichero)
                            Else
                                Using fs As New System.IO.FileStream(Fichero, System.IO.FileMode.Open)
                                    fs.SetLength(largoPrevio)
                                End Using
                            End If
                        End If
                    End If
                End Try
            End If
            Return String.Empty
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function ExportacionSubCuentasElnotraContabilidad(ByRef oElnotraContabilidad As ElnotraContabilidadDS, ByVal IDEmpresa As Integer) As Boolean
        Try
            Dim i As Integer
            Dim dv As New DataView
            dv.Table = oElnotraContabilidad.tPgc
            For i = 0 To SubCuentas.Count - 1
                ' Stops at the first subaccount that ModificaSubCuenta rejects and returns False.
                ' Rows handled before it are not undone here.
                If Not oElnotraContabilidad.ModificaSubCuenta(Me.SubCuentas(i), IDEmpresa) Then
                    Return False
                End If
                ' Reports progress with the zero-based index of the row just handled.
                RaiseEvent onSiguienteSubCuenta(i)
            Next
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Sub MarcarTodo()
        Try
            Dim i As Integer
            Dim dv As New DataView
            dv.Table = Me.SubCuentas
            dv.RowFilter = "TempSeleccionado=0"

            ' Setting the flag takes the row out of the filtered view, which shrinks the view.
            ' Walking backwards keeps the remaining indexes valid; walking forwards would skip
            ' rows.
            For i = dv.Count - 1 To 0 Step -1
                dv.Item(i).Item(Me.SubCuentas.TempSeleccionadoColumn.ColumnName) = True
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Sub DesmarcarTodo()
        Try
            Dim i As Integer
            Dim dv As New DataView
            dv.Table = Me.SubCuentas
            dv.RowFilter = "TempSeleccionado=1"

            ' Walks backwards for the same reason as MarcarTodo: each changed row leaves the view.
            For i = dv.Count - 1 To 0 Step -1
                dv.Item(i).Item(Me.SubCuentas.TempSeleccionadoColumn.ColumnName) = False
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Public Function DameProximaSubCuenta(ByVal Encabezado As String) As String
        Try
            ' Gets the greatest code in the database that starts with the prefix. The prefix has
            ' its quotes doubled so it fits inside the SQL literal.
            Dim i As String = ConsultaDevuelveValor("SELECT MAX(CuentaContable) FROM SubCuentas WHERE CuentaContable LIKE '" & Replace(Encabezado, "'", "''") & "%'", TipoValor.Texto)
            Dim dv As New DataView
            dv.Table = Me.SubCuentas
            dv.Sort = "CuentaContable DESC"

            ' Ordinal comparison against the highest code among the loaded rows. For example, if
            ' the database maximum is "4300005" and an unsaved row holds "4300007", the function
            ' returns "4300007".
            If dv.Count > 0 AndAlso String.CompareOrdinal(CStr(dv(0)(Me.SubCuentas.CuentaContableColumn.ColumnName)), i) > 0 Then
                i = CStr(dv(0)(Me.SubCuentas.CuentaContableColumn.ColumnName))
            End If
            Return i
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function ExisteSubCuenta(ByVal CuentaContable As String) As Boolean
        Try
            ' The database is checked first. If it has no match, the loaded rows are searched so
            ' that unsaved new codes are also found.
            Dim i As Integer = ConsultaDevuelveValor("SELECT COUNT(*) FROM SubCuentas WHERE CuentaContable='" & Replace(CuentaContable, "'", "''") & "'", TipoValor.Entero)
            If i > 0 Then
                Return True
            End If
            Dim dv As New DataView
            dv.Table = Me.SubCuentas
            dv.RowFilter = "CuentaContable='" & Replace(CuentaContable, "'", "''") & "'"
            If dv.Count > 0 Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function
End Class
