''' <summary>
''' Lets the user pick a client or supplier, lists that subject's efectos with SituacionID 1 or 2
''' and no remesa, and merges the marked ones into one new efecto. The subject-type combo decides
''' which data set is opened and queried, and the chosen ID is kept in IDSujeto, where -1 means
''' unset. Changing the type clears the ID, the name and the grid, so a subject must be picked
''' again. Accept groups the efectos only when a subject is set and at least one row is marked.
''' </summary>
Public Class fAgrupacionEfectos
    ''' <summary>
    ''' -1 means no subject is chosen; CargaSujeto and btnAceptar_Click check for it before doing
    ''' anything.
    ''' </summary>
    Private IDSujeto As Integer = -1

    Private Sub fAgrupacionEfectos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            TiposSujetosDS1.Cargar()
            TiposEfectosDS1.Cargar()
            FormasEfectosDS1.Cargar()

            cboTipoSujeto.EditValue = 1
            cboFormaEfecto.EditValue = 1
            dtVencimiento.EditValue = Today
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkNombreComercial_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkNombreComercial.OpenLink
        Try
            Dim DSSujeto As Object = Nothing
            ' Type 1 opens clients and type 2 opens suppliers; any other value leaves DSSujeto as
            ' Nothing.
            If cboTipoSujeto.EditValue = 1 Then
                DSSujeto = New EnlaceDatos.ClientesDS()
                CType(DSSujeto, EnlaceDatos.ClientesDS).CargarMantenimiento()
            ElseIf cboTipoSujeto.EditValue = 2 Then
                DSSujeto = New EnlaceDatos.ProveedoresDS()
                CType(DSSujeto, EnlaceDatos.ProveedoresDS).CargarMantenimiento()
            End If
            Dim listaCheck As ArrayList = AbrirMantenimiento(CType(DSSujeto, EnlaceDatos.IMantenimiento), Me.Text, False, False)
            ' Only the first returned ID is used; an empty list keeps the previous subject and
            ' grid.
            If listaCheck.Count > 0 Then
                IDSujeto = listaCheck(0)
                CargaSujeto()
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub CargaSujeto()
        Try
            If IDSujeto <> -1 Then
                If cboTipoSujeto.EditValue = 1 Then
                    txtNombreComercial.Text = EnlaceDatos.ClientesDS.DameNombreComercial(IDSujeto)
                ElseIf cboTipoSujeto.EditValue = 2 Then
                    txtNombreComercial.Text = EnlaceDatos.ProveedoresDS.DameNombreComercial(IDSujeto)
                End If

                ' The filter is built by concatenation, so type 2 with ID 15 gives "TipoSujetoID=2
                ' AND SujetoID=15 AND ...", which loads only efectos not yet in a remesa.
                EfectosDS1.Cargar("TipoSujetoID=" & cboTipoSujeto.EditValue & " AND SujetoID=" & IDSujeto & " AND SituacionID IN (1,2) AND RemesaID IS NULL")
            End If
        Catch ex As Exception
            ' Errors go up to the calling event handler, which shows them.
            Throw ex
        End Try
    End Sub

    Private Sub btnMarcarTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMarcarTodo.Click
        Try
            EfectosDS1.MarcaTodos("")
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnDesmarcarTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesmarcarTodo.Click
        Try
            EfectosDS1.DesmarcaTodos()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub cboTipoSujeto_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTipoSujeto.EditValueChanged
        Try
            IDSujeto = -1
            txtNombreComercial.Text = ""
            EfectosDS1.Clear()
            ' IDSujeto was just reset to -1, so this call loads nothing and the grid stays empty
            ' until a new subject is picked.
            CargaSujeto()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            With CType(dgEfectos.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
                ' Commits a pending grid edit, such as a checkbox just ticked, so the marked count
                ' below includes it.
                .CloseEditor()
                .UpdateCurrentRow()

                ' With no subject or no marked rows, nothing happens and the form stays open
                ' without a message.
                If IDSujeto <> -1 AndAlso EfectosDS1.DameNumEfectosMarcados > 0 Then
                    ' AgrupaEfectos returns the new efecto's ID, which the message then shows
                    ' before the form closes.
                    Dim IDEfecto As Integer = EfectosDS1.AgrupaEfectos(IDSujeto, cboTipoSujeto.EditValue, cboFormaEfecto.EditValue, dtVencimiento.EditValue)
                    MsgBox("Se ha creado el Efecto Nº " & IDEfecto & ". Agrupación realizada correctamente.", , Me.Text)
                    Me.Close()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
