' Shows a point-of-sale information form for one article, with prices for a given client and
' quantity, the resulting margin, article data and stock. The constructor fetches today's sale and
' purchase prices from TarifasDS, derives the margin, and loads per-location stock into the
' designer's EstadoAlmacenDS1. The Load handler later fills the article fields and total stock.
' _IDArticulo links the two steps. Pressing Escape on the form or its text boxes closes it.
Imports EnlaceDatos
Imports EnlaceDatos.Comun

Public Class fInfoArticuloTPV

#Region "Variables Locales"

    ''' <summary>
    ''' Set in the constructor and read in the Load handler, which runs after construction when the
    ''' form is shown.
    ''' </summary>
    Private _IDArticulo As Integer

#End Region

    Public Sub New(ByVal IDArticulo As Integer, ByVal IDCliente As Integer, ByVal Cantidad As Decimal)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        _IDArticulo = IDArticulo

        ' The caption includes the quantity because DamePrecio receives it and the prices shown
        ' depend on it.
        Me.gbPrecios.Text = "Precios para el Cliente " & EnlaceDatos.ClientesDS.DameNombreComercial(IDCliente) & " por " & Cantidad & " unidades"

        'Precios
        Dim DsTar As New TarifasDS
        'Venta
        Dim PrecioVenta As EnlaceDatos.TarifasDS.InfoPrecio = DsTar.DamePrecio(EnlaceDatos.TarifasDS.TiposTarifa.Venta, _
                                                                                    IDCliente, _
                                                                                    IDArticulo, _
                                                                                    Date.Today, _
                                                                                    Cantidad)

        ' Precio is turned into text by implicit conversion, so its format follows the current
        ' culture.
        Me.txtPrecioVenta.Text = PrecioVenta.Precio
        Me.txtDtoVenta.Text = PrecioVenta.Dto & " %"

        'Compra
        Dim PrecioCompra As EnlaceDatos.TarifasDS.InfoPrecio = DsTar.DamePrecio(EnlaceDatos.TarifasDS.TiposTarifa.Compra, _
                                                                                    -1, _
                                                                                    IDArticulo, _
                                                                                    Date.Today, _
                                                                                    Cantidad)

        Me.txtPrecioCompra.Text = PrecioCompra.Precio
        Me.txtDtoCompra.Text = PrecioCompra.Dto & " %"

        'Rentabilidad (IVA? Precio Venta
        Dim PrecioCompraSinDto As Decimal = PrecioVenta.Precio - (PrecioVenta.Dto * PrecioVenta.Precio / 100)
        Dim PrecioVentaSinDto As Decimal = PrecioCompra.Precio - (PrecioCompra.Dto * PrecioCompra.Precio / 100)

        Dim Rentabilidad As Decimal

        ' The margin is the net sale price's gain over the net purchase price, as a percentage;
        ' for example, sale 100 at 10% gives 90 and purchase 60 at 0% gives 60, so (90 - 60) * 100
        ' / 60 = 50. A zero net purchase price would divide by zero, so the margin is shown as 0
        ' instead.
        If PrecioVentaSinDto <> 0 Then
            Rentabilidad = ((PrecioCompraSinDto - PrecioVentaSinDto) * 100) / PrecioVentaSinDto
        Else
            Rentabilidad = 0
        End If

        Me.txtRentabilidad.Text = Math.Round(Rentabilidad, 2) & " %"

        'Cargar las existencias
        Me.EstadoAlmacenDS1.Cargar(IDArticulo)

    End Sub

    Private Sub fInfoArticuloTPV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'Declarar objetos de tabla a utilizar
            Dim ArticulosDS As New EnlaceDatos.ArticulosDS
            ' This is a separate instance from the designer's EstadoAlmacenDS1, used only to read
            ' the total stock.
            Dim EstAlmDS As New EstadoAlmacenDS

            'Cargar Datasets
            ArticulosDS.Cargar(_IDArticulo)
            EstAlmDS.Cargar(_IDArticulo)

            'Pasar a Pantalla
            With ArticulosDS.Articulos.FindByIDArticulo(_IDArticulo)
                txtCodigo.Text = .Codigo
                txtDescripcion.Text = .Descripcion
                txtTempFamilia.Text = .TempFamilia
                txtTempSubFamilia.Text = .TempSubFamilia
                txtIVA.Text = .TempIVA
                txtObservaciones.Text = .Observaciones
                txtStock.Text = EstAlmDS.DameStock(_IDArticulo)
            End With

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The text boxes are handled too, so Escape still closes the form while one of them has focus.
    ''' </summary>
    Private Sub fInfoArticuloTPV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, txtCodigo.KeyPress, txtDescripcion.KeyPress, txtTempFamilia.KeyPress, txtTempSubFamilia.KeyPress, txtIVA.KeyPress, txtObservaciones.KeyPress, txtStock.KeyPress
        Try
            Select Case e.KeyChar
                Case Convert.ToChar(Keys.Escape) : Me.Close()
            End Select
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#Region "Rutinas DEV_EXPRESS"

    Private Sub CargaNombreUbicaciones()
        Try
            ' The column captions take the location names returned by Comun instead of fixed text.
            Me.colUbicacion1.Caption = EnlaceDatos.Comun.DameUbicacion1
            Me.colUbicacion2.Caption = EnlaceDatos.Comun.DameUbicacion2
            Me.colUbicacion3.Caption = EnlaceDatos.Comun.DameUbicacion3
            Me.colUbicacion4.Caption = EnlaceDatos.Comun.DameUbicacion4
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub

#End Region

End Class
