Imports EnlaceDatos

Partial Public Class MantenimientoDS
    ''' <summary>
    ''' Both delegates take no arguments, so listeners learn only that the Filtros table changed,
    ''' not which row or what kind of change.
    ''' </summary>
    Public Delegate Sub onRowChangedEventHandler()
    Public Delegate Sub onRowDeletedEventHandler()

    ''' <summary>
    ''' Alias of the Filtros table, assigned in the Initialized handler; declaring it WithEvents is
    ''' what lets the handlers at the end of the class forward its row events as onRowChanged and
    ''' onRowDeleted.
    ''' </summary>
    Private WithEvents TablaFiltros As FiltrosDataTable

    Public Event onRowChanged As onRowChangedEventHandler
    Public Event onRowDeleted As onRowDeletedEventHandler

    ''' <summary>
    ''' Fills Campos from the entity's columns and then Operadores with the fixed operator list.
    ''' DameFiltroSencillo, DameFiltroTotal and CargaFiltrosSesion all look up these two tables, so
    ''' this must run first. Rows are appended, never replaced.
    ''' </summary>
    Public Sub CargaDatosIniciales(ByVal Entidad As IMantenimiento)
        Try
            CargaCampos(Entidad)
            CargaOperadores()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Adds one Campos row per name in ColumnasMantenimiento: Nombre is the display alias,
    ''' NombreReal the real column name, and Tipo the full type name such as "System.Int32". Those
    ''' Tipo strings are what the filter builders later compare against GetType(...).ToString.
    ''' IDCampo is not set here.
    ''' </summary>
    Private Sub CargaCampos(ByVal Entidad As IMantenimiento)
        Dim campo As CamposRow
        Dim i As Integer

        Try
            For i = 0 To Entidad.ColumnasMantenimiento.Count - 1
                campo = Campos.NewCamposRow
                campo.Nombre = DameAliasColumna(Entidad, CType(Entidad.ColumnasMantenimiento(i), String))
                campo.NombreReal = CType(Entidad.ColumnasMantenimiento(i), String)
                ' Columns.Item returns Nothing for a name the table lacks, so every name in
                ' ColumnasMantenimiento must exist in TablaMantenimiento or reading DataType
                ' throws.
                campo.Tipo = Entidad.TablaMantenimiento.Columns.Item(Entidad.ColumnasMantenimiento(i)).DataType.ToString
                Campos.AddCamposRow(campo)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads four operators. Descripcion is the symbol used for non-text columns. DescripcionTexto
    ''' is what DameFiltroTotal substitutes for String columns, but only for "=" (LIKE) and
    ''' "&lt;&gt;" (NOT LIKE). That is why "&lt;" and "&gt;" can leave it empty.
    ''' </summary>
    Private Sub CargaOperadores()
        Dim op As OperadoresRow

        Try
            op = Operadores.NewOperadoresRow
            op.Descripcion = "="
            op.Texto = False
            op.DescripcionTexto = "LIKE"
            Operadores.AddOperadoresRow(op)
            op = Nothing

            op = Operadores.NewOperadoresRow
            op.Descripcion = "<>"
            op.Texto = False
            op.DescripcionTexto = "NOT LIKE"
            Operadores.AddOperadoresRow(op)
            op = Nothing

            op = Operadores.NewOperadoresRow
            op.Descripcion = "<"
            op.Texto = False
            op.DescripcionTexto = String.Empty
            Operadores.AddOperadoresRow(op)
            op = Nothing

            op = Operadores.NewOperadoresRow
            op.Descripcion = ">"
            op.Texto = False
            op.DescripcionTexto = String.Empty
            Operadores.AddOperadoresRow(op)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Linear search of Campos by NombreReal, ignoring leading and trailing spaces on both sides.
    ''' It returns -1 when nothing matches, and CargaFiltrosSesion uses that to drop saved filters
    ''' whose column is no longer loaded.
    ''' </summary>
    Private Function DameIDCampo(ByVal Campo As String) As Integer
        Dim i As Integer
        Try
            For i = 0 To Me.Campos.Count - 1
                If Trim(Campo) = Trim(Me.Campos(i).NombreReal) Then Return Me.Campos(i).IDCampo
            Next
            Return -1
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds a filter expression that matches one typed value against many columns joined with OR,
    ''' choosing the columns by what the value looks like. Empty input gives an empty string. For
    ''' example, "12" with an Int32 column Id and a String column Nombre yields "Id =12 OR Nombre
    ''' LIKE '%12%'".
    ''' </summary>
    Public Function DameFiltroSencillo(ByVal Filtro As String) As String
#Region "Variables"
        Dim i As Integer
        Dim VistaCampos As DataView, VistaCadenas As DataView, VistaFechas As DataView
        Dim FiltroSencillo As System.Text.StringBuilder
        Dim j As Integer
#End Region

        Try
            If Filtro = String.Empty Then
                Return String.Empty
            Else
                ' The date test runs first, so any value Comun.IsDate accepts is compared only
                ' with DateTime columns, even if it is also numeric.
                If Not Comun.IsDate(Trim(Filtro)) Then
                    ' Como el valor a buscar no es un DateTime debe estar en los otros campos del mantenimiento
                    If IsNumeric(Trim(Filtro)) Then
                        VistaCampos = New DataView
                        VistaCampos.Table = Me.Campos
                        VistaCampos.RowStateFilter = DataViewRowState.CurrentRows
                        ' Without wildcards, LIKE works as an exact match on the type name here.
                        ' It excludes date and Boolean columns, which a number cannot be compared
                        ' with.
                        VistaCampos.RowFilter = "Tipo NOT LIKE '" & GetType(DateTime).ToString & "' AND Tipo NOT LIKE '" & GetType(Boolean).ToString & "'"
                        FiltroSencillo = New System.Text.StringBuilder
                        For i = 0 To VistaCampos.Count - 1
                            FiltroSencillo.Append(VistaCampos(i).Item("NombreReal") & " ")
                            Select Case VistaCampos(i).Item("Tipo")
                                Case GetType(Integer).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(Short).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(Long).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(Byte).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(Single).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(UShort).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(UInteger).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(ULong).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(SByte).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(Double).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(Decimal).ToString
                                    FiltroSencillo.Append("=" & Trim(Filtro))
                                Case GetType(String).ToString
                                    FiltroSencillo.Append("LIKE '%" & Trim(Filtro) & "%'")
                                ' Column types not listed above are converted to text and
                                ' substring-matched. The IS NOT NULL term comes first so null
                                ' values drop out before the conversion.
                                Case Else
                                    FiltroSencillo.Append("IS NOT NULL AND Convert(" & VistaCampos(i).Item("NombreReal") & ", 'System.String') LIKE '%" & Trim(Filtro) & "%'")
                            End Select
                            ' The separator goes only between terms, so no trailing OR is left; if
                            ' no column qualifies, the result is an empty string.
                            If i <> VistaCampos.Count - 1 Then FiltroSencillo.Append(" OR ")
                        Next
                        Return FiltroSencillo.ToString
                    Else
                        VistaCadenas = New DataView
                        VistaCadenas.Table = Me.Campos
                        VistaCadenas.RowStateFilter = DataViewRowState.CurrentRows
                        ' Non-numeric, non-date text is matched only against String columns.
                        ' Doubling quotes keeps the literal intact, so O'Neil becomes LIKE
                        ' '%O''Neil%'.
                        VistaCadenas.RowFilter = "Tipo LIKE '" & GetType(String).ToString & "'"
                        FiltroSencillo = New System.Text.StringBuilder
                        For j = 0 To VistaCadenas.Count - 1
                            FiltroSencillo.Append(VistaCadenas(j).Item("NombreReal") & " LIKE '%" & Trim(Filtro).Replace("'", "''") & "%'")
                            If j <> VistaCadenas.Count - 1 Then
                                FiltroSencillo.Append(" OR ")
                            End If
                        Next
                        Return FiltroSencillo.ToString
                    End If
                Else
                    VistaFechas = New DataView
                    VistaFechas.Table = Me.Campos
                    VistaFechas.RowStateFilter = DataViewRowState.CurrentRows
                    VistaFechas.RowFilter = "Tipo LIKE '" & GetType(DateTime).ToString & "'"
                    FiltroSencillo = New System.Text.StringBuilder
                    For j = 0 To VistaFechas.Count - 1
                        ' Dates are compared for equality using the typed text as the quoted
                        ' literal, after trimming and doubling any quotes.
                        FiltroSencillo.Append(VistaFechas(j).Item("NombreReal") & " ='" & Trim(Filtro).Replace("'", "''") & "'")
                        If j <> VistaFechas.Count - 1 Then
                            FiltroSencillo.Append(" OR ")
                        End If
                    Next
                    Return FiltroSencillo.ToString
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Joins every complete Filtros row with AND, producing one term per row. For example, Nombre
    ''' (String) "=" "ana" plus Edad (Int32) "&gt;" " 30" gives "Nombre LIKE '%ana%' AND Edad &gt;
    ''' '30'". It returns an empty string when no row is complete.
    ''' </summary>
    Public Function DameFiltroTotal() As String
#Region "Variables"
        Dim i As Integer
        Dim FiltroTotal As New System.Text.StringBuilder
        Dim FiltroSQL As New System.Text.StringBuilder
#End Region

        Try
            For i = 0 To Me.Filtros.Count - 1
                ' A row is used only when field, operator and value are all set; partly filled
                ' rows are skipped silently.
                If Not Me.Filtros(i).IsCampoIDNull And Not Me.Filtros(i).IsOperadorIDNull And Not Me.Filtros(i).IsValorNull Then
                    If FiltroSQL.ToString <> String.Empty Then
                        FiltroSQL.Append(" AND ")
                    End If
                    ' CampoID and OperadorID must exist in Campos and Operadores, because FindBy
                    ' returns Nothing for an unknown key and the property access then throws.
                    FiltroSQL.Append(Me.Campos.FindByIDCampo(Me.Filtros(i).CampoID).NombreReal)
                    FiltroSQL.Append(" ")
                    Select Case Me.Campos.FindByIDCampo(Me.Filtros(i).CampoID).Tipo
                        Case GetType(String).ToString
                            ' On text columns, "=" and "<>" become contains / does-not-contain
                            ' searches with % wildcards, while "<" and ">" compare the quoted
                            ' value as written.
                            If Me.Operadores.FindByIDOperador(Me.Filtros(i).OperadorID).Descripcion = "=" _
                            Or Me.Operadores.FindByIDOperador(Me.Filtros(i).OperadorID).Descripcion = "<>" Then
                                FiltroSQL.Append(Me.Operadores.FindByIDOperador(Me.Filtros(i).OperadorID).DescripcionTexto)
                                FiltroSQL.Append(" '%")
                                FiltroSQL.Append(Me.Filtros(i).Valor.ToString.Replace("'", "''"))
                                FiltroSQL.Append("%'")
                            Else
                                FiltroSQL.Append(Me.Operadores.FindByIDOperador(Me.Filtros(i).OperadorID).Descripcion)
                                FiltroSQL.Append(" '")
                                FiltroSQL.Append(Me.Filtros(i).Valor.ToString.Replace("'", "''"))
                                FiltroSQL.Append("'")
                            End If
                        ' Date values keep their surrounding spaces; only the Else branch below
                        ' trims the value before quoting it.
                        Case GetType(DateTime).ToString
                            FiltroSQL.Append(Me.Operadores.FindByIDOperador(Me.Filtros(i).OperadorID).Descripcion)
                            FiltroSQL.Append(" '")
                            FiltroSQL.Append(Me.Filtros(i).Valor.ToString.Replace("'", "''"))
                            FiltroSQL.Append("'")
                        Case Else
                            FiltroSQL.Append(Me.Operadores.FindByIDOperador(Me.Filtros(i).OperadorID).Descripcion)
                            FiltroSQL.Append(" '")
                            FiltroSQL.Append(Trim(Me.Filtros(i).Valor.ToString).Replace("'", "''"))
                            FiltroSQL.Append("'")
                    End Select
                End If
            Next
            Return FiltroSQL.ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Removes every filter row; CargaFiltrosSesion appends without clearing, so call this first to
    ''' avoid keeping the previous filters.
    ''' </summary>
    Public Sub BorraFiltros()
        Try
            Me.Filtros.Clear()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the saved session entries for NombreTabla with the quick-search strings. Existing
    ''' entries are deleted first, so an empty list clears them. Each item must convert to String
    ''' and is stored trimmed.
    ''' </summary>
    Public Sub GrabaFiltrosActuales(ByVal NombreTabla As String, ByVal FiltroSimple As ArrayList, ByVal FiltrosActuales As FiltrosSesionDS)
        Dim i As Integer

        Try
            FiltrosActuales.BorraFiltrosSesion(NombreTabla)
            For i = 0 To FiltroSimple.Count - 1
                FiltrosActuales.GrabaFiltroSesion(NombreTabla, Trim(CType(FiltroSimple.Item(i), String)))
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the saved entries for NombreTabla with the complete filter rows. It stores the
    ''' column's NombreReal rather than its IDCampo, and CargaFiltrosSesion maps the name back
    ''' through DameIDCampo. The operator is stored as its ID, so restoring depends on Operadores
    ''' getting the same IDs on each load.
    ''' </summary>
    Public Sub GrabaFiltrosActuales(ByVal NombreTabla As String, ByVal FiltrosActuales As FiltrosSesionDS)
        Dim i As Integer

        Try
            FiltrosActuales.BorraFiltrosSesion(NombreTabla)
            For i = 0 To Me.Filtros.Count - 1
                If Not Me.Filtros(i).IsCampoIDNull And Not Me.Filtros(i).IsOperadorIDNull And Not Me.Filtros(i).IsValorNull Then
                    FiltrosActuales.GrabaFiltroSesion(NombreTabla, Me.Campos.FindByIDCampo(Me.Filtros(i).CampoID).NombreReal, Me.Filtros(i).OperadorID, Me.Filtros(i).Valor)
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Restores filters saved for the entity's table. Entries with Campo, Operador and Valor all
    ''' set become Filtros rows, provided the column is still loaded. Entries flagged Simple with a
    ''' value are returned as the quick-search list, which is empty when there are none.
    ''' </summary>
    Public Function CargaFiltrosSesion(ByVal Entidad As IMantenimiento, ByRef FiltrosActuales As FiltrosSesionDS) As ArrayList
#Region "Variables"
        Dim FiltrosSesion As DataView
        Dim i As Integer, CampoID As Integer
        Dim FiltroSimple As New ArrayList
#End Region

        Try
            FiltrosSesion = New DataView
            FiltrosSesion.Table = FiltrosActuales.FiltrosSesion
            FiltrosSesion.RowStateFilter = DataViewRowState.CurrentRows
            FiltrosSesion.RowFilter = "Tabla='" & Entidad.TablaMantenimiento.TableName & "'"
            For i = 0 To FiltrosSesion.Count - 1
                If Not IsDBNull(FiltrosSesion(i).Item("Campo")) And Not IsDBNull(FiltrosSesion(i).Item("Operador")) And Not IsDBNull(FiltrosSesion(i).Item("Valor")) Then
                    CampoID = Me.DameIDCampo(CType(FiltrosSesion(i).Item("Campo"), String))
                    ' An unknown column gives -1 from DameIDCampo, and that entry is dropped
                    ' instead of creating a filter that DameFiltroTotal could not resolve.
                    If CampoID <> -1 Then Me.AñadeFiltro(CampoID, CType(FiltrosSesion(i).Item("Operador"), Integer), CType(FiltrosSesion(i).Item("Valor"), String))
                Else
                    If Not IsDBNull(FiltrosSesion(i).Item("Simple")) And Not IsDBNull(FiltrosSesion(i).Item("Valor")) Then
                        ' An entry without field, operator or value is kept only if Simple is
                        ' True; any other entry is ignored.
                        If FiltrosSesion(i).Item("Simple") = True Then FiltroSimple.Add(FiltrosSesion(i).Item("Valor"))
                    End If
                End If
            Next
            Return FiltroSimple
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adding the row raises RowChanged on TablaFiltros, so listeners receive onRowChanged once for
    ''' each filter restored from the session.
    ''' </summary>
    Private Sub AñadeFiltro(ByVal IDCampo As Integer, ByVal IDOperador As Integer, ByVal Valor As String)
        Dim filtro As FiltrosRow

        Try
            filtro = Filtros.NewFiltrosRow
            filtro.CampoID = IDCampo
            filtro.OperadorID = IDOperador
            filtro.Valor = Valor
            Filtros.AddFiltrosRow(filtro)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns the column's caption when it is not blank after trimming, otherwise the column name.
    ''' A DataColumn's caption defaults to its name, so a different alias appears only when a
    ''' caption was set.
    ''' </summary>
    Private Function DameAliasColumna(ByVal Entidad As IMantenimiento, ByVal NombreColumna As String) As String
        Try
            If Trim(Entidad.TablaMantenimiento.Columns(NombreColumna).Caption) <> String.Empty Then
                Return Entidad.TablaMantenimiento.Columns(NombreColumna).Caption
            Else
                Return NombreColumna
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Connects the WithEvents field to the Filtros table. Until this runs, changes to Filtros
    ''' raise neither onRowChanged nor onRowDeleted.
    ''' </summary>
    Private Sub MantenimientoDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.TablaFiltros = Me.Filtros
    End Sub

    ''' <summary>
    ''' RowChanged fires for adds, edits, commits and rollbacks alike, and all of them are forwarded
    ''' as the same parameterless event.
    ''' </summary>
    Private Sub TablaFiltros_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles TablaFiltros.RowChanged
        RaiseEvent onRowChanged()
    End Sub

    ''' <summary>
    ''' Raised after a row is marked deleted; removal through Clear in BorraFiltros goes through a
    ''' different table event.
    ''' </summary>
    Private Sub TablaFiltros_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles TablaFiltros.RowDeleted
        RaiseEvent onRowDeleted()
    End Sub
End Class
