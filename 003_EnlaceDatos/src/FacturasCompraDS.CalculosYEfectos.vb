' Keeps a purchase invoice's computed amounts in step with the delivery notes linked to it, and
' turns saved invoice changes into effects. CalculaImportesFactura clears the invoice's tax-base
' rows, then walks each linked note and its lines and feeds signed net amounts into
' AñadeBaseImponible, which keeps one accumulating row per VAT type and surcharge flag. It then
' sums the bases and applies the financial variation and the withholding. GeneraEfectos reads the
' pending row states of Facturas_Compra to create, regenerate or delete effects, so it must run
' before changes are accepted. The shared helpers query the Efectos table directly. Option Strict
' Off is what lets the untyped DataRowView values below be compared and added late-bound.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class FacturasCompraDS
    Inherits DataSet
    Implements IReglas
    Implements IMantenimiento


#Region "Eventos"
#End Region

#Region "Funciones Privadas"
    ''' <summary>
    ''' Rebuilds every Temp amount of one loaded invoice from the notes loaded in _Albaranes.
    ''' FindByIDFacturaCompra returns Nothing when the invoice is not in Facturas_Compra, so the
    ''' first assignment to Fact would then throw.
    ''' </summary>
    Private Sub CalculaImportesFactura(ByVal IDFactura As Integer)
        Try
            'x cada albaran de la factura
            'segun si es un abono o una factura tendremos q sumar o restar
            Dim iFila As Integer
            Dim i As Integer

            Dim dvAlbaranes As DataView
            Dim dvLineasAlbaranes As DataView

            Dim imp As Decimal

            Dim Fact As Facturas_CompraRow
            Fact = Facturas_Compra.FindByIDFacturaCompra(IDFactura)


            ' Bases are rebuilt from scratch because AñadeBaseImponible adds onto existing rows;
            ' without this step, each recalculation would add the invoice's amounts to the
            ' previous ones again.
            EliminaBasesImponibles(IDFactura)

            ' These accumulators are built with += and -= in the loop below, so they must start at
            ' zero.
            Fact.TempImporteNeto = 0
            Fact.TempImporteTotal = 0
            Fact.TempPortes = 0

            dvAlbaranes = New DataView
            dvAlbaranes.Table = _Albaranes.Albaranes_Compra
            dvAlbaranes.RowFilter = "FacturaCompraID=" & IDFactura


            ' Only notes whose FacturaCompraID equals this invoice are visited, and only the notes
            ' currently loaded in _Albaranes.
            For iFila = 0 To dvAlbaranes.Count - 1

                dvLineasAlbaranes = New DataView
                dvLineasAlbaranes.Table = _Albaranes.Albaranes_Compra_Lineas
                ' The line view is rebuilt per note, filtered on that note's IDAlbaranCompra.
                dvLineasAlbaranes.RowFilter = "AlbaranCompraID=" & dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.IDAlbaranCompraColumn.ColumnName)

                For i = 0 To dvLineasAlbaranes.Count - 1
                    ' A note flagged Abono subtracts from the invoice: a line with TempNeto 100
                    ' enters the base as -100, so credit notes reduce the VAT bases.
                    If dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.AbonoColumn.ColumnName) = True Then
                        AñadeBaseImponible(IDFactura, _
                                            CInt(dvLineasAlbaranes(i)(_Albaranes.Albaranes_Compra_Lineas.IVAIDColumn.ColumnName)), _
                                            CBool(dvLineasAlbaranes(i)(_Albaranes.Albaranes_Compra_Lineas.RecargoEquivalenciaColumn.ColumnName)), _
                                            CDec(dvLineasAlbaranes(i)(_Albaranes.Albaranes_Compra_Lineas.TempNetoColumn.ColumnName) * -1), Fact.Fecha)
                    Else
                        AñadeBaseImponible(IDFactura, _
                                            CInt(dvLineasAlbaranes(i)(_Albaranes.Albaranes_Compra_Lineas.IVAIDColumn.ColumnName)), _
                                            CBool(dvLineasAlbaranes(i)(_Albaranes.Albaranes_Compra_Lineas.RecargoEquivalenciaColumn.ColumnName)), _
                                            CDec(dvLineasAlbaranes(i)(_Albaranes.Albaranes_Compra_Lineas.TempNetoColumn.ColumnName)), Fact.Fecha)

                    End If

                Next

                ' añadimos el iva de los portes
                If dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.PortesPagadosColumn.ColumnName) = False Then
                    'comprobamos si hay que calcular los portes teniendo en cuenta q estan pagados
                    If dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.AbonoColumn.ColumnName) = True Then
                        ' Shipping is added only when PortesPagados is False. It always goes to
                        ' the VAT type obtained from DameIVAPortes through IVADS.DameID, never
                        ' with surcharge, and it takes the same sign rule as the lines.
                        AñadeBaseImponible(IDFactura, _
                                            IVADS.DameID(Convert.ToInt32(Comun.DameIVAPortes)), _
                                            False, CDec(dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.PortesColumn.ColumnName) * -1), Fact.Fecha)

                        ' TempPortes holds the signed shipping total on its own; it is not
                        ' subtracted from the bases.
                        Fact.TempPortes -= dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.PortesColumn.ColumnName)
                    Else
                        AñadeBaseImponible(IDFactura, _
                                            IVADS.DameID(Convert.ToInt32(Comun.DameIVAPortes)), _
                                            False, CDec(dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.PortesColumn.ColumnName)), Fact.Fecha)

                        Fact.TempPortes += dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.PortesColumn.ColumnName)
                    End If
                End If

                ' TempImporteNeto adds each note's own TempNeto, not the line sums, and shipping
                ' is not part of it.
                If dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.AbonoColumn.ColumnName) = True Then
                    Fact.TempImporteNeto -= dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.TempNetoColumn.ColumnName)
                Else
                    Fact.TempImporteNeto += dvAlbaranes(iFila)(_Albaranes.Albaranes_Compra.TempNetoColumn.ColumnName)
                End If

            Next

            ' imp is the base from which the variation and the final total are derived below.
            imp = DameSumaBasesImponibles(IDFactura)


            'calculamos la variacion financiera
            If Fact.ImporteVariacionF <> 0 Then
                Dim impVar As Decimal

                If Fact.PorcVariacionF Then
                    ' Percentage case: imp 1000 with ImporteVariacionF 2 gives impVar 20.00,
                    ' rounded to two decimals.
                    impVar = Math.Round((imp * (Fact.ImporteVariacionF) / 100), 2)
                Else
                    ' Otherwise ImporteVariacionF is taken as a fixed amount.
                    impVar = Fact.ImporteVariacionF
                End If

                ' TempImporteVariacion keeps the amount before its sign is applied, so it stays
                ' positive for a positive input.
                Fact.TempImporteVariacion = impVar
                ' VariacionFinancieraID 1 turns the variation into a deduction: 1000 at 2% gives a
                ' total of 980, while TempImporteVariacion still shows 20.
                If Fact.VariacionFinancieraID = 1 Then
                    impVar *= -1
                End If

                Fact.TempImporteTotal = imp + impVar
            Else
                Fact.TempImporteVariacion = 0
                Fact.TempImporteTotal = imp
            End If


            If Fact.Retencion <> 0 Then
                ' The withholding is taken on BaseRetencion, not on imp, and is not rounded:
                ' BaseRetencion 1000 at Retencion 15 gives a TempCuota of 150 and lowers the total
                ' by 150.
                Fact.TempCuota = ((Fact.BaseRetencion) * (Fact.Retencion) / 100)
                Fact.TempImporteTotal -= Fact.TempCuota
            Else
                Fact.TempCuota = 0
            End If

        Catch ex As Exception
            ' Nothing is rolled back on error, so bases and Temp columns can be left partly
            ' recalculated when this throws.
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Removes this invoice's base rows. Rows already stored are only marked Deleted, so the
    ''' removal can be saved; rows added since the last accept are removed outright.
    ''' </summary>
    Private Sub EliminaBasesImponibles(ByVal IDFactura As Integer)
        Try
            Dim dvBI As DataView
            dvBI = New DataView
            dvBI.Table = Bases_Imponibles
            dvBI.RowFilter = "FacturaCompraID=" & IDFactura

            Dim i As Integer

            ' The loop runs backwards because the view, showing current rows only, drops each row
            ' once it is deleted, which shifts the later indexes.
            For i = dvBI.Count - 1 To 0 Step -1
                dvBI(i).Delete()
            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Accumulates Neto into the single base row for this invoice, VAT type and surcharge flag,
    ''' creating the row on first use, then recomputes its tax amounts.
    ''' </summary>
    Private Sub AñadeBaseImponible(ByVal IDFactura As Integer, ByVal IDIVA As Integer, ByVal RecargoEquivalencia As Boolean, _
                                    ByVal Neto As Decimal, ByVal Fecha As Date)
        Try


            Dim dvBI As DataView

            dvBI = New DataView
            dvBI.Table = Bases_Imponibles
            ' These three values together pick out the one row per combination, so lines with the
            ' same VAT type but a different surcharge flag go to separate bases.
            dvBI.RowFilter = "FacturaCompraID=" & IDFactura & " AND IVAID=" & IDIVA & " AND TieneRecargo=" & IIf(RecargoEquivalencia, "1", "0")

            'tipos (para la clave primaria) tipo iva - recargoEquivalencia

            If dvBI.Count = 0 Then
                'crearemos el registro
                Dim oNewBase_RowTemp As Bases_ImponiblesRow
                ' The VAT rate, surcharge rate and TempFecha are set only when the row is created;
                ' later calls reuse those values.
                oNewBase_RowTemp = Bases_Imponibles.NewBases_ImponiblesRow
                oNewBase_RowTemp.FacturaCompraID = IDFactura
                oNewBase_RowTemp.IVAID = IDIVA
                oNewBase_RowTemp.IVA = IVADS.DameIVA(IDIVA)

                If RecargoEquivalencia Then
                    ' The surcharge rate is filled only when the flag is set; otherwise that field
                    ' is left as the new row has it.
                    oNewBase_RowTemp.RecargoEquivalencia = IVADS.DameRecargoEquivalencia(IDIVA)
                End If

                oNewBase_RowTemp.TieneRecargo = RecargoEquivalencia

                oNewBase_RowTemp.TempFecha = Fecha

                ' Once added, the row passes the view's filter and shows up in it, so dvBI(0)
                ' below points at it in both branches.
                Bases_Imponibles.AddBases_ImponiblesRow(oNewBase_RowTemp)
            End If


            With CType(dvBI(0).Row, Bases_ImponiblesRow)
                .BaseImponible += Neto

                ' VAT is recomputed on the whole accumulated base on each call, not summed from
                ' rounded line amounts: two lines of 0.03 at 21% give 0.01 here, where rounding
                ' each line would give 0.02. Math.Round rounds halves to even by default.
                .ImporteIVA = Math.Round(((.BaseImponible * .IVA) / 100), 2)
                If .TieneRecargo Then
                    ' The surcharge amount is refreshed only for rows flagged TieneRecargo.
                    .ImporteRecargo = Math.Round(((.BaseImponible * .RecargoEquivalencia) / 100), 2)
                End If
            End With
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Answers from the notes loaded in AlbaranesDS, not from the database, so a note that has not
    ''' been loaded is not seen; deleted rows are not counted by the view.
    ''' </summary>
    Public Function FacturaTieneAlbaranesEnlazados(ByVal IDFactura As Integer) As Boolean
        Try

            Dim dv As DataView
            dv = New DataView
            dv.Table = AlbaranesDS.Albaranes_Compra
            dv.RowFilter = "FacturaCompraID=" & IDFactura

            If dv.Count > 0 Then Return True

            Return False
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region "Funciones Publicas"
    ''' <summary>
    ''' Makes three passes over Facturas_Compra by row state: added, modified and deleted. It relies
    ''' on those states, so it has to run before AcceptChanges. No value is assigned to the result,
    ''' so the function returns 0.
    ''' </summary>
    Private Function GeneraEfectos(ByRef oEfectos As EfectosDS) As Integer
        Try
            Dim iFila As Integer
            Dim bCodigo As Boolean

            ' The effects for the loaded and deleted invoice IDs are loaded into oEfectos before
            ' any of them is regenerated or removed.
            oEfectos.CargarIDFactura(DameIDsCargadosYEliminados, 4)

            Dim dv As DataView
            dv = New DataView
            dv.Table = Facturas_Compra

            'nuevas
            dv.RowStateFilter = DataViewRowState.Added
            ' Each new invoice gets its effects from its supplier, form of payment, computed
            ' TempImporteTotal and date.
            For iFila = 0 To dv.Count - 1
                With CType(dv(iFila).Row, Facturas_CompraRow)
                    oEfectos.GeneraEfectos(TiposDocumento.FacturaCompra, .IDFacturaCompra, TiposCliPro.Proveedor, .ProveedorID, .FormaPagoID, .TempImporteTotal, .Fecha)
                End With
            Next

            'modificadas
            dv.RowStateFilter = DataViewRowState.ModifiedCurrent
            For iFila = 0 To dv.Count - 1
                With CType(dv(iFila).Row, Facturas_CompraRow)
                    ' A modified invoice is looked at again only when the total, form of payment,
                    ' date or supplier changed; Or, not OrElse, runs all four checks.
                    If HaCambiadoCampo(dv(iFila).Row, Facturas_Compra.TempImporteTotalColumn.ColumnName) _
                        Or HaCambiadoCampo(dv(iFila).Row, Facturas_Compra.FormaPagoIDColumn.ColumnName) _
                        Or HaCambiadoCampo(dv(iFila).Row, Facturas_Compra.FechaColumn.ColumnName) _
                        Or HaCambiadoCampo(dv(iFila).Row, Facturas_Compra.ProveedorIDColumn.ColumnName) Then

                        ' bCodigo starts False and is handed to onModificacionFactura handlers;
                        ' the effects are regenerated only if it is True after the event.
                        bCodigo = False
                        RaiseEvent onModificacionFactura(.Codigo, bCodigo)


                        If bCodigo Then
                            ' Old effects are deleted before new ones are generated, so the
                            ' invoice does not end up with both sets.
                            oEfectos.EliminaEfectos(.IDFacturaCompra, TiposDocumento.FacturaCompra)
                            oEfectos.GeneraEfectos(TiposDocumento.FacturaCompra, .IDFacturaCompra, TiposCliPro.Proveedor, .ProveedorID, .FormaPagoID, .TempImporteTotal, .Fecha)
                        End If


                    End If
                End With
            Next

            'eliminadas
            dv.RowStateFilter = DataViewRowState.Deleted
            For iFila = 0 To dv.Count - 1
                ' A deleted row's fields can only be read through its Original version, which is
                ' why the ID is read with DataRowVersion.Original.
                oEfectos.EliminaEfectos(DameValorSiExiste(dv(iFila).Row, Facturas_Compra.IDFacturaCompraColumn.ColumnName, DataRowVersion.Original), TiposDocumento.FacturaCompra)
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Queries the database directly, so unsaved changes are ignored. The answer is False as soon
    ''' as one effect of type 4 for this invoice has SituacionID 3, belongs to a remittance, is
    ''' liquidated or has expenses.
    ''' </summary>
    Public Shared Function SePuedeModificar(ByVal IDFactura As Integer) As Boolean

        Try
            If ConsultaDevuelveValor("SELECT COUNT(*) FROM Efectos WHERE TipoDocumentoID=4 AND FacturaID=" & IDFactura & " AND (SituacionID=3 OR RemesaID IS NOT NULL OR Liquidado<>0 OR Gastos<>0)", TipoValor.Entero) > 0 Then Return False

            Return True
        Catch ex As Exception
            Throw ex
        End Try


    End Function

    Public Shared Function FacturaCobrada(ByVal IDFactura As Integer) As Boolean
        Try
            'pueda ser q no haya efectos en cuyo caso el metodo devolvera false!!!
            If ConsultaDevuelveValor("SELECT COUNT(*) FROM Efectos WHERE FacturaID=" & IDFactura & " AND TipoDocumentoID=" & CInt(Enumerados.TiposDocumento.FacturaCompra), TipoValor.Entero) > 0 Then
                ' Any effect whose SituacionID is neither 3 nor 4 makes the invoice unpaid at
                ' once.
                If ConsultaDevuelveValor("SELECT COUNT(*) FROM Efectos WHERE FacturaID=" & IDFactura & " AND TipoDocumentoID=" & CInt(Enumerados.TiposDocumento.FacturaCompra) & " AND SituacionID NOT IN (3,4)", TipoValor.Entero) > 0 Then Return False


                Dim alEfectosAgrupados As ArrayList
                Dim bPagadoTotalmente As Boolean
                Dim iFila As Integer

                'comprobamos los ps agrupados
                alEfectosAgrupados = ConsultaDevuelveVariosValores("SELECT IDEfecto FROM Efectos WHERE FacturaID=" & IDFactura & " AND TipoDocumentoID=" & CInt(Enumerados.TiposDocumento.FacturaCompra) & " AND SituacionID = 4")
                ' Effects with SituacionID 4 are checked one by one through
                ' EfectosDS.EfectoAgrupadoLiquidado; with none of them, all effects are in
                ' situation 3 and the invoice counts as paid.
                If alEfectosAgrupados.Count > 0 Then

                    bPagadoTotalmente = False
                    For iFila = 0 To alEfectosAgrupados.Count - 1

                        ' Despite its name, the flag becomes True when a grouped effect is not
                        ' liquidated; the loop checks every effect without stopping early.
                        If Not EfectosDS.EfectoAgrupadoLiquidado(CInt(alEfectosAgrupados(iFila))) Then bPagadoTotalmente = True

                    Next

                    ' A True flag means at least one grouped effect is still open, so False is
                    ' returned.
                    If bPagadoTotalmente Then Return False
                    Return True
                Else
                    Return True
                End If
            Else
                'no hay efectos
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reloads only the invoices with a null ImporteSOLO_LISTADO, copies TempImporteTotal into it
    ''' and saves. Clear discards whatever the dataset held before the call.
    ''' </summary>
    Public Sub CorrigeImporteSOLO_LISTADO()
        Try
            'para corregir los datos anteriores a meterle la columna importe solo listado
            'ponemos el valor con tempimporterotal
            Dim iFila As Integer
            ' PonerEventos runs in Finally, so the removal done here is undone even when loading
            ' or saving throws.
            QuitarEventos()
            Clear()
            Cargar("ImporteSOLO_LISTADO IS NULL", "")
            For iFila = 0 To Facturas_Compra.Count - 1
                Facturas_Compra(iFila).ImporteSOLO_LISTADO = 0
                ' The final value is whatever TempImporteTotal holds for each row once Cargar has
                ' loaded it.
                Facturas_Compra(iFila).ImporteSOLO_LISTADO = Facturas_Compra(iFila).TempImporteTotal
            Next
            Guardar()

        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Sub

    ''' <summary>
    ''' Removes from AlbaranesDS every note whose FacturaCompraID is DBNull, with its lines.
    ''' </summary>
    Private Sub QuitarAlbaranesNoFacturados()
        Try
            Dim iFila As Integer
            Dim fila1() As DataRow

            ' comprobamos los albaranes q no se han facturado
            For iFila = AlbaranesDS.Albaranes_Compra.Count - 1 To 0 Step -1

                ' Rows are walked backwards because removing a row shifts the indexes of the rows
                ' after it.
                If IsDBNull(AlbaranesDS.Albaranes_Compra(iFila)(AlbaranesDS.Albaranes_Compra.FacturaCompraIDColumn.ColumnName)) Then
                    'los eliminamos del datasource
                    fila1 = AlbaranesDS.Albaranes_Compra_Lineas.Select("AlbaranCompraID=" & AlbaranesDS.Albaranes_Compra(iFila).IDAlbaranCompra)
                    For i As Integer = fila1.Length - 1 To 0 Step -1
                        ' Lines are removed before their note. Remove detaches the rows instead of
                        ' marking them Deleted, so no deletion is ever saved for them.
                        AlbaranesDS.Albaranes_Compra_Lineas.RemoveAlbaranes_Compra_LineasRow(CType(fila1(i), AlbaranesCompraDS.Albaranes_Compra_LineasRow))
                    Next

                    AlbaranesDS.Albaranes_Compra.RemoveAlbaranes_CompraRow(AlbaranesDS.Albaranes_Compra(iFila))

                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

#Region "Clase Facturas_CompraDataTable"
    <Global.System.Serializable(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Facturas_CompraDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' The column fields are set by the initialisation routines the constructors call; until
        ''' then they are Nothing, as are the properties that return them.
        ''' </summary>
        Private columnIDFacturaCompra As Global.System.Data.DataColumn
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnProveedorID As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnRazonSocial As Global.System.Data.DataColumn
        Private columnNombreComercial As Global.System.Data.DataColumn
        Private columnDireccion As Global.System.Data.DataColumn
        Private columnCodPostal As Global.System.Data.DataColumn
        Private columnPoblacion As Global.System.Data.DataColumn
        Private columnProvincia As Global.System.Data.DataColumn
        Private columnPais As Global.System.Data.DataColumn
        Private columnCIF As Global.System.Data.DataColumn
        Private columnFormaPagoID As Global.System.Data.DataColumn
        Private columnVariacionFinancieraID As Global.System.Data.DataColumn
        Private columnImporteVariacionF As Global.System.Data.DataColumn
        Private columnPorcVariacionF As Global.System.Data.DataColumn
        Private columnObservaciones As Global.System.Data.DataColumn
        Private columnBaseRetencion As Global.System.Data.DataColumn
        Private columnRetencion As Global.System.Data.DataColumn
        Private columnCodigoProveedor As Global.System.Data.DataColumn
        ''' <summary>
        ''' The Temp columns hold the values CalculaImportesFactura computes: total, net amount,
        ''' shipping, variation and withholding amount.
        ''' </summary>
        Private columnTempImporteTotal As Global.System.Data.DataColumn
        Private columnTempImporteNeto As Global.System.Data.DataColumn
        Private columnTempPortes As Global.System.Data.DataColumn
        Private columnTempIDFacturaCompra As Global.System.Data.DataColumn
        Private columnTempImporteVariacion As Global.System.Data.DataColumn
        Private columnTempCuota As Global.System.Data.DataColumn
        ''' <summary>
        ''' ImporteSOLO_LISTADO is the column CorrigeImporteSOLO_LISTADO fills from
        ''' TempImporteTotal.
        ''' </summary>
        Private columnImporteSOLO_LISTADO As Global.System.Data.DataColumn
        Private columnParam1 As Global.System.Data.DataColumn
        Private columnParam2 As Global.System.Data.DataColumn
        Private columnParam3 As Global.System.Data.DataColumn
        Private columnParam4 As Global.System.Data.DataColumn
        Private columnParam5 As Global.System.Data.DataColumn
        Private columnParam6 As Global.System.Data.DataColumn
        Private columnParam7 As Global.System.Data.DataColumn
        Private columnParam8 As Global.System.Data.DataColumn
        Private columnParam9 As Global.System.Data.DataColumn
        Private columnParam10 As Global.System.Data.DataColumn
        Private columnTempFormaPago As Global.System.Data.DataColumn

        ''' <summary>
        ''' This event carries typed row arguments through Facturas_CompraRowChangeEventHandler.
        ''' </summary>
        Public Event Facturas_CompraRowChanging As Facturas_CompraRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Facturas_Compra"
            ' BeginInit and EndInit enclose InitClass, so the schema is built as one batch and
            ' checked once at EndInit.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds the schema from the serialized data, so only InitVars
            ' runs here to bind the column fields to it.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDFacturaCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDFacturaCompra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProveedorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedorID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RazonSocialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRazonSocial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NombreComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreComercial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPostal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FormaPagoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property VariacionFinancieraIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariacionFinancieraID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteVariacionFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteVariacionF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PorcVariacionFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcVariacionF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BaseRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseRetencion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetencion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CodigoProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoProveedor
            End Get
        End Property

        ''' <summary>
        ''' GeneraEfectos compares this column's current and original values to decide whether
        ''' effects need regenerating.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempImporteTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImporteTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempImporteNetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImporteNeto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempPortesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPortes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempIDFacturaCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempIDFacturaCompra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempImporteVariacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempImporteVariacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempCuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCuota
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ImporteSOLO_LISTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteSOLO_LISTADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Param10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnParam10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TempFormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFormaPago
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted, so this count can exceed the number of
                ' visible invoices.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Facturas_CompraRow
            Get
                ' The cast succeeds because every row in this table is created as a
                ' Facturas_CompraRow; an index out of range throws.
                Return CType(Me.Rows(index), Facturas_CompraRow)
            End Get
        End Property

    End Class
#End Region

End Class
