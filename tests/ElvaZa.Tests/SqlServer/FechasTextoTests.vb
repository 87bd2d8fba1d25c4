' Dates the program hands to SQL Server as text, read in the Spanish login's day/month/year order: the bank listing
' of fMovimientosCajaContable sends its upper bound as a text parameter ("31/12/2026 23:59:59").
Imports EnlaceDatos
Imports Pruebas.EnlaceDatosTests

<Collection("Documentos")>
Public Class FechasTextoTests

    Public Sub New(Datos As Datos)
        Datos.Usar()
    End Sub

    <Fact>
    Public Sub ListadoDeMovimientosDeCaja_ConAmbosLimites_DaLosMovimientosEntreEllos()
        Dim Bancos As New BancosDS
        Bancos.Bancos.FindByIDBanco(Bancos.Nuevo()).Nombre = "Banco del listado"
        Bancos.Guardar()
        Dim IDBanco As Integer = BancosDS.DameIDBanco("Banco del listado")
        Dim Movimientos As New MovimientosCajaContablesDS
        For Each Fecha As Date In {#11/30/2026 10:00:00 AM#, #12/1/2026#, #12/15/2026 12:30:00 PM#, #12/31/2026 6:00:00 PM#, #1/1/2027#}
            With Movimientos.Movimientos_CajaContable.FindByIDMovimientoCajaContable(Movimientos.Nuevo())
                .Fecha = Fecha
                .BancoID = IDBanco
                .TempImporte = 10D
            End With
        Next
        Movimientos.Guardar()

        ' As fMovimientosCajaContable's listing calls it: Desde a date, Hasta the day as text with its last second.
        Assert.Equal(3, New MovimientosCajaContablesDS().CargarListado(True, #12/1/2026#, True, #12/31/2026# & " 23:59:59", IDBanco))
    End Sub

End Class
