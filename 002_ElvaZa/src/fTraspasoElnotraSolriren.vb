''' <summary>
''' Brings sectors, zones, agents, payment forms, customers, suppliers, families, articles,
''' tariffs, conditions and stock from the other program's database (CadenaConexion) into this
''' one, through TraspasoSolriRenDS.Traspaso.
''' </summary>
Public Class fTraspasoElnotraSolriren

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to its start and progress events;
    ''' the same instance serves every run started from this form.
    ''' </summary>
    Private WithEvents oTraspaso As New TraspasoSolriRenDS
    Private _CadenaConexion As String = String.Empty
    ''' <summary>
    ''' Counts the Inicio events of the current run; it is reset to zero on each click so the label
    ''' climbs from 1 to 13.
    ''' </summary>
    Private _Paso As Integer

    ''' <summary>
    ''' Connection string of the database the data comes from.
    ''' </summary>
    Public Property CadenaConexion() As String
        Get
            Return _CadenaConexion
        End Get
        Set(ByVal value As String)
            _CadenaConexion = value
        End Set
    End Property

    Private Sub btnIniciar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIniciar.Click
        Try
            ' The button stays disabled for the whole synchronous transfer and is re-enabled in
            ' Finally, whether Traspaso finishes or throws.
            btnIniciar.Enabled = False
            _Paso = 0
            ' Copied on every click, so a connection string set after the form opened is used by
            ' the next run.
            oTraspaso.CadenaConexion = _CadenaConexion
            oTraspaso.Traspaso()
            lblEstado.Text = "Traspaso finalizado."
            MsgBox("Traspaso realizado correctamente.", MsgBoxStyle.OkOnly, Me.Text)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        Finally
            btnIniciar.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Each master transferred raises its Inicio event once, in a fixed order of 13.
    ''' </summary>
    Private Sub oTraspaso_Inicio() Handles oTraspaso.onSectoresInicio, oTraspaso.onZonaVentasInicio, oTraspaso.onAgentesInicio, oTraspaso.onFormasPagoInicio, _
                                           oTraspaso.onFormasTarifasInicio, oTraspaso.onClientesInicio, oTraspaso.onProveedoresInicio, oTraspaso.onFamiliasInicio, _
                                           oTraspaso.onArticulosInicio, oTraspaso.onTarifasInicio, oTraspaso.onCondicionesClienteInicio, oTraspaso.onCondicionesProveedorInicio, _
                                           oTraspaso.onStockInicio
        _Paso += 1
        ' On the third Inicio event this reads "Paso 3 de 13"; Refresh repaints at once because
        ' the transfer is running on this same thread inside the click handler.
        lblPaso.Text = "Paso " & _Paso & " de 13"
        lblPaso.Refresh()
    End Sub

    Private Sub oTraspaso_MasUno(ByVal Actual As Integer, ByVal Total As Integer) Handles oTraspaso.onSectoresMasUno, oTraspaso.onZonaVentasMasUno, oTraspaso.onAgentesMasUno, oTraspaso.onFormasPagoMasUno, _
                                                                                         oTraspaso.onFormasTarifasMasUno, oTraspaso.onClientesMasUno, oTraspaso.onProveedoresMasUno, oTraspaso.onFamiliasMasUno, _
                                                                                         oTraspaso.onSubfamiliasMasUno, oTraspaso.onArticulosMasUno, oTraspaso.onTarifasVentaMasUno, oTraspaso.onTarifasCompraMasUno, _
                                                                                         oTraspaso.onCondicionesClienteMasUno, oTraspaso.onCondicionesProveedorMasUno, oTraspaso.onStockMasUno
        ' The maximum is reset from Total on each call, so the bar restarts for every master; for
        ' example Actual 40 with Total 250 fills 16 percent. Subfamilias and the two tarifa events
        ' report progress here without an Inicio of their own.
        pbEstado.Properties.Maximum = Total
        pbEstado.EditValue = Actual
        lblEstado.Text = "Traspasando " & Actual & " de " & Total
        lblEstado.Refresh()
    End Sub

End Class
