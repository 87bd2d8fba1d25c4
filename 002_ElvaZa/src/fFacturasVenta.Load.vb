Imports DevExpress.XtraEditors
Imports DevExpress.Utils


Partial Public Class fFacturasVenta
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Métodos Generales "

    '''********************************************************************
    ''' Procedimiento:	fFacturasVenta_Load
    ''' Descripción     Carga inicial de datos del formulario
    '''********************************************************************
    Private Sub fFacturasVenta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The lookup lists are loaded first, so the bound editors have their values before any
            ' field configuration runs.
            FormasPagoDS1.CargarTipoEfecto(1)
            AgentesDS1.Cargar()
            VariacionesFinancierasDS1.Cargar()

            ' Links this form's delivery-note dataset to the invoice dataset. It is done before
            ' the parameters and controls are set up, so the invoice side uses the same instance
            ' the delivery-note grid works with.
            FacturasVentaDS1.AlbaranesDS = Me.AlbaranesVentaDS1

            'Cargamos parámetros
            Me.CargaMaxLengths()
            Me.CargaDecimales()

            ' Cargamos el foco
            txtCodigo.Focus()

            'Determinamos si mostramos el botón de Búsqueda completa o no.
            btnBusquedaCompleta.ToolTip = "Pulse aquí para buscar sobre todo el histórico, sin límite de meses."
            ' A month limit of zero or less means searches already cover the whole history, so the
            ' full-search button would add nothing and stays hidden.
            If EnlaceDatos.Comun.DameNumMesesLimite() > 0 Then
                btnBusquedaCompleta.Visible = True
            Else
                btnBusquedaCompleta.Visible = False
            End If

            'Determinamos si mostramos el botón de previsualización de Impresión de facturas
            'en formato matricial o no.
            If Comun.MatricialFV Then
                tsbPrevisualizar.Visible = True
            Else
                tsbPrevisualizar.Visible = False
            End If

            ' Posicionamos la primera pestaña (por defecto en la del constructor
            ' es la de parámetros.
            Me.xtcFV.SelectedTabPage = Me.tpDatosFactura

            ' Must come after the data loads and parameter setup above, and before controls are
            ' deactivated below.
            ConfiguraParametrizables()

            ' Runs after the tab selection and the configurable fields are set up, so the form
            ' always opens read-only whatever those steps changed.
            Comun.ActivarDesactivarControles(Me, False)

            ' Marca que ya ha acabado de cargarse
            Me.Cargando = False

        Catch ex As Exception
            ' The error is caught here, so the form still opens, possibly with some lists unloaded
            ' or controls not yet configured.
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
