' Lets the user fill the sector, family, subfamily and article IDs of the current row in two grids
' through their editor buttons. One grid is bound to bsSectoresCompra and the other to
' bsSectoresVenta. Each handler loads a lookup dataset, passes it to AbrirMantenimiento, and
' writes the first returned value into a column named after TarifasDS1.Tarifas, so rows in both
' sources must carry columns with those names. It then resets the binding source's current item
' and refreshes the grid's active editor, so the new value shows while the cell is still being
' edited.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars
Imports EnlaceDatos

Partial Public Class fTarifas
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnSectoresCompraTempSector_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSectoresCompraTempSector.ButtonClick
        Try
            ' With no rows there is no current row to write into, so the lookup is never loaded or
            ' opened.
            If bsSectoresCompra.Count > 0 Then
                Dim SectoresDS As New SectoresDS
                ' Sectors are loaded with Cargar, while every other lookup in these handlers uses
                ' CargarMantenimiento.
                SectoresDS.Cargar()
                Dim AL As ArrayList = AbrirMantenimiento(SectoresDS, Me.Text, False, False)
                ' An empty list leaves the row's current SectorID unchanged.
                If AL.Count > 0 Then
                    ' Current is read late-bound and must expose Row, as a DataRowView does. Only
                    ' element 0 is stored, so a returned list of {7, 9} sets SectorID to 7 and
                    ' drops 9.
                    bsSectoresCompra.Current.Row.Item(TarifasDS1.Tarifas.SectorIDColumn.ColumnName) = AL.Item(0)
                    ' ResetCurrentItem makes bound controls reread the row, and
                    ' RefreshEditor(True) pushes the value into the open cell editor, which would
                    ' otherwise still show the old ID.
                    bsSectoresCompra.ResetCurrentItem()
                    Me.gvSectoresCompra.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            ' An exception raised after the assignment leaves the new ID in the row, because
            ' nothing here restores the old value.
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnSectoresCompraTempFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSectoresCompraTempFamilia.ButtonClick
        Try
            If bsSectoresCompra.Count > 0 Then
                Dim FamiliasDS As New FamiliasDS
                ' TablaMantenimiento is pointed at the Familias table before loading, so the load
                ' and the lookup act on that table.
                FamiliasDS.TablaMantenimiento = FamiliasDS.Familias
                FamiliasDS.CargarMantenimiento()
                Dim AL As ArrayList = AbrirMantenimiento(FamiliasDS, Me.Text, False, False)
                If AL.Count > 0 Then
                    ' The family ID follows the same first-element rule as the sector handler
                    ' above.
                    bsSectoresCompra.Current.Row.Item(TarifasDS1.Tarifas.FamiliaIDColumn.ColumnName) = AL.Item(0)
                    bsSectoresCompra.ResetCurrentItem()
                    Me.gvSectoresCompra.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnSectoresCompraTempSubFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSectoresCompraTempSubFamilia.ButtonClick
        Try
            If bsSectoresCompra.Count > 0 Then
                ' Subfamilies reuse the FamiliasDS type. TablaMantenimiento is not assigned here,
                ' so the load uses whatever value a new FamiliasDS gives it.
                Dim SubFamiliasDS As New FamiliasDS
                SubFamiliasDS.CargarMantenimiento()
                Dim AL As ArrayList = AbrirMantenimiento(SubFamiliasDS, Me.Text, False, False)
                If AL.Count > 0 Then
                    ' The chosen ID lands in the SubFamiliaID column of the purchase row.
                    bsSectoresCompra.Current.Row.Item(TarifasDS1.Tarifas.SubFamiliaIDColumn.ColumnName) = AL.Item(0)
                    bsSectoresCompra.ResetCurrentItem()
                    Me.gvSectoresCompra.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnSectoresCompraTempArticulo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSectoresCompraTempArticulo.ButtonClick
        Try
            If bsSectoresCompra.Count > 0 Then
                Dim ArticulosDS As New ArticulosDS
                ' Articles load through CargarMantenimiento with False as its only argument,
                ' unlike the parameterless family loads.
                ArticulosDS.CargarMantenimiento(False)
                Dim AL As ArrayList = AbrirMantenimiento(ArticulosDS, Me.Text, False, False)
                If AL.Count > 0 Then
                    ' The article ID replaces any earlier ArticuloID on the current purchase row.
                    bsSectoresCompra.Current.Row.Item(TarifasDS1.Tarifas.ArticuloIDColumn.ColumnName) = AL.Item(0)
                    bsSectoresCompra.ResetCurrentItem()
                    Me.gvSectoresCompra.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the purchase sector flow against bsSectoresVenta and gvSectoresVenta. Column names
    ''' are still taken from TarifasDS1.Tarifas, so the sales rows need the same columns.
    ''' </summary>
    Private Sub btnSectoresVentaTempSector_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSectoresVentaTempSector.ButtonClick
        Try
            If bsSectoresVenta.Count > 0 Then
                Dim SectoresDS As New SectoresDS
                SectoresDS.Cargar()
                Dim AL As ArrayList = AbrirMantenimiento(SectoresDS, Me.Text, False, False)
                If AL.Count > 0 Then
                    ' Only the current sales row changes, and only when the list has at least one
                    ' element.
                    bsSectoresVenta.Current.Row.Item(TarifasDS1.Tarifas.SectorIDColumn.ColumnName) = AL.Item(0)
                    bsSectoresVenta.ResetCurrentItem()
                    Me.gvSectoresVenta.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnSectoresVentaTempFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSectoresVentaTempFamilia.ButtonClick
        Try
            If bsSectoresVenta.Count > 0 Then
                Dim FamiliasDS As New FamiliasDS
                ' As on the purchase side, the Familias table is selected before loading.
                FamiliasDS.TablaMantenimiento = FamiliasDS.Familias
                FamiliasDS.CargarMantenimiento()
                Dim AL As ArrayList = AbrirMantenimiento(FamiliasDS, Me.Text, False, False)
                If AL.Count > 0 Then
                    bsSectoresVenta.Current.Row.Item(TarifasDS1.Tarifas.FamiliaIDColumn.ColumnName) = AL.Item(0)
                    bsSectoresVenta.ResetCurrentItem()
                    Me.gvSectoresVenta.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnSectoresVentaTempSubFamilia_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSectoresVentaTempSubFamilia.ButtonClick
        Try
            If bsSectoresVenta.Count > 0 Then
                ' Like the purchase subfamily handler, this leaves TablaMantenimiento as the new
                ' dataset has it.
                Dim SubFamiliasDS As New FamiliasDS
                SubFamiliasDS.CargarMantenimiento()
                Dim AL As ArrayList = AbrirMantenimiento(SubFamiliasDS, Me.Text, False, False)
                If AL.Count > 0 Then
                    ' The refresh calls after this assignment target the sales grid, not the
                    ' purchase one.
                    bsSectoresVenta.Current.Row.Item(TarifasDS1.Tarifas.SubFamiliaIDColumn.ColumnName) = AL.Item(0)
                    bsSectoresVenta.ResetCurrentItem()
                    Me.gvSectoresVenta.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnSectoresVentaTempArticulo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSectoresVentaTempArticulo.ButtonClick
        Try
            If bsSectoresVenta.Count > 0 Then
                Dim ArticulosDS As New ArticulosDS
                ' Loads articles the same way as the purchase article handler.
                ArticulosDS.CargarMantenimiento(False)
                Dim AL As ArrayList = AbrirMantenimiento(ArticulosDS, Me.Text, False, False)
                If AL.Count > 0 Then
                    bsSectoresVenta.Current.Row.Item(TarifasDS1.Tarifas.ArticuloIDColumn.ColumnName) = AL.Item(0)
                    bsSectoresVenta.ResetCurrentItem()
                    ' Without this refresh, the open editor in gvSectoresVenta would keep showing
                    ' the previous article ID until the cell is left.
                    Me.gvSectoresVenta.RefreshEditor(True)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
