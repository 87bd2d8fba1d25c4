''' <summary>
''' Stock status of a warehouse: the stock of every article, location and lot, now or at a date.
''' </summary>
Public Class fAlmacen

    Private Sub fAlmacen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            colUbicacion1.Caption = EnlaceDatos.Comun.DameUbicacion1()
            colUbicacion2.Caption = EnlaceDatos.Comun.DameUbicacion2()
            colUbicacion3.Caption = EnlaceDatos.Comun.DameUbicacion3()
            colUbicacion4.Caption = EnlaceDatos.Comun.DameUbicacion4()
            AlmacenesDS1.Cargar()
            ' The user's warehouse is shown first.
            cboAlmacen.EditValue = EnlaceDatos.Comun.IDAlmacen
            Cargar()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnCargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCargar.Click
        Try
            dtFecha.DoValidate()
            Cargar()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Without a date the current stock is loaded.
    ''' </summary>
    Private Sub Cargar()
        If Not IsNothing(cboAlmacen.EditValue) Then
            EstadoAlmacenDS1.IDAlmacen = CInt(cboAlmacen.EditValue)
            If IsNothing(dtFecha.EditValue) Then
                EstadoAlmacenDS1.Cargar()
            Else
                EstadoAlmacenDS1.Cargar(CDate(dtFecha.EditValue))
            End If
        End If
    End Sub

End Class
