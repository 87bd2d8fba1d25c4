Imports DevExpress.XtraTreeList
Imports EnlaceDatos

Public Class fTaxonomia

    Private Sub RefrescarArbol()

        Try

            ' The tree is rebuilt from the dataset on every refresh, so the focused node is lost
            ' and callers that need it must set it again afterwards.
            tlTaxones.BeginUnboundLoad()
            tlTaxones.ClearNodes()

            Dim Nodo As Nodes.TreeListNode = Nothing

            Dim ViewDatos As New DataView

            ViewDatos.Table = TaxonesDS1.Taxones
            ' Sorting by depth appends every parent before its children, since DameNodoPadre can
            ' only find nodes that are already in the tree.
            ViewDatos.Sort = "TempProfundidad ASC, Descripcion ASC"

            Dim idx As Integer
            For idx = 0 To ViewDatos.Count - 1

                Dim DRow As TaxonesDS.TaxonesRow = ViewDatos.Item(idx).Row

                ' The fields of a deleted row cannot be read, so deleted categories are left out
                ' of the tree.
                If DRow.RowState <> DataRowState.Deleted Then

                    If Not DRow.IsTaxonIDNull Then
                        'Hay Padre
                        Dim HijoAniadido As Nodes.TreeListNode = tlTaxones.AppendNode(New Object() {DRow.IDTaxon, DRow.Descripcion, DRow.TaxonID}, DameNodoPadre(DRow.TaxonID))
                    Else
                        'Nodo Raiz
                        Dim PadreCreado As Nodes.TreeListNode = tlTaxones.AppendNode(New Object() {DRow.IDTaxon, DRow.Descripcion, Nothing}, Nodo)
                    End If

                End If

                DRow = Nothing

            Next

            tlTaxones.EndUnboundLoad()

        Catch ex As Exception
            Throw (ex)
        End Try

    End Sub

    Private Function DameNodoPadre(ByVal IDPadre As Integer) As Nodes.TreeListNode

        Try
            DameNodoPadre = tlTaxones.FindNodeByFieldValue("IDTaxon", IDPadre)
        Catch ex As Exception
            Throw (ex)
        End Try

    End Function

#Region "Eventos de la pantalla"

    Private Sub fTaxonomia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'Cargamos los datos
            TaxonesDS1.Cargar()

            'Refrescamos el componente Arbol
            RefrescarArbol()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try

    End Sub

    Private Sub btnNodo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnNodo.ButtonClick

        Try
            Dim IDNuevoTaxon As Integer

            Select Case e.Button.Kind

                ' Edits must be pushed into the dataset before RefrescarArbol rebuilds the tree
                ' from it, or names typed but not yet committed are lost.
                Case DevExpress.XtraEditors.Controls.ButtonPredefines.Plus
                    'Añadimos una nueva categoría
                    'Terminamos la edición del treelist
                    TerminaEdicion()

                    'Comprobamos que no sobrepase la profundidad máxima que hay establecida
                    If TaxonesDS1.DameProfundidad(CInt(tlTaxones.FocusedNode.GetValue(colIDTaxon))) < EnlaceDatos.Comun.DameMaxTaxonomias Then
                        'Añadimos el nodo al DataSet de datos
                        IDNuevoTaxon = TaxonesDS1.Nuevo(tlTaxones.FocusedNode.GetValue(colIDTaxon))

                        'Refrescamos el arbol
                        RefrescarArbol()

                        'Nos situamos en el nuevo nodo para que pueda escribir el nombre
                        tlTaxones.FocusedNode = tlTaxones.FindNodeByFieldValue("IDTaxon", IDNuevoTaxon)

                    Else
                        'Excepción de más del máximo de taxonomias permitido
                        MsgBox("Ha alcanzado el máximo de categorías enlazadas." & Chr(13) & Chr(10) & "Desde la pantalla de configuración es posible configurar este límite hasta un máximo de 8.", MsgBoxStyle.OkOnly, Me.Text)

                    End If

                ' The confirmation warns that child categories go too, so EliminaTaxon is expected
                ' to remove the whole branch.
                Case DevExpress.XtraEditors.Controls.ButtonPredefines.Delete
                    'Preguntamos si está seguro
                    If MsgBox("Se eliminará la categoría seleccionada, junto con todas sus categorías relacionadas." & Chr(13) & Chr(10) & "¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                        'Eliminamos el nodo
                        TaxonesDS1.EliminaTaxon(CInt(tlTaxones.FocusedNode.GetValue(colIDTaxon)))

                        'Refrescamos el arbol
                        RefrescarArbol()

                    End If

            End Select

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try

    End Sub

    Private Sub btnAñadirCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAñadirCategoria.Click

        Try

            Dim IDNuevoTaxon As Integer

            'Terminamos la edición del treelist
            TerminaEdicion()

            'Añadimos el nodo al DataSet de datos
            IDNuevoTaxon = TaxonesDS1.Nuevo

            'Refrescamos el arbol
            RefrescarArbol()

            'Nos situamos en el nuevo nodo para que pueda escribir el nombre
            tlTaxones.Focus()
            ' The tree takes focus first so the user can type the new name straight away.
            tlTaxones.FocusedNode = tlTaxones.FindNodeByFieldValue("IDTaxon", IDNuevoTaxon)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try

    End Sub

    Private Sub fTaxonomia_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Try
            'Terminamos la edición
            TerminaEdicion()

            'Comprobamos si hay cambios pendientes de grabar
            If TaxonesDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)

                    ' If saving fails the close is cancelled, so unsaved changes are not dropped.
                    Case MsgBoxResult.Yes
                        'Salvamos los cambios y luego salimos desde el propio proceso
                        If Not Guardar() Then
                            'Si no consigue guardar, cancelamos el cerrado de la ficha
                            e.Cancel = True
                        End If

                    Case MsgBoxResult.No
                        'No hacemos nada dejamos cerrar la ficha sin más

                    Case MsgBoxResult.Cancel
                        'Cancelamos el cerrado de la ficha
                        e.Cancel = True

                End Select

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
            ' Any error while checking or saving keeps the form open rather than closing with
            ' changes pending.
            e.Cancel = True
        End Try

    End Sub

    ''' <summary>
    ''' This returns True or throws, never False.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean

        Try
            'Hay que terminar la edición para que se perder el trabajo realizado
            tlTaxones.CloseEditor()
            ' Closing the editor and ending the edit commit the typed text to the node before
            ' RefrescarDS reads it.
            tlTaxones.EndCurrentEdit()

            'Actualizamos el dataset con los posibles cambios
            RefrescarDS()

            'Terminamos la edición del GridControl
            Dim TempTaxonArticulo As DevExpress.XtraGrid.Views.Grid.GridView = dgTaxones.FocusedView
            TempTaxonArticulo.CloseEditor()
            ' The grid row is committed as well, so pending item links count in TieneCambios and
            ' get saved.
            TempTaxonArticulo.UpdateCurrentRow()

            TerminaEdicion = True

        Catch ex As Exception
            Throw (ex)
        End Try

    End Function

    Private Function Guardar() As Boolean

        Try

            If TerminaEdicion() Then
                'Guardamos los datos
                TaxonesDS1.Guardar()

                'Refrescamos el arbol
                RefrescarArbol()

                MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)


                Guardar = True
            Else
                Guardar = False
            End If

        Catch ex As Exception
            Throw (ex)
        End Try

    End Function

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click

        Try
            Guardar()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub RefrescarDS()

        Try
            'Recorremos todos los nodos del TreeList y provocamos el refresco de la información 
            'porque el estado qupeda pendiente de salvar
            Dim Idx As Integer
            For Idx = 0 To tlTaxones.Nodes.Count - 1
                RefrescarNodoDS(tlTaxones.Nodes.Item(Idx))

            Next

        Catch ex As Exception
            Throw (ex)
        End Try

    End Sub

    ''' <summary>
    ''' This walks depth first, updating the children before their parent, and copies each node's
    ''' Descripcion into the dataset row with the same IDTaxon.
    ''' </summary>
    Private Sub RefrescarNodoDS(ByVal Nodo As Nodes.TreeListNode)

        Try

            'Recorremos los hijos
            If Nodo.Nodes.Count > 0 Then
                Dim idxHijos As Integer
                For idxHijos = 0 To Nodo.Nodes.Count - 1
                    RefrescarNodoDS(Nodo.Nodes.Item(idxHijos))
                Next
                TaxonesDS1.ActualizaValor(CInt(Nodo.GetValue(colIDTaxon)), CStr(Nodo.GetValue(colDescripcion)))

            Else
                TaxonesDS1.ActualizaValor(CInt(Nodo.GetValue(colIDTaxon)), CStr(Nodo.GetValue(colDescripcion)))

            End If

        Catch ex As Exception
            Throw (ex)
        End Try

    End Sub

    Private Sub tlTaxones_FocusedNodeChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles tlTaxones.FocusedNodeChanged

        Try
            'Vamos a filtrar los articulos 
            If Not IsNothing(e.Node) Then
                ' For example, a focused node with IDTaxon 12 gives the filter "TaxonID=12". When
                ' no node is focused, the previous filter stays.
                bsTaxonesArticulos.Filter = "TaxonID=" & e.Node.GetValue(colIDTaxon)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try

    End Sub

    Private Sub btnArticulo_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnArticulo.ButtonClick

        Try

            If Not IsNothing(tlTaxones.FocusedNode) Then
                'Entramos en el mantenimiento de articulos 
                Dim DSArticulos As New ArticulosDS
                DSArticulos.CargarMantenimiento(False)
                Dim ResArticulos As ArrayList = Comun.AbrirMantenimiento(DSArticulos, Me.Text, False, True)

                If ResArticulos.Count > 0 Then
                    'Hay articulos
                    Dim ids As Integer
                    For ids = 0 To ResArticulos.Count - 1

                        ' The first picked item reuses the focused row unless that row is the
                        ' grid's new-item row. On an existing row its ArticuloID is replaced.
                        ' Picking 3 items on an existing row replaces that row and adds 2 new
                        ' ones.
                        If ids = 0 Then
                            'Necesitamos mirar si tenemos una linea disponible o tenemos que crearla
                            If gvTaxones.IsNewItemRow(gvTaxones.FocusedRowHandle) Then
                                'Añadimos la linea
                                Comun.AñadeNuevo(bsTaxonesArticulos)
                            End If
                        Else
                            Comun.AñadeNuevo(bsTaxonesArticulos)
                        End If

                        ' Only ArticuloID is set here. TaxonID comes from the row created in
                        ' bsTaxonesArticulos_AddingNew.
                        bsTaxonesArticulos.Current.Row.Item(TaxonesDS1.Taxones_Articulos.ArticuloIDColumn.ColumnName) = ResArticulos.Item(ids)
                        gvTaxones.RefreshEditor(True)

                    Next
                End If

            End If


        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' New link rows are created through NuevaLinea so they carry the IDTaxon of the focused
    ''' category.
    ''' </summary>
    Private Sub bsTaxonesArticulos_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles bsTaxonesArticulos.AddingNew

        Try
            If Not IsNothing(tlTaxones.FocusedNode) Then

                Dim newRow As System.Data.DataRowView = TaxonesDS1.NuevaLinea(bsTaxonesArticulos.List, CInt(tlTaxones.FocusedNode.GetValue(colIDTaxon)))
                e.NewObject = newRow

            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub gvTaxones_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvTaxones.InvalidRowException

        Try
            ' The grid shows no message of its own when a row fails validation.
            e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

#End Region
End Class
