' Stand-in for DevExpress WinForms (DevExpress.Utils, .Data, .LookAndFeel), not the vendor's code: only what ElvaZa calls, on System.Windows.Forms.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        Numeric
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum ToolTipType
        [Default]
        SuperTip
    End Enum

    Public Enum Trimming
        [Default]
        Word
    End Enum

    Public Enum WordWrap
        [Default]
        NoWrap
    End Enum

    ' Formato de presentación o edición: FormatString aplicado a los valores que lo admiten.
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        Public Function Formatear(ByVal valor As Object) As String
            If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
            If FormatString <> "" AndAlso TypeOf valor Is IFormattable Then Return CType(valor, IFormattable).ToString(FormatString, Nothing)
            Return valor.ToString
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Private ReadOnly _apariencia As AppearanceObject
        Private _hAlignment As HorzAlignment

        Friend Sub New(ByVal apariencia As AppearanceObject)
            _apariencia = apariencia
        End Sub

        ''' <summary>
        ''' Trimming and WordWrap are only stored and nothing here reads them, whereas in DevExpress
        ''' they change how the editor's text is wrapped and cut off.
        ''' </summary>
        Public Property Trimming As Trimming
        Public Property WordWrap As WordWrap

        Public Property HAlignment As HorzAlignment
            Get
                Return _hAlignment
            End Get
            Set(ByVal value As HorzAlignment)
                _hAlignment = value
                _apariencia.Aplicar()
            End Set
        End Property
    End Class

    ' Apariencia: lo que se fija se aplica al control dueño (si lo hay).
    Public Class AppearanceObject
        Private _backColor As Color
        Private _foreColor As Color
        Private _font As Font
        Friend Destino As Control

        Public Sub New()
            TextOptions = New TextOptions(Me)
        End Sub

        ''' <summary>
        ''' The Use flags are never consulted: Aplicar pushes every color and font that has been
        ''' set, whereas DevExpress draws an appearance setting only while its matching Use flag is
        ''' on.
        ''' </summary>
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions
        Public Property Image As Image

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(ByVal value As Color)
                _backColor = value
                Aplicar()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(ByVal value As Color)
                _foreColor = value
                Aplicar()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                Aplicar()
            End Set
        End Property

        Friend Sub Aplicar()
            If Destino Is Nothing Then Return
            If _font IsNot Nothing Then Destino.Font = _font
            If Not _foreColor.IsEmpty Then Destino.ForeColor = _foreColor
            If Not _backColor.IsEmpty Then
                ' Una caja de texto no admite fondo transparente: toma el del formulario.
                Destino.BackColor = If(_backColor.A < 255 AndAlso TypeOf Destino Is TextBoxBase, SystemColors.Control, _backColor)
            End If
            If TextOptions.HAlignment <> HorzAlignment.Default Then
                If TypeOf Destino Is TextBox Then
                    CType(Destino, TextBox).TextAlign = If(TextOptions.HAlignment = HorzAlignment.Far, HorizontalAlignment.Right, If(TextOptions.HAlignment = HorzAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
                ElseIf TypeOf Destino Is Label Then
                    CType(Destino, Label).TextAlign = If(TextOptions.HAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, If(TextOptions.HAlignment = HorzAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
                End If
            End If
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As Keys
    End Class

    ' Elementos de un SuperToolTip: su texto es lo que se muestra.
    Public Class ToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits ToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)

        Public Overrides Function ToString() As String
            ' A SuperToolTip is reduced here to plain text, one item per line with each separator
            ' as a dash rule, instead of the formatted title, body and separator layout that
            ' DevExpress draws.
            Return String.Join(ControlChars.NewLine, Items.Select(Function(i) If(TypeOf i Is ToolTipSeparatorItem, "――――――――", i.Text)))
        End Function
    End Class

    Public Class ToolTipControlInfo
        Public Sub New(ByVal objeto As Object, ByVal text As String, ByVal title As String)
            Me.Object = objeto
            Me.Text = text
            Me.Title = title
        End Sub

        Public ReadOnly Property [Object] As Object
        Public Property Text As String
        Public Property Title As String
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipType As ToolTipType
        Public Property ImmediateToolTip As Boolean
    End Class

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs

        Public Sub New(ByVal control As Control, ByVal posicion As Point)
            SelectedControl = control
            ControlMousePosition = posicion
        End Sub

        Public ReadOnly Property SelectedControl As Control
        Public ReadOnly Property ControlMousePosition As Point
        Public Property Info As ToolTipControlInfo
    End Class

    ' Controlador de ayudas: sobre un ToolTip de WinForms. Pregunta al formulario (GetActiveObjectInfo)
    ' qué mostrar según la posición del ratón en los controles que tiene asignados.
    Public Class ToolTipController
        Inherits Component

        Private ReadOnly _tip As New ToolTip
        Private ReadOnly _ultimo As New Dictionary(Of Control, Object)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Event GetActiveObjectInfo(ByVal sender As Object, ByVal e As ToolTipControllerGetActiveObjectInfoEventArgs)

        ''' <summary>
        ''' AllowHtmlText, Rounded and ToolTipType are only stored here; the tip shown is a plain
        ''' WinForms ToolTip, without the HTML formatting or rounded shape that DevExpress would
        ''' give.
        ''' </summary>
        Public Property AllowHtmlText As Boolean
        Public Property Rounded As Boolean
        Public Property ToolTipType As ToolTipType

        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(ByVal value As Integer)
                _tip.AutoPopDelay = Math.Min(value, 32767)
            End Set
        End Property

        ' Texto fijo de un editor (su ToolTip/ToolTipTitle).
        Friend Sub FijarTexto(ByVal control As Control, ByVal texto As String, ByVal titulo As String)
            If titulo <> "" Then _tip.ToolTipTitle = titulo
            _tip.SetToolTip(control, texto)
        End Sub

        ' Control cuyo contenido decide el formulario en GetActiveObjectInfo.
        Friend Sub Registrar(ByVal control As Control)
            AddHandler control.MouseMove, AddressOf RatonMovido
            AddHandler control.MouseLeave, Sub(s, e)
                                               _ultimo.Remove(CType(s, Control))
                                               _tip.Hide(CType(s, Control))
                                           End Sub
        End Sub

        Private Sub RatonMovido(ByVal sender As Object, ByVal e As MouseEventArgs)
            Dim control As Control = CType(sender, Control)
            Dim args As New ToolTipControllerGetActiveObjectInfoEventArgs(control, e.Location)
            RaiseEvent GetActiveObjectInfo(Me, args)
            ' Sólo cambia la ayuda cuando el formulario da otra (otra celda, otra fila); sin ninguna, queda la fija del control.
            Dim clave As Object = If(args.Info Is Nothing, Nothing, args.Info.Object)
            Dim anterior As Object = Nothing
            _ultimo.TryGetValue(control, anterior)
            If Equals(anterior, clave) Then Return
            _ultimo(control) = clave
            If args.Info Is Nothing Then
                _tip.Hide(control)
            Else
                ' Only Text or the SuperTip is shown; Title, ToolTipType and ImmediateToolTip from
                ' the info go unused in this stub, though DevExpress shows Title as the tip's
                ' heading.
                Dim texto As String = If(args.Info.SuperTip IsNot Nothing, args.Info.SuperTip.ToString, args.Info.Text)
                If texto <> "" Then _tip.Show(texto, control, e.X + 12, e.Y + 16, _tip.AutoPopDelay) Else _tip.Hide(control)
            End If
        End Sub

        Friend Shared ReadOnly Property PorDefecto As New ToolTipController
    End Class

    ' Ventana de espera con un texto que se puede cambiar mientras dura el proceso.
    Public Class WaitDialogForm
        Inherits Form

        Private ReadOnly _etiqueta As New Label

        Public Sub New(ByVal caption As String, ByVal title As String, ByVal size As Size)
            Text = title
            Me.ClientSize = size
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            StartPosition = FormStartPosition.CenterScreen
            ControlBox = False
            TopMost = True
            ShowInTaskbar = False
            _etiqueta.Dock = DockStyle.Fill
            _etiqueta.TextAlign = ContentAlignment.MiddleCenter
            Controls.Add(_etiqueta)
            Me.Caption = caption
        End Sub

        Public Property Caption As String
            Get
                Return _etiqueta.Text
            End Get
            Set(ByVal value As String)
                _etiqueta.Text = value
                If Visible Then Refresh()
            End Set
        End Property

        Public Shadows Sub Show()
            MyBase.Show()
            Refresh()
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Controls

    Public Enum ExpandButtonMode
        Normal
        Inverted
    End Enum

End Namespace

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum SummaryItemType
        None
        Sum
    End Enum

End Namespace

Namespace DevExpress.LookAndFeel

    ' Apariencia común de la aplicación: guarda el nombre de piel elegido.
    Public Class UserLookAndFeel
        ''' <summary>
        ''' SkinName is only remembered and nothing repaints, unlike DevExpress, where setting a
        ''' skin name restyles every control that uses the default look and feel.
        ''' </summary>
        Public Property SkinName As String = ""
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return Actual
            End Get
        End Property

        Friend Shared ReadOnly Property Actual As New UserLookAndFeel
    End Class

End Namespace
