' Stand-in for DevExpress WinForms (DevExpress.XtraEditors.Controls, .Mask), not the vendor's code: only what ElvaZa calls, on System.Windows.Forms.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Ellipsis
        Combo
        Delete
        Glyph
        Plus
        Up
    End Enum

    Public Enum ExceptionMode
        DisplayError
        Ignore
        NoAction
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        ''' <summary>
        ''' Only kind, caption, width, enabled, visible, image, toolTip and tag are kept; isLeft,
        ''' imageLocation, shortcut, appearance and superTip are dropped, which DevExpress uses to
        ''' place, style and trigger the button.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageLocation As ImageLocation, ByVal image As Image, ByVal shortcut As KeyShortcut, ByVal appearance As AppearanceObject, ByVal toolTip As String, ByVal tag As Object, ByVal superTip As SuperToolTip)
            Me.Kind = kind
            Me.Caption = caption
            Me.Width = width
            Me.Enabled = enabled
            Me.Visible = visible
            Me.Image = image
            Me.ToolTip = toolTip
            Me.Tag = tag
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Image As Image
        Public Property ToolTip As String = ""
        Public Property Tag As Object

        ' Lo que se pinta en el botón: su texto, o un signo según la clase de botón.
        Friend ReadOnly Property Rotulo As String
            Get
                If Caption <> "" Then Return Caption
                Select Case Kind
                    Case ButtonPredefines.Combo : Return "▼"
                    Case ButtonPredefines.Delete : Return "✕"
                    Case ButtonPredefines.Plus : Return "+"
                    Case ButtonPredefines.Up : Return "▲"
                    Case Else : Return "…"
                End Select
            End Get
        End Property
    End Class

    ' Colección que avisa de sus cambios al editor que la muestra.
    Public Class ColeccionAvisada(Of T)
        Inherits Collection(Of T)

        Friend Event Cambiada As EventHandler

        Public Sub AddRange(ByVal elementos As IEnumerable(Of T))
            For Each e As T In elementos
                Items.Add(e)
            Next
            RaiseEvent Cambiada(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            RaiseEvent Cambiada(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Cambiada(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item)
            RaiseEvent Cambiada(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Cambiada(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits ColeccionAvisada(Of EditorButton)
    End Class

    Public Class ComboBoxItemCollection
        Inherits ColeccionAvisada(Of Object)
    End Class

    Public Class RadioGroupItemCollection
        Inherits ColeccionAvisada(Of RadioGroupItem)
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits ColeccionAvisada(Of LookUpColumnInfo)
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

    Public Class OpenLinkEventArgs
        Inherits EventArgs

        Public Sub New(ByVal editValue As Object)
            Me.EditValue = editValue
        End Sub

        Public Property EditValue As Object
        Public Property Handled As Boolean
    End Class

    Public Class ListBoxItem
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object

        Public Overrides Function ToString() As String
            Return If(Value Is Nothing, "", Value.ToString)
        End Function
    End Class

    Public Class CheckedListBoxItem
        Inherits ListBoxItem

        Public Sub New(ByVal value As Object)
            MyBase.New(value)
        End Sub

        Public Property CheckState As CheckState
    End Class

    Public Class LookUpColumnInfo
        ''' <summary>
        ''' formatType, formatString and alignment are dropped here, whereas DevExpress keeps them
        ''' to format and align that column's values.
        ''' </summary>
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As HorzAlignment)
            Me.FieldName = fieldName
            Me.Caption = caption
            Me.Width = width
            Me.Visible = visible
        End Sub

        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer
        Public Property Visible As Boolean
    End Class

    Public Class RadioGroupItem
        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        Numeric
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType
        Public Property ShowPlaceHolders As Boolean = True
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

End Namespace
