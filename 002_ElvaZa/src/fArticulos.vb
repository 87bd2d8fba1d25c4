Imports EnlaceDatos
Imports EnlaceDatos.CajasDS.CajasRow
Imports DevExpress.XtraEditors
Partial Public Class fArticulos
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Métodos Generales"


    ''' <summary>
    ''' Catalogue lists and editor limits are loaded before the controls are disabled, so they are
    ''' ready once a search loads an item.
    ''' </summary>
    Private Sub fArticulos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Cargamos los ComboBox
            Ivads1.Cargar()
            FormasTarifasDS1.Cargar()
            CargaMaxLengths()
            CargaDecimales()
            CargaNombreUbicaciones()

            'Cargamos vacíos los BindingSource; de esta forma, sólo podrán modificarse desde sus DataSets.
            bsAlmacen.AllowNew = False
            bsTarifasCompra.AllowNew = False
            bsTarifasVenta.AllowNew = False
            ' Both price lists use the same tariff forms, split by TipoTarifaID: 1 feeds purchase
            ' prices and 2 feeds sale prices.
            bsFormasTarifasCompra.Filter = "TipoTarifaID=1"
            bsFormasTarifasVenta.Filter = "TipoTarifaID=2"

            'Rellenamos los Labels con sus colores
            lblModificado.BackColor = ColorAlmacenModificado()
            lblAñadido.BackColor = ColorAlmacenAñadido()
            lblEliminado.BackColor = ColorAlmacenEliminado()

            btnBusquedaCompleta.ToolTip = "Pulse aquí para buscar sobre todos los artículos, incluyendo los obsoletos."

            ConfiguraParametrizables()

            'Deshabilitamos todos los controles, así forzamos al usuario a buscar.
            ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fArticulos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            'Terminamos la edición.
            TerminaEdicion()

            'Validamos posibles modificaciones.
            If ArticulosDS1.TieneCambios() Or EstadoAlmacenDS1.TieneCambios Or TarifasDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        'Almacenamos los datos en la BD mediante User Dataset.
                        If Not Guardar() Then
                            ' A False return means validation errors blocked the save, so the form
                            ' stays open to show them.
                            e.Cancel = True
                        End If
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                    Case Else
                        'No hacemos nada
                End Select
            End If

        Catch ex As DBConcurrencyException
            ' If the user declines the reload, e.Cancel stays False and the form closes without
            ' saving.
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbNewLine & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                'Recarga la pantalla.
                Dim tIDArticulos As ArrayList = ArticulosDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(tIDArticulos)
                ' The reload drops the user's edits, so closing is cancelled to let them review
                ' the fresh data.
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
            ' Any other failure keeps the form open so unsaved changes are not lost.
            e.Cancel = True
        End Try
    End Sub

#End Region

    'Se crea un nuevo formulario con la definición de mantenimiento y se llama al procedimiento que lanza un mantenimiento.
    Private Sub linkArticulo_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkArticulo.OpenLink
        Try
            Dim MantenimientoDS1 As New ArticulosDS
            MantenimientoDS1.CargarMantenimiento(False)
            Dim tIDArticulos As ArrayList
            tIDArticulos = AbrirMantenimiento(MantenimientoDS1, Me.Text, False, True)
            Cargar(tIDArticulos)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnBusquedaCompleta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusquedaCompleta.Click
        Try
            Dim MantenimientoDS1 As New ArticulosDS
            MantenimientoDS1.CargarMantenimiento(True)
            Dim tIDArticulos As ArrayList
            tIDArticulos = AbrirMantenimiento(MantenimientoDS1, Me.Text, False, True)
            Cargar(tIDArticulos)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    'Se crea un nuevo formulario con la definición de mantenimiento y se llama al procedimiento que lanza un mantenimiento.
    Private Sub linkTempSubFamilia_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkTempSubFamilia.OpenLink
        Try
            ' A chosen subfamily needs a current item to be written to.
            If bsArticulos.Count > 0 Then
                Dim MantenimientoDS1 As New FamiliasDS
                MantenimientoDS1.CargarMantenimiento()
                Dim tIDSubFamilias As ArrayList
                tIDSubFamilias = AbrirMantenimiento(MantenimientoDS1, Me.Text, False, False)
                If tIDSubFamilias.Count > 0 Then
                    'Asignamos el IDSubFamilia recibido a la propiedad SubFamiliaID del DataRow del Dataset.
                    CType(bsArticulos.Current.row, ArticulosDS.ArticulosRow).SubFamiliaID = tIDSubFamilias(0)
                    Me.bsArticulos.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    'Se crea un nuevo formulario con la definición de mantenimiento y se llama al procedimiento que lanza un mantenimiento.
    Private Sub linkProveedorID_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkProveedorID.OpenLink
        Try
            ' A chosen supplier needs a current item to be written to.
            If bsArticulos.Count > 0 Then
                Dim MantenimientoDS1 As New ProveedoresDS
                MantenimientoDS1.CargarMantenimiento()
                Dim tIDProveedores As ArrayList
                tIDProveedores = AbrirMantenimiento(MantenimientoDS1, Me.Text, False, False)
                If tIDProveedores.Count > 0 Then
                    'Asignamos el IDProveedor recibido a la propiedad ProveedorID del DataRow del Dataset.
                    CType(bsArticulos.Current.row, ArticulosDS.ArticulosRow).ProveedorID = tIDProveedores(0)
                    Me.bsArticulos.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region "Procedimientos Generales Pantalla"
    Public Overloads Sub Cargar(ByVal IDArticulo As Integer)
        Try
            Dim tID As New ArrayList
            tID.Add(IDArticulo)
            'Llamamos al otro procedimiento de Cargar pasándole como parámetros un array con el valor de la PK a buscar.
            Cargar(tID)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Overloads Sub Cargar(ByVal IDArticulos As ArrayList)
        Try
            ' An empty selection loads nothing and leaves the items on screen unchanged.
            If IDArticulos.Count > 0 Then
                'Pasamos al DataSet los datos de la BD maestros.
                ArticulosDS1.Cargar(IDArticulos)
                EstadoAlmacenDS1.Cargar(IDArticulos)
                TarifasDS1.CargarArticulo(IDArticulos)
                'Invocamos a los Triggers de Validación manual de datos.
                ValidaCodigo()
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            'Almacenamos los datos en la BD mediante User Dataset.
            Guardar()
        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbNewLine & " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                'Recarga la pantalla.
                Dim tIDArticulos As ArrayList = ArticulosDS1.DameIDsCargados
                LimpiarFormulario()
                Cargar(tIDArticulos)
            End If
        Catch SQLex As SqlClient.SqlException
            ' 2601 is the SQL Server error for a duplicate key in a unique index.
            If SQLex.Number = 2601 Then
                'Intento de almacenar varios codigos de barras iguales
                MsgBox("No es posible almacenar varios códigos de barras iguales.", _
                MsgBoxStyle.OkOnly, _
                Me.Text)
            Else
                MsgBox(SQLex, Me.Text)
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' With nothing loaded there is nothing to discard, so no confirmation is asked.
            If bsArticulos.Count > 0 Then
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", _
                    MsgBoxStyle.OkCancel, _
                    Me.Text) = MsgBoxResult.Ok Then
                    LimpiarFormulario()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region "Procedimientos Grabar Datos"

    Private Function Guardar() As Boolean
        Try
            ' Nothing is saved while validation errors remain, and the caller gets False.
            If TerminaEdicion() Then
                'Esta función sobrecargada considera que solo hay una tabla (o varias sin relaciones entre ellas).  
                'Cuando tenemos varias tablas relacionadas, planificamos previamente el orden de proceso para evitar claves foráneas a valores
                'no existentes. Cuando la tabla principal la recibe por campo, ésta debe ser la última a actualizar.
                ArticulosDS1.Guardar(EstadoAlmacenDS1, TarifasDS1)
                'Después de actualizar los datos en la BD, actualizamos la pantalla.
                ActualizaCambiosPantalla()

                MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)

                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            'Pasamos la excepción al procedimiento llamador.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns False only when a blocking validation error exists. With no item loaded it returns
    ''' True, so callers go ahead.
    ''' </summary>
    Private Function TerminaEdicion() As Boolean
        Try
            If bsArticulos.Count > 0 Then
                'Validamos Formulario y salimos si hay errores
                ValidaFormulario()
                ' Only Default-type errors block. A repeated code is set as a Warning, so it is
                ' reported but still allows saving, while a missing subfamily blocks.
                If DxErrorProvider1.HasErrorsOfType(DXErrorProvider.ErrorType.Default) Then
                    Return False
                End If

                'Si todo ha ido bien, terminamos la edición.
                bsArticulos.EndEdit()

                'Comprometemos los cambios en el Dataset de los Grids
                CType(dgAlmacen.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).CloseEditor()
                CType(dgAlmacen.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).UpdateCurrentRow()
                CType(dgTarifasCompra.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).CloseEditor()
                CType(dgTarifasCompra.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).UpdateCurrentRow()
                CType(dgTarifasVenta.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).CloseEditor()
                CType(dgTarifasVenta.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).UpdateCurrentRow()
                CType(dgCodigosBarras.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).CloseEditor()
                CType(dgCodigosBarras.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).UpdateCurrentRow()

                Return True
            Else
                Return True
            End If
        Catch ex As Exception
            'La pasamos a la rutina superior.
            Throw ex
        End Try
    End Function

    'Procedimiento que valida el formulario.
    Private Function ValidaFormulario() As Boolean
        Try
            ' Both checks run every time, so each error marker reflects the current row.
            ValidaCodigo()
            ValidaSubFamilia()
        Catch ex As Exception
            'Pasamos la excepción a la rutina superior.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Clears the markers on the code box and the subfamily link.
    ''' </summary>
    Private Sub LimpiaErrores()
        Try
            DxErrorProvider1.SetError(txtCodigo, String.Empty)
            DxErrorProvider1.SetError(linkTempSubFamilia, String.Empty)
        Catch ex As Exception
            'La pasamos a la rutina superior.
            Throw ex
        End Try
    End Sub

#End Region

#Region "Validaciones Automáticas"

    'Función asociada al Evento Validating del control. Lanza un error si el valor es incorrecto.
    Private Sub ValidaCodigo()
        Try
            If bsArticulos.Count > 0 Then
                ' A blank or whitespace-only code is allowed and clears any earlier warning.
                If Trim(txtCodigo.Text) <> String.Empty Then
                    'Validamos que el valor no esté repetido.
                    Dim tNum As Integer = ArticulosDS.DameNumCodigosIguales(CType(bsArticulos.Current.row, ArticulosDS.ArticulosRow).IDArticulo, txtCodigo.Text)
                    If tNum > 0 Then
                        DxErrorProvider1.SetError(txtCodigo, Mensajes.ValorRepetido(tNum), DXErrorProvider.ErrorType.Warning)
                    Else
                        'Todo correcto
                        DxErrorProvider1.SetError(txtCodigo, String.Empty)
                    End If
                Else
                    'El campo admite nulos por tanto no hay error.
                    DxErrorProvider1.SetError(txtCodigo, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(txtCodigo, String.Empty)
            End If
        Catch ex As Exception
            'Pasamos la excepción al procedimiento llamador.
            Throw ex
        End Try
    End Sub
    'Función que valida el control de SubFamilia. Lanza un error si esta vacío.
    Private Sub ValidaSubFamilia()
        Try
            If bsArticulos.Count > 0 Then
                ' The column is read by name and tested for DBNull, because a required subfamily
                ' can still be empty on a new row.
                If IsDBNull(CType(bsArticulos.Current.row, ArticulosDS.ArticulosRow).Item(ArticulosDS1.Articulos.SubFamiliaIDColumn.ColumnName)) Then
                    DxErrorProvider1.SetError(linkTempSubFamilia, "Valor Obligatorio.")
                Else
                    'Todo correcto
                    DxErrorProvider1.SetError(linkTempSubFamilia, String.Empty)
                End If
            Else
                DxErrorProvider1.SetError(linkTempSubFamilia, String.Empty)
            End If
        Catch ex As Exception
            'Pasamos la excepción al procedimiento llamador.
            Throw ex
        End Try
    End Sub

    Private Sub txtCodigo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCodigo.Validating
        Try
            ValidaCodigo()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region "Procedimientos Generales DataNavigator"

    'Procedimiento asociado al Evento ButtonClick del Control Navigator
    Private Sub DataNavigator1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles DataNavigator1.ButtonClick
        Try
            Select Case e.Button.ButtonType
                ' The navigator's own append is always suppressed, because new rows may only be
                ' created through the dataset.
                Case NavigatorButtonType.Append
                    'Comprobamos que hay datos en pantalla y los validamos, en ese caso
                    If TerminaEdicion() Then
                        'Creamos el nuevo registro.
                        ArticulosDS1.Nuevo()
                        'Debemos de movernos siempre al último registro.
                        bsArticulos.MoveLast()
                    End If
                    e.Handled = True

                Case NavigatorButtonType.Remove
                    If bsArticulos.Count > 0 Then
                        ' An item that other records depend on is never removed, even with zero
                        ' stock.
                        If ArticulosDS1.SePuedeEliminar(CType(bsArticulos.Current.Row, ArticulosDS.ArticulosRow).IDArticulo) Then
                            If EstadoAlmacenDS1.DameStock(CType(bsArticulos.Current.Row, ArticulosDS.ArticulosRow).IDArticulo) = 0 Then
                                'Si el elemento no está en uso y hay stock 0, procedemos a su eliminación.
                                '¿Existen tarifas en este artículo?
                                EliminaTarifas()
                                bsArticulos.RemoveCurrent()
                            Else
                                ' Stock on hand does not prevent deletion, but the user must
                                ' confirm it.
                                If MsgBox("El artículo que intenta eliminar tiene Stock en el Almacén" & vbNewLine & _
                                    "¿Desea eliminar el Artículo igualmente?", _
                                    MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                                    '¿Existen tarifas en este artículo?
                                    EliminaTarifas()
                                    bsArticulos.RemoveCurrent()
                                End If
                            End If
                        Else
                            MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    End If
                    ' The navigator's own remove is always suppressed, because deletion is done
                    ' only through the checks above.
                    e.Handled = True

                Case NavigatorButtonType.Prev, NavigatorButtonType.Next, NavigatorButtonType.First, _
                     NavigatorButtonType.Last, NavigatorButtonType.NextPage, NavigatorButtonType.PrevPage
                    'Comprobamos que hay datos en pantalla y los validamos, en ese caso
                    'Si hay errores, ponemos Handled = True, y anulamos el movimiento.
                    If Not TerminaEdicion() Then
                        ' Movement is cancelled while blocking errors remain on the current item.
                        e.Handled = True
                    End If
                Case Else
                    'No hacemos nada
            End Select
            'Actualizamos la posible presencia de cambios en el Almacén
            ActualizaCambiosPantalla()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
