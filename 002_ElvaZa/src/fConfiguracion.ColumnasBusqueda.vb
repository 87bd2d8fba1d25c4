Partial Public Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Búsquedas "

    ''' <summary>
    ''' The three search lists by their buttons' names: articles 1, customers 2, suppliers 3
    ''' (TipoParametrizableID of Columnas_Mantenimiento).
    ''' </summary>
    Private Function DameTipoBusqueda(ByVal Boton As Object) As Integer
        ' CType throws an InvalidCastException when the sender is not a Control. The prefixes are
        ' tested in order, articles then customers. Any other name, not only a btnProveedores one,
        ' falls through to 3. For example, btnClientesUp gives 2 and btnProveedoresDown gives 3.
        If CType(Boton, Control).Name.StartsWith("btnArticulos") Then Return 1
        If CType(Boton, Control).Name.StartsWith("btnClientes") Then Return 2
        Return 3
    End Function

    ''' <summary>
    ''' The array is indexed with IDTipo - 1, so 1 gives bsColumnasArticulos, 2 gives
    ''' bsColumnasClientes and 3 gives bsColumnasProveedores. Any other number throws
    ''' IndexOutOfRangeException. The array order must stay in step with the numbers returned by
    ''' DameTipoBusqueda.
    ''' </summary>
    Private Function DameColumnasBusqueda(ByVal IDTipo As Integer) As BindingSource
        Return New BindingSource() {bsColumnasArticulos, bsColumnasClientes, bsColumnasProveedores}(IDTipo - 1)
    End Function

    ''' <summary>
    ''' Adds at the end of the list a column chosen among those the search can still show. Like the
    ''' other list changes, it is saved with Grabar.
    ''' </summary>
    Private Sub btnBusquedaAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulosAñadir.Click, btnClientesAñadir.Click, btnProveedoresAñadir.Click
        Try
            ' Type 1, 2 or 3 is derived from the sender's name, so one handler serves the three
            ' search lists.
            Dim IDTipo As Integer = DameTipoBusqueda(sender)
            Dim Columna As String = EligeColumna(IDTipo)
            ' EligeColumna returns String.Empty when the dialog is closed without OK or with no
            ' selection. In that case nothing is added and the current position is unchanged.
            If Columna <> String.Empty Then
                ' Nuevo adds the row to ColumnasMantenimientoDS1. Its result is then looked up as
                ' IDColumnaMantenimiento in the matching binding source, and Position is set to
                ' the index found, so the new row becomes the focused one.
                DameColumnasBusqueda(IDTipo).Position = DameColumnasBusqueda(IDTipo).Find("IDColumnaMantenimiento", ColumnasMantenimientoDS1.Nuevo(IDTipo, Columna))
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the columns not yet in the search (CreaColumnasRestantes) and returns the one chosen,
    ''' or an empty string.
    ''' </summary>
    Private Function EligeColumna(ByVal IDTipo As Integer) As String
        Try
            ' This is a separate dataset instance that holds only the columns not yet in the
            ' search. The form's own ColumnasMantenimientoDS1 is only read here, through
            ' DameColumnasActuales.
            Dim Restantes As New ColumnasMantenimientoDS
            Restantes.CreaColumnasRestantes(IDTipo, ColumnasMantenimientoDS1.DameColumnasActuales(IDTipo))
            ' The picker is built in code. A list docked to fill shows TempCaption and returns
            ' Columna, and an OK button is docked at the bottom.
            Dim f As New DevExpress.XtraEditors.XtraForm
            Dim lstColumnas As New ListBox
            Dim btnAceptar As New DevExpress.XtraEditors.SimpleButton
            f.Text = Me.Text
            f.StartPosition = FormStartPosition.CenterParent
            lstColumnas.Name = "lstColumnas"
            lstColumnas.Dock = DockStyle.Fill
            lstColumnas.DisplayMember = "TempCaption"
            lstColumnas.ValueMember = "Columna"
            lstColumnas.DataSource = Restantes.Columnas_Mantenimiento
            btnAceptar.Name = "btnAceptar"
            btnAceptar.Text = "Aceptar"
            btnAceptar.Dock = DockStyle.Bottom
            ' The button's DialogResult closes the dialog with OK when clicked. AcceptButton does
            ' the same when Enter is pressed.
            btnAceptar.DialogResult = Windows.Forms.DialogResult.OK
            f.Controls.Add(lstColumnas)
            f.Controls.Add(btnAceptar)
            f.AcceptButton = btnAceptar
            ' Both conditions are needed. Closing the window any other way does not return OK, and
            ' an empty list leaves SelectedValue as Nothing, so either case gives String.Empty.
            If f.ShowDialog(Me) = Windows.Forms.DialogResult.OK AndAlso Not IsNothing(lstColumnas.SelectedValue) Then Return CStr(lstColumnas.SelectedValue)
            Return String.Empty
        Catch ex As Exception
            ' The exception goes up to btnBusquedaAñadir_Click, which shows it through
            ' Comun.MsgBox.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Removes the focused column and renumbers the rest.
    ''' </summary>
    Private Sub btnBusquedaEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulosEliminar.Click, btnClientesEliminar.Click, btnProveedoresEliminar.Click
        Try
            Dim IDTipo As Integer = DameTipoBusqueda(sender)
            ' This guard is needed because RemoveCurrent throws on an empty list.
            If DameColumnasBusqueda(IDTipo).Count > 0 Then
                DameColumnasBusqueda(IDTipo).RemoveCurrent()
                ' Renumbering runs on the dataset only after the row has left the binding source,
                ' so the removed row takes no part in it.
                ColumnasMantenimientoDS1.ReordenaColumnas(IDTipo)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnBusquedaUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulosUp.Click, btnClientesUp.Click, btnProveedoresUp.Click
        Try
            ' True selects ColumnaUp in MueveColumna.
            MueveColumna(DameTipoBusqueda(sender), True)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnBusquedaDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArticulosDown.Click, btnClientesDown.Click, btnProveedoresDown.Click
        Try
            ' False selects ColumnaDown in MueveColumna.
            MueveColumna(DameTipoBusqueda(sender), False)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the focused column with the one before or after it; the focus follows the column.
    ''' </summary>
    Private Sub MueveColumna(ByVal IDTipo As Integer, ByVal Subir As Boolean)
        Try
            Dim bs As BindingSource = DameColumnasBusqueda(IDTipo)
            ' With no rows, Current would be Nothing and the DataRowView cast below would fail.
            If bs.Count = 0 Then Exit Sub
            ' The ID is read before the move because afterwards the row at the current index may
            ' be a different one.
            Dim ID As Integer = CInt(CType(bs.Current, DataRowView)("IDColumnaMantenimiento"))
            If Subir Then ColumnasMantenimientoDS1.ColumnaUp(IDTipo, ID) Else ColumnasMantenimientoDS1.ColumnaDown(IDTipo, ID)
            ' The row is located again by its ID. Keeping the old Position would focus whichever
            ' row now occupies the old index.
            bs.Position = bs.Find("IDColumnaMantenimiento", ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region " Parametrizables "

    ''' <summary>
    ''' A custom field can only be active while it has a caption: emptying the caption unticks and
    ''' locks its Activo box (chkArticulo1 for txtArticulo1, chkClientes1 for txtCliente1...).
    ''' </summary>
    Private Sub txtParametrizable_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtArticulo1.TextChanged, txtArticulo2.TextChanged, txtArticulo3.TextChanged, txtArticulo4.TextChanged, txtArticulo5.TextChanged, _
        txtArticulo6.TextChanged, txtArticulo7.TextChanged, txtArticulo8.TextChanged, txtArticulo9.TextChanged, txtArticulo10.TextChanged, _
        txtCliente1.TextChanged, txtCliente2.TextChanged, txtCliente3.TextChanged, txtCliente4.TextChanged, txtCliente5.TextChanged, _
        txtCliente6.TextChanged, txtCliente7.TextChanged, txtCliente8.TextChanged, txtCliente9.TextChanged, txtCliente10.TextChanged, _
        txtProveedor1.TextChanged, txtProveedor2.TextChanged, txtProveedor3.TextChanged, txtProveedor4.TextChanged, txtProveedor5.TextChanged, _
        txtProveedor6.TextChanged, txtProveedor7.TextChanged, txtProveedor8.TextChanged, txtProveedor9.TextChanged, txtProveedor10.TextChanged, _
        txtPedido1.TextChanged, txtPedido2.TextChanged, txtPedido3.TextChanged, txtPedido4.TextChanged, txtPedido5.TextChanged, _
        txtPedido6.TextChanged, txtPedido7.TextChanged, txtPedido8.TextChanged, txtPedido9.TextChanged, txtPedido10.TextChanged, _
        txtAV1.TextChanged, txtAV2.TextChanged, txtAV3.TextChanged, txtAV4.TextChanged, txtAV5.TextChanged, _
        txtAV6.TextChanged, txtAV7.TextChanged, txtAV8.TextChanged, txtAV9.TextChanged, txtAV10.TextChanged, _
        txtFV1.TextChanged, txtFV2.TextChanged, txtFV3.TextChanged, txtFV4.TextChanged, txtFV5.TextChanged, _
        txtFV6.TextChanged, txtFV7.TextChanged, txtFV8.TextChanged, txtFV9.TextChanged, txtFV10.TextChanged, _
        txtOC1.TextChanged, txtOC2.TextChanged, txtOC3.TextChanged, txtOC4.TextChanged, txtOC5.TextChanged, _
        txtOC6.TextChanged, txtOC7.TextChanged, txtOC8.TextChanged, txtOC9.TextChanged, txtOC10.TextChanged, _
        txtAC1.TextChanged, txtAC2.TextChanged, txtAC3.TextChanged, txtAC4.TextChanged, txtAC5.TextChanged, _
        txtAC6.TextChanged, txtAC7.TextChanged, txtAC8.TextChanged, txtAC9.TextChanged, txtAC10.TextChanged, _
        txtFC1.TextChanged, txtFC2.TextChanged, txtFC3.TextChanged, txtFC4.TextChanged, txtFC5.TextChanged, _
        txtFC6.TextChanged, txtFC7.TextChanged, txtFC8.TextChanged, txtFC9.TextChanged, txtFC10.TextChanged, _
        txtMontaje1.TextChanged, txtMontaje2.TextChanged, txtMontaje3.TextChanged, txtMontaje4.TextChanged, txtMontaje5.TextChanged, _
        txtMontaje6.TextChanged, txtMontaje7.TextChanged, txtMontaje8.TextChanged, txtMontaje9.TextChanged, txtMontaje10.TextChanged
        Try
            ' The two Replace calls run in this order. For example, txtCliente3 becomes
            ' chkClientes3 and txtAV4 becomes chkAV4. Swapping them would give chkCliente3, which
            ' names no control.
            Dim Nombre As String = Replace(Replace(CType(sender, Control).Name, "txtCliente", "chkClientes"), "txt", "chk")
            ' Find with True also searches nested containers such as tab pages. Indexing (0)
            ' throws when no control has that name, and the Catch below reports it.
            Dim chk As DevExpress.XtraEditors.CheckEdit = CType(Me.Controls.Find(Nombre, True)(0), DevExpress.XtraEditors.CheckEdit)
            ' Trim makes a caption of spaces only count as empty.
            chk.Enabled = Trim(CType(sender, Control).Text) <> String.Empty
            ' Disabling comes first and unticking follows, so an empty caption never leaves its
            ' box ticked.
            If Not chk.Enabled Then chk.Checked = False
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
