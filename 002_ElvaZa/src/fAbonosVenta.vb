' Edits the records held in AlbaranesVentaDS1 together with their warehouse movements in
' MovimientosAlmacenDS1, both loaded from one list of IDs through Cargar. The load handler fills
' the lookup datasets, applies field lengths, decimals and location names, and sets which optional
' toolbar buttons are visible. Records are chosen through link editors that open a maintenance
' picker and pass the chosen IDs back into Cargar or into the current row. Saving and closing
' handle a DBConcurrencyException the same way: the user can clear the form and reload the IDs
' that were loaded before.
Imports System.Data.SqlClient

Imports EnlaceDatos
Imports EnlaceDatos.AlbaranesVentaDS
Imports EnlaceDatos.AlbaranesVentaDS.AlbaranesVenta_LineasRow
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data.Linq.Helpers
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask

Partial Public Class fAbonosVenta
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Eventos "

    Private Sub fAbonosVenta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AgentesDS1.Cargar()
            FormasPagoDS1.CargarTipoEfecto(2)

            CargaMaxLengths()
            CargaDecimales()
            CargaNombreUbicaciones()

            If MatricialAV Then
                tsbPrevisualizar.Visible = True
            Else
                tsbPrevisualizar.Visible = False
            End If

            If EnlaceDatos.Comun.DameTaxonomias() Then
                tsbTaxonomia.Visible = True
            Else
                tsbTaxonomia.Visible = False
            End If

            ' The form opens with its controls disabled, since no record is loaded yet.
            ActivarDesactivarControles(Me, False)
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub fAbonosVenta_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Runs before the TieneCambios check so the check sees the data as it stands once
            ' editing ends.
            TerminaEdicion()

            If AlbaranesVentaDS1.TieneCambios Then
                Select Case MsgBox("Existen cambios sin actualizar en la BD. ¿Desea guardar antes de salir?", MsgBoxStyle.YesNoCancel, Me.Text)
                    Case MsgBoxResult.Yes
                        ' Yes closes only if the save succeeds, Cancel keeps the form open, and No
                        ' closes and drops the changes.
                        If Guardar() = False Then
                            e.Cancel = True
                        End If
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & _
                 " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                ' The loaded IDs are read before LimpiarFormulario, so the same records can be
                ' loaded again afterwards.
                Dim alb As System.Collections.ArrayList = AlbaranesVentaDS1.DameIDsCargados

                LimpiarFormulario()
                Cargar(alb)

                ' After a reload the form stays open, so the user can review the fresh data;
                ' declining the reload lets the close go ahead without saving.
                e.Cancel = True
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
            e.Cancel = True
        End Try
    End Sub

    Private Sub linkAbono_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkAbono.OpenLink
        Try
            Dim AlbVTADS As New AlbaranesVentaDS
            ' Removes the Abono column from the picker's maintenance columns before it is loaded.
            AlbVTADS.ColumnasMantenimiento.Remove(AlbVTADS.Albaranes_Venta.AbonoColumn.ColumnName)

            AlbVTADS.CargarMantenimiento(True)
            ' If the picker returns no IDs, Cargar loads nothing and the current data stays as it
            ' is.
            Cargar(AbrirMantenimiento(AlbVTADS, Me.Text, False, True))

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkCliente_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkCliente.OpenLink
        Try
            ' The client can only be changed when a current record exists.
            If bsAlbaranes.Count > 0 Then
                Dim CliDS As New ClientesDS

                CliDS.CargarMantenimiento()
                Dim ids As ArrayList = AbrirMantenimiento(CliDS, Me.Text, False, False)

                If ids.Count > 0 Then
                    ' Only the first selected ID is used, even if several were picked.
                    CType(bsAlbaranes.Current.row, AlbaranesVentaDS.Albaranes_VentaRow).ClienteID = ids(0)

                    ' Refreshes the bound controls so they show the new ClienteID.
                    bsAlbaranes.ResetCurrentItem()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region


#Region " Funciones "

    ''' <summary>
    ''' Wraps a single ID in a list so both overloads share one loading path.
    ''' </summary>
    Public Sub Cargar(ByVal IDAlbaran As Integer)
        Try
            Dim L As New ArrayList
            L.Add(IDAlbaran)

            Cargar(L)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub Cargar(ByVal IDAlbaranes As System.Collections.ArrayList)
        Try
            ' An empty list does nothing; otherwise the records and their warehouse movements are
            ' loaded from the same IDs so they stay matched.
            If IDAlbaranes.Count > 0 Then
                AlbaranesVentaDS1.Cargar(IDAlbaranes)

                MovimientosAlmacenDS1.CargarDocumento(EstadoAlmacenDS.TipoDocumento.AlbaranVenta, IDAlbaranes)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

    Private Sub tsbGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGrabar.Click
        Try
            ' The result of Guardar is not checked here; only exceptions are handled.
            Guardar()
        Catch ex As DBConcurrencyException
            If MsgBox("Los datos en pantalla han sido modificados por otro usuario, o por otro proceso." & vbCrLf & _
                     " ¿Desea volver a cargar los datos?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                Dim alb As System.Collections.ArrayList = AlbaranesVentaDS1.DameIDsCargados

                LimpiarFormulario()
                Cargar(alb)
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub tsbCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancelar.Click
        Try
            ' The confirmation is shown only when records are loaded; with none, clicking does
            ' nothing.
            If bsAlbaranes.Count > 0 Then
                If MsgBox("Los datos en pantalla se limpiarán. ¿Desea continuar?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    LimpiarFormulario()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
