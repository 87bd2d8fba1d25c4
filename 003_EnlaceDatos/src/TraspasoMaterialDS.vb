' Moves stock between two warehouses, using a table of articles whose per-row transfer quantity is
' edited before saving. Cargar fills that table for one warehouse. TraspasarMaterial turns every
' row with a positive quantity into an outgoing movement set for the origin and an incoming set
' for the destination, both sharing one transfer ID. When either warehouse state asks for
' movements to be chosen by the user, the request is passed on through onMovimientoMaterial,
' tagged with that warehouse's ID.
Partial Public Class TraspasoMaterialDS
    ''' <summary>
    ''' The list is passed ByRef, so a handler can fill or replace it and the warehouse state that
    ''' asked receives the result.
    ''' </summary>
    Public Event onMovimientoMaterial(ByVal MovimientosRealizados As MovimientosAlmacenDS, _
                                 ByRef movimientos As ArrayList, _
                                 ByVal IDArticulo As Integer, _
                                 ByVal Cantidad As Decimal, _
                                 ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento, _
                                 ByVal IDAlmacen As Integer)

    Private taTraspasoMaterial As TraspasoMaterialDSTableAdapters.TraspasoMaterialTableAdapter
    Private WithEvents oEstadoOrigen As EstadoAlmacenDS
    Private WithEvents oEstadoDestino As EstadoAlmacenDS
    Private Sub TraspasoMaterialDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.taTraspasoMaterial = New TraspasoMaterialDSTableAdapters.TraspasoMaterialTableAdapter
        Me.oEstadoOrigen = New EstadoAlmacenDS
        Me.oEstadoDestino = New EstadoAlmacenDS
        ' A default of 0 keeps new rows out of the "TempCantidadTraspaso>0" filters until a
        ' quantity is entered.
        Me.TraspasoMaterial.TempCantidadTraspasoColumn.DefaultValue = 0
        Me.taTraspasoMaterial.Connection.ConnectionString = Comun.CadenaConexion
    End Sub
    ''' <summary>
    ''' The whole dataset is cleared before the fill, so rows from an earlier warehouse never mix
    ''' in. The result is the number of rows loaded.
    ''' </summary>
    Public Function Cargar(ByVal IDAlmacen As Integer) As Integer
        Try

            Me.Clear()
            Me.taTraspasoMaterial.Fill(Me.TraspasoMaterial, IDAlmacen)

            Return Me.TraspasoMaterial.Count
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    Public Function TraspasarMaterial(ByVal IDAlmacenOrigen As Integer, ByVal IDAlmacenDestino As Integer) As Integer
        Try
            Dim dv As DataView = New DataView
            dv.Table = Me.TraspasoMaterial
            dv.RowFilter = "TempCantidadTraspaso>0"

            ' Both IDs are set before any movement is generated, because the two event handlers
            ' read them to tag onMovimientoMaterial.
            Me.oEstadoOrigen.IDAlmacen = IDAlmacenOrigen
            Me.oEstadoDestino.IDAlmacen = IDAlmacenDestino
            Dim MovimientosOrigen As MovimientosAlmacenDS = New MovimientosAlmacenDS
            Dim MovimientosDestino As MovimientosAlmacenDS = New MovimientosAlmacenDS
            Dim cont As Integer = 0
            Dim i As Integer
            Dim suMovimiento As Integer = 0
            ' One ID obtained here marks every movement of this transfer, both origin and
            ' destination.
            Dim IDTraspaso As Integer = Comun.DameSugerenciaMovimientos()

            For i = 0 To dv.Count - 1
                With CType(dv(i).Row, TraspasoMaterialDS.TraspasoMaterialRow)
                    ' Each origin movement passes the destination ID as its counterpart, and each
                    ' destination movement passes the origin ID.
                    suMovimiento = Me.oEstadoOrigen.GeneraMovimientos(MovimientosOrigen, IDTraspaso, 6, .IDArticulo, .TempCantidadTraspaso, EstadoAlmacenDS.TipoMovimiento.SalidaMaterial, IDAlmacenDestino)
                    If suMovimiento <> -1 Then
                        cont += suMovimiento
                    Else
                        ' Nothing has been saved yet, so returning -1 here discards every movement
                        ' gathered for earlier rows. For example, if row A adds 2 and 1 and row
                        ' B's origin call returns -1, the result is -1 and no movements are
                        ' written.
                        Return -1
                    End If
                    suMovimiento = Me.oEstadoDestino.GeneraMovimientos(MovimientosDestino, IDTraspaso, 5, .IDArticulo, .TempCantidadTraspaso, EstadoAlmacenDS.TipoMovimiento.EntradaMaterial, IDAlmacenOrigen)
                    If suMovimiento <> -1 Then
                        cont += suMovimiento
                    Else
                        Return -1
                    End If
                End With
            Next

            ' The origin movements are saved before the destination ones, after every row has
            ' succeeded, in one transaction.
            Using Transaccion As New TransaccionVALLELOR
                MovimientosOrigen.Actualizar()
                MovimientosDestino.Actualizar()
                Transaccion.Complete()
            End Using



            ' The total is the sum of the values returned by every GeneraMovimientos call. For
            ' example, two rows returning 2+1 and 1+1 give 5.
            Return cont
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Uses the same filter as TraspasarMaterial, so a caller can check whether a transfer would do
    ''' anything before running it.
    ''' </summary>
    Public Function TieneTempCantidadTraspaso() As Boolean
        Try
            Dim dv As DataView = New DataView
            dv.Table = Me.TraspasoMaterial
            dv.RowFilter = "TempCantidadTraspaso > 0"
            If dv.Count > 0 Then Return True
            Return False
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Adds the origin warehouse ID and re-raises the request to this dataset's subscribers.
    ''' </summary>
    Private Sub oEstadoOrigen_onSeleccionarMovimientosPorUsuario(ByVal oAlmacen As MovimientosAlmacenDS, ByRef movimientos As System.Collections.ArrayList, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal TipoMovimiento As EnlaceDatos.EstadoAlmacenDS.TipoMovimiento) Handles oEstadoOrigen.onSeleccionarMovimientosPorUsuario
        Try
            RaiseEvent onMovimientoMaterial(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento, Me.oEstadoOrigen.IDAlmacen)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Same as the origin handler, but adds the destination warehouse ID.
    ''' </summary>
    Private Sub oEstadoDestino_onSeleccionarMovimientosPorUsuario(ByVal oAlmacen As MovimientosAlmacenDS, _
                                   ByRef movimientos As System.Collections.ArrayList, _
                                   ByVal IDArticulo As Integer, _
                                   ByVal Cantidad As Decimal, _
                                   ByVal TipoMovimiento As EstadoAlmacenDS.TipoMovimiento) Handles oEstadoDestino.onSeleccionarMovimientosPorUsuario
        Try
            RaiseEvent onMovimientoMaterial(oAlmacen, movimientos, IDArticulo, Cantidad, TipoMovimiento, Me.oEstadoDestino.IDAlmacen)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
