Partial Public Class RemesasDS
    Inherits Global.System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Runs when the dataset raises Initialized. Assigning _Remesas is what attaches the handlers
    ''' declared with Handles _Remesas, so TableNewRow and ColumnChanged stay inactive until this
    ''' line runs.
    ''' </summary>
    Private Sub RemesasDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized

        Me.taRemesas = New RemesasDSTableAdapters.RemesasTableAdapter()
        _Remesas = Me.Remesas

        ' The six column names are added in this order, and ColumnasMantenimiento returns them in
        ' the same order.
        _ColumnasMantenimiento = New ArrayList
        _ColumnasMantenimiento.Add(Me.Remesas.IDRemesaColumn.ColumnName)
        _ColumnasMantenimiento.Add(Me.Remesas.FechaValorColumn.ColumnName)
        _ColumnasMantenimiento.Add(Me.Remesas.TempTipoEfectoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Me.Remesas.TempFormaEfectoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Me.Remesas.TempBancoColumn.ColumnName)
        _ColumnasMantenimiento.Add(Me.Remesas.EnviadaColumn.ColumnName)
        _TablaMantenimiento = Me.Remesas
        _ColumnaOrdenacion = Me.Remesas.IDRemesaColumn.ColumnName
        ' Rows are sorted by IDRemesa in descending order, and IDRemesa is also the value returned
        ' for a selected row and the header field.
        _TipoOrdenacionColumna = IMantenimiento.TipoOrdenacion.Descendente
        _ColumnaDevolver = Me.Remesas.IDRemesaColumn.ColumnName
        _CampoCabecera = Me.Remesas.IDRemesaColumn.ColumnName
        _ColumnaAgrupacion = String.Empty

        Me.Remesas.IDRemesaColumn.Caption = "Nº Remesa"
        Me.Remesas.FechaValorColumn.Caption = "F. Valor"
        Me.Remesas.TempTipoEfectoColumn.Caption = "Tipo"
        Me.Remesas.TempFormaEfectoColumn.Caption = "Forma"
        Me.Remesas.TempBancoColumn.Caption = "Banco"
        Me.Remesas.EnviadaColumn.Caption = "Enviada"

        ' A remittance row may exist without a bank. _Remesas_ColumnChanged skips the bank-name
        ' lookup when BancoID is DBNull.
        Me.Remesas.BancoIDColumn.AllowDBNull = True
        Dim oTiposDS As New TiposEfectosDS
        Dim oFormasDS As New FormasEfectosDS
        ' The temporary description columns take their maximum lengths from the description
        ' columns in TiposEfectosDS and FormasEfectosDS. This lets any text that DameDescripcion
        ' returns in Nuevo fit the column.
        Me.Remesas.TempTipoEfectoColumn.MaxLength = oTiposDS.Tipos_Efectos.DescripcionColumn.MaxLength
        Me.Remesas.TempFormaEfectoColumn.MaxLength = oFormasDS.Formas_Efectos.DescripcionColumn.MaxLength

        ' The adapter is created earlier in this method, so the connection string is set before
        ' any Fill or Update in this class runs.
        Me.taRemesas.Connection.ConnectionString = Comun.CadenaConexion
    End Sub
    Public Sub ActualizarMantenimiento() Implements IMantenimiento.ActualizarMantenimiento
    End Sub

    Public Property ColumnasMantenimiento() As System.Collections.ArrayList Implements IMantenimiento.ColumnasMantenimiento
        Get
            Return _ColumnasMantenimiento
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            _ColumnasMantenimiento = Value
        End Set
    End Property

    Public Property TablaMantenimiento() As System.Data.DataTable Implements IMantenimiento.TablaMantenimiento
        Get
            Return _TablaMantenimiento
        End Get
        Set(ByVal Value As System.Data.DataTable)
            _TablaMantenimiento = Value
        End Set
    End Property

    Public Property ColumnaOrdenacion() As String Implements IMantenimiento.ColumnaOrdenacion
        Get
            Return _ColumnaOrdenacion
        End Get
        Set(ByVal Value As String)
            _ColumnaOrdenacion = Value
        End Set
    End Property

    Public Property TipoOrdenacionColumna() As IMantenimiento.TipoOrdenacion Implements IMantenimiento.TipoOrdenacionColumna
        Get
            Return _TipoOrdenacionColumna
        End Get
        Set(ByVal Value As IMantenimiento.TipoOrdenacion)
            _TipoOrdenacionColumna = Value
        End Set
    End Property

    Public Property ColumnaDevolver() As String Implements IMantenimiento.ColumnaDevolver
        Get
            Return _ColumnaDevolver
        End Get
        Set(ByVal Value As String)
            _ColumnaDevolver = Value
        End Set
    End Property

    Public Property ColumnaAgrupacion() As String Implements IMantenimiento.ColumnaAgrupacion
        Get
            Return _ColumnaAgrupacion
        End Get
        Set(ByVal Value As String)
            _ColumnaAgrupacion = Value
        End Set
    End Property

    ''' <summary>
    ''' Cargar, Cargar(list) and CargarListado create this dataset when it is Nothing.
    ''' CalculaTempRemesa, RemesaTieneEfectos, RemesarEfecto and Actualizar use it directly, so it
    ''' must be set or loaded before they are called.
    ''' </summary>
    Public Property EfectosDS() As EfectosDS
        Get
            Return _EfectosDS
        End Get
        Set(ByVal value As EfectosDS)
            _EfectosDS = value
        End Set
    End Property

    ''' <summary>
    ''' Clears both tables, then fills every remittance and loads effects through Cargar("", False).
    ''' It then computes each row's totals and returns the number of remittances. ColumnChanged is
    ''' detached for the whole load, and PonerEventos in Finally reattaches it even when a step
    ''' throws.
    ''' </summary>
    Function Cargar() As Integer
        Try
            QuitarEventos()

            Clear()
            If IsNothing(_EfectosDS) Then
                _EfectosDS = New EfectosDS
            End If

            Me.taRemesas.Fill(Me.Remesas)
            _EfectosDS.Cargar("", False)
            Me.AñadeTempRemesa()
            ' AcceptChanges runs after AñadeTempRemesa, so the computed TempImporte and
            ' TempNumEfectos values leave the rows Unchanged. Without it, TieneCambios would
            ' report changes right after a load.
            Me.AcceptChanges()
            Return Me.Remesas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' Wraps the single ID in a one-element list and uses the list overload, so both take the same
    ''' filtering path.
    ''' </summary>
    Function Cargar(ByVal IDRemesa As Integer) As Integer
        Try
            Dim oID As New ArrayList
            oID.Add(IDRemesa)
            Return Cargar(oID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Loads only the remittances whose IDs are in the list, together with their effects. An empty
    ''' list clears the tables, runs no query and returns 0.
    ''' </summary>
    Function Cargar(ByVal ID As ArrayList) As Integer Implements IReglas.Cargar
        ' The adapter's original SELECT text is saved here because the filter below is appended to
        ' the shared command. Finally restores it, so later unfiltered Fill calls get the full
        ' query again.
        Dim Fill As String = Me.taRemesas.daRemesas.SelectCommand.CommandText

        Try
            QuitarEventos()

            Clear()
            If ID.Count > 0 Then
                If IsNothing(_EfectosDS) Then
                    _EfectosDS = New EfectosDS
                End If

                ' The WHERE clause is appended to the base SELECT text, so that text must not
                ' already contain its own WHERE. The ID list is written as the text that
                ' Comun.ArrayListToString builds.
                Me.taRemesas.daRemesas.SelectCommand.CommandText = Fill & " WHERE IDRemesa IN (" + Comun.ArrayListToString(ID) + ")"
                Me.taRemesas.Fill(Me.Remesas)
                _EfectosDS.CargarIDRemesa(ID, False)
                Me.AñadeTempRemesa()
                Me.AcceptChanges()
            End If
            Return Me.Remesas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            Me.taRemesas.daRemesas.SelectCommand.CommandText = Fill
        End Try
    End Function
    ''' <summary>
    ''' Fills Remesas only when TablaMantenimiento is the Remesas table. In every other case it
    ''' still clears the tables and returns the count, which is 0. No effects are loaded and no
    ''' totals are computed here.
    ''' </summary>
    Function CargarMantenimiento() As Integer
        Try
            QuitarEventos()

            Clear()
            Select Case Me.TablaMantenimiento.TableName
                Case Me.Remesas.TableName
                    Me.taRemesas.Fill(Me.Remesas)
            End Select
            Return Me.Remesas.Count

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Adds a remittance dated today with the default effect type and form and their descriptions.
    ''' It returns the row's IDRemesa as it stands before saving. TableNewRow has already copied
    ''' that value into TempIDRemesa, which Actualizar later uses to find the row once the database
    ''' assigns its real ID.
    ''' </summary>
    Function Nuevo() As Integer
        Try
            ' NewRemesasRow raises TableNewRow. The defaults set there, including the empty
            ' TempTipoEfecto and TempFormaEfecto, apply first and are then overwritten below.
            Dim NewFilaRemesa As RemesasDS.RemesasRow = Me.Remesas.NewRemesasRow

            NewFilaRemesa.FechaCreacion = Date.Today
            NewFilaRemesa.FechaValor = Date.Today
            NewFilaRemesa.TipoEfectoID = TiposEfectos.gire
            NewFilaRemesa.FormaEfectoID = FormasEfectos.credito
            NewFilaRemesa.TempTipoEfecto = TiposEfectosDS.DameDescripcion(NewFilaRemesa.TipoEfectoID)
            NewFilaRemesa.TempFormaEfecto = FormasEfectosDS.DameDescripcion(NewFilaRemesa.FormaEfectoID)

            Me.Remesas.AddRemesasRow(NewFilaRemesa)

            ' Remittable effects are loaded only when an EfectosDS is attached and has no effect
            ' rows yet, so effects already in memory are never replaced.
            If IsNothing(Me.EfectosDS) = False AndAlso Me.EfectosDS.Efectos.Count = 0 Then
                Me.EfectosDS.CargarRemesables()
            End If

            Return NewFilaRemesa.IDRemesa
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Runs Actualizar inside a TransaccionVALLELOR and calls Complete only after Actualizar
    ''' returns. When Actualizar throws, Complete is skipped. QuitarEventos here and in Actualizar
    ''' raise the counter to 2, and the handler comes back once both PonerEventos calls bring it to
    ''' 0.
    ''' </summary>
    Function Guardar() As Integer Implements IReglas.Guardar
        Try
            QuitarEventos()

            Using oT As New TransaccionVALLELOR
                Dim num As Integer = Actualizar()
                oT.Complete()
                Return num
            End Using
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Saves in a fixed order. First it builds the accounting entries, then saves the effects with
    ''' no remittance, then saves the remittances. Next it rewrites the temporary remittance and
    ''' effect IDs held in effects and entries. Only after that does it save the effects linked to a
    ''' remittance, and last the entries. An effect pointing at a new remittance cannot be saved
    ''' before that remittance has its stored ID. The return value adds the counts from the four
    ''' save calls.
    ''' </summary>
    Function Actualizar() As Integer
        Try
            QuitarEventos()

            Dim oAsientos As New AsientosDS
            GeneraAsientos(oAsientos)
            Dim i As Integer = Me.EfectosDS.Actualizar("RemesaID IS NULL")
            i += Me.taRemesas.Update(Me.Remesas)
            ' This step needs IDRemesa to hold the stored ID after Update, while TempIDRemesa
            ' still holds the value the row had when it was created.
            ActualizaEfectosNuevos()
            ActualizaAsientosNuevos(oAsientos)
            i += Me.EfectosDS.Actualizar("RemesaID IS NOT NULL")
            i += oAsientos.Actualizar()

            Return i
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same filter, restore and totals steps as Cargar(list). The effects come from
    ''' EfectosDS.CargarListado.
    ''' </summary>
    Function CargarListado(ByVal ID As ArrayList) As Integer
        Dim Fill As String = Me.taRemesas.daRemesas.SelectCommand.CommandText

        Try
            QuitarEventos()

            Clear()
            If ID.Count > 0 Then
                If IsNothing(_EfectosDS) Then
                    _EfectosDS = New EfectosDS
                End If

                Me.taRemesas.daRemesas.SelectCommand.CommandText = Fill & " WHERE IDRemesa IN (" + Comun.ArrayListToString(ID) + ")"
                Me.taRemesas.Fill(Me.Remesas)
                _EfectosDS.CargarListado(ID)
                Me.AñadeTempRemesa()
                Me.AcceptChanges()
            End If
            Return Me.Remesas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
            Me.taRemesas.daRemesas.SelectCommand.CommandText = Fill
        End Try
    End Function

    ''' <summary>
    ''' Only changes in Remesas count. Edits made only in EfectosDS, such as linking or unlinking
    ''' effects, do not make this True. GetChanges returns Nothing when the table has no changes.
    ''' </summary>
    Public Function TieneCambios() As Boolean Implements IMantenimiento.TieneCambios, IReglas.TieneCambios
        Try
            If Not IsNothing(Me.Remesas.GetChanges) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Property CampoCabecera() As String Implements IReglas.CampoCabecera
        Get
            Return _CampoCabecera
        End Get
        Set(ByVal Value As String)
            _CampoCabecera = Value
        End Set
    End Property

    ''' <summary>
    ''' Sets the defaults for every new remittance row. TempIDRemesa keeps the ID the row had at
    ''' creation, and ActualizaEfectosNuevos and ActualizaAsientosNuevos match on it after IDRemesa
    ''' changes on save.
    ''' </summary>
    Private Sub _Remesas_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Remesas.TableNewRow
        Try
            Dim NewFilaRemesas As RemesasDS.RemesasRow = CType(e.Row, RemesasDS.RemesasRow)

            NewFilaRemesas.Enviada = False
            NewFilaRemesas.TempBanco = String.Empty
            NewFilaRemesas.TempIDRemesa = NewFilaRemesas.IDRemesa
            NewFilaRemesas.TempFormaEfecto = String.Empty
            NewFilaRemesas.TempTipoEfecto = String.Empty
            NewFilaRemesas.TempCtaBancaria = String.Empty
            NewFilaRemesas.TempImporte = 0
            NewFilaRemesas.TempNumEfectos = 0

            NewFilaRemesas = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' The handler detaches itself first, so the TempBanco write and the type or form reset below
    ''' do not run this handler again. The rule it enforces is that a remittance with linked effects
    ''' cannot change its effect type or form.
    ''' </summary>
    Private Sub _Remesas_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _Remesas.ColumnChanged
        QuitarEventos()

        Try
            Dim FilaRemesa As RemesasDS.RemesasRow = CType(e.Row, RemesasDS.RemesasRow)

            Select Case e.Column.ColumnName
                Case Me.Remesas.BancoIDColumn.ColumnName
                    If IsDBNull(e.ProposedValue) = False Then FilaRemesa.TempBanco = BancosDS.DameNombre(CInt(e.ProposedValue))


                Case Me.Remesas.TipoEfectoIDColumn.ColumnName
                    If IsDBNull(e.ProposedValue) = False Then
                        If RemesaTieneEfectos(FilaRemesa.IDRemesa) = True Then
                            ' The column is set to the value DameValorSiExiste reads from the
                            ' row's Current version. onErrorCambioTipoEfecto is then raised so the
                            ' caller can report the refusal.
                            FilaRemesa.TipoEfectoID = CInt(Comun.DameValorSiExiste(e.Row, Remesas.TipoEfectoIDColumn.ColumnName, DataRowVersion.Current))
                            RaiseEvent onErrorCambioTipoEfecto()
                        End If
                    End If

                Case Me.Remesas.FormaEfectoIDColumn.ColumnName
                    If IsDBNull(e.ProposedValue) = False Then
                        If RemesaTieneEfectos(FilaRemesa.IDRemesa) = True Then
                            FilaRemesa.FormaEfectoID = CInt(Comun.DameValorSiExiste(e.Row, Remesas.FormaEfectoIDColumn.ColumnName, DataRowVersion.Current))
                            RaiseEvent onErrorCambioFormaEfecto()
                        End If
                    End If
            End Select

            FilaRemesa = Nothing
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the totals for each loaded remittance. EfectosDS must already hold the effects,
    ''' or every total comes out as 0.
    ''' </summary>
    Private Sub AñadeTempRemesa()
        Try
            Dim i As Integer

            For i = 0 To Me.Remesas.Count - 1
                CalculaTempRemesa(Me.Remesas(i).IDRemesa)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Sums TempImportePendiente over the effects whose RemesaID equals this ID and counts them.
    ''' For example, effects of 100, 50.50 and 20 give TempImporte 170.50 and TempNumEfectos 3,
    ''' while a remittance with no effects gets 0 and 0. An ID with no row here makes FilaRemesa
    ''' Nothing, and the assignment throws.
    ''' </summary>
    Private Sub CalculaTempRemesa(ByVal IDRemesa As Integer)
        Try
            Dim FilaRemesa As RemesasDS.RemesasRow = Me.Remesas.FindByIDRemesa(IDRemesa)
            Dim i As Integer
            Dim Importe As Decimal = 0

            Dim vEfectos As New DataView
            vEfectos.Table = Me.EfectosDS.Efectos
            vEfectos.RowFilter = "RemesaID=" & IDRemesa
            For i = 0 To vEfectos.Count - 1
                Importe += vEfectos(i)(Me.EfectosDS.Efectos.TempImportePendienteColumn.ColumnName)
            Next

            FilaRemesa.TempImporte = Importe
            FilaRemesa.TempNumEfectos = vEfectos.Count
            FilaRemesa = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns the IDs of the rows in a default DataView, whose CurrentRows state filter leaves out
    ''' rows deleted by EliminaRemesa. New unsaved rows are included with their current IDs.
    ''' </summary>
    Function DameIDsCargados() As ArrayList
        Try
            Dim i As Integer
            Dim vRemesa As New DataView
            vRemesa.Table = Me.Remesas
            Dim IDs As New ArrayList
            For i = 0 To vRemesa.Count - 1
                IDs.Add(vRemesa(i)(Me.Remesas.IDRemesaColumn.ColumnName))
            Next
            Return IDs
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Calls nest. Only the first call removes the ColumnChanged handler, and PonerEventos adds it
    ''' back only when the counter returns to 0. Every caller in this class pairs the two calls,
    ''' with PonerEventos in a Finally block. TableNewRow is never detached.
    ''' </summary>
    Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _Remesas.ColumnChanged, AddressOf _Remesas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _Remesas.ColumnChanged, AddressOf _Remesas_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Links the effect to the remittance and recomputes that remittance's totals. A remittance
    ''' marked Enviada is left unchanged, and onErrorModificadaEnviada is raised instead. An unknown
    ''' effect or remittance ID makes a Find call return Nothing and the line throw.
    ''' </summary>
    Sub RemesarEfecto(ByVal IDEfecto As Integer, ByVal IDRemesa As Integer)
        Try
            If Me.Remesas.FindByIDRemesa(IDRemesa).Enviada = False Then
                Me.EfectosDS.Efectos.FindByIDEfecto(IDEfecto).RemesaID = IDRemesa

                CalculaTempRemesa(IDRemesa)
            Else
                RaiseEvent onErrorModificadaEnviada()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Sets the effect's RemesaID to DBNull and recomputes the remittance it was removed from. The
    ''' Enviada rule is the same as in RemesarEfecto.
    ''' </summary>
    Sub DesremesarEfecto(ByVal IDEfecto As Integer, ByVal IDRemesa As Integer)
        Try
            If Me.Remesas.FindByIDRemesa(IDRemesa).Enviada = False Then
                Me.EfectosDS.Efectos.FindByIDEfecto(IDEfecto)("RemesaID") = System.Convert.DBNull

                CalculaTempRemesa(IDRemesa)
            Else
                RaiseEvent onErrorModificadaEnviada()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Replaces each negative RemesaID with the stored ID of the remittance whose TempIDRemesa
    ''' matches. For example, an effect with RemesaID -2, linked to a remittance saved as 415, gets
    ''' 415.
    ''' </summary>
    Private Sub ActualizaEfectosNuevos()
        Try
            Dim i As Integer

            Dim vEfectos As New DataView
            vEfectos.Table = Me.EfectosDS.Efectos
            vEfectos.RowFilter = "RemesaID<0"
            Dim vRemesas As New DataView
            vRemesas.Table = Me.Remesas
            ' The loop walks backwards because a rewritten RemesaID is no longer below 0, so the
            ' row drops out of vEfectos. Going from the end keeps the remaining indexes valid.
            For i = vEfectos.Count - 1 To 0 Step -1
                vRemesas.RowFilter = "TempIDRemesa=" & vEfectos(i)(Me.EfectosDS.Efectos.RemesaIDColumn.ColumnName)
                If vRemesas.Count > 0 Then
                    vEfectos(i)(Me.EfectosDS.Efectos.RemesaIDColumn.ColumnName) = vRemesas(0)(Me.Remesas.IDRemesaColumn.ColumnName)
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only entries added in this session are touched. Editing their fields keeps them in the Added
    ''' state, so the view does not shrink and a forward loop is safe.
    ''' </summary>
    Private Sub ActualizaAsientosNuevos(ByRef oAsientos As AsientosDS)
        Try
            Dim i As Integer
            Dim vAsientos As New DataView
            vAsientos.Table = oAsientos.Asientos
            vAsientos.RowStateFilter = DataViewRowState.Added
            Dim vRemesas As New DataView
            vRemesas.Table = Me.Remesas
            Dim vEfectos As New DataView
            vEfectos.Table = Me.EfectosDS.Efectos
            Dim sConcepto As New System.Text.StringBuilder
            Dim IDRemesa As Integer
            For i = 0 To vAsientos.Count - 1
                Dim Asiento As AsientosDS.AsientosRow = CType(vAsientos(i).Row, AsientosDS.AsientosRow)

                ' For a remittance entry, a negative DocumentoID is looked up by TempIDRemesa and
                ' a non-negative one by IDRemesa. A bare "R:" concept becomes, for example,
                ' "R:415".
                If Asiento.TipoDocumentoID = TipoCuenta.Remesa_Giros_Pago Then
                    If Asiento.DocumentoID < 0 Then
                        vRemesas.RowFilter = "TempIDRemesa=" & Asiento.DocumentoID
                    Else
                        vRemesas.RowFilter = "IDRemesa=" & Asiento.DocumentoID
                    End If
                    If vRemesas.Count > 0 Then
                        IDRemesa = vRemesas(0)(Me.Remesas.IDRemesaColumn.ColumnName)
                        If Asiento.DocumentoID < 0 Then Asiento.DocumentoID = IDRemesa
                        If Asiento.CodigoDocumento < 0 Then Asiento.CodigoDocumento = IDRemesa
                        If Asiento.Concepto = "R:" Then
                            Asiento.Concepto = "R:" & IDRemesa
                        End If
                    End If
                ElseIf Asiento.TipoDocumentoID = TipoCuenta.Efectos_Pagados Then
                    If Asiento.DocumentoID < 0 Then
                        vEfectos.RowFilter = "TempIDEfecto=" & Asiento.DocumentoID
                        If vEfectos.Count > 0 Then
                            Asiento.DocumentoID = vEfectos(0)(Me.EfectosDS.Efectos.IDEfectoColumn.ColumnName)
                        End If
                    End If

                    If Asiento.CodigoDocumento < 0 Then
                        vRemesas.RowFilter = "TempIDRemesa=" & Asiento.CodigoDocumento
                        If vRemesas.Count > 0 Then
                            Asiento.CodigoDocumento = vRemesas(0)(Me.Remesas.IDRemesaColumn.ColumnName)
                        End If
                    End If
                    If Asiento.Concepto = "R: E: S:" Then
                        ' The builder is shared across iterations, so it is emptied before each
                        ' template is filled.
                        sConcepto.Remove(0, sConcepto.Length)
                        sConcepto.Append(Asiento.Concepto)
                        sConcepto.Replace("R:", "R:" & Asiento.CodigoDocumento)
                        sConcepto.Replace("E:", "E:" & Asiento.DocumentoID)
                        If Me.EfectosDS.Efectos.FindByIDEfecto(Asiento.DocumentoID).TipoSujetoID = TipoSujeto.Cliente Then
                            sConcepto.Replace("S:", "S:" & ClientesDS.DameNombreComercial(Me.EfectosDS.Efectos.FindByIDEfecto(Asiento.DocumentoID).SujetoID))
                        ElseIf Me.EfectosDS.Efectos.FindByIDEfecto(Asiento.DocumentoID).TipoSujetoID = TipoSujeto.Proveedor Then
                            sConcepto.Replace("S:", "S:" & ProveedoresDS.DameNombreComercial(Me.EfectosDS.Efectos.FindByIDEfecto(Asiento.DocumentoID).SujetoID))
                        End If
                        ' The filled concept is cut to 25 characters. "R:415 E:9021 S:" is already
                        ' 15 characters, which leaves 10 for the subject's trade name.
                        Asiento.Concepto = sConcepto.ToString.Substring(0, IIf(sConcepto.Length > 25, 25, sConcepto.Length))
                    End If
                End If
                Asiento = Nothing
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' First sets RemesaID to DBNull on every linked effect, walking backwards because each change
    ''' removes the row from the filtered view. Then it marks the remittance row Deleted. The
    ''' database row is removed on the next Actualizar.
    ''' </summary>
    Sub EliminaRemesa(ByVal IDRemesa As Integer)
        Try
            Dim i As Integer

            Dim v As New DataView
            v.Table = _EfectosDS.Efectos
            v.RowFilter = "RemesaID=" & IDRemesa
            For i = v.Count - 1 To 0 Step -1
                v(i)(_EfectosDS.Efectos.RemesaIDColumn.ColumnName) = System.Convert.DBNull
            Next

            Remesas.FindByIDRemesa(IDRemesa).Delete()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' _Remesas_ColumnChanged uses this result to decide whether to refuse a change of effect type
    ''' or form.
    ''' </summary>
    Function RemesaTieneEfectos(ByVal IDRemesa As Integer) As Boolean
        Try
            Dim vEfectos As New DataView
            vEfectos.Table = Me.EfectosDS.Efectos
            vEfectos.RowFilter = "RemesaID=" & IDRemesa
            If vEfectos.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' EscribeLineaRemesa raises the client and supplier events below when a record fails a check.
    ''' Each one passes the subject's DameNombreComercial value.
    ''' </summary>
    Public Event onErrorClienteSinNIF As onErrorClienteSinNIFEventHandler
    Public Event onErrorProveedorSinNIF As onErrorProveedorSinNIFEventHandler
    Public Event onErrorClienteSinCuenta As onErrorClienteSinCuentaEventHandler
    Public Event onErrorProveedorSinCuenta As onErrorProveedorSinCuentaEventHandler
    Public Event onErrorClienteSinDCCorrecto As onErrorClienteSinDCCorrectoEventHandler
    Public Event onErrorProveedorSinDCCorrecto As onErrorProveedorSinDCCorrectoEventHandler
    Public Event onErrorClienteSinIban As onErrorClienteSinIbanEventHandler
    Public Event onErrorProveedorSinIban As onErrorProveedorSinIbanEventHandler
End Class
