Partial Class fPrincipal
    Inherits System.Windows.Forms.Form

    Friend WithEvents nbAlbaranesCompra As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents miRealizarCopia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miRestaurarCopia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miFormasPago As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miFacturasVenta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miAlbaranesCompra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miFacturasCompra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miAlbaranadoAutomatico As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miFacturacionAutomatica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEstadoAlmacen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miHojasCarga As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miNecesidadAlmacen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ngCompras As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbFacturasVenta As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbAlbaranadoAutomatico As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbFacturacionAutomatica As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbFacturasCompra As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ngAlmacen As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbEstadoAlmacen As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbHojasCarga As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbNecesidadAlmacen As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents miCartera As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VentasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miListadoClientes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miListadoFacturacionAnualVentas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miListadoPedidos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miListadoAlbaranesVenta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miListadoFacturasVenta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComprasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miListadoProveedores As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miListadoFacturacionAnualCompras As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miListadoOrdenesCompra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miListadoAlbaranesCompra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlmacénToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miListadoEstadoAlmacen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miListadoHistoricoMovimientos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CarteraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miEfectos As System.Windows.Forms.ToolStripMenuItem

End Class
