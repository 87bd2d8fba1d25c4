' Stand-in for DevExpress WinForms (DevExpress.XtraEditors), not the vendor's code: only what ElvaZa calls, on System.Windows.Forms.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        TopLeft
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum NavigatorButtonType
        First
        PrevPage
        Prev
        [Next]
        NextPage
        Last
        Append
        Remove
        Edit
        EndEdit
        CancelEdit
    End Enum

    Public Enum NavigatorButtonsTextLocation
        None
        Center
        [End]
    End Enum

    Friend Module Ayudas
        ' Ayuda emergente fija de un editor (ToolTip/ToolTipTitle), por su controlador o el común.
        Sub FijarAyuda(ByVal control As Control, ByVal controlador As ToolTipController, ByVal texto As String, ByVal titulo As String)
            Dim destino As ToolTipController = If(controlador, ToolTipController.PorDefecto)
            If texto <> "" Then destino.FijarTexto(control, texto, titulo)
        End Sub

        ' Lo que hace DoValidate: lanza Validating (donde el enlace de datos escribe el valor) y Validated.
        Function Validar(ByVal control As Control, ByVal validando As Action(Of CancelEventArgs), ByVal validado As Action(Of EventArgs)) As Boolean
            Dim e As New CancelEventArgs
            validando(e)
            If Not e.Cancel Then validado(EventArgs.Empty)
            Return Not e.Cancel
        End Function

        ' Mono no lleva a la fila, al terminar la edición del BindingSource, lo que han cambiado los controles
        ' enlazados: cada cambio de EditValue distinto de lo que ya tiene la fila se escribe en ella al momento.
        Sub EscribirEnFila(ByVal editor As Control, ByVal valor As Object)
            For Each b As Binding In editor.DataBindings
                If b.PropertyName <> "EditValue" OrElse b.BindingManagerBase Is Nothing OrElse b.BindingManagerBase.Position < 0 Then Continue For
                Dim fila As Object = b.BindingManagerBase.Current
                Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(fila).Find(b.BindingMemberInfo.BindingField, True)
                If pd Is Nothing OrElse Mismo(pd.GetValue(fila), valor) Then Continue For
                Try
                    _escribiendo = editor
                    b.WriteValue()
                Catch ex As Exception
                    ' Como el enlace con formato de WinForms: un valor que la columna no admite no se escribe.
                Finally
                    _escribiendo = Nothing
                End Try
            Next
        End Sub

        ' El enlace a EditValue no escribe por su cuenta (Mono lo haría al validar, aunque nada hubiera cambiado): escribe EscribirEnFila.
        Sub EnlazarEditValue(ByVal editor As Control)
            AddHandler editor.DataBindings.CollectionChanged, Sub(s, e)
                                                                  Dim b As Binding = TryCast(e.Element, Binding)
                                                                  If e.Action = CollectionChangeAction.Add AndAlso b IsNot Nothing AndAlso b.PropertyName = "EditValue" Then b.DataSourceUpdateMode = DataSourceUpdateMode.Never
                                                              End Sub
            ReleerAlCambiar(editor)
        End Sub

        Private _escribiendo As Control

        ' Mono no vuelve a pintar los controles enlazados cuando un valor de la fila actual se cambia por detrás (desde el
        ' código, otra vista o un cálculo de la fila) si esa fila está en edición, como lo está una fila nueva: cada cambio
        ' de la columna enlazada en la fila actual se vuelve a leer aquí, salvo en el editor que lo está escribiendo.
        Sub ReleerAlCambiar(ByVal control As Control)
            Dim seguidos As New HashSet(Of Binding)
            AddHandler control.DataBindings.CollectionChanged,
                Sub(s, e)
                    Dim b As Binding = TryCast(e.Element, Binding)
                    Dim fuente As BindingSource = If(b Is Nothing, Nothing, TryCast(b.DataSource, BindingSource))
                    If e.Action <> CollectionChangeAction.Add OrElse fuente Is Nothing OrElse Not seguidos.Add(b) Then Return
                    Dim tabla As DataTable = Nothing
                    Dim releer As DataColumnChangeEventHandler =
                        Sub(o, c)
                            Dim actual As DataRowView = TryCast(fuente.Current, DataRowView)
                            If control IsNot _escribiendo AndAlso actual IsNot Nothing AndAlso c.Row Is actual.Row AndAlso c.Column.ColumnName = b.BindingMemberInfo.BindingField Then b.ReadValue()
                        End Sub
                    ' La tabla es la de la lista de la fuente, que cambia con su DataSource o DataMember.
                    Dim seguir As ListChangedEventHandler =
                        Sub(o, c)
                            Dim vista As DataView = TryCast(fuente.List, DataView)
                            If vista Is Nothing OrElse vista.Table Is tabla Then Return
                            If tabla IsNot Nothing Then RemoveHandler tabla.ColumnChanged, releer
                            tabla = vista.Table
                            AddHandler tabla.ColumnChanged, releer
                        End Sub
                    AddHandler fuente.ListChanged, seguir
                    seguir(fuente, Nothing)
                End Sub
        End Sub

        Function Mismo(ByVal a As Object, ByVal b As Object) As Boolean
            Dim vacioA As Boolean = a Is Nothing OrElse IsDBNull(a) OrElse (TypeOf a Is String AndAlso CStr(a) = "")
            Dim vacioB As Boolean = b Is Nothing OrElse IsDBNull(b) OrElse (TypeOf b Is String AndAlso CStr(b) = "")
            If vacioA OrElse vacioB Then Return vacioA = vacioB
            Return RepositoryItemLookUpEdit.Iguales(a, b)
        End Function

        ' Despliega un control bajo el editor (calendario, memo, lista de marcas).
        Function Desplegar(ByVal editor As Control, ByVal contenido As Control) As ToolStripDropDown
            Dim caja As New ToolStripDropDown With {.Padding = Padding.Empty}
            caja.Items.Add(New ToolStripControlHost(contenido) With {.Padding = Padding.Empty, .AutoSize = False, .Size = contenido.Size})
            caja.Show(editor, New Point(0, editor.Height))
            Return caja
        End Function
    End Module

    Partial Public Class XtraForm
        Inherits Form

        Public Sub New()
            Appearance.Destino = Me
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Property BackgroundImageStore As Image
            Get
                Return BackgroundImage
            End Get
            Set(ByVal value As Image)
                BackgroundImage = value
            End Set
        End Property

        Public Property BackgroundImageLayoutStore As ImageLayout
            Get
                Return BackgroundImageLayout
            End Get
            Set(ByVal value As ImageLayout)
                BackgroundImageLayout = value
            End Set
        End Property
    End Class

    ' Editor de texto sobre TextBox. EditValue es el valor enlazado; el texto se escribe según Properties.
    <DefaultBindingProperty("EditValue")>
    Public Class TextEdit
        Inherits TextBox

        Protected ReadOnly _propiedades As RepositoryItemTextEdit
        Private _editValue As Object
        Private _fijando As Boolean
        Private _toolTip As String = ""
        Private _toolTipTitle As String = ""
        Private _toolTipController As ToolTipController

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub

        Protected Sub New(ByVal propiedades As RepositoryItemTextEdit)
            _propiedades = propiedades
            propiedades.Appearance.Destino = Me
            EnlazarEditValue(Me)
            AddHandler propiedades.Cambiado, Sub() AplicarPropiedades()
        End Sub

        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _propiedades
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Equals(value, _editValue) Then Return
                _editValue = value
                MostrarValor()
                OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property

        Protected Sub MostrarValor()
            _fijando = True
            Try
                Text = _propiedades.TextoDe(_editValue)
            Finally
                _fijando = False
            End Try
        End Sub

        Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
            EscribirEnFila(Me, _editValue)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If _fijando Then Return
            Dim nuevo As Object = _propiedades.ValorDe(Text, _editValue)
            If Equals(nuevo, _editValue) Then Return
            _editValue = nuevo
            OnEditValueChanged(EventArgs.Empty)
        End Sub

        ' Al salir, el texto se vuelve a escribir con el formato del valor.
        Protected Overrides Sub OnValidated(ByVal e As EventArgs)
            MyBase.OnValidated(e)
            If Not Multiline Then MostrarValor()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not Multiline AndAlso Parent IsNot Nothing Then
                Parent.SelectNextControl(Me, True, True, True, True)
                e.Handled = True
            End If
        End Sub

        Protected Overridable Sub AplicarPropiedades()
            MaxLength = If(_propiedades.MaxLength > 0, _propiedades.MaxLength, 32767)
            PasswordChar = _propiedades.PasswordChar
            BorderStyle = If(_propiedades.BorderStyle = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.Fixed3D)
            [ReadOnly] = _propiedades.ReadOnly
            AutoSize = _propiedades.AutoHeight
        End Sub

        Public Function DoValidate() As Boolean
            Return Validar(Me, AddressOf OnValidating, AddressOf OnValidated)
        End Function

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return _toolTipTitle
            End Get
            Set(ByVal value As String)
                _toolTipTitle = value
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipController As ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(ByVal value As ToolTipController)
                _toolTipController = value
                If value IsNot Nothing Then value.Registrar(Me)
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New RepositoryItemMemoEdit)
            Multiline = True
            AcceptsReturn = True
            ScrollBars = Properties.ScrollBars
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(_propiedades, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            ScrollBars = Properties.ScrollBars
        End Sub
    End Class

    Public Class HyperLinkEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New RepositoryItemHyperLinkEdit)
            ForeColor = Color.Blue
            Font = New Font(Font, FontStyle.Underline)
            Cursor = Cursors.Hand
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return CType(_propiedades, RepositoryItemHyperLinkEdit)
            End Get
        End Property

        Public Event OpenLink(ByVal sender As Object, ByVal e As OpenLinkEventArgs)

        ' Un clic en el enlace lo abre: el formulario decide qué hacer con él.
        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            ' In this stub, raising OpenLink is all that happens, and nothing opens the link when
            ' no handler acts on it. DevExpress's HyperLinkEdit itself starts the link through the
            ' shell when the OpenLink handler leaves Handled unset.
            If e.Button = MouseButtons.Left AndAlso Text <> "" Then RaiseEvent OpenLink(Me, New OpenLinkEventArgs(EditValue))
        End Sub
    End Class

    ' Editor de texto con botones a la derecha; pulsar uno lanza ButtonClick.
    Public Class ButtonEdit
        Inherits TextEdit

        Public Sub New()
            Me.New(New RepositoryItemButtonEdit)
        End Sub

        Protected Sub New(ByVal propiedades As RepositoryItemButtonEdit)
            MyBase.New(propiedades)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(_propiedades, RepositoryItemButtonEdit)
            End Get
        End Property

        Public Event ButtonClick As ButtonPressedEventHandler

        Protected Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            [ReadOnly] = Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard
            For Each c As Control In Controls.OfType(Of Button).ToList
                Controls.Remove(c)
                c.Dispose()
            Next
            For Each b As EditorButton In Properties.Buttons
                If Not b.Visible Then Continue For
                Dim boton As New Button With {.Text = b.Rotulo, .Image = b.Image, .Enabled = b.Enabled, .Dock = DockStyle.Right, .TabStop = False, .Cursor = Cursors.Default,
                                              .Width = If(b.Width > 0, b.Width, 18), .FlatStyle = FlatStyle.Flat, .Padding = Padding.Empty}
                boton.FlatAppearance.BorderSize = 0
                Dim editorButton As EditorButton = b
                AddHandler boton.Click, Sub(s, e) OnButtonClick(editorButton)
                Controls.Add(boton)
            Next
        End Sub

        Protected Overridable Sub OnButtonClick(ByVal boton As EditorButton)
            Dim e As New ButtonPressedEventArgs(boton)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
    End Class

    ' Fecha: se escribe o se elige en un calendario desplegado con el botón.
    Public Class DateEdit
        Inherits ButtonEdit

        Public Sub New()
            MyBase.New(New RepositoryItemDateEdit)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(_propiedades, RepositoryItemDateEdit)
            End Get
        End Property

        Protected Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            [ReadOnly] = Properties.ReadOnly
        End Sub

        Protected Overrides Sub OnButtonClick(ByVal boton As EditorButton)
            MyBase.OnButtonClick(boton)
            If Properties.ReadOnly OrElse Not Enabled Then Return
            Dim calendario As New MonthCalendar With {.MaxSelectionCount = 1}
            If TypeOf EditValue Is Date Then calendario.SetDate(CDate(EditValue))
            Dim caja As ToolStripDropDown = Desplegar(Me, calendario)
            AddHandler calendario.DateSelected, Sub(s, e)
                                                     EditValue = e.Start.Date
                                                     caja.Close()
                                                 End Sub
        End Sub
    End Class

    ' Memo desplegable: el texto largo se edita en un cuadro bajo el editor.
    Public Class MemoExEdit
        Inherits ButtonEdit

        Public Sub New()
            MyBase.New(New RepositoryItemMemoExEdit)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoExEdit
            Get
                Return CType(_propiedades, RepositoryItemMemoExEdit)
            End Get
        End Property

        Protected Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            [ReadOnly] = True
        End Sub

        Protected Overrides Sub OnButtonClick(ByVal boton As EditorButton)
            MyBase.OnButtonClick(boton)
            Dim memo As New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical, .Text = Text,
                                          .Size = Properties.PopupFormSize, .ReadOnly = Properties.ReadOnly OrElse Not Enabled,
                                          .MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)}
            Dim caja As ToolStripDropDown = Desplegar(Me, memo)
            AddHandler caja.Closed, Sub() If Not memo.ReadOnly Then Text = memo.Text
        End Sub
    End Class

    ' Lista con casillas desplegable; EditValue son los elementos marcados unidos por SeparatorChar.
    Public Class CheckedComboBoxEdit
        Inherits ButtonEdit

        Public Sub New()
            MyBase.New(New RepositoryItemCheckedComboBoxEdit)
            AddHandler Properties.Items.Cambiada, Sub() MostrarValor()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return CType(_propiedades, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property

        Protected Overrides Sub AplicarPropiedades()
            MyBase.AplicarPropiedades()
            [ReadOnly] = True
        End Sub

        ' Marca los elementos nombrados en el texto y deja EditValue con los marcados.
        Public Sub SetEditValue(ByVal valor As String)
            Dim nombres As List(Of String) = valor.Split(Properties.SeparatorChar).Select(Function(n) n.Trim).ToList
            For Each item As CheckedListBoxItem In Properties.Items
                item.CheckState = If(nombres.Contains(CStr(item.Value)), CheckState.Checked, CheckState.Unchecked)
            Next
            EditValue = Marcados()
        End Sub

        Private Function Marcados() As String
            Return String.Join(Properties.SeparatorChar, Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) CStr(i.Value)))
        End Function

        Protected Overrides Sub OnButtonClick(ByVal boton As EditorButton)
            MyBase.OnButtonClick(boton)
            If Not Enabled Then Return
            Dim lista As New CheckedListBox With {.CheckOnClick = True, .Width = Math.Max(Width, Properties.PopupFormMinSize.Width),
                                                  .Height = Math.Max(Properties.PopupFormMinSize.Height, Math.Min(200, 18 * Properties.Items.Count + 8))}
            For Each item As CheckedListBoxItem In Properties.Items
                lista.Items.Add(item.Value, item.CheckState)
            Next
            Dim caja As ToolStripDropDown = Desplegar(Me, lista)
            AddHandler caja.Closed, Sub()
                                        For i As Integer = 0 To lista.Items.Count - 1
                                            Properties.Items(i).CheckState = lista.GetItemCheckState(i)
                                        Next
                                        EditValue = Marcados()
                                    End Sub
        End Sub
    End Class

    ' Lista de consulta sobre ComboBox: muestra el DisplayMember de la fila cuyo ValueMember es EditValue.
    <DefaultBindingProperty("EditValue")>
    Public Class LookUpEdit
        Inherits ComboBox

        Private ReadOnly _propiedades As New RepositoryItemLookUpEdit
        Private ReadOnly _valores As New List(Of Object)
        Private _editValue As Object
        Private _fijando As Boolean
        Private _toolTip As String = ""
        Private _toolTipTitle As String = ""
        Private _toolTipController As ToolTipController

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            _propiedades.Appearance.Destino = Me
            EnlazarEditValue(Me)
            AddHandler _propiedades.Cambiado, Sub() Rellenar()
        End Sub

        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return _propiedades
            End Get
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Equals(value, _editValue) Then Return
                _editValue = value
                Rellenar()
                EscribirEnFila(Me, _editValue)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' Carga las filas actuales de la lista y selecciona la del valor.
        Private Sub Rellenar()
            _fijando = True
            Try
                BeginUpdate()
                Items.Clear()
                _valores.Clear()
                For Each fila As Object In _propiedades.Lista()
                    _valores.Add(_propiedades.Valor(fila))
                    Items.Add(_propiedades.Texto(fila))
                Next
                SelectedIndex = _valores.FindIndex(Function(v) RepositoryItemLookUpEdit.Iguales(v, _editValue))
                EndUpdate()
            Finally
                _fijando = False
            End Try
        End Sub

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            Rellenar()
            MyBase.OnDropDown(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _fijando OrElse SelectedIndex < 0 Then Return
            If _propiedades.ReadOnly Then
                Rellenar()
                Return
            End If
            _editValue = _valores(SelectedIndex)
            EscribirEnFila(Me, _editValue)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Function DoValidate() As Boolean
            Return Validar(Me, AddressOf OnValidating, AddressOf OnValidated)
        End Function

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return _toolTipTitle
            End Get
            Set(ByVal value As String)
                _toolTipTitle = value
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipController As ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(ByVal value As ToolTipController)
                _toolTipController = value
                If value IsNot Nothing Then value.Registrar(Me)
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property
    End Class

    ' Desplegable de valores fijos (Properties.Items) sobre ComboBox.
    <DefaultBindingProperty("EditValue")>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly _propiedades As New RepositoryItemComboBox
        Private _editValue As Object
        Private _fijando As Boolean
        Private _toolTip As String = ""
        Private _toolTipTitle As String = ""
        Private _toolTipController As ToolTipController

        Public Sub New()
            _propiedades.Appearance.Destino = Me
            EnlazarEditValue(Me)
            AddHandler _propiedades.Cambiado, Sub() AplicarPropiedades()
        End Sub

        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return _propiedades
            End Get
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Equals(value, _editValue) Then Return
                _editValue = value
                MostrarValor()
                EscribirEnFila(Me, _editValue)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub MostrarValor()
            _fijando = True
            Try
                Dim i As Integer = If(_editValue Is Nothing, -1, Items.IndexOf(_editValue))
                SelectedIndex = i
                If i < 0 AndAlso DropDownStyle <> ComboBoxStyle.DropDownList Then Text = If(_editValue Is Nothing OrElse IsDBNull(_editValue), "", _editValue.ToString)
            Finally
                _fijando = False
            End Try
        End Sub

        Private Sub AplicarPropiedades()
            _fijando = True
            Try
                DropDownStyle = If(_propiedades.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                Items.Clear()
                Items.AddRange(_propiedades.Items.ToArray)
            Finally
                _fijando = False
            End Try
            MostrarValor()
        End Sub

        Private Sub Cambio()
            If _fijando Then Return
            Dim nuevo As Object = If(SelectedIndex >= 0, SelectedItem, Text)
            If Equals(nuevo, _editValue) Then Return
            If _propiedades.ReadOnly Then
                MostrarValor()
                Return
            End If
            _editValue = nuevo
            EscribirEnFila(Me, _editValue)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Cambio()
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Cambio()
        End Sub

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return _toolTipTitle
            End Get
            Set(ByVal value As String)
                _toolTipTitle = value
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipController As ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(ByVal value As ToolTipController)
                _toolTipController = value
                If value IsNot Nothing Then value.Registrar(Me)
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property
    End Class

    ' Casilla: EditValue sigue a Checked.
    <DefaultBindingProperty("EditValue")>
    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly _propiedades As New RepositoryItemCheckEdit
        Private _editValue As Object = False
        Private _fijando As Boolean
        Private _toolTip As String = ""
        Private _toolTipTitle As String = ""
        Private _toolTipController As ToolTipController

        Public Sub New()
            _propiedades.Appearance.Destino = Me
            EnlazarEditValue(Me)
            AddHandler _propiedades.Cambiado, Sub() AplicarPropiedades()
        End Sub

        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _propiedades
            End Get
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Equals(value, _editValue) Then Return
                _editValue = value
                _fijando = True
                Try
                    Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
                Finally
                    _fijando = False
                End Try
                EscribirEnFila(Me, _editValue)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            If _fijando Then Return
            _editValue = Checked
            EscribirEnFila(Me, _editValue)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub AplicarPropiedades()
            Text = _propiedades.Caption
            AutoCheck = Not _propiedades.ReadOnly
            CheckAlign = If(_propiedades.GlyphAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
        End Sub

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipTitle As String
            Get
                Return _toolTipTitle
            End Get
            Set(ByVal value As String)
                _toolTipTitle = value
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipController As ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(ByVal value As ToolTipController)
                _toolTipController = value
                If value IsNot Nothing Then value.Registrar(Me)
                FijarAyuda(Me, _toolTipController, _toolTip, _toolTipTitle)
            End Set
        End Property
    End Class

    ' Grupo de opciones: un RadioButton por elemento; EditValue es el Value del marcado.
    <DefaultBindingProperty("EditValue")>
    Public Class RadioGroup
        Inherits Panel

        Private ReadOnly _propiedades As New RepositoryItemRadioGroup
        Private ReadOnly _botones As New List(Of RadioButton)
        Private _editValue As Object
        Private _fijando As Boolean

        Public Sub New()
            _propiedades.Appearance.Destino = Me
            EnlazarEditValue(Me)
            AddHandler _propiedades.Cambiado, Sub() Construir()
        End Sub

        Public Event EditValueChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return _propiedades
            End Get
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Equals(value, _editValue) Then Return
                _editValue = value
                Marcar()
                EscribirEnFila(Me, _editValue)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Marcar()
            _fijando = True
            Try
                For i As Integer = 0 To _botones.Count - 1
                    _botones(i).Checked = RepositoryItemLookUpEdit.Iguales(_propiedades.Items(i).Value, _editValue)
                Next
            Finally
                _fijando = False
            End Try
        End Sub

        Private Sub Construir()
            BorderStyle = If(_propiedades.BorderStyle = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            For Each b As RadioButton In _botones
                Controls.Remove(b)
                b.Dispose()
            Next
            _botones.Clear()
            For Each item As RadioGroupItem In _propiedades.Items
                Dim boton As New RadioButton With {.Text = item.Description, .AutoCheck = Not _propiedades.ReadOnly}
                AddHandler boton.CheckedChanged, AddressOf BotonCambiado
                _botones.Add(boton)
                Controls.Add(boton)
            Next
            Colocar()
            Marcar()
        End Sub

        ' En columna si cabe un elemento por línea; si no, en fila a partes iguales.
        Private Sub Colocar()
            If _botones.Count = 0 Then Return
            Dim vertical As Boolean = ClientSize.Height >= _botones.Count * 20
            For i As Integer = 0 To _botones.Count - 1
                If vertical Then
                    _botones(i).SetBounds(4, i * ClientSize.Height \ _botones.Count, ClientSize.Width - 8, ClientSize.Height \ _botones.Count)
                Else
                    _botones(i).SetBounds(4 + i * (ClientSize.Width - 8) \ _botones.Count, 0, (ClientSize.Width - 8) \ _botones.Count, ClientSize.Height)
                End If
            Next
        End Sub

        Protected Overrides Sub OnResize(ByVal eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            Colocar()
        End Sub

        Private Sub BotonCambiado(ByVal sender As Object, ByVal e As EventArgs)
            If _fijando OrElse Not CType(sender, RadioButton).Checked Then Return
            _editValue = _propiedades.Items(_botones.IndexOf(CType(sender, RadioButton))).Value
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            EscribirEnFila(Me, _editValue)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Function DoValidate() As Boolean
            Return Validar(Me, AddressOf OnValidating, AddressOf OnValidated)
        End Function
    End Class

    ' Imagen: EditValue es la imagen o sus bytes; se carga o se borra desde su menú.
    <DefaultBindingProperty("EditValue")>
    Public Class PictureEdit
        Inherits PictureBox

        Private ReadOnly _propiedades As New RepositoryItemPictureEdit
        Private _editValue As Object

        Public Sub New()
            EnlazarEditValue(Me)
            AddHandler _propiedades.Cambiado, Sub() SizeMode = If(_propiedades.SizeMode = PictureSizeMode.Stretch, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.Normal)
            ContextMenuStrip = New ContextMenuStrip
            ContextMenuStrip.Items.Add("Cargar...", Nothing, AddressOf Cargar)
            ContextMenuStrip.Items.Add("Borrar", Nothing, Sub() EditValue = DBNull.Value)
        End Sub

        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return _propiedades
            End Get
        End Property

        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If Equals(value, _editValue) Then Return
                _editValue = value
                If TypeOf value Is Byte() AndAlso CType(value, Byte()).Length > 0 Then
                    Image = Image.FromStream(New IO.MemoryStream(CType(value, Byte())))
                Else
                    Image = TryCast(value, Image)
                End If
                EscribirEnFila(Me, _editValue)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Cargar(ByVal sender As Object, ByVal e As EventArgs)
            Using dialogo As New OpenFileDialog With {.Filter = "Imágenes|*.bmp;*.jpg;*.jpeg;*.png;*.gif|Todos|*.*"}
                If dialogo.ShowDialog(Me) = DialogResult.OK Then EditValue = IO.File.ReadAllBytes(dialogo.FileName)
            End Using
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Private ReadOnly _propiedades As New RepositoryItemProgressBar

        Public Sub New()
            AddHandler _propiedades.Cambiado, Sub()
                                                  Minimum = _propiedades.Minimum
                                                  Maximum = Math.Max(_propiedades.Maximum, _propiedades.Minimum)
                                              End Sub
        End Sub

        Public ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return _propiedades
            End Get
        End Property

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(ByVal value As Integer)
                Me.Value = Math.Max(Minimum, Math.Min(Maximum, value))
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Position
            End Get
            Set(ByVal value As Object)
                Position = CInt(value)
            End Set
        End Property
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Sub New()
            Appearance.Destino = Me
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Private _autoSizeMode As LabelAutoSizeMode
        Private _borderStyle As BorderStyles

        Public Sub New()
            Appearance.Destino = Me
            AutoSize = True
            ReleerAlCambiar(Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property LineColor As Color

        ' None y Vertical dejan el tamaño que se da; Horizontal lo ajusta al texto.
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = value = LabelAutoSizeMode.Horizontal OrElse value = LabelAutoSizeMode.Default
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(ByVal value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder OrElse value = BorderStyles.Default, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        Private _imageLocation As ImageLocation
        Private _toolTip As String = ""

        Public Sub New()
            Appearance.Destino = Me
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Property ImageLocation As ImageLocation
            Get
                Return _imageLocation
            End Get
            Set(ByVal value As ImageLocation)
                _imageLocation = value
                Select Case value
                    Case ImageLocation.MiddleCenter : ImageAlign = ContentAlignment.MiddleCenter : TextImageRelation = TextImageRelation.Overlay
                    Case ImageLocation.MiddleRight : ImageAlign = ContentAlignment.MiddleRight : TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageLocation.BottomCenter : ImageAlign = ContentAlignment.BottomCenter : TextImageRelation = TextImageRelation.TextAboveImage
                    Case ImageLocation.TopLeft : ImageAlign = ContentAlignment.TopLeft : TextImageRelation = TextImageRelation.Overlay
                    Case Else : ImageAlign = ContentAlignment.MiddleLeft : TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                ' This stub's SimpleButton has no ToolTipController property, so its tooltip
                ' always goes through the shared controller. DevExpress's SimpleButton inherits a
                ' ToolTipController property that can route its tooltip elsewhere.
                FijarAyuda(Me, Nothing, value, "")
            End Set
        End Property
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _borderStyle As BorderStyles

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(ByVal value As BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class NavigatorButton
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Friend ReadOnly Boton As New Button With {.Size = New Size(24, 22), .Margin = New Padding(1), .TabStop = False, .FlatStyle = FlatStyle.Flat}

        Friend Sub New(ByVal tipo As NavigatorButtonType, ByVal rotulo As String)
            ButtonType = tipo
            Boton.Text = rotulo
            Boton.AccessibleName = tipo.ToString
        End Sub

        Public ReadOnly Property ButtonType As NavigatorButtonType

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Boton.Visible = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                Boton.Enabled = value
            End Set
        End Property

        ' Habilitado si lo está y la posición lo permite.
        Friend Sub Permitir(ByVal posible As Boolean)
            Boton.Enabled = _enabled AndAlso posible
        End Sub
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton(NavigatorButtonType.First, "|◄")
        Public ReadOnly Property PrevPage As New NavigatorButton(NavigatorButtonType.PrevPage, "◄◄")
        Public ReadOnly Property Prev As New NavigatorButton(NavigatorButtonType.Prev, "◄")
        Public ReadOnly Property [Next] As New NavigatorButton(NavigatorButtonType.Next, "►")
        Public ReadOnly Property NextPage As New NavigatorButton(NavigatorButtonType.NextPage, "►►")
        Public ReadOnly Property Last As New NavigatorButton(NavigatorButtonType.Last, "►|")
        Public ReadOnly Property Append As New NavigatorButton(NavigatorButtonType.Append, "+")
        Public ReadOnly Property Remove As New NavigatorButton(NavigatorButtonType.Remove, "−")
        Public ReadOnly Property Edit As New NavigatorButton(NavigatorButtonType.Edit, "✎")
        Public ReadOnly Property EndEdit As New NavigatorButton(NavigatorButtonType.EndEdit, "✓")
        Public ReadOnly Property CancelEdit As New NavigatorButton(NavigatorButtonType.CancelEdit, "✕")

        Friend ReadOnly Property Todos As NavigatorButton()
            Get
                Return {First, PrevPage, Prev, [Next], NextPage, Last, Append, Remove, Edit, EndEdit, CancelEdit}
            End Get
        End Property
    End Class

    Public Class NavigatorButtonClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal button As NavigatorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As NavigatorButton
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub NavigatorButtonClickEventHandler(ByVal sender As Object, ByVal e As NavigatorButtonClickEventArgs)

    ' Navegador de registros de un BindingSource: cada botón lanza ButtonClick y, si el formulario
    ' no lo marca Handled, mueve la posición, añade, quita, termina o cancela la edición.
    Public Class DataNavigator
        Inherits FlowLayoutPanel

        Private Const Pagina As Integer = 10
        Private ReadOnly _texto As New Label With {.AutoSize = True, .Margin = New Padding(4, 5, 4, 0)}
        Private _fuente As BindingSource
        Private _textLocation As NavigatorButtonsTextLocation = NavigatorButtonsTextLocation.Center
        Private _textStringFormat As String = "{0} / {1}"

        Public Sub New()
            WrapContents = False
            For Each b As NavigatorButton In Buttons.Todos
                Dim boton As NavigatorButton = b
                AddHandler b.Boton.Click, Sub(s, e) Pulsar(boton)
                Controls.Add(b.Boton)
            Next
            Controls.Add(_texto)
            Colocar()
            Actualizar()
        End Sub

        Public ReadOnly Property Buttons As New NavigatorButtons
        ''' <summary>
        ''' This stub stores DataMember but never reads it. In DevExpress, DataMember picks which
        ''' list inside DataSource the navigator moves through.
        ''' </summary>
        Public Property DataMember As String

        Public Event ButtonClick As NavigatorButtonClickEventHandler

        Public Property DataSource As Object
            Get
                Return _fuente
            End Get
            Set(ByVal value As Object)
                If _fuente IsNot Nothing Then
                    RemoveHandler _fuente.PositionChanged, AddressOf FuenteCambiada
                    RemoveHandler _fuente.ListChanged, AddressOf FuenteCambiada
                End If
                ' Any value that is not a BindingSource leaves this navigator with no source, so
                ' the count shows 0 and only the Edit, EndEdit, CancelEdit and Remove buttons
                ' depend on nothing else; DevExpress's DataNavigator also binds to other list
                ' sources, such as a DataTable or a DataView.
                _fuente = TryCast(value, BindingSource)
                If _fuente IsNot Nothing Then
                    AddHandler _fuente.PositionChanged, AddressOf FuenteCambiada
                    AddHandler _fuente.ListChanged, AddressOf FuenteCambiada
                End If
                Actualizar()
            End Set
        End Property

        Public Property TextLocation As NavigatorButtonsTextLocation
            Get
                Return _textLocation
            End Get
            Set(ByVal value As NavigatorButtonsTextLocation)
                _textLocation = value
                Colocar()
            End Set
        End Property

        Public Property TextStringFormat As String
            Get
                Return _textStringFormat
            End Get
            Set(ByVal value As String)
                _textStringFormat = value
                Actualizar()
            End Set
        End Property

        Private Sub Colocar()
            _texto.Visible = _textLocation <> NavigatorButtonsTextLocation.None
            Controls.SetChildIndex(_texto, If(_textLocation = NavigatorButtonsTextLocation.Center, 3, Controls.Count - 1))
        End Sub

        Private Sub FuenteCambiada(ByVal sender As Object, ByVal e As EventArgs)
            Actualizar()
        End Sub

        Private Sub Actualizar()
            Dim posicion As Integer = If(_fuente Is Nothing, -1, _fuente.Position)
            Dim cuenta As Integer = If(_fuente Is Nothing, 0, _fuente.Count)
            _texto.Text = String.Format(_textStringFormat, posicion + 1, cuenta)
            Buttons.First.Permitir(posicion > 0)
            Buttons.PrevPage.Permitir(posicion > 0)
            Buttons.Prev.Permitir(posicion > 0)
            Buttons.Next.Permitir(posicion < cuenta - 1)
            Buttons.NextPage.Permitir(posicion < cuenta - 1)
            Buttons.Last.Permitir(posicion < cuenta - 1)
            Buttons.Append.Permitir(_fuente IsNot Nothing)
            Buttons.Remove.Permitir(cuenta > 0)
            Buttons.Edit.Permitir(cuenta > 0)
            Buttons.EndEdit.Permitir(cuenta > 0)
            Buttons.CancelEdit.Permitir(cuenta > 0)
        End Sub

        Private Sub Pulsar(ByVal boton As NavigatorButton)
            Dim e As New NavigatorButtonClickEventArgs(boton)
            RaiseEvent ButtonClick(Me, e)
            If e.Handled OrElse _fuente Is Nothing Then Return
            Select Case boton.ButtonType
                Case NavigatorButtonType.First : _fuente.MoveFirst()
                Case NavigatorButtonType.PrevPage : _fuente.Position = Math.Max(0, _fuente.Position - Pagina)
                Case NavigatorButtonType.Prev : _fuente.MovePrevious()
                Case NavigatorButtonType.Next : _fuente.MoveNext()
                Case NavigatorButtonType.NextPage : _fuente.Position = Math.Min(_fuente.Count - 1, _fuente.Position + Pagina)
                Case NavigatorButtonType.Last : _fuente.MoveLast()
                Case NavigatorButtonType.Append : Anadir(_fuente)
                Case NavigatorButtonType.Remove : If _fuente.Count > 0 Then _fuente.RemoveCurrent()
                Case NavigatorButtonType.EndEdit : _fuente.EndEdit()
                Case NavigatorButtonType.CancelEdit : _fuente.CancelEdit()
            End Select
            Actualizar()
        End Sub
    End Class

End Namespace
