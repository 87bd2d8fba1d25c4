' Keeps a hierarchy of taxa, where each row in Taxones points to its parent through TaxonID,
' together with the article links attached to each taxon in Taxones_Articulos, and loads and saves
' both tables through their table adapters. New rows get in-memory ids, and each taxon copies its
' starting id into TempIDTaxon so it can still be found after saving gives it another id.
' Actualizar writes changes in a fixed order: deleted links are removed before the taxa they point
' to, and new taxa are inserted before any new links. A ColumnChanged handler uses ArticulosDS
' lookups to keep each link's ArticuloID, code and description consistent. A nesting counter
' switches that handler off while this class edits rows itself. Paths of descriptions can be
' resolved to a taxon id, creating missing levels, either against the database or against the
' loaded table.
Imports System.Data.SqlClient
Imports System.Transactions
Imports BRANOTRA
Partial Class TaxonesDS

    ''' <summary>
    ''' Both adapters are created in the Initialized handler, and every Fill and Update in this
    ''' class goes through them, so they are Nothing until that event has run.
    ''' </summary>
    Dim taTaxones As TaxonesDSTableAdapters.TaxonesTableAdapter
    Dim taTaxonesArticulos As TaxonesDSTableAdapters.Taxones_ArticulosTableAdapter

    ''' <summary>
    ''' Typed references to the dataset's own two tables, declared WithEvents so the Handles clauses
    ''' below can attach to them. QuitarEventos and PonerEventos also switch the ColumnChanged
    ''' subscription of the second one off and on through this field.
    ''' </summary>
    Private WithEvents _Taxones As TaxonesDS.TaxonesDataTable
    Private WithEvents _TaxonesArticulos As TaxonesDS.Taxones_ArticulosDataTable
    ''' <summary>
    ''' Runs once the dataset is initialized. It builds the adapters and points both at the shared
    ''' connection string. It then assigns the WithEvents fields, which is the moment the table
    ''' event handlers become active.
    ''' </summary>
    Private Sub TaxonesDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taTaxones = New TaxonesDSTableAdapters.TaxonesTableAdapter
        taTaxonesArticulos = New TaxonesDSTableAdapters.Taxones_ArticulosTableAdapter

        ' Both adapters get the same connection string before any Fill or Update, so every load
        ' and save here targets one database.
        taTaxones.Connection.ConnectionString = Comun.CadenaConexion
        taTaxonesArticulos.Connection.ConnectionString = Comun.CadenaConexion

        ' Assigning a WithEvents field attaches every Handles clause declared for it, so the
        ' new-row and column-change handlers only run for rows created or edited after this point.
        _Taxones = Me.Taxones
        _TaxonesArticulos = Me.Taxones_Articulos

    End Sub

    ''' <summary>
    ''' Fills defaults into each new taxon row as soon as NewRow creates it, before the caller sets
    ''' any field. This keeps Descripcion and TempProfundidad from starting out as DBNull and
    ''' records the row's starting id.
    ''' </summary>
    Private Sub _Taxones_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _Taxones.TableNewRow
        QuitarEventos()
        Try
            Dim TaxonesFila As TaxonesRow = e.Row
            TaxonesFila.Descripcion = String.Empty
            TaxonesFila.TempProfundidad = 0
            ' TempIDTaxon keeps the id the row was born with. Once saving replaces IDTaxon,
            ' DameIDTaxon and ReenlazarTaxones still find the row by searching TempIDTaxon for
            ' that old number.
            TaxonesFila.TempIDTaxon = TaxonesFila.IDTaxon
        Catch ex As Exception
            Throw ex
        Finally
            ' The Finally turns handlers back on even when a setter throws, which keeps the
            ' QuitarEventos and PonerEventos calls balanced.
            PonerEventos()
        End Try


    End Sub


    ''' <summary>
    ''' Gives each new article link empty code and description text, so those columns hold a value
    ''' before an article is chosen. TaxonID and ArticuloID are set afterwards, for example by
    ''' NuevaLinea.
    ''' </summary>
    Private Sub _TaxonesArticulos_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _TaxonesArticulos.TableNewRow
        QuitarEventos()
        Try
            Dim TaxonesArticulosFila As Taxones_ArticulosRow = e.Row
            TaxonesArticulosFila.TempCodigo = String.Empty
            TaxonesArticulosFila.TempDescripcion = String.Empty
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try


    End Sub

    ''' <summary>
    ''' Keeps a link's ArticuloID, TempCodigo and TempDescripcion consistent, whichever of the first
    ''' two was edited. Changes to any other column fall through the Select Case untouched.
    ''' </summary>
    Private Sub _TaxonesArticulos_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles _TaxonesArticulos.ColumnChanged
        QuitarEventos()
        Try
            Dim sColumna As String = e.Column.ColumnName
            Dim iID As Integer
            Select Case sColumna
                Case Me.Taxones_Articulos.ArticuloIDColumn.ColumnName
                    ' A DBNull proposal, such as a cleared cell, leaves the companion columns as
                    ' they were.
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim TaxonesArticulosFila As Taxones_ArticulosRow = e.Row
                        ' Setting the id pulls the article's code and description from
                        ' ArticulosDS. QuitarEventos above has detached this handler, so these
                        ' assignments do not run this method again.
                        TaxonesArticulosFila.TempCodigo = ArticulosDS.DameCodigo(e.ProposedValue)
                        TaxonesArticulosFila.TempDescripcion = ArticulosDS.DameDescripcion(e.ProposedValue)
                    End If
                ' Typing a code instead of choosing an id is the path where the lookup can fail.
                Case Me.Taxones_Articulos.TempCodigoColumn.ColumnName
                    If Not IsDBNull(e.ProposedValue) Then
                        Dim TaxonesArticulosFila As Taxones_ArticulosRow = e.Row
                        ' The typed code is resolved to an article id. This branch treats -1 as
                        ' meaning no article has that code.
                        iID = ArticulosDS.DameIDArticulo(e.ProposedValue)
                        If iID <> -1 Then
                            ' A known code overwrites ArticuloID and refreshes the description, so
                            ' typing a valid code re-points the link to that article.
                            TaxonesArticulosFila.ArticuloID = iID
                            TaxonesArticulosFila.TempDescripcion = ArticulosDS.DameDescripcion(iID)
                        Else
                            ' For an unknown code, ArticuloID is written back from
                            ' DameValorSiExiste using the row's Current version. The code and
                            ' description are then rebuilt from whatever id that leaves, so the
                            ' typed text does not survive; if ArticuloID stays at 12, the row
                            ' shows article 12's own code and description again.
                            TaxonesArticulosFila(Me.Taxones_Articulos.ArticuloIDColumn.ColumnName) = Comun.DameValorSiExiste(e.Row, Me.Taxones_Articulos.ArticuloIDColumn.ColumnName, DataRowVersion.Current)
                            TaxonesArticulosFila.TempCodigo = ArticulosDS.DameCodigo(TaxonesArticulosFila.ArticuloID)
                            TaxonesArticulosFila.TempDescripcion = ArticulosDS.DameDescripcion(TaxonesArticulosFila.ArticuloID)
                        End If
                    End If
            End Select
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Sub

    ''' <summary>
    ''' Number of QuitarEventos calls still waiting for their PonerEventos. Zero means the
    ''' ColumnChanged handler is attached.
    ''' </summary>
    Private iEventos As Integer = 0
    ''' <summary>
    ''' Detaches the article-link ColumnChanged handler so code here can set ArticuloID and the Temp
    ''' columns without triggering lookups. Calls nest: NuevaLinea with a DataView calls this, and
    ''' AddNew then creates a row whose TableNewRow handler calls it again, taking the counter from
    ''' 0 to 1 to 2 and back. Only the step from 0 to 1 removes the handler.
    ''' </summary>
    Public Sub QuitarEventos()
        Try
            iEventos += 1
            If iEventos = 1 Then
                RemoveHandler _TaxonesArticulos.ColumnChanged, AddressOf _TaxonesArticulos_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Undoes one QuitarEventos, and the handler comes back only when the counter returns to zero.
    ''' Each QuitarEventos must therefore be matched by exactly one call here, which every caller in
    ''' this class does in a Finally block.
    ''' </summary>
    Public Sub PonerEventos()
        Try
            iEventos -= 1
            If iEventos = 0 Then
                AddHandler _TaxonesArticulos.ColumnChanged, AddressOf _TaxonesArticulos_ColumnChanged
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Fills the taxa first and then the article links, and returns the combined row count of both
    ''' tables. That count covers every row now in the tables, including any that were already there
    ''' before this call.
    ''' </summary>
    Public Function Cargar() As Integer
        Try
            taTaxones.Fill(Me.Taxones)
            taTaxonesArticulos.Fill(Me.Taxones_Articulos)
            Return Me.Taxones.Count + Me.Taxones_Articulos.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Loads the same two tables, but when IDFamiliaExcluir is not -1 the article-link query is
    ''' narrowed. Links to articles whose subfamily belongs to that family are left out, while taxa
    ''' are always loaded unfiltered.
    ''' </summary>
    Public Function Cargar(ByVal IDFamiliaExcluir As Integer) As Integer
        ' The original query text is kept so the Finally can put it back. The adapter's command
        ' persists between calls, so without restoring it every later load would carry the extra
        ' condition.
        Dim Command As String = taTaxonesArticulos.da.SelectCommand.CommandText
        Try
            'Si no es -1 (No rellena ningún artículo) Excluye los artículos de la familia indicada
            If IDFamiliaExcluir <> -1 Then
                ' For IDFamiliaExcluir = 7, the query gains the text WHERE Articulos.SubFamiliaID
                ' NOT IN (SELECT IDSubFamilia FROM SubFamilias WHERE FamiliaID = 7).
                taTaxonesArticulos.da.SelectCommand.CommandText += " WHERE Articulos.SubFamiliaID NOT IN (SELECT IDSubFamilia FROM SubFamilias WHERE FamiliaID = " & IDFamiliaExcluir & ")"
            End If
            taTaxones.Fill(Me.Taxones)
            taTaxonesArticulos.Fill(Me.Taxones_Articulos)
            Return Me.Taxones.Count + Me.Taxones_Articulos.Count
        Catch ex As Exception
            Throw ex
        Finally
            ' This runs whether or not a Fill threw, so a failed load also leaves the command text
            ' as it was.
            taTaxonesArticulos.da.SelectCommand.CommandText = Command
        End Try
    End Function
    ''' <summary>
    ''' Saves through Actualizar inside a TransaccionAGI scope and returns Actualizar's count of
    ''' affected rows. Complete is reached only when Actualizar returns normally; on an exception
    ''' the scope is disposed without Complete, and then the exception reaches the caller.
    ''' </summary>
    Public Function Guardar() As Integer
        Try
            Dim Resultado As Integer
            Using Transaccion As New TransaccionAGI
                Resultado = Actualizar()
                Transaccion.Complete()
            End Using
            Return Resultado
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Writes pending changes in this order: deleted links, deleted taxa, modified links, modified
    ''' taxa, added taxa, added links. This way links are removed before the taxa they reference,
    ''' and taxa exist before new links point at them. It returns the sum of the counts each Update
    ''' reports and opens no transaction of its own, which Guardar supplies.
    ''' </summary>
    Public Function Actualizar() As Integer
        ' Handlers stay off during saving, so values the adapters write back into rows do not run
        ' the article lookups.
        QuitarEventos()
        Try
            Dim Resultado, i As Integer
            Resultado = 0

            'Primero eliminamos los Articulos de los que se van a borrar taxones
            Resultado += taTaxonesArticulos.Update(Me.Taxones_Articulos.Select("", "", DataViewRowState.Deleted))

            ' Deleted rows stay in the Rows collection until their Update accepts them, which then
            ' removes them, so walking from the last index down keeps the remaining indices valid.
            ' Rows created later sit at higher indices, so a child created after its parent is
            ' sent first.
            For i = Me.Taxones.Count - 1 To 0 Step -1
                If Me.Taxones(i).RowState = DataRowState.Deleted Then
                    Resultado += taTaxones.Update(Me.Taxones(i))
                End If
            Next

            ' Luego actualizamos los todos modificados Articulos
            Resultado += taTaxonesArticulos.Update(Me.Taxones_Articulos.Select("", "", DataViewRowState.ModifiedCurrent))

            ' Luego actualizamos los todos modificados Taxones
            Resultado += taTaxones.Update(Me.Taxones.Select("", "", DataViewRowState.ModifiedCurrent))

            'Después añadimos los taxones nuevos

            For i = 0 To Me.Taxones.Count - 1
                ' Added rows remain in the collection after their Update, so a forward walk works
                ' here. It inserts rows in creation order, which means a parent made by Nuevo
                ' before its children is inserted first.
                If Me.Taxones(i).RowState = DataRowState.Added Then
                    Resultado += taTaxones.Update(Me.Taxones(i))
                End If
            Next

            ' Luego actualizamos los nuevos Articulos
            Resultado += taTaxonesArticulos.Update(Me.Taxones_Articulos.Select("", "", DataViewRowState.Added))

            ' For example, one deleted link, two deleted taxa and three new taxa give 6 when each
            ' statement affects one row.
            Return Resultado
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function

    ''' <summary>
    ''' Creates a top-level taxon whose depth is fixed at 1. Unlike the child overload, it never
    ''' assigns TaxonID.
    ''' </summary>
    Public Function Nuevo(Optional ByVal Descripcion As String = "") As Integer
        Try
            Dim TaxonesFila As TaxonesRow = Me.Taxones.NewRow
            TaxonesFila.Descripcion = Descripcion
            Me.Taxones.AddTaxonesRow(TaxonesFila)
            ' The depth is written after AddTaxonesRow, so the row is already in the table when
            ' this value changes.
            TaxonesFila.TempProfundidad = 1
            ' The returned IDTaxon is the in-memory id. TempIDTaxon keeps the same number, so the
            ' row can still be located after saving changes IDTaxon.
            Return TaxonesFila.IDTaxon
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Creates a child of IDPadre. The row must be added before DameProfundidad runs, because that
    ''' method finds both the row and each ancestor through FindByIDTaxon, so the parent must be in
    ''' this table. A child of a root gets depth 2, and a grandchild gets 3.
    ''' </summary>
    Public Function Nuevo(ByVal IDPadre As Integer, Optional ByVal Descripcion As String = "") As Integer
        Try
            Dim TaxonesFila As TaxonesRow = Me.Taxones.NewRow
            TaxonesFila.TaxonID = IDPadre
            TaxonesFila.Descripcion = Descripcion
            Me.Taxones.AddTaxonesRow(TaxonesFila)
            TaxonesFila.TempProfundidad = DameProfundidad(TaxonesFila.IDTaxon)
            Return TaxonesFila.IDTaxon
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reports whether either table holds added, modified or deleted rows. GetChanges returns
    ''' Nothing for a table with no changes, so the result is False only when both tables return
    ''' Nothing.
    ''' </summary>
    Public Function TieneCambios() As Boolean
        Try
            ' Or does not short-circuit, so both tables' change sets are built even when the first
            ' one already decides the answer.
            If Not IsNothing(Me.Taxones.GetChanges) Or Not IsNothing(Me.Taxones_Articulos.GetChanges) Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Stores the trimmed Valor as a taxon's description and returns True only when that changes
    ''' the text, comparing both sides trimmed. An unknown ID or equal text returns False and leaves
    ''' the row unmodified. For example, ' Bandit ' against a stored 'Bandit' returns False, while
    ''' 'Bandit S' is stored and returns True.
    ''' </summary>
    Public Function ActualizaValor(ByVal ID As Integer, ByVal Valor As String) As Boolean
        Try
            'Si existe
            If Not IsNothing(Me.Taxones.FindByIDTaxon(ID)) Then
                If Trim(Me.Taxones.FindByIDTaxon(ID).Descripcion) <> Trim(Valor) Then
                    Me.Taxones.FindByIDTaxon(ID).Descripcion = Trim(Valor)
                    Return True
                End If
            End If
            Return False
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Deletes a taxon and its whole subtree from the table, depth first: each child found through
    ''' TaxonID is removed by a recursive call before the node itself. For A &gt; B &gt; C the
    ''' deletions happen in the order C, B, A. The ID must exist, since the result of FindByIDTaxon
    ''' is used without a check. Nothing reaches the database until Actualizar runs.
    ''' </summary>
    Public Sub EliminaTaxon(ByVal IDTaxon As Integer)
        Try
            ' DataTable.Select without a row-state argument returns only current rows, so children
            ' already deleted are not visited again.
            Dim Filas() As DataRow = Me.Taxones.Select("TaxonID=" & IDTaxon)
            Dim i As Integer
            ' Both branches delete the node itself; the If only decides whether children are
            ' handled first.
            If Filas.Length > 0 Then
                For i = Filas.Length - 1 To 0 Step -1
                    Dim Fila As TaxonesRow = Filas(i)
                    EliminaTaxon(Fila.IDTaxon)
                Next
                Me.Taxones.FindByIDTaxon(IDTaxon).Delete()
            Else
                Me.Taxones.FindByIDTaxon(IDTaxon).Delete()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ' Recorre todos los taxones que hay nuevos y que tienen un IDTaxon negativo y si existe
    ' en los registros que se han añadido su fila "paterna" actualiza el valor real
    Public Sub ReenlazarTaxones()
        'Las filas que vamos añadiendo son de fuera a dentro, por lo tanto primero serán
        ' Las filas con tempidtaxon=taxonid =0. Por lo tanto en el eje "normal" se deben leer 
        ' los tempidtaxon de las filas de 0 hacia arriba
        
        Try
            Dim i As Integer
            Dim Filas() As DataRow

            ' Visits every taxon in table order and re-points each row whose TaxonID is negative
            ' at its parent's current id.
            For i = 0 To Me.Taxones.Count - 1
                Dim TaxonesFila As TaxonesRow = Me.Taxones.Item(i)
                'Si el taxon es negativo, es porque es nuevo, y ha sido asociado a una fila con un nivel superior
                ' que a su vez es nuevo
                If Not TaxonesFila.IsTaxonIDNull AndAlso TaxonesFila.TaxonID < 0 Then
                    ' A negative TaxonID still holds the id the parent had when it was created.
                    ' The parent is found by its TempIDTaxon, which kept that number. For example,
                    ' if a parent created as -3 has since been saved as 41, its TempIDTaxon is
                    ' still -3, so a child with TaxonID -3 becomes 41.
                    Filas = Me.Taxones.Select("TempIDTaxon=" & TaxonesFila.TaxonID)
                    If Filas.Length > 0 Then
                        Dim TaxonesFilaPadre As TaxonesRow = Filas(0)
                        TaxonesFila.TaxonID = TaxonesFilaPadre.IDTaxon
                        ' Each relinked row triggers an Update of the whole table, so at that
                        ' moment every pending change in Taxones is written, not only this link.
                        taTaxones.Update(Me.Taxones)
                    End If
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Adds an article-link row through the given DataView and sets its TaxonID with handlers off.
    ''' It returns the DataRowView still in edit, so the caller can fill in the rest and commit it.
    ''' </summary>
    Public Function NuevaLinea(ByVal miview As DataView, ByVal IDTaxon As Integer) As DataRowView
        Try
            QuitarEventos()
            Dim Fila As DataRowView = miview.AddNew
            Dim TaxonesArticulosFila As Taxones_ArticulosRow = Fila.Row
            ' The taxon is assigned while ColumnChanged is detached, so no article lookup runs for
            ' the new row yet.
            TaxonesArticulosFila.TaxonID = IDTaxon
            Return Fila
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try

    End Function
    ''' <summary>
    ''' Creates and adds an article link for the given taxon and article in one step and returns its
    ''' IDTaxonArticulo, the new link's in-memory id. Unlike the DataView overload, it does not call
    ''' QuitarEventos, so the ColumnChanged handler is attached while ArticuloID is set.
    ''' </summary>
    Public Function NuevaLinea(ByVal IDTaxon As Integer, ByVal IDArticulo As Integer) As Integer
        Try
            Dim TaxonesArticulosFila As Taxones_ArticulosRow = Me.Taxones_Articulos.NewRow
            TaxonesArticulosFila.TaxonID = IDTaxon
            TaxonesArticulosFila.ArticuloID = IDArticulo
            Me.Taxones_Articulos.AddTaxones_ArticulosRow(TaxonesArticulosFila)
            Return TaxonesArticulosFila.IDTaxonArticulo
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Computes a taxon's depth from the database by following TaxonID upward, one query per level.
    ''' The taxon itself counts as level 1 and each ancestor reached adds 1. The walk stops when the
    ''' lookup returns -1, which this loop treats as no parent. For example, if 30 has parent 12 and
    ''' the lookup for 12 gives -1, the result is 2.
    ''' </summary>
    Public Shared Function DameProfundidadShared(ByVal IDTaxon As Integer) As Integer
        Try
            Dim TaxonPadre As Integer
            Dim Nivel As Integer = 1
            TaxonPadre = BaseDatos.ConsultaDevuelveValor("SELECT TaxonID FROM Taxones WHERE IDTaxon=" & IDTaxon, BaseDatos.TipoValor.Integer, Comun.CadenaConexion)
            While TaxonPadre <> -1
                Nivel += 1
                TaxonPadre = BaseDatos.ConsultaDevuelveValor("SELECT TaxonID FROM Taxones WHERE IDTaxon=" & TaxonPadre, BaseDatos.TipoValor.Integer, Comun.CadenaConexion)
            End While
            Return Nivel
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same depth calculation as DameProfundidadShared, but over the rows loaded in this dataset,
    ''' so it also works for unsaved taxa whose parents exist only in memory. Every ancestor of
    ''' IDTaxon has to be in the table.
    ''' </summary>
    Public Function DameProfundidad(ByVal IDTaxon As Integer) As Integer
        Try
            Dim TaxonPadre As Integer
            Dim Nivel As Integer = 1
            ' -99999 marks no parent inside this method and is set whenever a row's TaxonID is
            ' null.
            TaxonPadre = -99999
            If Not Me.Taxones.FindByIDTaxon(IDTaxon).IsTaxonIDNull Then
                TaxonPadre = Me.Taxones.FindByIDTaxon(IDTaxon).TaxonID
            End If
            ' Trace for C, a child of B, which is a child of root A: TaxonPadre starts as B. The
            ' first pass counts 2 and moves to A. The second pass counts 3 and finds A's TaxonID
            ' null, so the result is 3.
            While TaxonPadre <> -99999
                Nivel += 1
                If Not Me.Taxones.FindByIDTaxon(TaxonPadre).IsTaxonIDNull Then
                    TaxonPadre = Me.Taxones.FindByIDTaxon(TaxonPadre).TaxonID
                Else
                    TaxonPadre = -99999
                End If
            End While
            Return Nivel
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Turns a path of descriptions, listed from the top level down, into the id of its last node.
    ''' It works directly against the database and creates any level that does not exist yet. Each
    ''' level is searched only under the id found for the previous one, so equal names under
    ''' different parents are different nodes. An empty list returns -1.
    ''' </summary>
    Public Shared Function DameIDTaxonShared(ByVal Taxones As ArrayList) As Integer
        Try
            Dim i, iIDTaxonPadre, iIDTaxon As Integer
            Dim TaxonesDS As TaxonesDS
            ' -1 means there is no parent yet, so the first element is looked up among top-level
            ' taxa.
            iIDTaxonPadre = -1
            For i = 0 To Taxones.Count - 1
                iIDTaxon = -1
                If iIDTaxonPadre <> -1 Then
                    ' Matching ignores case and surrounding spaces on both sides, and single
                    ' quotes in the text are doubled so they stay inside the SQL literal. For the
                    ' path SUZUKI, Bandit, the first query searches roots for SUZUKI and the
                    ' second searches SUZUKI's children for BANDIT.
                    iIDTaxon = BaseDatos.ConsultaDevuelveValor("SELECT IDTaxon FROM Taxones WHERE RTRIM(LTRIM(UPPER(Descripcion)))='" & Replace(Trim(CStr(Taxones(i)).ToUpper), "'", "''") & "' AND TaxonID=" & iIDTaxonPadre, BaseDatos.TipoValor.Integer, Comun.CadenaConexion)
                Else
                    iIDTaxon = BaseDatos.ConsultaDevuelveValor("SELECT IDTaxon FROM Taxones WHERE RTRIM(LTRIM(UPPER(Descripcion)))='" & Replace(Trim(CStr(Taxones(i)).ToUpper), "'", "''") & "' AND TaxonID IS NULL", BaseDatos.TipoValor.Integer, Comun.CadenaConexion)
                End If

                ' A missing level is created in a fresh TaxonesDS that holds only that new row.
                ' Actualizar writes it at once, without the transaction Guardar adds, so earlier
                ' levels are already stored when a later level is processed.
                If iIDTaxon = -1 Then
                    TaxonesDS = New TaxonesDS
                    If iIDTaxonPadre <> -1 Then
                        TaxonesDS.Nuevo(iIDTaxonPadre, Taxones(i))
                    Else
                        TaxonesDS.Nuevo(Taxones(i))
                    End If
                    TaxonesDS.Actualizar()
                    ' Taxones(0) is that single new row, and its IDTaxon after Actualizar becomes
                    ' the parent for the next element.
                    iIDTaxonPadre = TaxonesDS.Taxones(0).IDTaxon
                Else
                    iIDTaxonPadre = iIDTaxon
                End If
            Next
            Return iIDTaxonPadre
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' In-memory counterpart of DameIDTaxonShared. It walks the description path through the loaded
    ''' Taxones table, creating missing levels with Nuevo and saving after each one, so the next
    ''' level is matched against the stored parent id.
    ''' </summary>
    Public Function DameIDTaxon(ByVal Taxones As ArrayList) As Integer
        Try
            Dim i, iIDTAxonPadre, iIDTaxon As Integer
            Dim Filas() As DataRow
            iIDTAxonPadre = -1
            For i = 0 To Taxones.Count - 1
                iIDTaxon = -1
                If iIDTAxonPadre <> -1 Then
                    ' Both sides are trimmed before comparing. Case handling follows the table's
                    ' CaseSensitive setting, unlike the shared version, which upper-cases. Quotes
                    ' are doubled for the filter expression.
                    Filas = Me.Taxones.Select("TRIM(Descripcion)='" & Replace(Trim(Taxones(i)), "'", "''") & "' AND TaxonID=" & iIDTAxonPadre)
                    If Filas.Length > 0 Then
                        Dim TaxonesFila As TaxonesRow = Filas(0)
                        iIDTaxon = TaxonesFila.IDTaxon
                    End If
                Else
                    Filas = Me.Taxones.Select("TRIM(Descripcion)='" & Replace(Trim(Taxones(i)), "'", "''") & "' AND TaxonID IS NULL")
                    If Filas.Length > 0 Then
                        Dim TaxonesFila As TaxonesRow = Filas(0)
                        iIDTaxon = TaxonesFila.IDTaxon
                    End If
                End If

                ' Reached when no row matches at this level. The new taxon goes under the previous
                ' level's id, or at the top when there is none.
                If iIDTaxon = -1 Then
                    If iIDTAxonPadre <> -1 Then
                        iIDTaxon = Me.Nuevo(iIDTAxonPadre, Taxones(i))
                    Else
                        iIDTaxon = Me.Nuevo(Taxones(i))
                    End If
                    ' Antes de actualizar la tabla resolvemos el problema de la relación de taxones nuevos entre si
                    Me.Actualizar()

                    ' Y recuperamos el Taxon que hemos insertado
                    ' Al actualizar los padres serán recolocados
                    Filas = Me.Taxones.Select("TempIDTaxon=" & iIDTaxon)
                    ' The Select above matches the TempIDTaxon copied when the row was created, so
                    ' the row is found even after Actualizar has changed its IDTaxon.
                    If Filas.Length > 0 Then
                        Dim TaxonesFila As TaxonesRow = Filas(0)
                        iIDTAxonPadre = TaxonesFila.IDTaxon
                    End If
                Else
                    ' An existing match needs no save and becomes the parent for the next element
                    ' directly.
                    iIDTAxonPadre = iIDTaxon
                End If
            Next
            Return iIDTAxonPadre
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' Builds a fixed sample tree entirely in memory: makes, then models, then displacements, then
    ''' five-year ranges, with random article links under the ranges. Everything is written with one
    ''' Guardar at the end. Every id passed between these calls is the in-memory id that Nuevo
    ''' returns.
    ''' </summary>
    Public Sub AñadeTaxonesPruebas()
        Try


            ' The id variables are reused for each sibling. Once a node's children have been
            ' created, they hold the parent id in their TaxonID, so the variable can move on to
            ' the next sibling.
            Dim IDSuzuki, IDSuzukiBandit, IDSuzukiBandit400, IDSuzukiBandit400Articulo As Integer
            Dim IDHonda, IDHondaCBR, IDHondaCBR400, IDHondaCBR400Articulo As Integer
            Dim IDHyosung As Integer


            ' A top-level node whose id becomes the parent of every SUZUKI model created below.
            IDSuzuki = Nuevo("SUZUKI")
            IDSuzukiBandit = Nuevo(IDSuzuki, "Bandit")

            'Bandit 400
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "400")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            ' Fifteen passes, 0 To 14, each add one random article link to the range node whose id
            ' IDSuzukiBandit400Articulo holds at that moment.
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            'Bandit 600
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "600")
            ' The 600 displacement repeats the same five range labels under the id just returned
            ' for it.
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            'Bandit 1200
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "1200")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next


            'Bandit 1250
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "1250")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            ' Assigning a new model to IDSuzukiBandit starts the next branch under SUZUKI. The
            ' nodes that follow are created under this id, not under the previous model.
            IDSuzukiBandit = Nuevo(IDSuzuki, "Bandit S")

            'Bandit S 600
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "600")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            'Bandit S 650
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "650")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            ' A displacement with all five ranges populated ends up with 5 range nodes and 75
            ' article links, 5 times 15.
            IDSuzukiBandit = Nuevo(IDSuzuki, "Burgman")

            'Burgman 125
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "125")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            ' Burgman 150
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "150")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            ' Burgman 200
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "200")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            ' Burgman 250
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "250")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            ' Range labels are plain descriptions. Many branches have a child named 2000-2005,
            ' because nodes are told apart by their parent, not by their text.
            IDSuzukiBandit = Nuevo(IDSuzuki, "GSX")

            'GSX 400
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "400")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            'GSX 600
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "600")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            ' GSX 750
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "750")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next

            ' GSX 1100
            IDSuzukiBandit400 = Nuevo(IDSuzukiBandit, "1100")
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            IDSuzukiBandit400Articulo = Nuevo(IDSuzukiBandit400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDSuzukiBandit400Articulo)
            Next
            'Categoría honda
            IDHonda = Nuevo("HONDA")

            ' HONDA's branches use their own variables the same way SUZUKI's do. IDHondaCBR is
            ' later reused for models other than CBR, such as HORNET and VFR.
            IDHondaCBR = Nuevo(IDHonda, "CBR")

            'CBR 400
            IDHondaCBR400 = Nuevo(IDHondaCBR, "400")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next

            'CBR 600
            IDHondaCBR400 = Nuevo(IDHondaCBR, "600")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'CBR 1200
            IDHondaCBR400 = Nuevo(IDHondaCBR, "1200")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'CBR 1250
            IDHondaCBR400 = Nuevo(IDHondaCBR, "1250")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next

            'Honda hornet
            IDHondaCBR = Nuevo(IDHonda, "HORNET")

            'HORNET 600
            IDHondaCBR400 = Nuevo(IDHondaCBR, "600")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next

            'HORNET 650
            IDHondaCBR400 = Nuevo(IDHondaCBR, "650")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'Honda VFR
            IDHondaCBR = Nuevo(IDHonda, "VFR")

            'VFR 125
            IDHondaCBR400 = Nuevo(IDHondaCBR, "125")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next

            'VFR 150
            IDHondaCBR400 = Nuevo(IDHondaCBR, "150")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'VFR 200
            IDHondaCBR400 = Nuevo(IDHondaCBR, "200")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next

            'VFR 250
            IDHondaCBR400 = Nuevo(IDHondaCBR, "250")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'Honda TRANSALP
            IDHondaCBR = Nuevo(IDHonda, "TRANSALP")

            'TRANSALP 400
            IDHondaCBR400 = Nuevo(IDHondaCBR, "400")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'TRANSALP 600
            IDHondaCBR400 = Nuevo(IDHondaCBR, "600")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next

            'TRANSALP 750
            IDHondaCBR400 = Nuevo(IDHondaCBR, "750")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'TRANSALP 1100
            IDHondaCBR400 = Nuevo(IDHondaCBR, "1100")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next

            'Categoría hyosung
            IDHyosung = Nuevo("HYOSUNG")

            'Hyosung AQUILA
            IDHondaCBR = Nuevo(IDHyosung, "AQUILA")

            'AQUILA 400
            IDHondaCBR400 = Nuevo(IDHondaCBR, "400")
            ' HYOSUNG reuses the IDHondaCBR variables for its models. A variable's name has no
            ' effect on which parent a node receives; only the value it holds at that call
            ' matters.
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'AQUILA 600
            IDHondaCBR400 = Nuevo(IDHondaCBR, "600")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'Aquila 1200
            IDHondaCBR400 = Nuevo(IDHondaCBR, "1200")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'Aquila 1250
            IDHondaCBR400 = Nuevo(IDHondaCBR, "1250")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next

            'Hyosung GTR
            IDHondaCBR = Nuevo(IDHyosung, "GTR")

            'GTR 600
            IDHondaCBR400 = Nuevo(IDHondaCBR, "600")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            'GTR 650
            IDHondaCBR400 = Nuevo(IDHondaCBR, "650")
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1990-1995")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "1995-2000")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2000-2005")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2005-2010")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next
            IDHondaCBR400Articulo = Nuevo(IDHondaCBR400, "2010-2015")
            For i As Integer = 0 To 14
                AñadeArticuloAleatorio(IDHondaCBR400Articulo)
            Next


            ' One Guardar writes the whole generated tree and its links inside a single
            ' TransaccionAGI scope. Actualizar's ordering inserts the taxa before the article
            ' links that reference them.
            Guardar()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Attaches one randomly chosen existing article to the given taxon. The id range is read from
    ''' Articulos on every call, and random ids are drawn until one of them exists.
    ''' </summary>
    Private Sub AñadeArticuloAleatorio(ByVal IDTaxon As Integer)
        Try
            Dim MaxArticulo, MinArticulo, Linea As Integer

            ' These are the lowest and highest IDArticulo currently in the table, queried again
            ' for each link added.
            MinArticulo = BaseDatos.ConsultaDevuelveValor("SELECT TOP 1 IDArticulo FROM Articulos ORDER BY IDArticulo ASC", BaseDatos.TipoValor.Integer, Comun.CadenaConexion)
            MaxArticulo = BaseDatos.ConsultaDevuelveValor("SELECT TOP 1 IDArticulo FROM Articulos ORDER BY IDArticulo DESC", BaseDatos.TipoValor.Integer, Comun.CadenaConexion)

            ' Rnd() is in [0, 1), so Ceiling(Rnd() * Max) runs from 0 to Max and the candidate
            ' from Min to Max + Min. With Min 5, Max 200 and Rnd() 0.3, Ceiling(60) = 60, and
            ' adding 5 gives 65.
            Linea = CInt(Math.Ceiling(Rnd() * MaxArticulo)) + (0 + MinArticulo)
            ' Candidates with no matching article, whether gaps in the numbering or values above
            ' the highest id, are redrawn. Only an id whose COUNT is non-zero leaves the loop.
            While BaseDatos.ConsultaDevuelveValor("SELECT COUNT(*) FROM Articulos WHERE IDArticulo=" & Linea, BaseDatos.TipoValor.Long, Comun.CadenaConexion) = 0
                Linea = CInt(Math.Ceiling(Rnd() * MaxArticulo)) + (0 + MinArticulo)
            End While
            ' The link is added through NuevaLinea with both ids, so it stays in memory until the
            ' caller saves.
            NuevaLinea(IDTaxon, Linea)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
