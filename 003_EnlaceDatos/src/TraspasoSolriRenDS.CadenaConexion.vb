Option Strict Off
Option Explicit On

Imports EnlaceDatos.TraspasoSolriRenDSTableAdapters

Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Holds one connection string shared by all the table adapters of this dataset. The getter
    ''' returns the stored copy, so a connection string later changed directly on one adapter is not
    ''' reflected here.
    ''' </summary>
    Public Property CadenaConexion() As String
        Get
            Return _CadenaConexion
        End Get
        Set(ByVal value As String)
            ' The value is stored first, and then pushed to each adapter's connection. Every
            ' adapter field must already hold an instance, such as those the Initialized handler
            ' creates, or the first Nothing adapter throws a NullReferenceException. The adapters
            ' listed before it will then already hold the new string.
            _CadenaConexion = value
            Me.tatAgentes.Connection.ConnectionString = _CadenaConexion
            Me.tatAlmacenUbiLote.Connection.ConnectionString = _CadenaConexion
            Me.tatArticulos.Connection.ConnectionString = _CadenaConexion
            Me.tatArticulosTarifas.Connection.ConnectionString = _CadenaConexion
            Me.tatClientes.Connection.ConnectionString = _CadenaConexion
            Me.tatClientesAux.Connection.ConnectionString = _CadenaConexion
            Me.tatFamilias.Connection.ConnectionString = _CadenaConexion
            Me.tatFormasPago.Connection.ConnectionString = _CadenaConexion
            Me.tatProveedores.Connection.ConnectionString = _CadenaConexion
            Me.tatProveedoresAux.Connection.ConnectionString = _CadenaConexion
            Me.taSectorActividad.Connection.ConnectionString = _CadenaConexion
            Me.tatSubFamilias.Connection.ConnectionString = _CadenaConexion
            Me.tatTarifas.Connection.ConnectionString = _CadenaConexion
            Me.taZonaVentas.Connection.ConnectionString = _CadenaConexion
            Me.taClientesTarifas.Connection.ConnectionString = _CadenaConexion
            Me.tatCliOfertas.Connection.ConnectionString = _CadenaConexion
            Me.tatCliCondicion.Connection.ConnectionString = _CadenaConexion
            Me.tatProOfertas.Connection.ConnectionString = _CadenaConexion
            Me.tatProCondicion.Connection.ConnectionString = _CadenaConexion
            Me.tatArticulosCodigosBarras.Connection.ConnectionString = _CadenaConexion
            ' Any adapter added to the Initialized handler must also get a line here, or it keeps
            ' its own default connection.
            Me.tatCliDirEnvio.Connection.ConnectionString = _CadenaConexion
        End Set
    End Property    
    
    ''' <summary>
    ''' Creates a fresh instance of each table adapter when the dataset raises Initialized. It runs
    ''' before CadenaConexion can safely be set. If it ran again after a set, the replaced adapters
    ''' would lose the stored string until the property is assigned again.
    ''' </summary>
    Private Sub TraspasoSolriRen_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.tatAgentes = New tAgentesTableAdapter
        Me.tatAlmacenUbiLote = New tAlmacenUbiLoteTableAdapter
        Me.tatArticulos = New tArticulosTableAdapter
        Me.tatArticulosTarifas = New tArticulosTarifasTableAdapter
        Me.tatClientes = New tClientesTableAdapter
        Me.tatClientesAux = New tClientesAuxTableAdapter
        Me.tatFamilias = New tFamiliasTableAdapter
        Me.tatFormasPago = New tFormasPagoTableAdapter
        Me.tatProveedores = New tProveedoresTableAdapter
        Me.tatProveedoresAux = New tProveedoresAuxTableAdapter
        Me.taSectorActividad = New tSectorActividadTableAdapter
        Me.tatSubFamilias = New tSubfamiliasTableAdapter
        Me.tatTarifas = New tTarifasTableAdapter
        Me.taZonaVentas = New tZonaVentasTableAdapter
        Me.taClientesTarifas = New tClientesTarifasTableAdapter
        Me.tatCliCondicion = New tCliCondicionTableAdapter
        Me.tatCliOfertas = New tCliOfertasTableAdapter
        Me.tatProOfertas = New tProOfertasTableAdapter
        Me.tatProCondicion = New tProCondicionTableAdapter
        Me.tatArticulosCodigosBarras = New tArticulosCodigoBarrasTableAdapter
        Me.tatCliDirEnvio = New tCliDirEnvioTableAdapter
    End Sub
    
End Class
