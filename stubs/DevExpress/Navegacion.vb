' Stand-in for DevExpress WinForms (DevExpress.XtraTab, .XtraTabbedMdi, .XtraNavBar, .XtraTreeList), not the vendor's code: only what ElvaZa calls, on System.Windows.Forms.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraTab

    Public Enum ClosePageButtonShowMode
        [Default]
        InActiveTabPageAndTabControlHeader
    End Enum

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        ' Todas las páginas en su orden, también las ocultas (PageVisible = False).
        Friend ReadOnly Paginas As New List(Of XtraTabPage)

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
            End Set
        End Property

        ' Sin cabecera de pestañas: las páginas se cambian sólo desde el código.
        Public WriteOnly Property ShowTabHeader As DefaultBoolean
            Set(ByVal value As DefaultBoolean)
                ' Only False has an effect, and it cannot be undone: setting True or Default later
                ' leaves the headers hidden. In DevExpress the property can be read and set back
                ' to show them.
                If value = DefaultBoolean.False Then
                    Appearance = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                End If
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is XtraTabPage AndAlso Not Paginas.Contains(CType(e.Control, XtraTabPage)) Then Paginas.Add(CType(e.Control, XtraTabPage))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Private _pageVisible As Boolean = True
        Private _control As XtraTabControl

        ' Ocultar quita la página de las pestañas; mostrarla la devuelve a su sitio.
        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(ByVal value As Boolean)
                ' Hiding removes the page from TabPages. In DevExpress a hidden page stays in
                ' TabPages, so here the TabPages indexes and SelectedTabPageIndex shift while a
                ' page is hidden.
                If value = _pageVisible Then Return
                If TypeOf Parent Is XtraTabControl Then _control = CType(Parent, XtraTabControl)
                _pageVisible = value
                If _control Is Nothing Then Return
                If value Then
                    Dim indice As Integer = _control.Paginas.TakeWhile(Function(p) p IsNot Me).Count(Function(p) p.Parent Is _control)
                    _control.TabPages.Insert(indice, Me)
                Else
                    _control.TabPages.Remove(Me)
                End If
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTabbedMdi

    Public Class XtraMdiTabPage
        Friend Sub New(ByVal hijo As Form)
            MdiChild = hijo
        End Sub

        Public ReadOnly Property MdiChild As Form
    End Class

    ' Muestra los formularios hijos de MdiParent maximizados, con una pestaña cada uno para cambiar entre ellos.
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Private _mdiParent As Form
        Private ReadOnly _pestanas As New TabControl With {.Dock = DockStyle.Top, .Height = 22, .Visible = False}
        Private ReadOnly _paginas As New List(Of XtraMdiTabPage)
        Private ReadOnly _hijos As New Dictionary(Of TabPage, Form)
        Private _cambiando As Boolean

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
            AddHandler _pestanas.SelectedIndexChanged, AddressOf PestanaElegida
        End Sub

        ''' <summary>
        ''' Both are kept but never read, so pages get no close button, unlike DevExpress's tabbed
        ''' MDI.
        ''' </summary>
        Public Property BorderStylePage As BorderStyles
        Public Property ClosePageButtonShowMode As XtraTab.ClosePageButtonShowMode

        Public Property MdiParent As Form
            Get
                Return _mdiParent
            End Get
            Set(ByVal value As Form)
                _mdiParent = value
                ' Setting Nothing throws here because value is used without a check, whereas
                ' DevExpress accepts Nothing to detach the manager.
                value.Controls.Add(_pestanas)
                AddHandler value.MdiChildActivate, AddressOf HijoActivado
            End Set
        End Property

        Public ReadOnly Property Pages As List(Of XtraMdiTabPage)
            Get
                Return _paginas
            End Get
        End Property

        Public ReadOnly Property SelectedPage As XtraMdiTabPage
            Get
                Return _paginas.FirstOrDefault(Function(p) p.MdiChild Is _mdiParent.ActiveMdiChild)
            End Get
        End Property

        Private Sub HijoActivado(ByVal sender As Object, ByVal e As EventArgs)
            Dim hijo As Form = _mdiParent.ActiveMdiChild
            If hijo Is Nothing Then Return
            If Not _paginas.Any(Function(p) p.MdiChild Is hijo) Then
                _paginas.Add(New XtraMdiTabPage(hijo))
                Dim pestana As New TabPage(hijo.Text)
                _hijos(pestana) = hijo
                _pestanas.TabPages.Add(pestana)
                AddHandler hijo.TextChanged, Sub() pestana.Text = hijo.Text
                AddHandler hijo.FormClosed, Sub()
                                                _paginas.RemoveAll(Function(p) p.MdiChild Is hijo)
                                                _pestanas.TabPages.Remove(pestana)
                                                _hijos.Remove(pestana)
                                                _pestanas.Visible = _pestanas.TabPages.Count > 0
                                            End Sub
                hijo.WindowState = FormWindowState.Maximized
            End If
            _pestanas.Visible = True
            _cambiando = True
            _pestanas.SelectedTab = _hijos.First(Function(p) p.Value Is hijo).Key
            _cambiando = False
        End Sub

        Private Sub PestanaElegida(ByVal sender As Object, ByVal e As EventArgs)
            If _cambiando OrElse _pestanas.SelectedTab Is Nothing Then Return
            _hijos(_pestanas.SelectedTab).Activate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraNavBar

    Public Enum NavBarGroupStyle
        [Default]
        SmallIconsText
    End Enum

    Public Enum NavBarViewKind
        [Default]
        NavigationPane
    End Enum

    Public Enum NavPaneState
        Expanded
        Collapsed
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs

        Public Sub New(ByVal link As NavBarItemLink)
            Me.Link = link
        End Sub

        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Delegate Sub NavBarLinkEventHandler(ByVal sender As Object, ByVal e As NavBarLinkEventArgs)

    Public Class NavBarItem
        Private _caption As String = ""
        Friend Barra As NavBarControl

        Public Property Name As String = ""
        ''' <summary>
        ''' Never read: appearance settings do not change an item's link in this stub.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                If Barra IsNot Nothing Then Barra.Construir()
            End Set
        End Property

        Public Event LinkClicked As NavBarLinkEventHandler

        Friend Sub Pulsar(ByVal link As NavBarItemLink)
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(ByVal item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As NavBarItem
    End Class

    Public Class NavBarGroup
        Private _caption As String = ""
        Private _expanded As Boolean
        Friend Barra As NavBarControl

        Public Property Name As String = ""
        ''' <summary>
        ''' Never read: the SmallIconsText style shows no icons here, only plain link labels.
        ''' </summary>
        Public Property GroupStyle As NavBarGroupStyle
        Public ReadOnly Property ItemLinks As New ColeccionAvisada(Of NavBarItemLink)

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                If Barra IsNot Nothing Then Barra.Construir()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(ByVal value As Boolean)
                _expanded = value
                If Barra IsNot Nothing Then Barra.Construir()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Stored only: NavPaneState, ExpandedWidth and ShowOverflowPanel change nothing on screen,
    ''' unlike DevExpress, where Collapsed shrinks the pane.
    ''' </summary>
    Public Class OptionsNavPane
        Public Property ExpandButtonMode As Utils.Controls.ExpandButtonMode
        Public Property ExpandedWidth As Integer
        Public Property NavPaneState As NavPaneState
        Public Property ShowOverflowPanel As Boolean = True
    End Class

    ' Barra de navegación: una cabecera por grupo y, bajo el grupo abierto, un enlace por elemento
    ' que lanza su LinkClicked. En NavigationPane se abre el grupo activo; si no, los Expanded.
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Private _iniciando As Boolean
        Private _activeGroup As NavBarGroup
        Private _paintStyleKind As NavBarViewKind

        Public Sub New()
            AutoScroll = True
            AddHandler Groups.Cambiada, Sub() Construir()
        End Sub

        Public ReadOnly Property Groups As New ColeccionAvisada(Of NavBarGroup)
        Public ReadOnly Property Items As New ColeccionAvisada(Of NavBarItem)
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane
        Public Property ContentButtonHint As Object
        Public Property View As Object

        Public Property ActiveGroup As NavBarGroup
            Get
                Return _activeGroup
            End Get
            Set(ByVal value As NavBarGroup)
                _activeGroup = value
                Construir()
            End Set
        End Property

        Public Property PaintStyleKind As NavBarViewKind
            Get
                Return _paintStyleKind
            End Get
            Set(ByVal value As NavBarViewKind)
                _paintStyleKind = value
                Construir()
            End Set
        End Property

        Friend Sub Construir()
            If _iniciando Then Return
            SuspendLayout()
            For Each c As Control In Controls.Cast(Of Control).ToList
                c.Dispose()
            Next
            Controls.Clear()
            Dim y As Integer = 0
            For Each grupo As NavBarGroup In Groups
                grupo.Barra = Me
                Dim g As NavBarGroup = grupo
                Dim cabecera As New Button With {.Text = g.Caption, .FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft, .TabStop = False,
                                                 .Font = New Font(Font, FontStyle.Bold), .Bounds = New Rectangle(0, y, ClientSize.Width, 24), .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}
                AddHandler cabecera.Click, Sub()
                                               If _paintStyleKind = NavBarViewKind.NavigationPane Then ActiveGroup = g Else g.Expanded = Not g.Expanded
                                           End Sub
                Controls.Add(cabecera)
                y += 24
                If If(_paintStyleKind = NavBarViewKind.NavigationPane, g Is _activeGroup, g.Expanded) Then
                    For Each link As NavBarItemLink In g.ItemLinks
                        link.Item.Barra = Me
                        Dim l As NavBarItemLink = link
                        Dim enlace As New LinkLabel With {.Text = l.Item.Caption, .Bounds = New Rectangle(12, y + 2, ClientSize.Width - 14, 18), .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}
                        AddHandler enlace.LinkClicked, Sub() l.Item.Pulsar(l)
                        Controls.Add(enlace)
                        y += 20
                    Next
                End If
            Next
            ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _iniciando = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _iniciando = False
            Construir()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraNavBar.ViewInfo

    Public Class SkinNavigationPaneViewInfoRegistrator
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Columns

    Public Class TreeListColumn
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property ColumnEdit As RepositoryItem
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
    End Class

End Namespace

Namespace DevExpress.XtraTreeList.Nodes

    ' Nodo con un valor por columna; el de la primera columna visible es su texto (editable).
    Public Class TreeListNode
        Inherits TreeNode

        Private ReadOnly _arbol As TreeList
        Private ReadOnly _valores As Object()

        Friend Sub New(ByVal arbol As TreeList, ByVal valores As Object())
            _arbol = arbol
            _valores = valores
            Dim v As Object = GetValue(arbol.ColumnaTexto)
            Text = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString)
        End Sub

        Public Function GetValue(ByVal columna As Columns.TreeListColumn) As Object
            If columna Is Nothing Then Return Nothing
            ' For the text column this returns the node's current Text as a String instead of the
            ' value passed to AppendNode, so a number in that column comes back as text.
            ' DevExpress returns the stored value.
            If columna Is _arbol.ColumnaTexto AndAlso TreeView IsNot Nothing Then Return Text
            Dim i As Integer = _arbol.Columns.IndexOf(columna)
            Return If(i >= 0 AndAlso i < _valores.Length, _valores(i), Nothing)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraTreeList

    Public Class FocusedNodeChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal node As Nodes.TreeListNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property Node As Nodes.TreeListNode
    End Class

    Public Delegate Sub FocusedNodeChangedEventHandler(ByVal sender As Object, ByVal e As FocusedNodeChangedEventArgs)

    ' Árbol sobre TreeView; los botones del editor de la columna de texto salen en su menú contextual.
    Public Class TreeList
        Inherits TreeView
        Implements ISupportInitialize

        Public Sub New()
            LabelEdit = True
            HideSelection = False
            ContextMenuStrip = New ContextMenuStrip
            AddHandler ContextMenuStrip.Opening, AddressOf AbriendoMenu
        End Sub

        ''' <summary>
        ''' Only the first visible column is shown, as the node text. Other columns are kept as
        ''' values but get no cells, unlike the DevExpress TreeList, which shows every visible
        ''' column.
        ''' </summary>
        Public ReadOnly Property Columns As New ColeccionAvisada(Of Columns.TreeListColumn)
        Public ReadOnly Property RepositoryItems As New ColeccionAvisada(Of RepositoryItem)

        Public Event FocusedNodeChanged As FocusedNodeChangedEventHandler

        Friend ReadOnly Property ColumnaTexto As Columns.TreeListColumn
            Get
                Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).FirstOrDefault
            End Get
        End Property

        Public Function AppendNode(ByVal nodeData As Object(), ByVal parentNode As Nodes.TreeListNode) As Nodes.TreeListNode
            Dim nodo As New Nodes.TreeListNode(Me, nodeData)
            If parentNode Is Nothing Then Me.Nodes.Add(nodo) Else parentNode.Nodes.Add(nodo)
            Return nodo
        End Function

        Public Sub BeginUnboundLoad()
            BeginUpdate()
        End Sub

        Public Sub EndUnboundLoad()
            EndUpdate()
        End Sub

        Public Sub ClearNodes()
            Me.Nodes.Clear()
        End Sub

        ' Termina la edición del texto del nodo, que queda como su valor.
        Public Sub CloseEditor()
            If SelectedNode IsNot Nothing AndAlso SelectedNode.IsEditing Then SelectedNode.EndEdit(False)
        End Sub

        Public Sub EndCurrentEdit()
            CloseEditor()
        End Sub

        Public Function FindNodeByFieldValue(ByVal fieldName As String, ByVal value As Object) As Nodes.TreeListNode
            Dim columna As Columns.TreeListColumn = Columns.FirstOrDefault(Function(c) c.FieldName = fieldName)
            Return Buscar(Me.Nodes, columna, value)
        End Function

        Private Function Buscar(ByVal nodos As TreeNodeCollection, ByVal columna As Columns.TreeListColumn, ByVal valor As Object) As Nodes.TreeListNode
            For Each nodo As Nodes.TreeListNode In nodos
                If RepositoryItemLookUpEdit.Iguales(nodo.GetValue(columna), valor) Then Return nodo
                Dim hallado As Nodes.TreeListNode = Buscar(nodo.Nodes, columna, valor)
                If hallado IsNot Nothing Then Return hallado
            Next
            Return Nothing
        End Function

        Public Property FocusedNode As Nodes.TreeListNode
            Get
                Return CType(SelectedNode, Nodes.TreeListNode)
            End Get
            Set(ByVal value As Nodes.TreeListNode)
                SelectedNode = value
            End Set
        End Property

        Protected Overrides Sub OnAfterSelect(ByVal e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            RaiseEvent FocusedNodeChanged(Me, New FocusedNodeChangedEventArgs(CType(e.Node, Nodes.TreeListNode)))
        End Sub

        Protected Overrides Sub OnNodeMouseClick(ByVal e As TreeNodeMouseClickEventArgs)
            MyBase.OnNodeMouseClick(e)
            If e.Button = MouseButtons.Right Then SelectedNode = e.Node
        End Sub

        ''' <summary>
        ''' Editor buttons appear in this context menu rather than inside the cell editor as in
        ''' DevExpress. The menu opens only when the text column's editor is a button edit and a
        ''' node is selected.
        ''' </summary>
        Private Sub AbriendoMenu(ByVal sender As Object, ByVal e As CancelEventArgs)
            ContextMenuStrip.Items.Clear()
            Dim edit As RepositoryItemButtonEdit = If(ColumnaTexto Is Nothing, Nothing, TryCast(ColumnaTexto.ColumnEdit, RepositoryItemButtonEdit))
            If edit Is Nothing OrElse SelectedNode Is Nothing Then
                e.Cancel = True
                Return
            End If
            For Each boton As EditorButton In edit.Buttons
                Dim b As EditorButton = boton
                ContextMenuStrip.Items.Add(b.Rotulo, b.Image, Sub() edit.RaiseButtonClick(Me, New ButtonPressedEventArgs(b)))
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
