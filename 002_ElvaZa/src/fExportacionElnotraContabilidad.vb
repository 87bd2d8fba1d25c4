''' <summary>
''' Exports the sub-accounts and the pending accounting entries to the chosen company of the
''' accounting database (CadenaConexionContabilidad), through ElnotraContabilidadDS.
''' </summary>
Public Class fExportacionElnotraContabilidad

    Private Sub fExportacionElnotraContabilidad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ElnotraContabilidadDS1.CargaDatosIniciales()
            If bsEmpresas.Count > 0 Then cboEmpresa.EditValue = bsEmpresas.Current.Row.IDEmpresa
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportar.Click
        Try
            If IsNothing(cboEmpresa.EditValue) Then
                MsgBox("Debe seleccionar la empresa de destino.", MsgBoxStyle.OkOnly, Me.Text)
            Else
                Dim SubCuentas As New SubCuentasDS
                Dim Asientos As New AsientosDS
                SubCuentas.Cargar()
                ' A sub-account without a parent account stops the export before any entry is
                ' marked as exported (onErrorNoHayCuentaPadre tells which one).
                If SubCuentas.ExportacionSubCuentasElnotraContabilidad(ElnotraContabilidadDS1, CInt(cboEmpresa.EditValue)) Then
                    ' The entries are marked as exported only if the accounting database takes them.
                    Using Transaccion As New TransaccionAGI
                        Asientos.ExportacionAsientosPendientesElnotraContabilidad(ElnotraContabilidadDS1, CInt(cboEmpresa.EditValue))
                        ElnotraContabilidadDS1.Guardar()
                        Transaccion.Complete()
                    End Using
                    MsgBox("Exportación realizada correctamente.", MsgBoxStyle.OkOnly, Me.Text)
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub ElnotraContabilidadDS1_onErrorNoHayCuentaPadre(ByVal Cuenta As String, ByVal Concepto As String) Handles ElnotraContabilidadDS1.onErrorNoHayCuentaPadre
        Try
            MsgBox("No existe en la contabilidad ninguna cuenta de la que pueda depender la subcuenta " & Cuenta & " (" & Concepto & ")." & vbNewLine & _
                   "La exportación no se ha realizado.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
