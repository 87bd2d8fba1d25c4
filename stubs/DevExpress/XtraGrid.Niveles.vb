' Stand-in for DevExpress WinForms (the detail levels of DevExpress.XtraGrid's GridControl), not the vendor's code: only what ElvaZa calls, on System.Windows.Forms.
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    ' Nivel de detalle (LevelTree): una segunda rejilla en la mitad baja del sitio de esta, con la vista plantilla
    ' del nivel, que muestra las filas hijas de la fila actual a través de la relación del nivel.
    Partial Public Class GridControl
        Private _detalle As GridControl
        Private _filaMaestra As DataRow
        Private _detalleConFoco As Boolean
        Private _visible As Boolean = True

        ' Se monta al crearse la rejilla, cuando el formulario ya está hecho.
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If _detalle IsNot Nothing OrElse Parent Is Nothing OrElse LevelTree.Nodes.Count = 0 Then Return
            Dim alto As Integer = Height \ 2
            _detalle = New GridControl With {.Name = Name & "Detalle", .Visible = _visible, .TabIndex = TabIndex}
            _detalle.SetBounds(Left, Bottom - alto, Width, alto)
            _detalle.Anchor = If((Anchor And AnchorStyles.Bottom) <> 0, Anchor And Not AnchorStyles.Top, Anchor)
            Height -= alto + 4
            _detalle.MainView = LevelTree.Nodes(0).LevelTemplate
            Parent.Controls.Add(_detalle)
            ' Al pasar al detalle, la fila maestra que se está escribiendo queda en su tabla, para que tenga hijas; al volver
            ' a la maestra, o al cambiar de fila maestra, queda en la suya la fila del detalle que se estaba escribiendo.
            AddHandler _detalle.Enter, Sub()
                                           _detalleConFoco = True
                                           _mainView.UpdateCurrentRow()
                                       End Sub
            AddHandler Enter, Sub()
                                  _detalleConFoco = False
                                  _detalle.MainView.UpdateCurrentRow()
                              End Sub
            AddHandler CurrentCellChanged, AddressOf FilaMaestraCambiada
            ' La fila que llega a la rejilla sin fila actual queda enfocada, y el detalle la sigue.
            Dim lista As ComponentModel.IBindingList = TryCast(DataSource, ComponentModel.IBindingList)
            If lista IsNot Nothing Then AddHandler lista.ListChanged, Sub() If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf EnfocarPrimera))
            FilaMaestraCambiada(Me, EventArgs.Empty)
        End Sub

        ' El detalle toma las filas hijas de la fila actual, por la relación del nivel.
        Private Sub FilaMaestraCambiada(ByVal sender As Object, ByVal e As EventArgs)
            Dim fila As DataRowView = If(CurrentRow Is Nothing, Nothing, TryCast(CurrentRow.DataBoundItem, DataRowView))
            If fila IsNot Nothing AndAlso fila.Row Is _filaMaestra Then Return
            _filaMaestra = If(fila Is Nothing, Nothing, fila.Row)
            _detalle.MainView.UpdateCurrentRow()
            _detalle.DataSource = If(fila Is Nothing, Nothing, New BindingSource(fila.CreateChildView(LevelTree.Nodes(0).RelationName), ""))
        End Sub

        Private Sub EnfocarPrimera()
            If CurrentCell Is Nothing AndAlso Rows.Count > 0 Then CurrentCell = Rows(0).Cells.Cast(Of DataGridViewCell).FirstOrDefault(Function(c) c.Visible)
        End Sub

        ' Cerrado el detalle, se vuelve a abrir sobre la fila actual: sus hijas se leen de nuevo por la relación.
        Friend Sub CerrarDetalle()
            If _detalle Is Nothing Then Return
            _filaMaestra = Nothing
            FilaMaestraCambiada(Me, EventArgs.Empty)
        End Sub

        ' La vista con el foco: la del detalle si es la última de las dos rejillas en que se entró.
        Private ReadOnly Property VistaConFoco As BaseView
            Get
                Return If(_detalleConFoco, _detalle.MainView, _mainView)
            End Get
        End Property

        ' El detalle se ve y se oculta con su rejilla.
        Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
            MyBase.SetVisibleCore(value)
            _visible = value
            If _detalle IsNot Nothing Then _detalle.Visible = value
        End Sub
    End Class

End Namespace
