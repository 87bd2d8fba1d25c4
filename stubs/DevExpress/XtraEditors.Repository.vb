' Stand-in for DevExpress WinForms (DevExpress.XtraEditors.Repository, .DXErrorProvider), not the vendor's code: only what ElvaZa calls, on System.Windows.Forms.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    ' Propiedades de un editor (su Properties) o editor de una columna de rejilla.
    ' Cambiado avisa al editor dueño para que aplique lo que se ha fijado.
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private _readOnly As Boolean
        Private _borderStyle As BorderStyles
        Private _autoHeight As Boolean = True

        Friend Event Cambiado As EventHandler

        Public Property Name As String = ""
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(ByVal value As Boolean)
                _readOnly = value
                Avisar()
            End Set
        End Property

        Public Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(ByVal value As BorderStyles)
                _borderStyle = value
                Avisar()
            End Set
        End Property

        Public Property AutoHeight As Boolean
            Get
                Return _autoHeight
            End Get
            Set(ByVal value As Boolean)
                _autoHeight = value
                Avisar()
            End Set
        End Property

        Protected Sub Avisar()
            RaiseEvent Cambiado(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' BeginInit does nothing here, so each property set during initialization still raises
        ''' Cambiado at once and EndInit raises it once more; DevExpress instead holds back updates
        ''' between BeginInit and EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Avisar()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _maxLength As Integer
        Private _passwordChar As Char

        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(ByVal value As Integer)
                _maxLength = value
                Avisar()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(ByVal value As Char)
                _passwordChar = value
                Avisar()
            End Set
        End Property

        ' Texto que muestra el editor para un valor.
        Friend Overridable Function TextoDe(ByVal valor As Object) As String
            If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
            ' A numeric EditMask wins over DisplayFormat whatever UseMaskAsDisplayFormat says; in
            ' DevExpress the mask formats the shown text only when that flag is on, and otherwise
            ' DisplayFormat is used while the editor is not focused.
            If Mask.MaskType = MaskType.Numeric AndAlso Mask.EditMask <> "" AndAlso TypeOf valor Is IFormattable Then Return CType(valor, IFormattable).ToString(Mask.EditMask, Nothing)
            If DisplayFormat.FormatString <> "" Then Return DisplayFormat.Formatear(valor)
            Return valor.ToString
        End Function

        ' Valor que resulta del texto escrito; con máscara numérica, un número (o el valor anterior si no lo es).
        Friend Overridable Function ValorDe(ByVal texto As String, ByVal anterior As Object) As Object
            If Mask.MaskType <> MaskType.Numeric Then Return texto
            If texto.Trim = "" Then Return DBNull.Value
            Dim numero As Decimal
            If Decimal.TryParse(texto, Globalization.NumberStyles.Number, Nothing, numero) Then Return numero
            Return anterior
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private _textEditStyle As TextEditStyles

        Public Sub New()
            AddHandler Buttons.Cambiada, Sub() Avisar()
        End Sub

        Public ReadOnly Property Buttons As New EditorButtonCollection

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(ByVal value As TextEditStyles)
                _textEditStyle = value
                Avisar()
            End Set
        End Property

        Friend Sub RaiseButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemButtonEdit

        Friend Overrides Function TextoDe(ByVal valor As Object) As String
            If TypeOf valor Is Date Then Return CDate(valor).ToShortDateString
            Return MyBase.TextoDe(valor)
        End Function

        Friend Overrides Function ValorDe(ByVal texto As String, ByVal anterior As Object) As Object
            If texto.Trim = "" Then Return If(AllowNullInput = DefaultBoolean.False, anterior, Nothing)
            Dim fecha As Date
            If Date.TryParse(texto, fecha) Then Return fecha
            Return anterior
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Private _scrollBars As ScrollBars = ScrollBars.Vertical

        Public Property ScrollBars As ScrollBars
            Get
                Return _scrollBars
            End Get
            Set(ByVal value As ScrollBars)
                _scrollBars = value
                Avisar()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemButtonEdit

        Public Property PopupFormSize As Size = New Size(250, 150)
        Public Property ShowIcon As Boolean
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemTextEdit
    End Class

    ' Lista de consulta: DataSource con DisplayMember (lo que se ve) y ValueMember (lo que se guarda).
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property NullText As String = ""
        Public Property PopupWidth As Integer

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                Dim Anterior As IBindingList = ListaAvisada()
                If Anterior IsNot Nothing Then RemoveHandler Anterior.ListChanged, AddressOf ListaCambiada
                _dataSource = value
                ' Las filas que lleguen después (Fill de la tabla) vuelven a cargar el editor.
                Dim Nueva As IBindingList = ListaAvisada()
                If Nueva IsNot Nothing Then AddHandler Nueva.ListChanged, AddressOf ListaCambiada
                Avisar()
            End Set
        End Property

        ' Un BindingSource avisa él mismo, también cuando su DataSource/DataMember llegan después que él.
        Private Function ListaAvisada() As IBindingList
            Return If(TryCast(_dataSource, IBindingList), TryCast(Lista(), IBindingList))
        End Function

        Private Sub ListaCambiada(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            Avisar()
        End Sub

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(ByVal value As String)
                _displayMember = value
                Avisar()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(ByVal value As String)
                _valueMember = value
                Avisar()
            End Set
        End Property

        ' Las filas de la lista tal como están ahora (con el filtro y orden de su BindingSource).
        Friend Function Lista() As IList
            If _dataSource Is Nothing Then Return New ArrayList
            If TypeOf _dataSource Is BindingSource Then Return CType(_dataSource, BindingSource).List
            If TypeOf _dataSource Is IListSource Then Return CType(_dataSource, IListSource).GetList()
            Return TryCast(_dataSource, IList)
        End Function

        Friend Shared Function Campo(ByVal fila As Object, ByVal nombre As String) As Object
            If nombre = "" Then Return fila
            Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(fila).Find(nombre, True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(fila))
        End Function

        Friend Function Valor(ByVal fila As Object) As Object
            Return Campo(fila, ValueMember)
        End Function

        Friend Function Texto(ByVal fila As Object) As String
            Dim v As Object = Campo(fila, DisplayMember)
            Return If(v Is Nothing OrElse IsDBNull(v), "", v.ToString)
        End Function

        ' Texto a la vista para un valor guardado; NullText si no hay valor.
        Friend Overrides Function TextoDe(ByVal valor As Object) As String
            If valor Is Nothing OrElse IsDBNull(valor) Then Return NullText
            For Each fila As Object In Lista()
                If Iguales(Valor(fila), valor) Then Return Texto(fila)
            Next
            Return ""
        End Function

        Friend Shared Function Iguales(ByVal a As Object, ByVal b As Object) As Boolean
            If Equals(a, b) Then Return True
            If a Is Nothing OrElse b Is Nothing OrElse IsDBNull(a) OrElse IsDBNull(b) Then Return False
            Return a.ToString = b.ToString
        End Function
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Public Sub New()
            AddHandler Items.Cambiada, Sub() Avisar()
        End Sub

        Public ReadOnly Property Items As New ComboBoxItemCollection
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits ColeccionAvisada(Of CheckedListBoxItem)

        Public Overloads Sub Add(ByVal value As Object)
            Add(New CheckedListBoxItem(value))
        End Sub
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property Items As New CheckedListBoxItemCollection
        Public Property PopupFormMinSize As Size
        Public Property SelectAllItemCaption As String = ""
        Public Property SeparatorChar As Char = ","c
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""
        Private _glyphAlignment As HorzAlignment

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Avisar()
            End Set
        End Property

        Public Property GlyphAlignment As HorzAlignment
            Get
                Return _glyphAlignment
            End Get
            Set(ByVal value As HorzAlignment)
                _glyphAlignment = value
                Avisar()
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public Sub New()
            AddHandler Items.Cambiada, Sub() Avisar()
        End Sub

        Public ReadOnly Property Items As New RadioGroupItemCollection
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private _sizeMode As PictureSizeMode

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(ByVal value As PictureSizeMode)
                _sizeMode = value
                Avisar()
            End Set
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Private _minimum As Integer
        Private _maximum As Integer = 100

        Public Property Minimum As Integer
            Get
                Return _minimum
            End Get
            Set(ByVal value As Integer)
                _minimum = value
                Avisar()
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return _maximum
            End Get
            Set(ByVal value As Integer)
                _maximum = value
                Avisar()
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    Public Enum ErrorType
        [Default]
        Warning
    End Enum

    ' Sobre el ErrorProvider de WinForms, recordando qué controles tienen error y de qué tipo.
    Public Class DXErrorProvider
        Inherits ErrorProvider
        Implements ISupportInitialize

        Private ReadOnly _errores As New Dictionary(Of Control, ErrorType)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Public Shadows Sub SetError(ByVal control As Control, ByVal texto As String)
            SetError(control, texto, ErrorType.Default)
        End Sub

        ''' <summary>
        ''' Every ErrorType shows the same standard ErrorProvider icon and the type is only
        ''' remembered for HasErrorsOfType, whereas DevExpress shows a distinct warning icon for
        ''' ErrorType.Warning.
        ''' </summary>
        Public Shadows Sub SetError(ByVal control As Control, ByVal texto As String, ByVal tipo As ErrorType)
            MyBase.SetError(control, texto)
            If String.IsNullOrEmpty(texto) Then _errores.Remove(control) Else _errores(control) = tipo
        End Sub

        Public ReadOnly Property HasErrors As Boolean
            Get
                Return _errores.Count > 0
            End Get
        End Property

        Public Function HasErrorsOfType(ByVal tipo As ErrorType) As Boolean
            Return _errores.ContainsValue(tipo)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
