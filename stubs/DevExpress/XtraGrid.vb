' Stand-in for DevExpress WinForms (DevExpress.XtraGrid and its Columns/Views namespaces), not the vendor's code: only what ElvaZa calls, on System.Windows.Forms.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid

    Public Enum ColumnSortMode
        [Default]
        Value
    End Enum

    Public Class GridLevelNode
        Public Property LevelTemplate As BaseView
        Public Property RelationName As String
        Public ReadOnly Property Nodes As New ColeccionAvisada(Of GridLevelNode)
    End Class

    ' Rejilla sobre DataGridView: las filas son las de DataSource/DataMember y las columnas, las de su
    ' vista principal (MainView), que es quien da el API de filas, columnas y eventos.
    Public Class GridControl
        Inherits DataGridView

        Friend Const InvalidRowHandle As Integer = Integer.MinValue
        Friend Const NewItemRowHandle As Integer = Integer.MinValue + 1

        Private _mainView As BaseView
        Private _toolTipController As ToolTipController
        Private _lista As IBindingList

        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            BackgroundColor = SystemColors.Window
            RowHeadersWidth = 24
            EmbeddedNavigator = New DataNavigator
        End Sub

        Public ReadOnly Property ViewCollection As New ColeccionAvisada(Of BaseView)
        Public ReadOnly Property RepositoryItems As New ColeccionAvisada(Of RepositoryItem)
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public ReadOnly Property EmbeddedNavigator As DataNavigator
        ''' <summary>
        ''' Only stored: nothing here puts EmbeddedNavigator on screen, whereas DevExpress shows the
        ''' navigator along the bottom of the grid when this is True.
        ''' </summary>
        Public Property UseEmbeddedNavigator As Boolean

        Public ReadOnly Property Views As ColeccionAvisada(Of BaseView)
            Get
                Return ViewCollection
            End Get
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(ByVal value As BaseView)
                _mainView = value
                value.Asociar(Me)
            End Set
        End Property

        Public ReadOnly Property FocusedView As BaseView
            Get
                Return VistaConFoco
            End Get
        End Property

        Public Property ToolTipController As ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(ByVal value As ToolTipController)
                _toolTipController = value
                If value IsNot Nothing Then value.Registrar(Me)
            End Set
        End Property

        Public Function GetViewAt(ByVal punto As Point) As BaseView
            Return If(ClientRectangle.Contains(punto), _mainView, Nothing)
        End Function

        ' Guarda las filas a la vista como texto separado por tabuladores, con los títulos de columna.
        Public Sub ExportToXls(ByVal ruta As String)
            ' The file is UTF-8 tab-separated text, not an Excel workbook as the DevExpress method
            ' writes, even though the path given may end in xls.
            CType(_mainView, GridView).Exportar(ruta)
        End Sub

        Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            EmbeddedNavigator.DataSource = DataSource
            If _lista IsNot Nothing Then RemoveHandler _lista.ListChanged, AddressOf ListaCambiada
            _lista = TryCast(DataSource, IBindingList)
            If _lista IsNot Nothing Then AddHandler _lista.ListChanged, AddressOf ListaCambiada
            If _mainView IsNot Nothing Then _mainView.Sincronizar()
        End Sub

        ' Al confirmarse una fila nueva, el DataGridView de Mono añade otra fila más: si hay más filas
        ' que elementos en la lista, se vuelven a leer todas. Si la fuente cambia de lista (un BindingSource de
        ' relación que pasa de su lista vacía a la de su cabecera), las columnas se vuelven a unir a sus campos.
        Private Sub ListaCambiada(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            Invalidate()
            If e.ListChangedType = ListChangedType.PropertyDescriptorChanged AndAlso _mainView IsNot Nothing Then _mainView.Sincronizar()
            If e.ListChangedType <> ListChangedType.ItemAdded OrElse Not TypeOf DataSource Is BindingSource Then Return
            If Rows.Count > _lista.Count Then CType(DataSource, BindingSource).ResetBindings(False)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            Dim vista As GridView = TryCast(_mainView, GridView)
            If e.KeyCode = Keys.Down AndAlso vista IsNot Nothing AndAlso vista.PermiteAnadir AndAlso (CurrentCell Is Nothing OrElse CurrentCell.RowIndex = Rows.Count - 1) Then
                vista.AnadirFila()
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim vista As GridView = TryCast(_mainView, GridView)
            If vista IsNot Nothing AndAlso vista.PermiteAnadir AndAlso e.Y >= FinFilas() AndAlso HitTest(e.X, e.Y).Type = DataGridViewHitTestType.None Then vista.AnadirFila()
        End Sub

        ' Bajo la última fila se escribe el texto de la fila nueva (NewItemRowText) y, con ShowFooter, al pie de la
        ' rejilla el resumen de cada columna que lo tiene, bajo la columna.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim vista As GridView = TryCast(_mainView, GridView)
            If vista IsNot Nothing AndAlso vista.OptionsView.ShowFooter Then
                Dim pie As New Rectangle(0, ClientSize.Height - RowTemplate.Height - If(HorizontalScrollBar.Visible, HorizontalScrollBar.Height, 0), ClientSize.Width, RowTemplate.Height)
                e.Graphics.FillRectangle(SystemBrushes.Control, pie)
                For Each c As GridColumn In vista.Columns.Where(Function(x) x.Columna IsNot Nothing AndAlso x.Columna.Visible AndAlso x.SummaryText <> "")
                    Dim r As Rectangle = GetColumnDisplayRectangle(c.Columna.Index, False)
                    TextRenderer.DrawText(e.Graphics, c.SummaryText, Font, New Rectangle(r.Right - 200, pie.Y, 198, pie.Height), ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
                Next
            End If
            If vista Is Nothing OrElse Not vista.PermiteAnadir OrElse vista.NewItemRowText = "" Then Return
            TextRenderer.DrawText(e.Graphics, vista.NewItemRowText, Font, New Rectangle(RowHeadersWidth + 4, FinFilas() + 2, ClientSize.Width, RowTemplate.Height), SystemColors.GrayText, TextFormatFlags.Left)
        End Sub

        Private Function FinFilas() As Integer
            If Rows.Count = 0 Then Return If(ColumnHeadersVisible, ColumnHeadersHeight, 0)
            Dim r As Rectangle = GetRowDisplayRectangle(Rows.Count - 1, False)
            Return If(r.Height = 0, ClientSize.Height, r.Bottom)
        End Function

        ' El pie no se desplaza con las filas.
        Protected Overrides Sub OnScroll(ByVal e As ScrollEventArgs)
            MyBase.OnScroll(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnDataMemberChanged(ByVal e As EventArgs)
            MyBase.OnDataMemberChanged(e)
            If _mainView IsNot Nothing Then _mainView.Sincronizar()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Private ReadOnly _columna As GridColumn
        Private _allowEdit As Boolean = True
        Private _readOnly As Boolean
        Private _fixedWidth As Boolean

        Friend Sub New(ByVal columna As GridColumn)
            _columna = columna
        End Sub

        Public Property AllowMove As Boolean = True

        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(ByVal value As Boolean)
                _allowEdit = value
                _columna.Aplicar()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(ByVal value As Boolean)
                _readOnly = value
                _columna.Aplicar()
            End Set
        End Property

        Public Property FixedWidth As Boolean
            Get
                Return _fixedWidth
            End Get
            Set(ByVal value As Boolean)
                _fixedWidth = value
                _columna.Aplicar()
            End Set
        End Property
    End Class

    Public Class SummaryItem
        Public Property DisplayFormat As String = ""
        Public Property SummaryType As SummaryItemType
    End Class

    ' Columna de una vista: campo, título, orden y editor. Lo que se fija se lleva a su columna del DataGridView.
    Public Class GridColumn
        Private _caption As String = ""
        Private _width As Integer = 75
        Private _visibleIndex As Integer = -1
        Private _sortOrder As ColumnSortOrder
        Friend Vista As GridView
        Friend Columna As DataGridViewColumn
        Friend Tipo As Type

        Public Sub New()
            OptionsColumn = New OptionsColumn(Me)
        End Sub

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property ColumnEdit As RepositoryItem
        Public Property ShowButtonMode As ShowButtonModeEnum
        ''' <summary>
        ''' Only stored: sorting here always goes through the data source's own Sort string, whereas
        ''' DevExpress uses SortMode to choose between sorting by value and sorting by display text.
        ''' </summary>
        Public Property SortMode As ColumnSortMode
        ''' <summary>
        ''' Setting GroupIndex only stores the number: the column is put first in the sort only once
        ''' Group() or a SortOrder adds it to the view's sorted columns, whereas in DevExpress a
        ''' GroupIndex of 0 or more groups the view by that column at once.
        ''' </summary>
        Public Property GroupIndex As Integer = -1
        Public ReadOnly Property OptionsColumn As OptionsColumn
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property SummaryItem As New SummaryItem

        ' Texto del resumen de la columna, el que se ve al pie de la vista: la suma de sus valores, con su formato.
        Friend ReadOnly Property SummaryText As String
            Get
                ' Only the Sum type gives text here; any other summary type that DevExpress
                ' computes, such as Count, Min, Max or Average, leaves this column's footer blank.
                If SummaryItem.SummaryType <> SummaryItemType.Sum OrElse Columna Is Nothing OrElse Columna.DataGridView Is Nothing Then Return ""
                Dim valores = Columna.DataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(f) f.Cells(Columna.Index).Value).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v))
                Return String.Format(If(SummaryItem.DisplayFormat = "", "{0}", SummaryItem.DisplayFormat), valores.Sum(Function(v) CDec(v)))
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Aplicar()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                Aplicar()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(ByVal value As Integer)
                If Vista Is Nothing Then _visibleIndex = value Else Vista.Colocar(Me, value)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(ByVal value As Boolean)
                If value = Visible Then Return
                VisibleIndex = If(value, Integer.MaxValue, -1)
            End Set
        End Property

        Friend Sub FijarIndice(ByVal indice As Integer)
            _visibleIndex = indice
        End Sub

        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(ByVal value As ColumnSortOrder)
                _sortOrder = value
                If Vista IsNot Nothing Then Vista.CambioOrden(Me)
            End Set
        End Property

        ' Agrupar: las filas del mismo valor quedan juntas (se ordena por esta columna antes que por las demás)
        ' y la columna deja de verse entre las de la rejilla.
        Public Sub Group()
            GroupIndex = 0
            VisibleIndex = -1
            If _sortOrder = ColumnSortOrder.None Then _sortOrder = ColumnSortOrder.Ascending
            If Vista IsNot Nothing Then Vista.CambioOrden(Me)
        End Sub

        Public ReadOnly Property ColumnType As Type
            Get
                Return If(Tipo, GetType(Object))
            End Get
        End Property

        ' Formato con que se ve el valor: el de la columna o, si no tiene, el de su editor.
        Friend ReadOnly Property Formato As FormatInfo
            Get
                If DisplayFormat.FormatString = "" AndAlso TypeOf ColumnEdit Is RepositoryItemTextEdit Then Return CType(ColumnEdit, RepositoryItemTextEdit).DisplayFormat
                Return DisplayFormat
            End Get
        End Property

        Friend Sub Aplicar()
            If Columna Is Nothing Then Return
            Columna.HeaderText = _caption
            Columna.Width = Math.Max(_width, 5)
            Columna.FillWeight = Math.Max(_width, 1)
            Columna.AutoSizeMode = If(OptionsColumn.FixedWidth, DataGridViewAutoSizeColumnMode.None, DataGridViewAutoSizeColumnMode.NotSet)
            Columna.ReadOnly = OptionsColumn.ReadOnly OrElse Not OptionsColumn.AllowEdit OrElse (ColumnEdit IsNot Nothing AndAlso ColumnEdit.ReadOnly)
            If Vista IsNot Nothing AndAlso TypeOf Columna IsNot DataGridViewCheckBoxColumn Then
                Columna.SortMode = If(Vista.OptionsCustomization.AllowSort, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            End If
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits ColeccionAvisada(Of GridColumn)

        ' Columna por nombre de campo; Nothing si la vista no la tiene.
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return Items.FirstOrDefault(Function(c) c.FieldName = fieldName)
            End Get
        End Property
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(ByVal column As GridColumn, ByVal sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As ColumnSortOrder
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
    End Enum

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Protected _iniciando As Boolean

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property GridControl As GridControl

        Public MustOverride Sub CloseEditor()
        Public MustOverride Sub UpdateCurrentRow()
        Friend MustOverride Sub Asociar(ByVal grid As GridControl)
        Friend MustOverride Sub Sincronizar()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _iniciando = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _iniciando = False
            Sincronizar()
        End Sub
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object, ByVal displayText As String)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
            Me.DisplayText = displayText
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal prevFocusedColumn As GridColumn, ByVal focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub

        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class

    Public Class InvalidRowExceptionEventArgs
        Inherits EventArgs

        Public Sub New(ByVal exception As Exception, ByVal rowHandle As Integer)
            Me.Exception = exception
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property Exception As Exception
        Public ReadOnly Property RowHandle As Integer
        Public Property ExceptionMode As ExceptionMode = ExceptionMode.DisplayError
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(ByVal graphics As Graphics, ByVal bounds As Rectangle, ByVal rowHandle As Integer, ByVal column As GridColumn)
            Me.Graphics = graphics
            Me.Bounds = bounds
            Me.RowHandle = rowHandle
            Me.Column = column
        End Sub

        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ' Cell y RowCell: las dos nombran una celda de datos.
    Public Enum GridHitTest
        None
        RowCell
        Cell = RowCell
    End Enum

    Public Class GridHitInfo
        Public Property HitTest As GridHitTest
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As GridColumn
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    ' Celda de una columna de lista: el texto escrito se guarda como el valor que le corresponde.
    Friend Class CeldaLista
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
            Dim texto As String = Convert.ToString(formattedValue)
            If texto = "" Then Return DBNull.Value
            For Each par As KeyValuePair(Of Object, String) In GridView.Pares(TryCast(OwningColumn.Tag, GridColumn))
                If String.Equals(par.Value, texto, StringComparison.CurrentCultureIgnoreCase) Then Return par.Key
            Next
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    Public Enum DrawFocusRectStyle
        [Default]
        CellFocus
    End Enum

    Public Enum NewItemRowPosition
        None
        Bottom
    End Enum

    ' Opciones de la vista: las que cambian el comportamiento avisan a la vista al fijarse.
    Public Class OpcionesVista
        Friend Event Cambiadas As EventHandler

        Protected Sub Avisar()
            RaiseEvent Cambiadas(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class GridOptionsBehavior
        Inherits OpcionesVista

        Private _editable As Boolean = True
        Private _allowAddRows As DefaultBoolean = DefaultBoolean.Default
        Private _allowDeleteRows As DefaultBoolean = DefaultBoolean.Default

        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(ByVal value As Boolean)
                _editable = value
                Avisar()
            End Set
        End Property

        Public Property AllowAddRows As DefaultBoolean
            Get
                Return _allowAddRows
            End Get
            Set(ByVal value As DefaultBoolean)
                _allowAddRows = value
                Avisar()
            End Set
        End Property

        Public Property AllowDeleteRows As DefaultBoolean
            Get
                Return _allowDeleteRows
            End Get
            Set(ByVal value As DefaultBoolean)
                _allowDeleteRows = value
                Avisar()
            End Set
        End Property
    End Class

    Public Class GridOptionsView
        Inherits OpcionesVista

        Private _newItemRowPosition As NewItemRowPosition
        Private _columnAutoWidth As Boolean = True

        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True

        Public Property NewItemRowPosition As NewItemRowPosition
            Get
                Return _newItemRowPosition
            End Get
            Set(ByVal value As NewItemRowPosition)
                _newItemRowPosition = value
                Avisar()
            End Set
        End Property

        Public Property ColumnAutoWidth As Boolean
            Get
                Return _columnAutoWidth
            End Get
            Set(ByVal value As Boolean)
                _columnAutoWidth = value
                Avisar()
            End Set
        End Property
    End Class

    Public Class GridOptionsSelection
        Inherits OpcionesVista

        Private _multiSelect As Boolean

        Public Property MultiSelect As Boolean
            Get
                Return _multiSelect
            End Get
            Set(ByVal value As Boolean)
                _multiSelect = value
                Avisar()
            End Set
        End Property
    End Class

    Public Class GridOptionsCustomization
        Inherits OpcionesVista

        Private _allowSort As Boolean = True

        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True

        Public Property AllowSort As Boolean
            Get
                Return _allowSort
            End Get
            Set(ByVal value As Boolean)
                _allowSort = value
                Avisar()
            End Set
        End Property
    End Class

    Public Class GridOptionsDetail
        Public Property AllowExpandEmptyDetails As Boolean
        Public Property AllowZoomDetail As Boolean = True
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
    End Class

    ' Vista de filas y columnas de una GridControl. El "handle" de una fila es su índice en el DataGridView;
    ' los negativos son "ninguna fila".
    Public Class GridView
        Inherits BaseView

        Private _grid As GridControl
        Private _filaFoco As Integer = GridControl.InvalidRowHandle
        Private _columnaFoco As GridColumn
        Private _enEvento As Boolean
        Private _sincronizando As Boolean
        Private ReadOnly _ordenadas As New List(Of GridColumn)

        Public Sub New()
            AddHandler Columns.Cambiada, AddressOf ColumnasCambiadas
            AddHandler SortInfo.Cambiada, Sub()
                                              For Each info As GridColumnSortInfo In SortInfo
                                                  info.Column.Vista = Me
                                                  info.Column.SortOrder = info.SortOrder
                                              Next
                                          End Sub
            AddHandler OptionsBehavior.Cambiadas, Sub() AplicarOpciones()
            AddHandler OptionsView.Cambiadas, Sub() AplicarOpciones()
            AddHandler OptionsSelection.Cambiadas, Sub() AplicarOpciones()
            AddHandler OptionsCustomization.Cambiadas, Sub() AplicarOpciones()
        End Sub

        Public ReadOnly Property Columns As New GridColumnCollection
        Public ReadOnly Property SortInfo As New ColeccionAvisada(Of GridColumnSortInfo)
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public Property CustomizationFormBounds As Rectangle
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property GroupCount As Integer
        Public Property GroupPanelText As String = ""
        Public Property NewItemRowText As String = ""
        Public Property SynchronizeClones As Boolean = True

        Public Event CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)
        Public Event Click As EventHandler
        Public Event CustomColumnDisplayText(ByVal sender As Object, ByVal e As CustomColumnDisplayTextEventArgs)
        Public Event CustomDrawCell(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs)
        Public Event DoubleClick As EventHandler
        Public Event FocusedColumnChanged(ByVal sender As Object, ByVal e As FocusedColumnChangedEventArgs)
        Public Event FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
        Public Event InvalidRowException(ByVal sender As Object, ByVal e As InvalidRowExceptionEventArgs)
        Public Event KeyDown As KeyEventHandler

        Private ReadOnly Property Activa As Boolean
            Get
                Return _grid IsNot Nothing AndAlso _grid.MainView Is Me
            End Get
        End Property

        Friend Overrides Sub Asociar(ByVal grid As GridControl)
            _grid = grid
            AddHandler grid.CurrentCellChanged, AddressOf CeldaActualCambiada
            AddHandler grid.CellValueChanged, AddressOf ValorCambiado
            AddHandler grid.CellPainting, AddressOf PintandoCelda
            AddHandler grid.CellFormatting, AddressOf FormateandoCelda
            AddHandler grid.EditingControlShowing, AddressOf MostrandoEditor
            AddHandler grid.CellMouseClick, AddressOf ClicEnCelda
            AddHandler grid.DataError, AddressOf ErrorDeDatos
            AddHandler grid.Sorted, AddressOf OrdenadaPorUsuario
            AddHandler grid.DoubleClick, Sub(s, e) RaiseEvent DoubleClick(Me, e)
            AddHandler grid.Click, Sub(s, e) RaiseEvent Click(Me, e)
            AddHandler grid.KeyDown, Sub(s, e) RaiseEvent KeyDown(Me, e)
            Sincronizar()
        End Sub

        Private Sub ColumnasCambiadas(ByVal sender As Object, ByVal e As EventArgs)
            For Each c As GridColumn In Columns
                c.Vista = Me
            Next
            Sincronizar()
        End Sub

        ' Propiedades de las filas de la fuente de datos (Nothing si aún no hay fuente).
        Private Function PropiedadesLista() As PropertyDescriptorCollection
            If _grid Is Nothing OrElse _grid.DataSource Is Nothing Then Return Nothing
            If _grid.DataMember <> "" Then Return If(_grid.BindingContext Is Nothing, Nothing, _grid.BindingContext(_grid.DataSource, _grid.DataMember).GetItemProperties())
            Dim lista As Object = _grid.DataSource
            If TypeOf lista Is IListSource Then lista = CType(lista, IListSource).GetList()
            Return If(TypeOf lista Is ITypedList, CType(lista, ITypedList).GetItemProperties(Nothing), Nothing)
        End Function

        ' Rehace las columnas del DataGridView a partir de las de la vista.
        ' Mientras se rehacen, el foco que el DataGridView recoloca no es un cambio de fila del usuario.
        ' Se añaden en el orden en que se ven (las de VisibleIndex -1, ocultas, al final): el DataGridView de Mono no aplica bien
        ' un DisplayIndex cambiado después.
        Friend Overrides Sub Sincronizar()
            If _iniciando OrElse Not Activa Then Return
            Dim props As PropertyDescriptorCollection = PropiedadesLista()
            _sincronizando = True
            Try
                _grid.Columns.Clear()
                For Each c As GridColumn In VisibleColumns.Concat(Columns.Where(Function(o) o.VisibleIndex < 0))
                    Dim pd As PropertyDescriptor = If(props Is Nothing, Nothing, props.Find(c.FieldName, True))
                    c.Tipo = If(pd Is Nothing, Nothing, pd.PropertyType)
                    c.Columna = CrearColumna(c)
                    _grid.Columns.Add(c.Columna)
                    c.Aplicar()
                    c.Columna.Visible = c.VisibleIndex >= 0
                Next
                AplicarOpciones()
                Ordenar()
            Finally
                _sincronizando = False
            End Try
            _filaFoco = FocusedRowHandle
            _columnaFoco = ColumnaDe(If(_grid.CurrentCell Is Nothing, -1, _grid.CurrentCell.ColumnIndex))
        End Sub

        Private Function CrearColumna(ByVal c As GridColumn) As DataGridViewColumn
            Dim columna As DataGridViewColumn
            Dim edit As RepositoryItem = c.ColumnEdit
            If TypeOf edit Is RepositoryItemCheckEdit OrElse (edit Is Nothing AndAlso c.Tipo Is GetType(Boolean)) Then
                columna = New DataGridViewCheckBoxColumn
            ElseIf TypeOf edit Is RepositoryItemLookUpEdit OrElse TypeOf edit Is RepositoryItemComboBox OrElse TypeOf edit Is RepositoryItemRadioGroup Then
                columna = New DataGridViewTextBoxColumn With {.CellTemplate = New CeldaLista}
            Else
                Dim texto As New DataGridViewTextBoxColumn
                If TypeOf edit Is RepositoryItemTextEdit AndAlso CType(edit, RepositoryItemTextEdit).MaxLength > 0 Then texto.MaxInputLength = CType(edit, RepositoryItemTextEdit).MaxLength
                columna = texto
            End If
            columna.DataPropertyName = c.FieldName
            columna.Name = c.Name
            columna.Tag = c
            Return columna
        End Function

        ' Pone la columna en la posición dada entre las visibles (o la oculta con -1) y renumera las demás.
        Friend Sub Colocar(ByVal columna As GridColumn, ByVal indice As Integer)
            Dim visibles As List(Of GridColumn) = VisibleColumns
            visibles.Remove(columna)
            columna.FijarIndice(-1)
            If indice >= 0 Then visibles.Insert(Math.Min(indice, visibles.Count), columna)
            For i As Integer = 0 To visibles.Count - 1
                visibles(i).FijarIndice(i)
            Next
            Sincronizar()
        End Sub

        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c.VisibleIndex >= 0).OrderBy(Function(c) c.VisibleIndex).ToList
            End Get
        End Property

        Private Sub AplicarOpciones()
            If Not Activa Then Return
            Dim editable As Boolean = OptionsBehavior.Editable
            _grid.ReadOnly = Not editable
            _grid.AllowUserToDeleteRows = editable AndAlso OptionsBehavior.AllowDeleteRows <> DefaultBoolean.False
            _grid.MultiSelect = OptionsSelection.MultiSelect
            ' DevExpress keeps cell focus in a view that is not editable; here Editable = False
            ' also switches the grid to whole-row selection.
            _grid.SelectionMode = If(editable, DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
            _grid.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            For Each c As GridColumn In Columns
                c.Aplicar()
            Next
        End Sub

        ' Columnas por las que se ordena, en orden; las agrupadas van primero.
        Public ReadOnly Property SortedColumns As List(Of GridColumn)
            Get
                Return _ordenadas.OrderBy(Function(c) If(c.GroupIndex >= 0, 0, 1)).ToList
            End Get
        End Property

        Friend Sub CambioOrden(ByVal columna As GridColumn)
            _ordenadas.Remove(columna)
            If columna.SortOrder <> ColumnSortOrder.None Then _ordenadas.Add(columna)
            Ordenar()
        End Sub

        ' Lleva el orden de las columnas a la fuente de datos (BindingSource o DataView).
        Private Sub Ordenar()
            If _iniciando OrElse Not Activa Then Return
            Dim props As PropertyDescriptorCollection = PropiedadesLista()
            If props Is Nothing Then Return
            Dim orden As String = String.Join(", ", SortedColumns.Where(Function(c) props.Find(c.FieldName, False) IsNot Nothing).Select(Function(c) c.FieldName & If(c.SortOrder = ColumnSortOrder.Descending, " DESC", " ASC")))
            If TypeOf _grid.DataSource Is BindingSource Then
                Dim bs As BindingSource = CType(_grid.DataSource, BindingSource)
                If bs.SupportsSorting AndAlso If(bs.Sort, "") <> orden Then bs.Sort = orden
            ElseIf TypeOf _grid.DataSource Is DataView Then
                CType(_grid.DataSource, DataView).Sort = orden
            End If
        End Sub

        Private Sub OrdenadaPorUsuario(ByVal sender As Object, ByVal e As EventArgs)
            Dim columna As GridColumn = ColumnaDe(If(_grid.SortedColumn Is Nothing, -1, _grid.SortedColumn.Index))
            For Each c As GridColumn In _ordenadas.ToList
                _ordenadas.Remove(c)
                c.SortOrder = ColumnSortOrder.None
            Next
            If columna IsNot Nothing Then
                columna.SortOrder = If(_grid.SortOrder = Windows.Forms.SortOrder.Descending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            End If
        End Sub

        Friend Sub Exportar(ByVal ruta As String)
            Dim lineas As New List(Of String)
            Dim visibles As List(Of GridColumn) = VisibleColumns
            lineas.Add(String.Join(vbTab, visibles.Select(Function(c) c.Caption)))
            For Each fila As DataGridViewRow In _grid.Rows
                lineas.Add(String.Join(vbTab, visibles.Select(Function(c) Convert.ToString(fila.Cells(c.Columna.Index).FormattedValue).Replace(vbTab, " ").Replace(vbCrLf, " "))))
            Next
            IO.File.WriteAllLines(ruta, lineas, Text.Encoding.UTF8)
        End Sub

        Private Function ColumnaDe(ByVal indice As Integer) As GridColumn
            If indice < 0 Then Return Nothing
            Return If(indice < _grid.Columns.Count, TryCast(_grid.Columns(indice).Tag, GridColumn), Nothing)
        End Function

        ' Handle de una fila del DataGridView: la fila nueva (la del final, o la que se está añadiendo) es negativa.
        Private Function HandleDe(ByVal fila As Integer) As Integer
            Return If(fila >= 0 AndAlso fila < _grid.Rows.Count, fila, GridControl.InvalidRowHandle)
        End Function

        Private Function FilaDe(ByVal rowHandle As Integer) As Integer
            If _grid Is Nothing Then Return -1
            Return If(rowHandle >= 0 AndAlso rowHandle < _grid.Rows.Count, rowHandle, -1)
        End Function

        ' La fila nueva se pide al final de la rejilla (flecha abajo en la última fila o clic bajo las filas):
        ' se añade a la fuente de datos, que lanza su AddingNew, y queda como fila actual (handle >= 0).
        Friend ReadOnly Property PermiteAnadir As Boolean
            Get
                Return OptionsBehavior.Editable AndAlso OptionsView.NewItemRowPosition <> NewItemRowPosition.None AndAlso
                       OptionsBehavior.AllowAddRows <> DefaultBoolean.False AndAlso _grid.DataSource IsNot Nothing AndAlso _grid.BindingContext IsNot Nothing
            End Get
        End Property

        Friend Sub AnadirFila()
            If Not PermiteAnadir Then Return
            _grid.EndEdit()
            If TypeOf _grid.DataSource Is BindingSource AndAlso _grid.DataMember = "" Then Anadir(CType(_grid.DataSource, BindingSource)) Else _grid.BindingContext(_grid.DataSource, _grid.DataMember).AddNew()
            Dim primera As GridColumn = VisibleColumns.FirstOrDefault(Function(c) c.Columna IsNot Nothing AndAlso Not c.Columna.ReadOnly)
            Dim fila As Integer = _grid.BindingContext(_grid.DataSource, _grid.DataMember).Position
            If primera IsNot Nothing AndAlso fila >= 0 AndAlso fila < _grid.Rows.Count Then _grid.CurrentCell = _grid(primera.Columna.Index, fila)
        End Sub

        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                If _grid Is Nothing OrElse _grid.CurrentCell Is Nothing Then Return GridControl.InvalidRowHandle
                Return HandleDe(_grid.CurrentCell.RowIndex)
            End Get
        End Property

        Public Function IsNewItemRow(ByVal rowHandle As Integer) As Boolean
            ' Handles here come from DataGridView row indexes, so FocusedRowHandle and the other
            ' members never return NewItemRowHandle. This is True only when a caller passes that
            ' constant, whereas DevExpress gives the focused new item row that handle.
            Return rowHandle = GridControl.NewItemRowHandle
        End Function

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim vista As DataRowView = TryCast(GetRow(rowHandle), DataRowView)
            Return If(vista Is Nothing, Nothing, vista.Row)
        End Function

        Private Function GetRow(ByVal rowHandle As Integer) As Object
            Dim fila As Integer = FilaDe(rowHandle)
            If fila < 0 OrElse fila >= _grid.Rows.Count Then Return Nothing
            Return _grid.Rows(fila).DataBoundItem
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetFocusedRowCellValue(ByVal fieldName As String) As Object
            Dim fila As Object = GetFocusedRow()
            Return If(fila Is Nothing, Nothing, RepositoryItemLookUpEdit.Campo(fila, fieldName))
        End Function

        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Return GetFocusedRowCellValue(column.FieldName)
        End Function

        ' Sin filas de grupo, cada handle es ya el de una fila de datos y no tiene hijas.
        Public Function GetDataRowHandleByGroupRowHandle(ByVal rowHandle As Integer) As Integer
            Return rowHandle
        End Function

        Public Function GetChildRowCount(ByVal rowHandle As Integer) As Integer
            Return 0
        End Function

        Public Function GetChildRowHandle(ByVal rowHandle As Integer, ByVal childIndex As Integer) As Integer
            Return GridControl.InvalidRowHandle
        End Function

        ''' <summary>
        ''' Empty body: this stub builds no group rows, so there is nothing to expand, whereas
        ''' DevExpress opens every group row.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        Public Sub CollapseAllDetails()
            ' The detail grid is not hidden: it is reloaded for the current master row, whereas
            ' DevExpress collapses every expanded detail.
            If _grid IsNot Nothing Then _grid.CerrarDetalle()
        End Sub

        Public Function GetSelectedRows() As Integer()
            If _grid Is Nothing Then Return New Integer() {}
            Dim filas As IEnumerable(Of Integer) = _grid.SelectedCells.Cast(Of DataGridViewCell).Select(Function(c) c.RowIndex).Union(_grid.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) r.Index))
            Dim manejadores As List(Of Integer) = filas.Distinct.OrderBy(Function(i) i).Select(Function(i) HandleDe(i)).Where(Function(h) h >= 0).ToList
            If manejadores.Count = 0 AndAlso FocusedRowHandle >= 0 Then manejadores.Add(FocusedRowHandle)
            Return manejadores.ToArray
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows.Length
            End Get
        End Property

        Public ReadOnly Property IndicatorWidth As Integer
            Get
                Return If(_grid IsNot Nothing AndAlso _grid.RowHeadersVisible, _grid.RowHeadersWidth, 0)
            End Get
        End Property

        ' Dentro de un evento de la rejilla no se puede mover la celda actual: se hace justo después.
        Private Sub Diferir(ByVal accion As Action)
            If _grid Is Nothing Then Return
            If _enEvento AndAlso _grid.IsHandleCreated Then _grid.BeginInvoke(accion) Else accion()
        End Sub

        ''' <summary>
        ''' Write-only here, while in DevExpress FocusedColumn can also be read. Inside a grid event
        ''' the move is deferred until that event ends, so the focused column does not change until
        ''' then.
        ''' </summary>
        Public WriteOnly Property FocusedColumn As GridColumn
            Set(ByVal value As GridColumn)
                Diferir(Sub()
                            If value Is Nothing OrElse value.Columna Is Nothing OrElse Not value.Columna.Visible OrElse _grid.CurrentCell Is Nothing Then Return
                            _grid.CurrentCell = _grid(value.Columna.Index, _grid.CurrentCell.RowIndex)
                        End Sub)
            End Set
        End Property

        Public Sub MoveNext()
            Diferir(Sub()
                        If _grid.CurrentCell Is Nothing OrElse _grid.CurrentCell.RowIndex + 1 >= _grid.Rows.Count Then Return
                        _grid.CurrentCell = _grid(_grid.CurrentCell.ColumnIndex, _grid.CurrentCell.RowIndex + 1)
                    End Sub)
        End Sub

        ' Lleva el valor del editor abierto a la fila.
        Public Overrides Sub CloseEditor()
            If _grid IsNot Nothing AndAlso _grid.IsCurrentCellInEditMode Then _grid.EndEdit()
        End Sub

        ' Termina la edición de la fila actual en la fuente de datos; un fallo va a InvalidRowException.
        Public Overrides Sub UpdateCurrentRow()
            If _grid Is Nothing OrElse _grid.DataSource Is Nothing OrElse _grid.BindingContext Is Nothing Then Return
            CloseEditor()
            Try
                _grid.BindingContext(_grid.DataSource, _grid.DataMember).EndCurrentEdit()
            Catch ex As Exception
                Dim e As New InvalidRowExceptionEventArgs(ex, FocusedRowHandle)
                RaiseEvent InvalidRowException(Me, e)
                If e.ExceptionMode = ExceptionMode.DisplayError Then MessageBox.Show(ex.Message, _grid.FindForm?.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Public Sub RefreshEditor(ByVal updateEditorValue As Boolean)
            If _grid Is Nothing Then Return
            ' updateEditorValue is ignored: an open editor is always reloaded from its cell,
            ' whereas DevExpress reloads the editor's value only when the argument is True.
            If _grid.IsCurrentCellInEditMode Then _grid.RefreshEdit()
            _grid.Invalidate()
        End Sub

        Public Sub Invalidate()
            If _grid IsNot Nothing Then _grid.Invalidate()
        End Sub

        ' Crea una columna visible por cada campo de la fuente de datos.
        Public Sub PopulateColumns()
            Dim props As PropertyDescriptorCollection = PropiedadesLista()
            If props Is Nothing Then Return
            Dim nuevas As New List(Of GridColumn)
            For Each pd As PropertyDescriptor In props
                If GetType(IList).IsAssignableFrom(pd.PropertyType) Then Continue For
                nuevas.Add(New GridColumn With {.FieldName = pd.Name, .Name = "col" & pd.Name, .Caption = pd.DisplayName, .VisibleIndex = nuevas.Count})
            Next
            Columns.Clear()
            Columns.AddRange(nuevas)
        End Sub

        Public Function CalcHitInfo(ByVal punto As Point) As GridHitInfo
            Dim info As New GridHitInfo
            If _grid Is Nothing Then Return info
            Dim h As DataGridView.HitTestInfo = _grid.HitTest(punto.X, punto.Y)
            ' Only data cells are recognised. Column headers, the row indicator and empty space
            ' leave HitTest at None and RowHandle invalid, whereas DevExpress reports those areas
            ' with their own GridHitTest values.
            If h.Type = DataGridViewHitTestType.Cell Then
                info.HitTest = GridHitTest.RowCell
                info.RowHandle = HandleDe(h.RowIndex)
                info.Column = ColumnaDe(h.ColumnIndex)
            End If
            Return info
        End Function

        Private Sub CeldaActualCambiada(ByVal sender As Object, ByVal e As EventArgs)
            If _sincronizando Then Return
            Dim h As Integer = FocusedRowHandle
            Dim columna As GridColumn = ColumnaDe(If(_grid.CurrentCell Is Nothing, -1, _grid.CurrentCell.ColumnIndex))
            _enEvento = True
            Try
                If h <> _filaFoco Then
                    Dim anterior As Integer = _filaFoco
                    _filaFoco = h
                    RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(anterior, h))
                End If
                If columna IsNot _columnaFoco Then
                    Dim anterior As GridColumn = _columnaFoco
                    _columnaFoco = columna
                    RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(anterior, columna))
                End If
            Finally
                _enEvento = False
            End Try
        End Sub

        Private Sub ValorCambiado(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 Then Return
            Dim columna As GridColumn = ColumnaDe(e.ColumnIndex)
            If columna Is Nothing Then Return
            _enEvento = True
            Try
                RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(HandleDe(e.RowIndex), columna, _grid(e.ColumnIndex, e.RowIndex).Value))
            Finally
                _enEvento = False
            End Try
        End Sub

        Private Shared Function BotonesDe(ByVal columna As GridColumn) As List(Of EditorButton)
            Dim edit As RepositoryItemButtonEdit = TryCast(columna.ColumnEdit, RepositoryItemButtonEdit)
            If edit Is Nothing OrElse TypeOf edit Is RepositoryItemLookUpEdit OrElse TypeOf edit Is RepositoryItemComboBox Then Return New List(Of EditorButton)
            Return edit.Buttons.Where(Function(b) b.Visible).ToList
        End Function

        ' Rectángulo del botón i (contando desde la derecha) dentro de una celda.
        Private Shared Function RectanguloBoton(ByVal celda As Rectangle, ByVal i As Integer) As Rectangle
            Return New Rectangle(celda.Right - 18 * (i + 1) - 1, celda.Top + 1, 18, celda.Height - 3)
        End Function

        Private Sub PintandoCelda(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim columna As GridColumn = ColumnaDe(e.ColumnIndex)
            If columna Is Nothing Then Return
            Dim botones As List(Of EditorButton) = BotonesDe(columna)
            If CustomDrawCellEvent Is Nothing AndAlso botones.Count = 0 Then Return
            ' El fondo de selección también (PaintBackground de Mono lo omite y la fila actual quedaría en blanco).
            e.Paint(e.ClipBounds, DataGridViewPaintParts.Background Or DataGridViewPaintParts.Border Or DataGridViewPaintParts.SelectionBackground)
            RaiseEvent CustomDrawCell(Me, New RowCellCustomDrawEventArgs(e.Graphics, e.CellBounds, HandleDe(e.RowIndex), columna))
            e.PaintContent(e.ClipBounds)
            For i As Integer = 0 To botones.Count - 1
                Dim r As Rectangle = RectanguloBoton(e.CellBounds, botones.Count - 1 - i)
                ControlPaint.DrawButton(e.Graphics, r, ButtonState.Normal)
                TextRenderer.DrawText(e.Graphics, botones(i).Rotulo, _grid.Font, r, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
            e.Handled = True
        End Sub

        ' Clic sobre un botón pintado en la celda: lanza el ButtonClick de su editor para esa fila.
        Private Sub ClicEnCelda(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.Button <> MouseButtons.Left Then Return
            Dim columna As GridColumn = ColumnaDe(e.ColumnIndex)
            If columna Is Nothing Then Return
            Dim botones As List(Of EditorButton) = BotonesDe(columna)
            Dim celda As Rectangle = _grid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            Dim punto As New Point(celda.Left + e.X, celda.Top + e.Y)
            For i As Integer = 0 To botones.Count - 1
                If RectanguloBoton(celda, botones.Count - 1 - i).Contains(punto) Then
                    CType(columna.ColumnEdit, RepositoryItemButtonEdit).RaiseButtonClick(_grid, New ButtonPressedEventArgs(botones(i)))
                    Return
                End If
            Next
        End Sub

        ' Valores y textos de una columna de lista (consulta, desplegable u opciones); Nothing si no lo es.
        ' Se ve el texto; al escribir se elige entre los textos y se guarda su valor.
        Friend Shared Function Pares(ByVal columna As GridColumn) As List(Of KeyValuePair(Of Object, String))
            Dim edit As RepositoryItem = If(columna Is Nothing, Nothing, columna.ColumnEdit)
            If TypeOf edit Is RepositoryItemLookUpEdit Then
                Dim l As RepositoryItemLookUpEdit = CType(edit, RepositoryItemLookUpEdit)
                Return l.Lista().Cast(Of Object).Select(Function(f) New KeyValuePair(Of Object, String)(l.Valor(f), l.Texto(f))).ToList
            ElseIf TypeOf edit Is RepositoryItemComboBox Then
                Return CType(edit, RepositoryItemComboBox).Items.Select(Function(i) New KeyValuePair(Of Object, String)(i, Convert.ToString(i))).ToList
            ElseIf TypeOf edit Is RepositoryItemRadioGroup Then
                Return CType(edit, RepositoryItemRadioGroup).Items.Select(Function(i) New KeyValuePair(Of Object, String)(i.Value, i.Description)).ToList
            End If
            Return Nothing
        End Function

        Private Sub MostrandoEditor(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
            Dim caja As TextBox = TryCast(e.Control, TextBox)
            If caja Is Nothing Then Return
            Dim lista As List(Of KeyValuePair(Of Object, String)) = Pares(ColumnaDe(_grid.CurrentCell.ColumnIndex))
            caja.AutoCompleteMode = If(lista Is Nothing, AutoCompleteMode.None, AutoCompleteMode.SuggestAppend)
            If lista Is Nothing Then Return
            caja.AutoCompleteCustomSource = New AutoCompleteStringCollection
            caja.AutoCompleteCustomSource.AddRange(lista.Select(Function(p) p.Value).ToArray)
            caja.AutoCompleteSource = AutoCompleteSource.CustomSource
        End Sub

        Private Sub FormateandoCelda(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse TypeOf _grid.Columns(e.ColumnIndex) IsNot DataGridViewTextBoxColumn Then Return
            Dim columna As GridColumn = ColumnaDe(e.ColumnIndex)
            Dim lista As List(Of KeyValuePair(Of Object, String)) = Pares(columna)
            If columna Is Nothing OrElse (lista Is Nothing AndAlso columna.Formato.FormatString = "" AndAlso CustomColumnDisplayTextEvent Is Nothing) Then Return
            Dim texto As String = columna.Formato.Formatear(e.Value)
            If lista IsNot Nothing Then texto = lista.Where(Function(p) RepositoryItemLookUpEdit.Iguales(p.Key, e.Value)).Select(Function(p) p.Value).FirstOrDefault
            Dim args As New CustomColumnDisplayTextEventArgs(HandleDe(e.RowIndex), columna, e.Value, texto)
            RaiseEvent CustomColumnDisplayText(Me, args)
            e.Value = args.DisplayText
            e.FormattingApplied = True
        End Sub

        ' Error al llevar un valor o una fila a la fuente de datos: InvalidRowException decide qué se hace.
        Private Sub ErrorDeDatos(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            If (e.Context And DataGridViewDataErrorContexts.Commit) = 0 Then Return
            Dim args As New InvalidRowExceptionEventArgs(e.Exception, HandleDe(e.RowIndex))
            RaiseEvent InvalidRowException(Me, args)
            Select Case args.ExceptionMode
                Case ExceptionMode.DisplayError
                    MessageBox.Show(e.Exception.Message, _grid.FindForm?.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    e.Cancel = True
                Case ExceptionMode.NoAction
                    e.Cancel = True
                Case ExceptionMode.Ignore
                    e.Cancel = False
            End Select
        End Sub
    End Class

End Namespace
