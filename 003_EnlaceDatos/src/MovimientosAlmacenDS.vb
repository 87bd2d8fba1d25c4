' Keeps an in-memory table of warehouse stock movements and moves it to and from the database
' through one table adapter, taAlmacen. The Nuevo overloads each create a row, fill it, add it
' unsaved to the table and return its ID; the row's date, lot and location defaults were already
' set by the TableNewRow handler. Guardar or Actualizar later writes every pending insert, edit
' and delete. The loaders Cargar, CargarDocumento and CargarLineaDocumento clear the whole
' dataset, append a WHERE clause to the adapter's select text, fill, and restore the original text
' in Finally, so each loader relies on finding that shared text unchanged. The Initialized handler
' must run before any load or save, because it creates the adapter and sets its connection string.
Partial Public Class MovimientosAlmacenDS

    ''' <summary>
    ''' The single adapter used by Actualizar and by every loader. It is created in the Initialized
    ''' handler, so it is Nothing until then. Loaders temporarily rewrite the CommandText of
    ''' daAlmacen.SelectCommand on it and put it back afterwards.
    ''' </summary>
    Private taAlmacen As MovimientosAlmacenDSTableAdapters.Movimientos_AlmacenTableAdapter

#Region " Constructor "

    ''' <summary>
    ''' Declared WithEvents so the TableNewRow handler below can be bound to the typed table. Once
    ''' the Initialized handler assigns it, it points at the same object as Me.Movimientos_Almacen.
    ''' Before that assignment, no defaults are applied to new rows.
    ''' </summary>
    Private WithEvents _MovimientosAlmacen As Movimientos_AlmacenDataTable

    ''' <summary>
    ''' The order here matters. The adapter must exist before its connection string is set, and the
    ''' table field must be assigned before TableNewRow defaults start firing.
    ''' </summary>
    Private Sub MovimientosAlmacenDS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        taAlmacen = New MovimientosAlmacenDSTableAdapters.Movimientos_AlmacenTableAdapter
        _MovimientosAlmacen = Me.Movimientos_Almacen
        ' The connection string is set once here; Actualizar and the loaders reuse this adapter
        ' and never set it again.
        taAlmacen.Connection.ConnectionString = Comun.CadenaConexion
    End Sub

#End Region

#Region " Eventos "

    ' ANTES DE INSERTAR UN NUEVO MOVIMIENTO ESTABLECEMOS LOS VALORES POR DEFECTO
    Private Sub _MovimientosAlmacen_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles _MovimientosAlmacen.TableNewRow
        ' TableNewRow is raised when NewMovimientos_AlmacenRow creates the row, before any Nuevo
        ' overload assigns fields, so these values are only fallbacks. A Nuevo that passes a lot
        ' or locations overwrites them, and one that does not leaves them as empty strings. No
        ' Nuevo overload sets FechaMovimiento, so every new movement carries the moment its row
        ' was created in memory, not the moment Guardar writes it. Caducidad gets no default here.
        Try
            With CType(e.Row, Movimientos_AlmacenRow)
                ' VALOR POR DEFECTO PARA LA FECHA DEL MOVIMIENTO
                .FechaMovimiento = Date.Now
                ' VALOR POR DEFECTO PARA EL LOTE
                .Lote = String.Empty
                ' VALOR POR DEFECTO PARA UBICACIONES
                .Ubicacion1 = String.Empty
                .Ubicacion2 = String.Empty
                .Ubicacion3 = String.Empty
                .Ubicacion4 = String.Empty
            End With
        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Sobrecargas de Nuevo"

    ''' <summary>
    ''' Smallest overload: it takes only type, article, quantity and warehouse. Lot and the four
    ''' locations stay at the empty strings set in TableNewRow, and the document, subject, expiry
    ''' and transfer columns are not touched. Every overload follows the same steps: create the row,
    ''' fill it, resolve the descriptive Temp columns, add it to the table and return its ID.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal IDAlmacen As Integer) As Integer
        Try
            ' Creating the row fires the TableNewRow handler, so the defaults are in place before
            ' the assignments below.
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                ' The three Temp columns are display copies looked up from other datasets. They
                ' read the row's own TipoMovimientoID and ArticuloID, so they must stay after
                ' those assignments.
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            ' Adding only attaches the row in the Added state; nothing reaches the database until
            ' Guardar or Actualizar runs.
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            ' The ID is read after the add and before any Update, so it is the value held by the
            ' in-memory table, not one returned by the database.
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adds the four locations, upper-cased but not trimmed: " a1 " is stored as " A1 ", while the
    ''' document overloads further down trim first and store "A1". Each location must be a real
    ''' string here, since calling ToUpper on Nothing throws a NullReferenceException.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDArticulo As Integer, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Cantidad As Decimal, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Ubicacion1.ToUpper
                .Ubicacion2 = Ubicacion2.ToUpper
                .Ubicacion3 = Ubicacion3.ToUpper
                .Ubicacion4 = Ubicacion4.ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adds the lot, upper-cased without trimming, so the lot must not be Nothing either. Caducidad
    ''' is left untouched.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDArticulo As Integer, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Cantidad As Decimal, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Ubicacion1.ToUpper
                .Ubicacion2 = Ubicacion2.ToUpper
                .Ubicacion3 = Ubicacion3.ToUpper
                .Ubicacion4 = Ubicacion4.ToUpper
                .Lote = Lote.ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The same as the lot overload plus an expiry date.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDArticulo As Integer, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date, ByVal Cantidad As Decimal, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Ubicacion1.ToUpper
                .Ubicacion2 = Ubicacion2.ToUpper
                .Ubicacion3 = Ubicacion3.ToUpper
                .Ubicacion4 = Ubicacion4.ToUpper
                .Lote = Lote.ToUpper
                ' Overloads without a Caducidad parameter never write this column.
                .Caducidad = Caducidad
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Transfer form without a document: IDAlmacen goes to AlmacenID and IDAlmacenDestino to
    ''' AlmacenTraspasoID.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDArticulo As Integer, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Cantidad As Decimal, ByVal IDAlmacen As Integer, ByVal IDAlmacenDestino As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Ubicacion1.ToUpper
                .Ubicacion2 = Ubicacion2.ToUpper
                .Ubicacion3 = Ubicacion3.ToUpper
                .Ubicacion4 = Ubicacion4.ToUpper
                .Lote = Lote.ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
                ' Only the four overloads that take IDAlmacenDestino ever assign
                ' AlmacenTraspasoID.
                .AlmacenTraspasoID = IDAlmacenDestino
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Combines the transfer target with lot and expiry.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDArticulo As Integer, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date, ByVal Cantidad As Decimal, ByVal IDAlmacen As Integer, ByVal IDAlmacenDestino As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Ubicacion1.ToUpper
                .Ubicacion2 = Ubicacion2.ToUpper
                .Ubicacion3 = Ubicacion3.ToUpper
                .Ubicacion4 = Ubicacion4.ToUpper
                .Lote = Lote.ToUpper
                .Caducidad = Caducidad
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
                .AlmacenTraspasoID = IDAlmacenDestino
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' First overload tied to a document line and a subject. All IDs are taken as given, and only
    ''' CodigoDocumento is derived.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .TipoDocumentoID = IDTipoDocumento
                .DocumentoID = IDDocumento
                ' DameCodigoDocumento returns a code only for document types 2 and 6; for any
                ' other type this column gets Nothing.
                .CodigoDocumento = DameCodigoDocumento(IDTipoDocumento, IDDocumento)
                .LineaID = IDLinea
                .TipoSujetoID = IDTipoSujeto
                .SujetoID = IDSujeto
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Takes descriptions instead of IDs for the movement and document types and resolves each with
    ''' a lookup query. TipoSujeto, however, is an Integer here and goes straight into TipoSujetoID
    ''' unchanged. Locations and lot stay empty.
    ''' </summary>
    Public Function Nuevo(ByVal TipoMovimiento As String, ByVal TipoDocumento As String, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal TipoSujeto As Integer, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = DameIDTipoMovimiento(TipoMovimiento)
                ' TipoDocumentoID must be resolved before the next assignment, which reads it back
                ' from the row rather than from the description argument.
                .TipoDocumentoID = DameIDTipoDocumento(TipoDocumento)
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(.TipoDocumentoID, IDDocumento)
                .LineaID = IDLinea
                .TipoSujetoID = TipoSujeto
                .SujetoID = IDSujeto
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Document overload with locations. Each location is trimmed, then upper-cased, so "  b2 "
    ''' becomes "B2". VB's Trim returns an empty string for Nothing, so a Nothing location is stored
    ''' as "" instead of throwing.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .TipoDocumentoID = IDTipoDocumento
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(IDTipoDocumento, IDDocumento)
                .LineaID = IDLinea
                .TipoSujetoID = IDTipoSujeto
                .SujetoID = IDSujeto
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Fully description-keyed variant: the movement, document and subject types are all resolved
    ''' by name. That costs three lookup queries before the three Temp lookups.
    ''' </summary>
    Public Function Nuevo(ByVal TipoMovimiento As String, ByVal TipoDocumento As String, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal TipoSujeto As String, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = DameIDTipoMovimiento(TipoMovimiento)
                .TipoDocumentoID = DameIDTipoDocumento(TipoDocumento)
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(.TipoDocumentoID, IDDocumento)
                .LineaID = IDLinea
                ' Unlike the overload with an Integer TipoSujeto, this one resolves the subject
                ' type from its description.
                .TipoSujetoID = DameIDTipoSujeto(TipoSujeto)
                .SujetoID = IDSujeto
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Document line without a subject: TipoSujetoID and SujetoID are never assigned, so they keep
    ''' whatever the table gives new rows.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .TipoDocumentoID = IDTipoDocumento
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(IDTipoDocumento, IDDocumento)
                .LineaID = IDLinea
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                ' The lot is trimmed as well. From here on, every document overload trims its lot,
                ' so surrounding spaces never reach the stored lot.
                .Lote = Trim(Lote).ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Document-line transfer: the same as the previous overload, plus the destination warehouse in
    ''' AlmacenTraspasoID.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal IDAlmacen As Integer, ByVal IDAlmacenDestino As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .TipoDocumentoID = IDTipoDocumento
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(IDTipoDocumento, IDDocumento)
                .LineaID = IDLinea
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .Lote = Trim(Lote).ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
                .AlmacenTraspasoID = IDAlmacenDestino
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Document-line transfer carrying both lot and expiry.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date, ByVal IDAlmacen As Integer, ByVal IDAlmacenDestino As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .TipoDocumentoID = IDTipoDocumento
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(IDTipoDocumento, IDDocumento)
                .LineaID = IDLinea
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .Lote = Trim(Lote).ToUpper
                .Caducidad = Caducidad
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
                .AlmacenTraspasoID = IDAlmacenDestino
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Description-keyed counterpart of the lot overload without a subject; like it, this overload
    ''' leaves the subject columns unassigned.
    ''' </summary>
    Public Function Nuevo(ByVal TipoMovimiento As String, ByVal TipoDocumento As String, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = DameIDTipoMovimiento(TipoMovimiento)
                .TipoDocumentoID = DameIDTipoDocumento(TipoDocumento)
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(.TipoDocumentoID, IDDocumento)
                .LineaID = IDLinea
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .Lote = Trim(Lote).ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Integer-keyed overload with subject, locations and lot, but no expiry.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .TipoDocumentoID = IDTipoDocumento
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(IDTipoDocumento, IDDocumento)
                .LineaID = IDLinea
                .TipoSujetoID = IDTipoSujeto
                .SujetoID = IDSujeto
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .Lote = Trim(Lote).ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Description-keyed version of the previous overload, including the subject type lookup.
    ''' </summary>
    Public Function Nuevo(ByVal TipoMovimiento As String, ByVal TipoDocumento As String, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal TipoSujeto As String, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = DameIDTipoMovimiento(TipoMovimiento)
                .TipoDocumentoID = DameIDTipoDocumento(TipoDocumento)
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(.TipoDocumentoID, IDDocumento)
                .LineaID = IDLinea
                .TipoSujetoID = DameIDTipoSujeto(TipoSujeto)
                .SujetoID = IDSujeto
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .Lote = Trim(Lote).ToUpper
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Adds Caducidad to the document-line overload without a subject.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .TipoDocumentoID = IDTipoDocumento
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(IDTipoDocumento, IDDocumento)
                .LineaID = IDLinea
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .Lote = Trim(Lote).ToUpper
                .Caducidad = Caducidad
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Description-keyed counterpart of the previous overload; the document type is resolved before
    ''' CodigoDocumento reads it.
    ''' </summary>
    Public Function Nuevo(ByVal TipoMovimiento As String, ByVal TipoDocumento As String, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = DameIDTipoMovimiento(TipoMovimiento)
                .TipoDocumentoID = DameIDTipoDocumento(TipoDocumento)
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(.TipoDocumentoID, IDDocumento)
                .LineaID = IDLinea
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .Lote = Trim(Lote).ToUpper
                .Caducidad = Caducidad
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The fullest integer-keyed form short of a transfer: document, subject, locations, lot and
    ''' expiry.
    ''' </summary>
    Public Function Nuevo(ByVal IDTipoMovimiento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal IDTipoSujeto As Integer, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = IDTipoMovimiento
                .TipoDocumentoID = IDTipoDocumento
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(IDTipoDocumento, IDDocumento)
                .LineaID = IDLinea
                .TipoSujetoID = IDTipoSujeto
                .SujetoID = IDSujeto
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .Lote = Trim(Lote).ToUpper
                .Caducidad = Caducidad
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Description-keyed counterpart of the previous overload. It sets the same columns, only
    ''' resolving the three type IDs by name.
    ''' </summary>
    Public Function Nuevo(ByVal TipoMovimiento As String, ByVal TipoDocumento As String, ByVal IDDocumento As Integer, ByVal IDLinea As Integer, ByVal TipoSujeto As String, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Cantidad As Decimal, ByVal Ubicacion1 As String, ByVal Ubicacion2 As String, ByVal Ubicacion3 As String, ByVal Ubicacion4 As String, ByVal Lote As String, ByVal Caducidad As Date, ByVal IDAlmacen As Integer) As Integer
        Try
            Dim m As Movimientos_AlmacenRow = Me.Movimientos_Almacen.NewMovimientos_AlmacenRow
            With m
                .TipoMovimientoID = DameIDTipoMovimiento(TipoMovimiento)
                .TipoDocumentoID = DameIDTipoDocumento(TipoDocumento)
                .DocumentoID = IDDocumento
                .CodigoDocumento = DameCodigoDocumento(.TipoDocumentoID, IDDocumento)
                .LineaID = IDLinea
                .TipoSujetoID = DameIDTipoSujeto(TipoSujeto)
                .SujetoID = IDSujeto
                .ArticuloID = IDArticulo
                .Cantidad = Cantidad
                .Ubicacion1 = Trim(Ubicacion1).ToUpper
                .Ubicacion2 = Trim(Ubicacion2).ToUpper
                .Ubicacion3 = Trim(Ubicacion3).ToUpper
                .Ubicacion4 = Trim(Ubicacion4).ToUpper
                .Lote = Trim(Lote).ToUpper
                .Caducidad = Caducidad
                .TempTipoMovimiento = TiposMovimientosDS.DameDescripcion(.TipoMovimientoID)
                .TempCodigoArticulo = ArticulosDS.DameCodigo(.ArticuloID)
                .TempDescripcionArticulo = ArticulosDS.DameDescripcion(.ArticuloID)
                .AlmacenID = IDAlmacen
            End With
            Me.Movimientos_Almacen.AddMovimientos_AlmacenRow(m)
            Return m.IDMovimiento
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Guardar/Actualizar"

    ''' <summary>
    ''' Runs Actualizar inside a TransaccionAGI scope and returns the rows-affected count. Complete
    ''' is reached only when Actualizar returns normally; an exception skips it, and the Using block
    ''' disposes the transaction without completing it.
    ''' </summary>
    Public Function Guardar() As Integer
        Try
            Using Transaccion As New TransaccionAGI
                Dim n As Integer = Me.Actualizar
                Transaccion.Complete()
                Return n
            End Using
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Sends every Added, Modified and Deleted row of Movimientos_Almacen through the adapter and
    ''' returns how many rows were affected. It opens no transaction of its own; Guardar is the path
    ''' that wraps it in one. It needs the adapter created by the Initialized handler.
    ''' </summary>
    Public Function Actualizar() As Integer
        Try
            Return taAlmacen.Update(Me.Movimientos_Almacen)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Replaces the dataset contents with every movement of one article, optionally bounded by
    ''' date. Because this method appends both a WHERE and an ORDER BY, the adapter's base select
    ''' text must have neither. Desde and Hasta are ignored unless their Tiene flags are True. The
    ''' return value is the number of rows now in the table, which after Clear is exactly the number
    ''' loaded.
    ''' </summary>
    Public Overloads Function Cargar(ByVal IDArticulo As Integer, ByVal Desde As Date, ByVal Hasta As Date, ByVal TieneDesde As Boolean, ByVal TieneHasta As Boolean) As Integer
        ' Captured outside the Try so the Finally block can always put it back.
        Dim original As String = taAlmacen.daAlmacen.SelectCommand.CommandText
        Try
            ' Clear empties every table of the dataset, so unsaved new rows, edits and deletions
            ' are discarded before loading.
            Me.Clear()
            Dim constraint As New System.Text.StringBuilder
            ' Example: article 15 with only TieneDesde set gives " WHERE ArticuloID=15 AND
            ' FechaMovimiento >= '...' ORDER BY AlmacenID ASC, FechaMovimiento ASC", with the date
            ' text coming from FechaSQL. Both bounds are inclusive.
            constraint.Append(" WHERE ArticuloID=" & IDArticulo)
            If TieneDesde = True Then
                constraint.Append(" AND FechaMovimiento >= '" & FechaSQL(Desde) & "'")
            End If
            If TieneHasta = True Then
                constraint.Append(" AND FechaMovimiento <= '" & FechaSQL(Hasta) & "'")
            End If
            ' Rows come back grouped by warehouse and, within each warehouse, in date order.
            constraint.Append(" ORDER BY AlmacenID ASC, FechaMovimiento ASC")
            taAlmacen.daAlmacen.SelectCommand.CommandText = original & constraint.ToString
            ' Fill runs the modified statement. Since the dataset was just cleared, every row in
            ' the table afterwards came from this query.
            taAlmacen.Fill(Me.Movimientos_Almacen)
            Return Me.Movimientos_Almacen.Count
        Catch ex As System.Exception
            Throw ex
        Finally
            ' Restoring here, even when Fill throws, keeps the next loader from appending its
            ' WHERE to an already filtered statement.
            taAlmacen.daAlmacen.SelectCommand.CommandText = original
        End Try
    End Function

#Region "Carga Documento"

    ''' <summary>
    ''' Single-document form: it wraps the ID in a one-element list and lets the list overload build
    ''' the IN clause.
    ''' </summary>
    Public Overloads Function CargarDocumento(ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer) As Integer
        Try
            Dim IDDocumentos As New ArrayList
            IDDocumentos.Add(IDDocumento)
            Return CargarDocumento(IDTipoDocumento, IDDocumentos)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Clears the dataset, then loads every movement of the given document type whose DocumentoID
    ''' is in the list.
    ''' </summary>
    Public Overloads Function CargarDocumento(ByVal IDTipoDocumento As Integer, ByVal IDDocumentos As ArrayList) As Integer
        Dim original As String = taAlmacen.daAlmacen.SelectCommand.CommandText
        Try
            Me.Clear()
            ' An empty list skips the query, because "IN ()" is not valid SQL. The dataset is
            ' still cleared, and 0 is returned.
            If IDDocumentos.Count > 0 Then
                ' Comun.ArrayListToString produces the text placed between the IN parentheses.
                taAlmacen.daAlmacen.SelectCommand.CommandText = original & " WHERE TipoDocumentoID=" & IDTipoDocumento & " AND DocumentoID IN (" & Comun.ArrayListToString(IDDocumentos) & ")"
                taAlmacen.Fill(Me.Movimientos_Almacen)
            End If
            Return Me.Movimientos_Almacen.Count
        Catch ex As System.Exception
            Throw ex
        Finally
            ' The same restore as in Cargar, so the base select text is unchanged for the next
            ' call.
            taAlmacen.daAlmacen.SelectCommand.CommandText = original
        End Try
    End Function

#End Region

#Region "Carga Documento-Línea"

    ''' <summary>
    ''' Private single-line form that works like the single-document loader but filters on LineaID
    ''' instead of DocumentoID.
    ''' </summary>
    Private Function CargarLineaDocumento(ByVal IDTipoDocumento As Integer, ByVal IDLinea As Integer) As Integer
        Try
            Dim IDLineas As New ArrayList
            IDLineas.Add(IDLinea)
            Return CargarLineaDocumento(IDTipoDocumento, IDLineas)
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Like the document list loader, but it matches LineaID. The same clearing, empty-list skip
    ''' and restore rules apply.
    ''' </summary>
    Private Function CargarLineaDocumento(ByVal IDTipoDocumento As Integer, ByVal IDLineas As ArrayList) As Integer
        Dim original As String = taAlmacen.daAlmacen.SelectCommand.CommandText
        Try
            Me.Clear()
            If IDLineas.Count > 0 Then
                taAlmacen.daAlmacen.SelectCommand.CommandText = original & " WHERE TipoDocumentoID=" & IDTipoDocumento & " AND LineaID IN (" & Comun.ArrayListToString(IDLineas) & ")"
                taAlmacen.Fill(Me.Movimientos_Almacen)
            End If
            Return Me.Movimientos_Almacen.Count
        Catch ex As System.Exception
            Throw ex
        Finally
            taAlmacen.daAlmacen.SelectCommand.CommandText = original
        End Try
    End Function

    ''' <summary>
    ''' Marks every movement of the given document type and lines as deleted in memory and returns
    ''' how many were marked. Nothing is removed from the database until Guardar or Actualizar runs.
    ''' Because loading clears the dataset first, any unsaved work in it is lost, and afterwards the
    ''' dataset holds only these deleted rows.
    ''' </summary>
    Public Function EliminarLineaDocumento(ByVal IDTipoDocumento As Integer, ByVal IDLineas As ArrayList) As Integer
        Dim n As Integer
        Dim i As Integer
        Try
            n = 0
            ' When no rows match, including an empty list, the loop is skipped and 0 is returned.
            If CargarLineaDocumento(IDTipoDocumento, IDLineas) > 0 Then
                ' Rows just loaded by Fill are Unchanged, so Delete only marks them Deleted and
                ' keeps them in the collection. Count therefore stays fixed, and index i stays
                ' valid through the loop.
                For i = 0 To Me.Movimientos_Almacen.Count - 1
                    Me.Movimientos_Almacen(i).Delete()
                    n += 1
                Next
            End If
            Return n
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

#Region "Dame Descripcion"

    ''' <summary>
    ''' Looks up a movement type ID by its exact description. The description is trimmed and each
    ''' single quote is doubled so it stays inside the SQL literal: "l'entrada" is sent as
    ''' 'l''entrada'. The value that comes back is converted with CInt.
    ''' </summary>
    Public Shared Function DameIDTipoMovimiento(ByVal Descripcion As String) As Integer
        Try
            Return CInt(Comun.ConsultaDevuelveValor("SELECT IDTipoMovimiento FROM tipos_movimientos WHERE Descripcion='" & Trim(Descripcion).Replace("'", "''") & "'", Comun.TipoValor.ID))
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The same lookup against tipos_sujetos; it serves the Nuevo overloads that take the subject
    ''' type as a String.
    ''' </summary>
    Public Shared Function DameIDTipoSujeto(ByVal Descripcion As String) As Integer
        Try
            Return CInt(Comun.ConsultaDevuelveValor("SELECT IDTipoSujeto FROM tipos_sujetos WHERE Descripcion='" & Trim(Descripcion).Replace("'", "''") & "'", Comun.TipoValor.ID))
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The same lookup against tipos_documentos. In the description-keyed Nuevo overloads, the
    ''' resolved ID also drives DameCodigoDocumento.
    ''' </summary>
    Public Shared Function DameIDTipoDocumento(ByVal Descripcion As String) As Integer
        Try
            Return CInt(Comun.ConsultaDevuelveValor("SELECT IDTipoDocumento FROM tipos_documentos WHERE Descripcion='" & Trim(Descripcion).Replace("'", "''") & "'", Comun.TipoValor.ID))
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Chooses where a document's code comes from by type ID: 2 asks AlbaranesCompraDS, 6 asks
    ''' AlbaranesVentaDS, and any other type returns Nothing without a lookup.
    ''' </summary>
    Private Function DameCodigoDocumento(ByVal IDTipoDocumento As Integer, ByVal IDDocumento As Integer) As String
        Dim strCodigo As String = Nothing
        Try
            Select Case IDTipoDocumento
                Case 2
                    strCodigo = AlbaranesCompraDS.DameCodigo(IDDocumento)
                Case 6
                    strCodigo = AlbaranesVentaDS.DameCodigo(IDDocumento)
            End Select
            Return strCodigo
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

#End Region

    ' DEVUELVE LA SUMA DE LAS CANTIDADES DEL MOVIMIENTO CON LA LINEA PASADA POR PARÁMETRO
    Public Function DameSumaCantidad(ByVal IDLinea As Integer) As Decimal
        Dim dv As DataView
        Dim dSuma As Decimal
        Dim i As Integer
        Try
            dSuma = 0

            dv = New DataView
            dv.Table = Me.Movimientos_Almacen
            ' The DataView's default row-state filter shows current rows only. Movements marked
            ' Deleted, such as those from EliminarLineaDocumento, are therefore left out of the
            ' sum.
            dv.RowFilter = "LineaID=" & IDLinea
            If dv.Count > 0 Then
                For i = 0 To dv.Count - 1
                    ' Each value is read as an Object by column name and converted to Decimal as
                    ' it is added.
                    dSuma += dv(i)(Me.Movimientos_Almacen.CantidadColumn.ColumnName)
                Next
            End If

            Return dSuma
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ' DEVUELVE TRUE SI HAY CAMBIOS
    Public Function TieneCambios() As Boolean
        ' GetChanges returns Nothing when the table has no Added, Modified or Deleted rows. This
        ' is therefore True after any Nuevo or EliminarLineaDocumento, until a successful Update
        ' or a reload resets the row states. Only Movimientos_Almacen is checked.
        Try
            If Not IsNothing(Me.Movimientos_Almacen.GetChanges) Then
                Return True
            End If
            Return False
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ' DEJAMOS COMO UNICA FORMA DE DAME LA EXISTENCIA LA SUMA DE LOS MOVIMIENTOS DEL ALMACEN
    Public Shared Function DameSumaMovimientosDocumento(ByVal IDDocumento As Integer, ByVal IDTipoDocumento As Integer, ByVal IDAlmacen As Integer) As Decimal
        ' Sums quantities directly in the database for one document, type and warehouse, so
        ' unsaved rows in this dataset are not counted. The argument order is document before
        ' type, the reverse of CargarDocumento. Being Shared, it needs no loaded instance.
        Try
            Return CDec(Comun.ConsultaDevuelveValor("SELECT SUM(Cantidad) FROM Movimientos_Almacen WHERE DocumentoID=" & IDDocumento & " AND TipoDocumentoID=" & IDTipoDocumento & " AND AlmacenID=" & IDAlmacen, Comun.TipoValor.NumDecimal))
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

    ' DEJAMOS COMO UNICA FORMA DE DAME LA EXISTENCIA LA SUMA DE LOS MOVIMIENTOS DEL ALMACEN
    Public Shared Function DameSumaMovimientosLinea(ByVal IDLinea As Integer, ByVal IDTipoDocumento As Integer, ByVal IDAlmacen As Integer) As Decimal
        ' Database sum for one line, type and warehouse. Unlike DameSumaCantidad, it also filters
        ' by type and warehouse, and it ignores anything not yet saved.
        Try
            Return CDec(Comun.ConsultaDevuelveValor("SELECT SUM(Cantidad) FROM Movimientos_Almacen WHERE LineaID=" & IDLinea & " AND TipoDocumentoID=" & IDTipoDocumento & " AND AlmacenID=" & IDAlmacen, Comun.TipoValor.NumDecimal))
        Catch ex As System.Exception
            Throw ex
        End Try
    End Function

End Class

Partial Public Class MovimientosAlmacenDS
    Partial Class Movimientos_AlmacenDataTable

    End Class

End Class
