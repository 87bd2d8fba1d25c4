Imports DevExpress.XtraBars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fPrincipal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Holds the main window's menu entries, menu separators and navigation-bar links as fields, so
    ''' the class can reach each control by name and react to its events. Each field is WithEvents,
    ''' so any method of this class whose Handles clause names the field is bound to whatever object
    ''' the field currently holds. Assigning a new object moves that binding to it, and assigning
    ''' Nothing removes it. Friend access lets other code in the same assembly read or replace these
    ''' controls.
    ''' </summary>
    Friend WithEvents nbAbonosCompras As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbTraspasoMaterial As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents miDocumentosTraspaso As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A NavBarItem and a ToolStripMenuItem are separate objects with separate events, so an action
    ''' offered both as a menu entry and as a navigation-bar link needs a handler bound to each
    ''' field.
    ''' </summary>
    Friend WithEvents nbDocumentosTraspaso As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents ListadoDeEfectosImpagadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miMovimientosCaja As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miCorreccionCuentas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TraspasoDatosEmpresaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miMovimientosCajaTPV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pruebas1914XMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PruebasExportacionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PruebasTaxonomiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miTaxonomia As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These separators are declared out of numeric order, but declaration order has no effect on
    ''' layout; where each separator appears depends only on its position in the owning strip's
    ''' Items collection.
    ''' </summary>
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miExportacionMaestros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miImportacionDatos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miDocumentoMontaje As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents miRentabilidadDocMontaje As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorregirImporteFacturaVentasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorregirImporteFacturaComprasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorregirImporteAlbaranVentasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CorregirImporteAlbaranComprasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripMenuItem can hold its own DropDownItems, so whether one of these export entries
    ''' opens a submenu or runs an action depends on how its items are filled, not on this
    ''' declaration.
    ''' </summary>
    Friend WithEvents miExportacionDocumentos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miExportacionFacturasVenta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miExportacionFacturasCompra As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' This field is Private and not WithEvents, so no Handles clause can bind to it. Any of its
    ''' events must be wired with AddHandler.
    ''' </summary>
    Private oUsuarios As EnlaceDatos.UsuariosDS
    ''' <summary>
    ''' An Integer field starts at 0 before anything assigns it.
    ''' </summary>
    Private m_ChildFormNumber As Integer

End Class
