Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Public Class fMantenimiento
    ''' <summary>
    ''' This is Shared, so the filters outlive this form and are seen by every fMantenimiento opened
    ''' in the same process. Entries are kept per table name.
    ''' </summary>
    Private Shared _FiltrosSesion As New FiltrosSesionDS  'DataSet de sesión con los Filtros de Mantenimiento

    Private Const AnchoNumerico As Integer = 100
    Private Const AnchoBooleano As Integer = 50
    Private Const AnchoFechas As Integer = 100
    Private Const AnchoTexto As Integer = 100

    Private _Entidad As EnlaceDatos.IMantenimiento
    Private _Modificable As Boolean = False         '¿Se puede modificar el Mantenimiento?
    Private _MultiSeleccion As Boolean = False      '¿Se puede selección multiple del Mantenimiento?
    Private _ColumnaOrden As String = String.Empty  '¿Qué Columna se va a Ordenar?
    Private _Orden As DevExpress.Data.ColumnSortOrder = Nothing  '¿Orden ascendente, descendente o ninguno?
    Private _ClavePrincipal As String = String.Empty    'Contiene la clave principal del mantenimiento (en principio se considera una única clave primaria)
    Private _ColumnaAgrupacion As String = String.Empty 'Columna usada para agruparlo (vacio cuando no existe agrupación)
    Private _Seleccionados As New ArrayList             'Nos devuelve las filas seleccionados (normalmente se lo debería saltar)

    Private Cargando As Boolean = True                  'Está cargándose el Formulario?

    ''' <summary>
    ''' This is the single separator for both the combo's SeparatorChar and the EditValue strings
    ''' built in AñadeFiltroSimple.
    ''' </summary>
    Private SeparadorFiltroSimple As Char = ";"c

    ''' <summary>
    ''' The order matters: columns are populated from the bound table first, because sorting,
    ''' grouping, hiding and widths all look up those grid columns. Column ordering waits until
    ''' Load.
    ''' </summary>
    Public Sub New(ByVal Entidad As EnlaceDatos.IMantenimiento, ByVal Cabecera As String, ByVal Modificable As Boolean, ByVal Multiseleccion As Boolean)
        Me.InitializeComponent()

        _Entidad = Entidad  'Guardamos la Entidad a mantener

        Me.Text = Cabecera  'Ponemos el Título a nuestro Mantenimiento
        Me._ClavePrincipal = Entidad.ColumnaDevolver 'Asignamos la clave principal a devolver

        'Cargamos el BindingSource
        Me.bsEntidad.DataSource = Entidad
        ' DataTable.ToString gives the table name here, which selects the table inside the entity.
        Me.bsEntidad.DataMember = Entidad.TablaMantenimiento.ToString

        'Asignamos el Binding Source al Grid
        Me.dgSeleccion.DataSource = Me.bsEntidad
        Me.gvSeleccion.PopulateColumns() 'Rellenamos con las columnas

        'Ponemos el orden a las columnas del grid
        Me.CargaOrden(Entidad.ColumnaOrdenacion, Entidad.TipoOrdenacionColumna)

        'Hay que agrupar?
        Me.AgrupaColumnas(Entidad.ColumnaAgrupacion)

        'Quitamos o ponemos un texto título a las columnas del grid si lo hay
        Me.OcultaColumnas()
        'Ajustamos las columnas
        Me.AjustaColumnas()

        'Ponemos si es modificable / mantenimiento
        Me.Modificable(Modificable)
        'Es de selección multiple?
        Me.Multiseleccion(Multiseleccion)

        'Carga Datos necesarios para el Mantenimiento (Operadores Lógicos,Campos de Búsqueda del Mantenimiento)
        Me.MantenimientoDS1.CargaDatosIniciales(Entidad)

        'Mira si realizamos el mantenimiento complejo con los Filtros
        Me.MantenimientoComplejo()
    End Sub

    'Nos devuelve los ID seleccionados
    Public ReadOnly Property Seleccionados() As ArrayList
        Get
            ' This is the live list. It is filled only when the form closes with OK through
            ' Aceptar or a double-click.
            Return Me._Seleccionados
        End Get
    End Property

    Private Sub fMantenimiento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' This must be set before any session filter is added, because AñadeFiltroSimple joins
            ' EditValue with this same character. The combo can only match checked items if both
            ' sides use one separator.
            Me.cboFiltroSimple.Properties.SeparatorChar = Me.SeparadorFiltroSimple

            'Ordenamos las Columnas del Grid según ColumnasMantenimiento
            Me.OrdenaColumnas()

            ' Only simple filter strings come back here. When there are none, the advanced filter
            ' rows are applied instead, so the two kinds are never applied together on load.
            Dim FiltrosSesion As ArrayList = Me.MantenimientoDS1.CargaFiltrosSesion(Me._Entidad, _FiltrosSesion)

            'Mira si existen filtros de sesión
            If FiltrosSesion.Count > 0 Then 'Existen Filtros Simples de Sesión
                'Recorremos el ArrayList y los vamos añadiendo
                For i As Integer = 0 To FiltrosSesion.Count - 1
                    Me.AñadeFiltroSimple(CStr(FiltrosSesion(i)))
                Next
                'Una vez añadidos actualizamos el Filtrado
                Me.ActualizaFiltroSimple()
            Else
                'Actualiza el Filtro 
                Me.ActualizaFiltroVista()
            End If

            'Selecciona el Control de Búsqueda Rápida
            Me.txtBusquedaSimple.Select()

            ' This is cleared only when Load finishes without an exception.
            Me.Cargando = False
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fMantenimiento_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            'Si ha cambiado el Mantenimiento guardamos en la Sesión los Filtros introducidos
            Me.GrabaFiltrosActuales()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    'Teclas pulsadas en el formulario
    Private Sub fMantenimiento_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Try
            ' Character 27 is Escape. It clears both the simple and the advanced filters.
            If e.KeyChar = Convert.ToChar(27) Then
                Me.EliminaFiltros()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    '*********************************************************************************************************************************
    '**************************************************FUNCIONES DEL DISEÑO***********************************************************
    'CargaOrden.
    '***********
    'Función que dependiendo de cómo queramos que ordene por defecto (útil con el ordenamiento por la Clave Principal) ordenará
    '.ColumnaOrden -> Columna a cambiar.
    '.Orden -> Tipo de orden (Ascendente, Descendente ó Ninguno).
    Private Sub CargaOrden(ByVal ColumnaOrden As String, ByVal Orden As EnlaceDatos.IMantenimiento.TipoOrdenacion)
        Try
            ' An empty or unknown column name is skipped, and the sort fields stay unset.
            If ColumnaOrden <> String.Empty AndAlso Not IsNothing(Me.gvSeleccion.Columns(ColumnaOrden)) Then
                'Mira el tipo de orden que queremos y se lo asignamos
                Select Case Orden
                    Case EnlaceDatos.IMantenimiento.TipoOrdenacion.Ascendente
                        Me.gvSeleccion.Columns(ColumnaOrden).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    Case EnlaceDatos.IMantenimiento.TipoOrdenacion.Descendente
                        Me.gvSeleccion.Columns(ColumnaOrden).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                    Case EnlaceDatos.IMantenimiento.TipoOrdenacion.Ninguna
                        Me.gvSeleccion.Columns(ColumnaOrden).SortOrder = DevExpress.Data.ColumnSortOrder.None
                End Select
                _ColumnaOrden = ColumnaOrden    'Guarda la Columna Ordenada
                _Orden = Orden  'Guarda el Tipo de Ordenación
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'OcultaColumnas.
    '***************
    'Oculta o pone en su primer nivel (visible) las columnas del tablemantenimiento f(Entidad).ColumnasMantenimiento
    Private Sub OcultaColumnas()
        Try
            ' With an empty ColumnasMantenimiento, every populated column stays visible with its
            ' default caption.
            If Me._Entidad.ColumnasMantenimiento.Count <> 0 Then    'Si tiene ColumnasMantenimiento
                'Recorremos las columnas del Grid
                For i As Integer = 0 To gvSeleccion.Columns.Count - 1
                    'Verificamos si la columna está en _ColumnasMantenimiento
                    If Me._Entidad.ColumnasMantenimiento.Contains(gvSeleccion.Columns(i).FieldName) Then 'Está dentro de las columnas
                        'Comprobamos si hay un nombre en Mantenimiento para cambiarlo
                        If Me._Entidad.TablaMantenimiento.Columns(gvSeleccion.Columns(i).FieldName).Caption <> String.Empty Then
                            'Escribimos en Caption dicho texto
                            gvSeleccion.Columns(i).Caption = Me._Entidad.TablaMantenimiento.Columns(gvSeleccion.Columns(i).FieldName).Caption
                        End If
                    Else    'No está dentro de las columnas
                        'La ocultamos
                        Me.gvSeleccion.Columns(i).VisibleIndex = -1
                    End If
                Next i

                'Actualiza la Vista para que nos guarde los cambios bien
                Me.gvSeleccion.Invalidate()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'AjustaColumnas.
    '***************
    'Ajustamos el ancho de las columnas al grid (todas las visibles) pudiendo luego ser modificable cambiando los anchos de las columnas por VB
    Private Sub AjustaColumnas()
        Try
            Dim AnchoTotal As Integer = 0

            For col As Integer = 0 To Me.gvSeleccion.Columns.Count - 1
                If Not (Me.gvSeleccion.Columns(col).VisibleIndex = -1) Then   'Si no es una columna oculta
                    ' Only types listed here get a width. Boolean gets AnchoBooleano (50), the
                    ' listed others get 100, and any other type keeps its current width while
                    ' still counting in AnchoTotal.
                    Select Case Me.gvSeleccion.Columns(col).ColumnType.ToString
                        Case GetType(Integer).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(Short).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(Long).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(Byte).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(Single).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(UInt16).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(UInt32).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(UInt64).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(SByte).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(Double).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(Decimal).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(Boolean).ToString
                            Me.gvSeleccion.Columns(col).Width = AnchoBooleano
                        Case GetType(DateTime).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                        Case GetType(String).ToString
                            Me.gvSeleccion.Columns(col).Width = 100
                    End Select
                    AnchoTotal += Me.gvSeleccion.Columns(col).Width
                End If
            Next

            'Vamos a pensar en el caso de que los elementos no ocupen a todo el grid
            If Me.dgSeleccion.Width > (AnchoTotal + Me.gvSeleccion.IndicatorWidth + 2) Then   'Es mayor

                Dim AnchoRestante As Integer = Me.dgSeleccion.Width - (AnchoTotal + Me.gvSeleccion.IndicatorWidth + 2) 'Decimos cuanto nos ha sobrado
                Dim AnchoTeorico As Integer = Me.DameAnchoTeorico(Me._Entidad)

                For Col As Integer = 0 To Me.gvSeleccion.Columns.Count - 1
                    'Solo las de tipo string
                    If Me.gvSeleccion.Columns(Col).Visible AndAlso Me.gvSeleccion.Columns(Col).ColumnType.ToString = GetType(String).ToString Then
                        ' The grid column index is reused to look up the table column, so this
                        ' relies on gvSeleccion.Columns still being in the order PopulateColumns
                        ' created from TablaMantenimiento. Hiding or moving columns only changes
                        ' VisibleIndex, not that order.
                        Me.gvSeleccion.Columns(Col).Width += Me.DameAnchoRelativo(Me._Entidad, Me._Entidad.TablaMantenimiento.Columns(Col).ColumnName, AnchoTeorico, AnchoRestante)
                    End If
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Modificable.
    '************
    Private Sub Modificable(ByVal value As Boolean)
        Try
            ' AllowEdit is only ever turned off. When editable, the columns keep their default
            ' edit setting.
            If Not value Then   'No es modificable.
                For i As Integer = 0 To Me.gvSeleccion.Columns.Count - 1
                    Me.gvSeleccion.Columns(i).OptionsColumn.AllowEdit = False
                Next i
            End If

            If value Then 'Si es modificable
                Me.gvSeleccion.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
            Else
                Me.gvSeleccion.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
            End If

            'Mira si quitar o poner el elemnto Nuevo del Grid
            Me.DataNavigator1.Buttons.Append.Visible = value
            Me.DataNavigator1.Buttons.Remove.Visible = value

            Me.tsbGrabarCambios.Visible = value
            Me._Modificable = value
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Multiselección.
    '***************
    Private Sub Multiseleccion(ByVal value As Boolean)
        Try
            ' MultiSelect is only switched on here, never off.
            If value Then 'Si es MultiSelección
                Me.gvSeleccion.OptionsSelection.MultiSelect = True  'Ponemos que se pueda Multiseleccionar
            End If
            Me._MultiSeleccion = value  'Asignamos el parámetro
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'OrdenaColumnas.
    '***************
    'Ordena las columnas dependiendo de la Entidad de Mantenimiento.
    Private Sub OrdenaColumnas()
        Try
            If Me._Entidad.ColumnasMantenimiento.Count > 0 Then
                'Parche que hay que poner y es que hay que estar ordenando y volviendo a ordenar por que alguna columna la mete en otro sitio
                While Not ColumnasOrdenadas()
                    For i As Integer = 0 To Me._Entidad.ColumnasMantenimiento.Count - 1
                        If Me.gvSeleccion.Columns.Item(Me._Entidad.ColumnasMantenimiento.Item(i)).GroupIndex = -1 Then
                            Me.gvSeleccion.Columns.Item(Me._Entidad.ColumnasMantenimiento.Item(i)).VisibleIndex = i
                        End If
                    Next
                End While
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Function ColumnasOrdenadas() As Boolean
        Try
            Dim bFinColumnas As Boolean = True
            Dim k As Integer = 0
            ' k counts the grouped columns met so far. Grouped columns take no visible position,
            ' so each later column is expected at its list position minus k. For example, [A, B
            ' grouped, C] expects A at 0 and C at 1.
            For i As Integer = 0 To Me._Entidad.ColumnasMantenimiento.Count - 1
                If Me.gvSeleccion.Columns.Item(Me._Entidad.ColumnasMantenimiento.Item(i)).GroupIndex = -1 Then
                    If Me.gvSeleccion.Columns.Item(Me._Entidad.ColumnasMantenimiento.Item(i)).VisibleIndex <> i - k Then
                        bFinColumnas = False
                    End If
                Else
                    k = k + 1
                End If
            Next
            Return bFinColumnas
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    'AgrupaColumnas.
    '***************
    'Agrupamos las columnas
    Private Sub AgrupaColumnas(ByVal ColumnaAgrupacion As String)
        Try
            ' An empty or unknown grouping column leaves the grid ungrouped and _ColumnaAgrupacion
            ' empty.
            If ColumnaAgrupacion <> String.Empty AndAlso Not IsNothing(Me.gvSeleccion.Columns(ColumnaAgrupacion)) Then
                'Hay que agrupar columnas
                Me.gvSeleccion.Columns(ColumnaAgrupacion).Group()
                _ColumnaAgrupacion = ColumnaAgrupacion
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    '*********************************************************************************************************************************
    '**************************************************FUNCIONES DE BÚSQUEDA RÁPIDA***************************************************
    'Añade un Filtro Simple al Formulario.
    'y lo omite si ese campo ya ha sido introducido.
    Private Sub AñadeFiltroSimple(ByVal Filtro As String)
        'Controla que introduce algo diferente de lo que ya está en el ArrayString
        Try
            ' A filter already in the list, checked or not, is neither added nor rechecked. The
            ' text box is still cleared below.
            If Not Me.DameArrayFiltroSimple.Contains(Filtro) Then
                Me.cboFiltroSimple.Properties.Items.Add(Filtro)

                'Mira si esta vacio o no
                If Trim(CStr(Me.cboFiltroSimple.EditValue)) <> String.Empty Then
                    ' EditValue holds the checked items joined by the separator, so appending a
                    ' new item both shows it and checks it.
                    Me.cboFiltroSimple.SetEditValue(Trim(CStr(Me.cboFiltroSimple.EditValue)) & Me.SeparadorFiltroSimple & Filtro)
                Else
                    Me.cboFiltroSimple.SetEditValue(Filtro)
                End If
            End If
            Me.txtBusquedaSimple.Text = String.Empty
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'ActualizaFiltroSimple.
    '**********************
    'Filtra el BindingSource con el nuevo filtro.
    Private Sub ActualizaFiltroSimple()
        Try
            Dim BusquedaSencilla As String = Me.DameFiltroSencillo()

            Me.bsEntidad.Filter = BusquedaSencilla

            Me.MuestraCantidadFiltrada()

            ' The simple filter is set on bsEntidad before the advanced rows are cleared.
            Me.MantenimientoDS1.BorraFiltros()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Actualiza Filtro Vista
    Private Sub ActualizaFiltroVista()
        Try
            ' Any pending cell edit in the filter grid is committed first, so DameFiltroTotal
            ' reads the values as typed.
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(Me.dgFiltros.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            view.CloseEditor()
            view.UpdateCurrentRow()

            Me.bsEntidad.Filter = Me.MantenimientoDS1.DameFiltroTotal

            Me.MuestraCantidadFiltrada()

            ' Advanced and simple filters exclude each other: applying the advanced filter clears
            ' the simple ones, and ActualizaFiltroSimple clears the advanced rows.
            Me.QuitarFiltroSencillo()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'Muestra cual es el número de elementos filtrados
    Private Sub MuestraCantidadFiltrada()
        Try
            ' This shows rows left by the filter against all rows in the table, for example
            ' "Filtrados 12 de 340".
            Me.lblNumTotal.Text = "Filtrados " & Me.bsEntidad.Count.ToString & " de " & Me._Entidad.TablaMantenimiento.Rows.Count.ToString
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    'QuitarFiltroSencillo.
    '*********************
    'Quita los Filtros introducidos en la Combo y el introducido en la TextBox.
    Public Sub QuitarFiltroSencillo()
        Try
            Me.txtBusquedaSimple.Text = String.Empty
            Me.cboFiltroSimple.Properties.Items.Clear()
            ' Setting EditValue to an empty string makes AñadeFiltroSimple start a new list. CStr
            ' of Nothing would also give an empty string there.
            Me.cboFiltroSimple.EditValue = String.Empty
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    '*********************************************************************************************************************************
    '**************************************************FUNCIONES RELATIVAS AL GRID DE SELECCIÓN***************************************
    '****NOTA IMPORTANTE.
    'Estas funciones son las que rigen el grid de selección. El control de errores: Clave nulla, Filtros de longitud, etc.
    'A menos que quieras darle cambios internos en el Grid, esto NO SE TOCA.

    'gvSeleccion_InvalidRowException
    '*******************************
    Private Sub gvSeleccion_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvSeleccion.InvalidRowException
        Try
            ' Ignore suppresses the grid's own error dialog. The message lists every non-null,
            ' non-autoincrement column, not only the ones left empty in this row.
            e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.Ignore
            MsgBox("Los siguientes campos son obligatorios:" & vbLf & vbCr & Me.DameStrColumnasObligatorias(Me._Entidad), MsgBoxStyle.OkOnly, Me.Text)
        Catch Err As Exception
            Comun.MsgBox(Err, Me.Text)
        End Try
    End Sub

    'gvFiltros_InvalidRowException.
    '*******************************
    'Repetir esta función por cada gridview que exista controlado el evento
    'InvalidRowException para controlar los campos obligatorios
    '*******************************
    Private Sub gvFiltros_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvFiltros.InvalidRowException
        Try
            ' The grid's error dialog is suppressed for the filter grid too, and no message
            ' replaces it.
            e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.Ignore
        Catch Err As Exception
            Comun.MsgBox(Err, Me.Text)
        End Try
    End Sub

    '*********************************************************************************************************************************
    '**************************************************FUNCIONES RELATIVAS AL GRID DE FILTROS*****************************************
    'gvFiltros_CellValueChanged.
    '***************************
    'Si cambia el Grid Hace como un Update.
    Private Sub gvFiltros_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvFiltros.CellValueChanged
        ' The handler is detached while the edit is committed, so a CellValueChanged raised by
        ' that commit cannot re-enter it. Finally reattaches it even when the commit fails.
        RemoveHandler gvFiltros.CellValueChanged, AddressOf gvFiltros_CellValueChanged
        Try
            'Guarda los cambios para disparar los eventos.
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(Me.dgFiltros.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            view.CloseEditor()
            view.UpdateCurrentRow()
        Catch Err As Exception
            Comun.MsgBox(Err, Me.Text)
        Finally
            AddHandler gvFiltros.CellValueChanged, AddressOf gvFiltros_CellValueChanged
        End Try
    End Sub

    '*****************************************************FUNCIONES DE EVENTOS********************************************************
    'btnBusquedaSimple_Click.
    '************************
    'Comprueba si ha introducido algún Filtro para crear un nuevo Filtro.
    Private Sub btnBusquedaSimple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBusquedaSimple.Click
        Try
            If Trim(Me.txtBusquedaSimple.Text) <> String.Empty Then
                Me.AñadeFiltroSimple(Trim(Me.txtBusquedaSimple.Text))
                Me.ActualizaFiltroSimple()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    'txtBusquedaSimple_KeyUp.
    '************************
    'Controla si ha presionado un Intro para poder Introducir el Filtro.
    Private Sub txtBusquedaSimple_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBusquedaSimple.KeyUp
        Try
            If e.KeyCode = System.Windows.Forms.Keys.Enter Then   'Ha tecleado Intro
                If Trim(Me.txtBusquedaSimple.Text) <> String.Empty Then
                    Me.AñadeFiltroSimple(Trim(Me.txtBusquedaSimple.Text))
                    Me.ActualizaFiltroSimple()
                End If
            ElseIf e.KeyCode = System.Windows.Forms.Keys.Escape Then 'Ha tecleado Escape
                Me.EliminaFiltros()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub


    'CambiosEnMantenimientoDS.
    '*************************
    Private Sub CambiosEnMantenimientoDS() Handles MantenimientoDS1.onRowChanged, MantenimientoDS1.onRowDeleted
        ' Any change or deletion of a filter row reapplies the advanced filter, which also drops
        ' the simple filters.
        Try
            Me.ActualizaFiltroVista()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    'tsbEliminarFiltros_Click.
    '*************************
    'Botón que sirve para eliminar los filtros asignados con los controles DevExpress.
    Private Sub tsbEliminarFiltros_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbEliminarFiltros.Click
        Try
            Me.EliminaFiltros()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    'EliminaFiltros.
    '***************
    'Función con lo que sirve para eliminar los filtros introducidos en DevExpress y los filtros de petición simples.
    Private Sub EliminaFiltros()
        Try
            'Eliminamos Filtros Añadidos con DevExpress y los Filtros Simples.
            Me.MantenimientoDS1.BorraFiltros()
            'Le decimos al Mantenimiento que se quite los filtros que haya
            Me.bsEntidad.Filter = Me.MantenimientoDS1.DameFiltroTotal()
            Me.MuestraCantidadFiltrada()
            'Eliminamos Filtro Simple
            Me.QuitarFiltroSencillo()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'GrabaFiltrosActuales.
    '*********************
    Private Sub GrabaFiltrosActuales()
        Try
            ' The entry for this table is cleared first, so the saved filters replace the previous
            ' ones rather than adding to them. When any simple filter is checked, only those are
            ' saved. Otherwise the advanced filter rows are saved.
            _FiltrosSesion.BorraFiltrosSesion(Me._Entidad.TablaMantenimiento.TableName)
            Dim TFiltros As ArrayList = Me.DameFiltrosSimplesSeleccionados
            'Mira si hay algún filtro simple
            If TFiltros.Count > 0 Then
                Me.MantenimientoDS1.GrabaFiltrosActuales(Me._Entidad.TablaMantenimiento.TableName, TFiltros, _FiltrosSesion)
            Else
                Me.MantenimientoDS1.GrabaFiltrosActuales(Me._Entidad.TablaMantenimiento.TableName, _FiltrosSesion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'tsbGrabarCambios_Click.
    '***********************
    Private Sub tsbGrabarCambios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabarCambios.Click
        Try
            'Con esto conseguimos asignar el nuevo valor o aquellos que no haya salido todavía de una recepción de entrada de texto
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(Me.dgSeleccion.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            ' The open cell editor is committed first, so a value still being typed is included in
            ' the save.
            view.CloseEditor()
            view.UpdateCurrentRow()

            Me._Entidad.ActualizarMantenimiento()

            MsgBox("Grabación Realizada Correctamente.", MsgBoxStyle.OkOnly, Me.Text)
        Catch errSql As SqlClient.SqlException
            ' 547 is the SQL Server constraint-conflict error. It is reported here as a blocked
            ' deletion and the form is closed without setting DialogResult, so a modal caller sees
            ' Cancel.
            If errSql.Number = 547 Then 'No es posible eliminar el elemento seleccionado.
                MsgBox("No es posible eliminar el elemento seleccionado. Existen dependencias en la Base de Datos.", MsgBoxStyle.OkOnly, Me.Text)
                Me.Close()
            Else
                Comun.MsgBox(errSql, Me.Text)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    'gvSeleccion_DoubleClick.
    '**************************
    'Devuelve la clave principal del registro seleccionado en caso de que sea Modificable.

    Private Sub gvSeleccion_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvSeleccion.DoubleClick
        Try
            'Si es modificable mira si hay cambios antes de continuar
            If Me.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        Me._Entidad.ActualizarMantenimiento()
                    Case MsgBoxResult.Cancel
                        Exit Sub
                End Select
            End If

            'Controla el Doble Clic
            If Me.gvSeleccion.FocusedRowHandle >= 0 Then   'Seleccionados
                Dim Clave As String = Me._ClavePrincipal
                ' With no ColumnaDevolver, the table's primary key is used only when it has
                ' exactly one column.
                If Clave = String.Empty Then
                    'Si no tiene Clave entonces le ponemos que la cogemos por defecto como la Clave de la TablaMantenimiento.
                    If Me._Entidad.TablaMantenimiento.PrimaryKey.Length = 1 Then
                        Clave = Me._Entidad.TablaMantenimiento.PrimaryKey(0).ColumnName
                    Else
                        MsgBox("No se ha seleccionado una Clave Principal.", MsgBoxStyle.OkOnly, Me.Text)
                        Exit Sub
                    End If
                End If

                'Y añadimos la Clave que nos han asignado por defecto
                Me._Seleccionados.Add(Me.gvSeleccion.GetDataRow(Me.gvSeleccion.FocusedRowHandle)(Clave))
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()  'Cerramos el Formulario
            End If
        Catch Err As Exception
            Comun.MsgBox(Err, Me.Text)
        End Try
    End Sub

    'tsbAceptar_Click.
    '******************
    Private Sub tsbAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbAceptar.Click
        Try
            'Si es modificable mira si hay cambios antes de continuar
            If Me.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        Me._Entidad.ActualizarMantenimiento()
                    Case MsgBoxResult.Cancel
                        Exit Sub
                End Select
            End If

            Dim Clave As String = Me._ClavePrincipal
            If Clave = String.Empty Then
                'Si no tiene Clave entonces le ponemos que la cogemos por defecto como la Clave de la TablaMantenimiento.
                If Me._Entidad.TablaMantenimiento.PrimaryKey.Length = 1 Then
                    Clave = Me._Entidad.TablaMantenimiento.PrimaryKey(0).ColumnName
                Else
                    MsgBox("No se ha seleccionado una Clave Principal.", MsgBoxStyle.OkOnly, Me.Text)
                    Exit Sub
                End If
            End If

            'Preparamos un array con los índices seleccionados
            Dim Indices() As Integer = Me.gvSeleccion.GetSelectedRows
            If Not IsNothing(Indices) Then
                'Recorremos el array y vamos añadiendo los Indices
                For i As Integer = 0 To Indices.Length - 1
                    Me.AñadeIndiceSeleccionado(Indices(i), Clave)
                Next

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close() 'Cerramos el Formulario
            End If
        Catch Err As Exception
            Comun.MsgBox(Err, Me.Text)
        End Try
    End Sub

    'AñadeIndiceSeleccionado.
    '************************
    'Añade el índice al ArrayList; la propiedad pública de este formulario devuelve dicho ArrayList.
    Private Sub AñadeIndiceSeleccionado(ByVal Indice As Integer, ByVal ClavePrincipal As String)
        Try
            ' A key already present is skipped, so a row selected directly and also through its
            ' group is returned once.
            If Indice >= 0 Then
                If Not _Seleccionados.Contains(Me.gvSeleccion.GetDataRow(Indice)(ClavePrincipal)) Then
                    Me._Seleccionados.Add(Me.gvSeleccion.GetDataRow(Indice)(ClavePrincipal))
                End If
            Else
                'Si el índice que nos ha pasado es menor que cero (o lo que es lo mismo es negativo)
                'Comprobamos si estamos agrupando y agrupado de un punto de agrupación PRINCIPAL, 
                'pues los nodos de grupos (que son filas que contienen otras filas) son representados
                'como valores negativos. Los negativos se resuelven con .GetChildRowHandle, de todas maneras 
                'agregamos parámetros a la función para que se le pase también el nombre de la clave principal.
                Dim j As Integer
                ' A group row's child can itself be a group row with a negative handle, and the
                ' recursion resolves it again down to data rows.
                For j = 0 To Me.gvSeleccion.GetChildRowCount(Indice) - 1
                    AñadeIndiceSeleccionado(Me.gvSeleccion.GetChildRowHandle(Indice, j), ClavePrincipal)
                Next
            End If
        Catch Err As Exception
            Throw Err
        End Try
    End Sub


    'Devuelve el AnchoTeorico en caracteres del Array de las columnas visibles.
    Private Function DameAnchoTeorico(ByVal Entidad As EnlaceDatos.IMantenimiento) As Integer
        Try
            Dim AnchoTeorico As Integer = 0

            If Entidad.ColumnasMantenimiento.Count > 0 Then
                For i As Integer = 0 To Entidad.ColumnasMantenimiento.Count - 1
                    ' Only string columns count, measured in characters by MaxLength. A DataColumn
                    ' with no length limit reports -1.
                    If Entidad.TablaMantenimiento.Columns(Entidad.ColumnasMantenimiento.Item(i)).DataType.ToString = GetType(String).ToString Then
                        AnchoTeorico += Entidad.TablaMantenimiento.Columns(Entidad.ColumnasMantenimiento.Item(i)).MaxLength
                    End If
                Next
            Else
                For j As Integer = 0 To Entidad.TablaMantenimiento.Columns.Count - 1
                    If Entidad.TablaMantenimiento.Columns(j).DataType.ToString = GetType(String).ToString Then
                        AnchoTeorico += Entidad.TablaMantenimiento.Columns(j).MaxLength
                    End If
                Next
            End If

            Return AnchoTeorico
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    'Pasándole una columna y el ancho que tiene nos saca el ancho que ocuparía relativo
    Private Function DameAnchoRelativo(ByVal Entidad As EnlaceDatos.IMantenimiento, ByVal NombreColumna As String, ByVal AnchoTeorico As Integer, ByVal AnchoRestante As Integer) As Integer
        Try
            Dim LongCaracteres As Integer = Entidad.TablaMantenimiento.Columns(NombreColumna).MaxLength

            ' A zero total length would divide by zero, so that case takes the other branch.
            If AnchoTeorico <> 0 Then
                ' Each visible string column gets a share of the spare width in proportion to its
                ' MaxLength. For example, 300 spare pixels with string columns of length 50 and
                ' 100 (AnchoTeorico 150) give +100 and +200. CInt rounds each share, so the shares
                ' can differ from AnchoRestante by a pixel or so.
                Return CInt(LongCaracteres * AnchoRestante / AnchoTeorico)
            Else
                Return LongCaracteres * AnchoRestante
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    'Dame las Columnas que están como NOT NULL para que MessageBox los muestre.
    Private Function DameStrColumnasObligatorias(ByVal Entidad As EnlaceDatos.IMantenimiento) As String
        Try
            Dim CadenaSalida As New Text.StringBuilder
            If Not IsNothing(Entidad.TablaMantenimiento) Then
                For i As Integer = 0 To Entidad.TablaMantenimiento.Columns.Count - 1
                    ' Autoincrement columns are excluded because their values are generated, so
                    ' the user never has to fill them in.
                    If Not Entidad.TablaMantenimiento.Columns(i).AllowDBNull And Not Entidad.TablaMantenimiento.Columns(i).AutoIncrement Then
                        If Entidad.TablaMantenimiento.Columns(i).Caption <> String.Empty Then
                            CadenaSalida.Append(vbCr & "- " & Entidad.TablaMantenimiento.Columns(i).Caption & ".")
                        Else
                            CadenaSalida.Append(vbCr & "- " & Entidad.TablaMantenimiento.Columns(i).ColumnName & ".")
                        End If
                    End If
                Next
            End If
            Return CadenaSalida.ToString
        Catch Ex As Exception
            Throw Ex
        End Try
    End Function

    'Funciones propias de cada Formulario que tengan necesidades específicas.
    Private Function TieneCambios() As Boolean
        Try
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(Me.dgSeleccion.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            view.CloseEditor()
            view.UpdateCurrentRow()

            If _Entidad.TieneCambios Then
                TieneCambios = True
            Else
                TieneCambios = False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    'Miramos si hay Mantenimiento Complejo
    Private Sub MantenimientoComplejo()
        Try
            ' When complex maintenance is off, the filter grid is hidden and the top panel shrinks
            ' to the simple-search bar alone.
            If Not EnlaceDatos.Comun.DameMantenimientoComplejo Then
                'Si NO realizo MantenimientoComplejo
                Me.pnlFiltros.Visible = False
                Me.pnlSuperior.Height = Me.pnlBusquedaSimple.Height
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    'DameFiltrosSimplesSeleccionados
    'Saca los String con los diferentes Filtros Sencillos Seleccionados de las Combos
    Private Function DameFiltrosSimplesSeleccionados() As ArrayList
        Try
            Dim ArrayCadenas As New ArrayList
            For i As Integer = 0 To Me.cboFiltroSimple.Properties.Items.Count - 1
                ' Only checked items count. Unchecked items stay in the list so they can be
                ' checked again.
                If Me.cboFiltroSimple.Properties.Items.Item(i).CheckState = CheckState.Checked Then
                    ArrayCadenas.Add(CType(Me.cboFiltroSimple.Properties.Items.Item(i), DevExpress.XtraEditors.Controls.ListBoxItem).Value)
                End If
            Next
            Return ArrayCadenas
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    'DameFiltroSencillo
    'Dame el Filtro Sencillo Elegido. La manera de hacerlo es que haga una combinación de todos los ArrayList con
    '..Porque los diferentes filtros simples son Y los Op de cada ArrayList son O
    '...Ejemplo:
    '...(Nombre = 'Juan' OR Nombre = 'Pepe') AND (FechaNacimiento > #12/09/1985# OR FechaNacimiento < #17/05/1978#)
    Private Function DameFiltroSencillo() As String
        Try
            Dim ArrayCadenas As ArrayList = Me.DameFiltrosSimplesSeleccionados
            Dim CadenaSalidaW As New Text.StringBuilder
            For i As Integer = 0 To ArrayCadenas.Count - 1
                ' Each checked simple filter becomes one parenthesised group, and the groups are
                ' joined with AND. With nothing checked the result is an empty string, which
                ' clears the BindingSource filter.
                CadenaSalidaW.Append("(" & Me.MantenimientoDS1.DameFiltroSencillo(CStr(ArrayCadenas.Item(i))) & ")")
                If i <> ArrayCadenas.Count - 1 Then
                    CadenaSalidaW.Append(" AND ")
                End If
            Next
            Return CadenaSalidaW.ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    'Se cambia la CheckedComboBoxEdit
    Private Sub cboFiltroSimple_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFiltroSimple.EditValueChanged
        Try
            Dim FiltroSencillo As String = Me.DameFiltroSencillo()
            ' EditValue also changes when AñadeFiltroSimple sets it from code. The comparison
            ' avoids refiltering when the resulting filter is already applied.
            If Me.bsEntidad.Filter <> FiltroSencillo Then
                Me.ActualizaFiltroSimple()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Function DameArrayFiltroSimple() As ArrayList
        Try
            Dim ArrayCadenas As New ArrayList
            For i As Integer = 0 To Me.cboFiltroSimple.Properties.Items.Count - 1
                ' This includes unchecked items, so the duplicate check in AñadeFiltroSimple
                ' covers everything listed.
                ArrayCadenas.Add(CType(Me.cboFiltroSimple.Properties.Items(i), DevExpress.XtraEditors.Controls.ListBoxItem).Value)
            Next
            Return ArrayCadenas
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub tsbExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbExcel.Click
        Try
            Dim Guardar As New SaveFileDialog
            Guardar.Filter = "Hoja Excel|*.xls"
            If Guardar.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The export is taken from the grid view, so it follows the current filter,
                ' grouping and column layout.
                Me.dgSeleccion.ExportToXls(Guardar.FileName)
                MsgBox("Exportación realizada correctamente", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            ' Only the exception message is shown here, unlike the Comun.MsgBox used by the other
            ' handlers.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
End Class
