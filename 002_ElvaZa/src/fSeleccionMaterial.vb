''' <summary>
''' A dialog for spreading a fixed quantity of one article across warehouse stock rows, as either an
''' incoming or an outgoing movement. The constructor stores the article, quantity and movement type
''' and sets up EstadoAlmacenDS1 before Load fills it and filters the binding source down to that
''' article. Each grid edit is committed, and the pending amount is recomputed as the quantity minus
''' the sum of the TempSeleccionado column. Accept closes with OK only when that sum matches the
''' quantity exactly and exposes the chosen movements through MaterialSeleccionado, while Cancel
''' sets an empty list.
''' </summary>
Public Class fSeleccionMaterial
    ' *************************************************************************
    ' PreCondiciones Generales:
    ' Lanza las excepciones del Try Catch General.
    ' *************************************************************************
    Private _IDArticulo As Integer
    ''' <summary>
    ''' Total quantity the user must distribute; acceptance requires the selected sum to equal it
    ''' exactly.
    ''' </summary>
    Private _Cantidad As Decimal
    Private _Tipo As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento
    ''' <summary>
    ''' Stays Nothing until Accept or Cancel assigns it, so closing the window any other way leaves
    ''' Nothing for the caller.
    ''' </summary>
    Private _MaterialSeleccionado As ArrayList
    Private _MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS

    ''' <summary>
    ''' The dataset's movement type and optional warehouse are set here, before Load calls Cargar,
    ''' so the load sees them.
    ''' </summary>
    Public Sub New(ByVal MovimientosRealizados As EnlaceDatos.MovimientosAlmacenDS, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Tipo As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento, Optional ByVal IDAlmacen As Integer = -1)
        InitializeComponent()
        _IDArticulo = IDArticulo
        _Cantidad = Cantidad
        _Tipo = Tipo
        ' -1 means no warehouse was given, and the dataset keeps its own IDAlmacen.
        If IDAlmacen <> -1 Then EstadoAlmacenDS1.IDAlmacen = IDAlmacen
        EstadoAlmacenDS1.EntradaSalida = Tipo
        _MovimientosRealizados = MovimientosRealizados
    End Sub


    Private Sub fSeleccionMaterial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' *************************************************************************
        ' PreCondiciones:
        ' Lanza las excepciones del Try Catch General
        ' *************************************************************************
        Try
            txtCodigo.Text = EnlaceDatos.ArticulosDS.DameCodigo(_IDArticulo)
            txtDescripcion.Text = EnlaceDatos.ArticulosDS.DameDescripcion(_IDArticulo)
            ' Pending starts equal to the full quantity because nothing has been assigned yet.
            txtCantidad.Text = _Cantidad
            txtPendiente.Text = _Cantidad
            CargaNombreUbicaciones()
            Select Case _Tipo
                Case EnlaceDatos.EstadoAlmacenDS.TipoMovimiento.EntradaMaterial
                    Text = "Entrada de Material del Artículo: " & txtDescripcion.Text
                    colTempSeleccionado.Caption = "Entrada"
                    ' Only incoming movements may add new stock lines; outgoing ones must draw
                    ' from rows that already exist.
                    btnAñadirLinea.Visible = True
                Case EnlaceDatos.EstadoAlmacenDS.TipoMovimiento.SalidaMaterial
                    Text = "Salida de Material del Artículo: " & txtDescripcion.Text
                    colTempSeleccionado.Caption = "Salida"
                    btnAñadirLinea.Visible = False
            End Select
            ' When earlier movements are passed in, they are handed to Cargar along with the
            ' article.
            If Not IsNothing(_MovimientosRealizados) Then
                EstadoAlmacenDS1.Cargar(_IDArticulo, _MovimientosRealizados)
            Else
                EstadoAlmacenDS1.Cargar(_IDArticulo)
            End If
            ' Keeps only the article's rows visible, e.g. the filter "ArticuloID=15" for article
            ' 15.
            bsEstadoAlmacen.Filter = "ArticuloID=" & _IDArticulo
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub
    ReadOnly Property MaterialSeleccionado() As ArrayList
        Get
            Return _MaterialSeleccionado
        End Get
    End Property
    Private Sub gvAlmacen_CustomDrawCell(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvAlmacen.CustomDrawCell
        Try
            ' Skips handles that have no DataRow, and cases where the list is empty, before
            ' reading cell values.
            If bsEstadoAlmacen.Count > 0 AndAlso Not IsNothing(gvAlmacen.GetDataRow(e.RowHandle)) Then
                Select Case e.Column.Name
                    Case colTempSeleccionado.Name
                        ' Cells with a positive selected amount are shaded light blue; zero or
                        ' negative values are left unpainted.
                        If gvAlmacen.GetDataRow(e.RowHandle).Item(EstadoAlmacenDS1.Estado_Almacen.TempSeleccionadoColumn.ColumnName) > 0 Then
                            e.Graphics.FillRectangle(Brushes.LightBlue, e.Bounds)
                        End If
                End Select
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub gvAlmacen_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvAlmacen.CellValueChanged
        Try
            ' Commits the editor and current row first, so the sum includes the value just
            ' entered. With a quantity of 10 and rows holding 4 and 3, pending shows 3.
            TerminarEdicion()
            txtPendiente.Text = _Cantidad - EstadoAlmacenDS1.DameSumaTempSeleccionado()
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            TerminarEdicion()
            ' Equality is strict: with a quantity of 10, a sum of 9.5 or 11 both keep the dialog
            ' open with the same message.
            If EstadoAlmacenDS1.DameSumaTempSeleccionado() = _Cantidad Then
                ' The result list is built from the dataset's temporary selections only after the
                ' totals match.
                _MaterialSeleccionado = EstadoAlmacenDS1.DameMovimientosMaterial()
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MsgBox("Falta material por distribuir.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

    ''' <summary>
    ''' Raised by the dataset when a negative selection amount is entered; this form only informs
    ''' the user.
    ''' </summary>
    Private Sub EstadoAlmacenDS1_onErrorTempSeleccionadoNegativo() Handles EstadoAlmacenDS1.onErrorTempSeleccionadoNegativo
        Try
            MsgBox("La cantidad introducida es negativa.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try

    End Sub

    Private Sub btnAñadirLinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAñadirLinea.Click
        ' *************************************************************************
        ' PreCondiciones:
        ' Lanza las excepciones del Try Catch General
        ' *************************************************************************
        Try
            ' Adds a row for the article. Its state is Added or Detached, so focusing it unlocks
            ' the location, lot and expiry columns.
            EstadoAlmacenDS1.Nuevo(_IDArticulo)
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub gvAlmacen_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvAlmacen.FocusedRowChanged
        Try
            If bsEstadoAlmacen.Count > 0 AndAlso Not IsNothing(gvAlmacen.GetDataRow(e.FocusedRowHandle)) Then
                ' Rows loaded from the store are locked; only rows created in this dialog (Added
                ' or Detached) can have location, lot and expiry edited.
                If gvAlmacen.GetDataRow(e.FocusedRowHandle).RowState <> DataRowState.Added And Not gvAlmacen.GetDataRow(e.FocusedRowHandle).RowState = DataRowState.Detached Then
                    ColumnasNoModificables()
                Else
                    ColumnasModificables()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub
    ''' <summary>
    ''' Locks the four location columns plus lot and expiry; other columns keep their own settings.
    ''' </summary>
    Private Sub ColumnasNoModificables()
        Try
            colUbicacion1.OptionsColumn.ReadOnly = True
            colUbicacion2.OptionsColumn.ReadOnly = True
            colUbicacion3.OptionsColumn.ReadOnly = True
            colUbicacion4.OptionsColumn.ReadOnly = True
            colLote.OptionsColumn.ReadOnly = True
            colCaducidad.OptionsColumn.ReadOnly = True
        Catch ex As Exception
            ' Rethrown so the calling event handler's catch shows the message.
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Unlocks the same six columns that ColumnasNoModificables locks.
    ''' </summary>
    Private Sub ColumnasModificables()
        Try
            colUbicacion1.OptionsColumn.ReadOnly = False
            colUbicacion2.OptionsColumn.ReadOnly = False
            colUbicacion3.OptionsColumn.ReadOnly = False
            colUbicacion4.OptionsColumn.ReadOnly = False
            colLote.OptionsColumn.ReadOnly = False
            colCaducidad.OptionsColumn.ReadOnly = False
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        ' *************************************************************************
        ' PreCondiciones:
        ' Lanza las excepciones del Try Catch General
        ' *************************************************************************
        Try
            ' Cancel returns an empty list rather than Nothing, so the caller can iterate it
            ' without a null check.
            _MaterialSeleccionado = New ArrayList
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub
    ''' <summary>
    ''' Closes the active cell editor and pushes the focused row into the data source, so dataset
    ''' sums read current values.
    ''' </summary>
    Private Sub TerminarEdicion()
        ' *************************************************************************
        ' PreCondiciones:
        ' Lanza las excepciones del Try Catch General
        ' *************************************************************************
        Try
            Dim Vista As DevExpress.XtraGrid.Views.Grid.GridView
            ' Uses the grid's focused view, which is assumed to be a GridView.
            Vista = dgAlmacen.FocusedView
            Vista.CloseEditor()
            Vista.UpdateCurrentRow()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub btnSeleccionAutomatica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeleccionAutomatica.Click
        ' *************************************************************************
        ' PreCondiciones:
        ' Lanza las excepciones del Try Catch General
        ' *************************************************************************
        Try
            ' Only the first sorted column decides the order, e.g. a grid sorted descending by
            ' Lote passes "Lote DESC".
            If gvAlmacen.SortedColumns.Count > 0 Then
                ' Seleccionamos iniciando por la columna por la que esta ordenada la lista
                Select Case gvAlmacen.SortedColumns.Item(0).SortOrder
                    Case DevExpress.Data.ColumnSortOrder.Ascending
                        EstadoAlmacenDS1.SeleccionaAutomaticamente(_IDArticulo, _Cantidad, gvAlmacen.SortedColumns.Item(0).FieldName & " ASC")
                    Case DevExpress.Data.ColumnSortOrder.Descending
                        EstadoAlmacenDS1.SeleccionaAutomaticamente(_IDArticulo, _Cantidad, gvAlmacen.SortedColumns.Item(0).FieldName & " DESC")
                End Select
            Else
                ' No hay ordenación solo seleccionamos.
                EstadoAlmacenDS1.SeleccionaAutomaticamente(_IDArticulo, _Cantidad, String.Empty)
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Text)
        End Try
    End Sub
    ''' <summary>
    ''' Location column captions come from shared configuration rather than fixed designer text.
    ''' </summary>
    Private Sub CargaNombreUbicaciones()
        ' *************************************************************************
        ' PreCondiciones:
        ' Lanza las excepciones del Try Catch General
        ' *************************************************************************
        Try
            colUbicacion1.Caption = EnlaceDatos.Comun.DameUbicacion1()
            colUbicacion2.Caption = EnlaceDatos.Comun.DameUbicacion2()
            colUbicacion3.Caption = EnlaceDatos.Comun.DameUbicacion3()
            colUbicacion4.Caption = EnlaceDatos.Comun.DameUbicacion4()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
