Partial Class fTarifas
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlNavegacion = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancelar = New System.Windows.Forms.ToolStripButton
        Me.tsbGrabar = New System.Windows.Forms.ToolStripButton
        Me.lblNumTotal = New System.Windows.Forms.ToolStripLabel
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.tpFamilias = New DevExpress.XtraTab.XtraTabPage
        Me.dgFamiliasVenta = New DevExpress.XtraGrid.GridControl
        Me.bsFamiliasVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.TarifasDS1 = New EnlaceDatos.TarifasDS
        Me.gvFamiliasVenta = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colFamiliasVentaIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaTempFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnFamiliasVentaTempFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colFamiliasVentaTempSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnFamiliasVentaTempSubFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colFamiliasVentaTempArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnFamiliasVentaTempArticulo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colFamiliasVentaPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtFamiliasVentaPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colFamiliasVentaDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaCantidadMin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasVentaAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkFamiliasVentaAcumulado = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.dgFamiliasCompra = New DevExpress.XtraGrid.GridControl
        Me.bsFamiliasCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvFamiliasCompra = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colFamiliasCompraIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraTempFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnFamiliasCompraTempFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colFamiliasCompraTempSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnFamiliasCompraTempSubFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colFamiliasCompraTempArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnFamiliasCompraTempArticulo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colFamiliasCompraPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtFamiliasCompraPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colFamiliasCompraDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraCantidadMin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFamiliasCompraAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkFamiliasCompraAcumulable = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnFamiliasVentaAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.btnFamiliasVentaEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.btnFamiliasCompraAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.btnFamiliasCompraEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.tpSubFamilias = New DevExpress.XtraTab.XtraTabPage
        Me.dgSubFamiliasVenta = New DevExpress.XtraGrid.GridControl
        Me.bsSubFamiliasVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvSubFamiliasVenta = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSubFamiliasVentaIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaTempFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSubFamiliasVentaTempFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSubFamiliasVentaTempSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSubFamiliasVentaTempSubFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSubFamiliasVentaTempArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSubFamiliasVentaTempArticulo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSubFamiliasVentaPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtSubFamiliasVentaPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colSubFamiliasVentaDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaCantidadMin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasVentaAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkSubFamiliasVentaAcumulable = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.dgSubFamiliasCompra = New DevExpress.XtraGrid.GridControl
        Me.bsSubFamiliasCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvSubFamiliasCompra = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSubFamiliasCompraIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraTempFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSubFamiliasCompraTempFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSubFamiliasCompraTempSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSubFamiliasCompraTempSubFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSubFamiliasCompraTempArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSubFamiliasCompraTempArticulo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSubFamiliasCompraPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtSubFamiliasCompraPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colSubFamiliasCompraDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraCantidadMin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubFamiliasCompraAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkSubFamiliasCompraAcumulable = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnSubFamiliasVentaAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.btnSubFamiliasVentaEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.btnSubFamiliasCompraAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.btnSubFamiliasCompraEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.tpZonasVenta = New DevExpress.XtraTab.XtraTabPage
        Me.dgZonasVenta = New DevExpress.XtraGrid.GridControl
        Me.bsZonaVentas = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvZonasVenta = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colZonasVentaIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaTempZonaVentas = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnZonasVentaTempZonaVentas = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colZonasVentaTempFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnZonasVentaTempFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colZonasVentaTempSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnZonasVentaTempSubFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colZonasVentaTempArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnZonasVentaTempArticulo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colZonasVentaPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtZonasVentaPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colZonasVentaDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaCantidadMin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colZonasVentaAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkZonasVentaAcumulable = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnZonasVentaAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.btnZonasVentaEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.tpSectores = New DevExpress.XtraTab.XtraTabPage
        Me.dgSectoresVenta = New DevExpress.XtraGrid.GridControl
        Me.bsSectoresVenta = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvSectoresVenta = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSectoresVentaIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaTempSector = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSectoresVentaTempSector = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSectoresVentaTempFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSectoresVentaTempFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSectoresVentaTempSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSectoresVentaTempSubFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSectoresVentaTempArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSectoresVentaTempArticulo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSectoresVentaPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtSectoresVentaPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colSectoresVentaDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaCantidadMin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresVentaAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkSectoresVentaAcumulable = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.dgSectoresCompra = New DevExpress.XtraGrid.GridControl
        Me.bsSectoresCompra = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvSectoresCompra = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSectoresCompraIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraTipoTarifaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraArticuloID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraSubFamiliaID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraZonaVentasID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraSectorID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraSujetoID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraTempSector = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSectoresCompraTempSector = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSectoresCompraTempFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSectoresCompraTempFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSectoresCompraTempSubFamilia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSectoresCompraTempSubFamilia = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSectoresCompraTempArticulo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnSectoresCompraTempArticulo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.colSectoresCompraPrecio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.txtSectoresCompraPrecio = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colSectoresCompraDto = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraInicio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraFin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraCantidadMin = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSectoresCompraAcumulable = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkSectoresCompraAcumulable = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnSectoresVentaAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.btnSectoresVentaEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.btnSectoresCompraAñadir = New DevExpress.XtraEditors.SimpleButton
        Me.btnSectoresCompraEliminar = New DevExpress.XtraEditors.SimpleButton
        Me.pnlNavegacion.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tpFamilias.SuspendLayout()
        CType(Me.dgFamiliasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFamiliasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TarifasDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFamiliasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFamiliasVentaTempFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFamiliasVentaTempSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFamiliasVentaTempArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamiliasVentaPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFamiliasVentaAcumulado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgFamiliasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFamiliasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvFamiliasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFamiliasCompraTempFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFamiliasCompraTempSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFamiliasCompraTempArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamiliasCompraPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFamiliasCompraAcumulable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSubFamilias.SuspendLayout()
        CType(Me.dgSubFamiliasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSubFamiliasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSubFamiliasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubFamiliasVentaTempFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubFamiliasVentaTempSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubFamiliasVentaTempArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubFamiliasVentaPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSubFamiliasVentaAcumulable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSubFamiliasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSubFamiliasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSubFamiliasCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubFamiliasCompraTempFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubFamiliasCompraTempSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubFamiliasCompraTempArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubFamiliasCompraPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSubFamiliasCompraAcumulable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpZonasVenta.SuspendLayout()
        CType(Me.dgZonasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsZonaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvZonasVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnZonasVentaTempZonaVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnZonasVentaTempFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnZonasVentaTempSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnZonasVentaTempArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZonasVentaPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZonasVentaAcumulable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSectores.SuspendLayout()
        CType(Me.dgSectoresVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSectoresVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSectoresVenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSectoresVentaTempSector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSectoresVentaTempFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSectoresVentaTempSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSectoresVentaTempArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectoresVentaPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSectoresVentaAcumulable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSectoresCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSectoresCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSectoresCompra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSectoresCompraTempSector, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSectoresCompraTempFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSectoresCompraTempSubFamilia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSectoresCompraTempArticulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSectoresCompraPrecio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSectoresCompraAcumulable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlNavegacion
        '
        Me.pnlNavegacion.Controls.Add(Me.ToolStrip1)
        Me.pnlNavegacion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlNavegacion.Location = New System.Drawing.Point(0, 629)
        Me.pnlNavegacion.Name = "pnlNavegacion"
        Me.pnlNavegacion.Size = New System.Drawing.Size(868, 25)
        Me.pnlNavegacion.TabIndex = 46
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancelar, Me.tsbGrabar, Me.lblNumTotal})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(868, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbCancelar
        '
        Me.tsbCancelar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancelar.Image = My.Resources.Resources.imgCancelar
        Me.tsbCancelar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancelar.Name = "tsbCancelar"
        Me.tsbCancelar.Size = New System.Drawing.Size(69, 22)
        Me.tsbCancelar.Text = "Cancelar"
        '
        'tsbGrabar
        '
        Me.tsbGrabar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbGrabar.Image = My.Resources.Resources.imgGuardar
        Me.tsbGrabar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGrabar.Name = "tsbGrabar"
        Me.tsbGrabar.Size = New System.Drawing.Size(60, 22)
        Me.tsbGrabar.Text = "Grabar"
        '
        'lblNumTotal
        '
        Me.lblNumTotal.Name = "lblNumTotal"
        Me.lblNumTotal.Size = New System.Drawing.Size(0, 22)
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tpFamilias
        Me.XtraTabControl1.Size = New System.Drawing.Size(844, 614)
        Me.XtraTabControl1.TabIndex = 47
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpFamilias, Me.tpSubFamilias, Me.tpZonasVenta, Me.tpSectores})
        '
        'tpFamilias
        '
        Me.tpFamilias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpFamilias.Controls.Add(Me.dgFamiliasVenta)
        Me.tpFamilias.Controls.Add(Me.dgFamiliasCompra)
        Me.tpFamilias.Controls.Add(Me.Label2)
        Me.tpFamilias.Controls.Add(Me.Label1)
        Me.tpFamilias.Controls.Add(Me.btnFamiliasVentaAñadir)
        Me.tpFamilias.Controls.Add(Me.btnFamiliasVentaEliminar)
        Me.tpFamilias.Controls.Add(Me.btnFamiliasCompraAñadir)
        Me.tpFamilias.Controls.Add(Me.btnFamiliasCompraEliminar)
        Me.tpFamilias.Name = "tpFamilias"
        Me.tpFamilias.Size = New System.Drawing.Size(835, 583)
        Me.tpFamilias.Text = "Familias"
        '
        'dgFamiliasVenta
        '
        Me.dgFamiliasVenta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgFamiliasVenta.DataSource = Me.bsFamiliasVenta
        Me.dgFamiliasVenta.Location = New System.Drawing.Point(4, 313)
        Me.dgFamiliasVenta.MainView = Me.gvFamiliasVenta
        Me.dgFamiliasVenta.Name = "dgFamiliasVenta"
        Me.dgFamiliasVenta.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtFamiliasVentaPrecio, Me.chkFamiliasVentaAcumulado, Me.btnFamiliasVentaTempFamilia, Me.btnFamiliasVentaTempSubFamilia, Me.btnFamiliasVentaTempArticulo})
        Me.dgFamiliasVenta.Size = New System.Drawing.Size(828, 239)
        Me.dgFamiliasVenta.TabIndex = 28
        Me.dgFamiliasVenta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFamiliasVenta})
        '
        'bsFamiliasVenta
        '
        Me.bsFamiliasVenta.DataMember = "tarifas"
        Me.bsFamiliasVenta.DataSource = Me.TarifasDS1
        Me.bsFamiliasVenta.Filter = "FamiliaID IS NOT NULL AND ZonaVentasID IS NULL AND SectorID IS NULL AND ClienteID I" & _
            "S NULL AND ProveedorID IS NULL AND TipoTarifaID=2"
        '
        'TarifasDS1
        '
        Me.TarifasDS1.DataSetName = "TarifasDS"
        Me.TarifasDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvFamiliasVenta
        '
        Me.gvFamiliasVenta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFamiliasVentaIDTarifa, Me.colFamiliasVentaTipoTarifaID, Me.colFamiliasVentaArticuloID, Me.colFamiliasVentaFamiliaID, Me.colFamiliasVentaSubFamiliaID, Me.colFamiliasVentaZonaVentasID, Me.colFamiliasVentaSectorID, Me.colFamiliasVentaSujetoID, Me.colFamiliasVentaTempFamilia, Me.colFamiliasVentaTempSubFamilia, Me.colFamiliasVentaTempArticulo, Me.colFamiliasVentaPrecio, Me.colFamiliasVentaDto, Me.colFamiliasVentaInicio, Me.colFamiliasVentaFin, Me.colFamiliasVentaCantidadMin, Me.colFamiliasVentaAcumulable})
        Me.gvFamiliasVenta.GridControl = Me.dgFamiliasVenta
        Me.gvFamiliasVenta.Name = "gvFamiliasVenta"
        Me.gvFamiliasVenta.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvFamiliasVenta.OptionsMenu.EnableColumnMenu = False
        Me.gvFamiliasVenta.OptionsView.ShowGroupPanel = False
        '
        'colFamiliasVentaIDTarifa
        '
        Me.colFamiliasVentaIDTarifa.Caption = "IDTarifa"
        Me.colFamiliasVentaIDTarifa.FieldName = "IDTarifa"
        Me.colFamiliasVentaIDTarifa.Name = "colFamiliasVentaIDTarifa"
        Me.colFamiliasVentaIDTarifa.Width = 62
        '
        'colFamiliasVentaTipoTarifaID
        '
        Me.colFamiliasVentaTipoTarifaID.Caption = "TipoTarifaID"
        Me.colFamiliasVentaTipoTarifaID.FieldName = "TipoTarifaID"
        Me.colFamiliasVentaTipoTarifaID.Name = "colFamiliasVentaTipoTarifaID"
        '
        'colFamiliasVentaArticuloID
        '
        Me.colFamiliasVentaArticuloID.Caption = "ArticuloID"
        Me.colFamiliasVentaArticuloID.FieldName = "ArticuloID"
        Me.colFamiliasVentaArticuloID.Name = "colFamiliasVentaArticuloID"
        Me.colFamiliasVentaArticuloID.Width = 60
        '
        'colFamiliasVentaFamiliaID
        '
        Me.colFamiliasVentaFamiliaID.Caption = "FamiliaID"
        Me.colFamiliasVentaFamiliaID.FieldName = "FamiliaID"
        Me.colFamiliasVentaFamiliaID.Name = "colFamiliasVentaFamiliaID"
        Me.colFamiliasVentaFamiliaID.Width = 60
        '
        'colFamiliasVentaSubFamiliaID
        '
        Me.colFamiliasVentaSubFamiliaID.Caption = "SubFamiliaID"
        Me.colFamiliasVentaSubFamiliaID.FieldName = "SubFamiliaID"
        Me.colFamiliasVentaSubFamiliaID.Name = "colFamiliasVentaSubFamiliaID"
        Me.colFamiliasVentaSubFamiliaID.Width = 60
        '
        'colFamiliasVentaZonaVentasID
        '
        Me.colFamiliasVentaZonaVentasID.Caption = "ZonaVentasID"
        Me.colFamiliasVentaZonaVentasID.FieldName = "ZonaVentasID"
        Me.colFamiliasVentaZonaVentasID.Name = "colFamiliasVentaZonaVentasID"
        Me.colFamiliasVentaZonaVentasID.Width = 60
        '
        'colFamiliasVentaSectorID
        '
        Me.colFamiliasVentaSectorID.Caption = "SectorID"
        Me.colFamiliasVentaSectorID.FieldName = "SectorID"
        Me.colFamiliasVentaSectorID.Name = "colFamiliasVentaSectorID"
        Me.colFamiliasVentaSectorID.Width = 60
        '
        'colFamiliasVentaSujetoID
        '
        Me.colFamiliasVentaSujetoID.Caption = "SujetoID"
        Me.colFamiliasVentaSujetoID.FieldName = "SujetoID"
        Me.colFamiliasVentaSujetoID.Name = "colFamiliasVentaSujetoID"
        Me.colFamiliasVentaSujetoID.Width = 60
        '
        'colFamiliasVentaTempFamilia
        '
        Me.colFamiliasVentaTempFamilia.Caption = "Familia"
        Me.colFamiliasVentaTempFamilia.ColumnEdit = Me.btnFamiliasVentaTempFamilia
        Me.colFamiliasVentaTempFamilia.FieldName = "TempFamilia"
        Me.colFamiliasVentaTempFamilia.Name = "colFamiliasVentaTempFamilia"
        Me.colFamiliasVentaTempFamilia.OptionsColumn.ReadOnly = True
        Me.colFamiliasVentaTempFamilia.Visible = True
        Me.colFamiliasVentaTempFamilia.VisibleIndex = 0
        Me.colFamiliasVentaTempFamilia.Width = 464
        '
        'btnFamiliasVentaTempFamilia
        '
        Me.btnFamiliasVentaTempFamilia.AutoHeight = False
        Me.btnFamiliasVentaTempFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnFamiliasVentaTempFamilia.Name = "btnFamiliasVentaTempFamilia"
        '
        'colFamiliasVentaTempSubFamilia
        '
        Me.colFamiliasVentaTempSubFamilia.Caption = "SubFamilia"
        Me.colFamiliasVentaTempSubFamilia.ColumnEdit = Me.btnFamiliasVentaTempSubFamilia
        Me.colFamiliasVentaTempSubFamilia.FieldName = "TempSubFamilia"
        Me.colFamiliasVentaTempSubFamilia.Name = "colFamiliasVentaTempSubFamilia"
        Me.colFamiliasVentaTempSubFamilia.OptionsColumn.ReadOnly = True
        Me.colFamiliasVentaTempSubFamilia.Width = 129
        '
        'btnFamiliasVentaTempSubFamilia
        '
        Me.btnFamiliasVentaTempSubFamilia.AutoHeight = False
        Me.btnFamiliasVentaTempSubFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnFamiliasVentaTempSubFamilia.Name = "btnFamiliasVentaTempSubFamilia"
        '
        'colFamiliasVentaTempArticulo
        '
        Me.colFamiliasVentaTempArticulo.Caption = "Artículo"
        Me.colFamiliasVentaTempArticulo.ColumnEdit = Me.btnFamiliasVentaTempArticulo
        Me.colFamiliasVentaTempArticulo.FieldName = "TempArticulo"
        Me.colFamiliasVentaTempArticulo.Name = "colFamiliasVentaTempArticulo"
        Me.colFamiliasVentaTempArticulo.OptionsColumn.ReadOnly = True
        Me.colFamiliasVentaTempArticulo.Width = 129
        '
        'btnFamiliasVentaTempArticulo
        '
        Me.btnFamiliasVentaTempArticulo.AutoHeight = False
        Me.btnFamiliasVentaTempArticulo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnFamiliasVentaTempArticulo.Name = "btnFamiliasVentaTempArticulo"
        '
        'colFamiliasVentaPrecio
        '
        Me.colFamiliasVentaPrecio.Caption = "Precio"
        Me.colFamiliasVentaPrecio.ColumnEdit = Me.txtFamiliasVentaPrecio
        Me.colFamiliasVentaPrecio.FieldName = "Precio"
        Me.colFamiliasVentaPrecio.Name = "colFamiliasVentaPrecio"
        Me.colFamiliasVentaPrecio.OptionsColumn.FixedWidth = True
        '
        'txtFamiliasVentaPrecio
        '
        Me.txtFamiliasVentaPrecio.AutoHeight = False
        Me.txtFamiliasVentaPrecio.Name = "txtFamiliasVentaPrecio"
        '
        'colFamiliasVentaDto
        '
        Me.colFamiliasVentaDto.Caption = "Dto."
        Me.colFamiliasVentaDto.FieldName = "Dto"
        Me.colFamiliasVentaDto.Name = "colFamiliasVentaDto"
        Me.colFamiliasVentaDto.OptionsColumn.FixedWidth = True
        Me.colFamiliasVentaDto.Visible = True
        Me.colFamiliasVentaDto.VisibleIndex = 1
        Me.colFamiliasVentaDto.Width = 100
        '
        'colFamiliasVentaInicio
        '
        Me.colFamiliasVentaInicio.Caption = "Inicio"
        Me.colFamiliasVentaInicio.FieldName = "FechaInicio"
        Me.colFamiliasVentaInicio.Name = "colFamiliasVentaInicio"
        Me.colFamiliasVentaInicio.OptionsColumn.FixedWidth = True
        Me.colFamiliasVentaInicio.Visible = True
        Me.colFamiliasVentaInicio.VisibleIndex = 2
        Me.colFamiliasVentaInicio.Width = 100
        '
        'colFamiliasVentaFin
        '
        Me.colFamiliasVentaFin.Caption = "Fin"
        Me.colFamiliasVentaFin.FieldName = "FechaFin"
        Me.colFamiliasVentaFin.Name = "colFamiliasVentaFin"
        Me.colFamiliasVentaFin.OptionsColumn.FixedWidth = True
        Me.colFamiliasVentaFin.Visible = True
        Me.colFamiliasVentaFin.VisibleIndex = 3
        Me.colFamiliasVentaFin.Width = 100
        '
        'colFamiliasVentaCantidadMin
        '
        Me.colFamiliasVentaCantidadMin.Caption = "Cantidad Min."
        Me.colFamiliasVentaCantidadMin.FieldName = "CantidadMin"
        Me.colFamiliasVentaCantidadMin.Name = "colFamiliasVentaCantidadMin"
        Me.colFamiliasVentaCantidadMin.OptionsColumn.FixedWidth = True
        Me.colFamiliasVentaCantidadMin.Visible = True
        Me.colFamiliasVentaCantidadMin.VisibleIndex = 4
        Me.colFamiliasVentaCantidadMin.Width = 100
        '
        'colFamiliasVentaAcumulable
        '
        Me.colFamiliasVentaAcumulable.Caption = "Acumulable"
        Me.colFamiliasVentaAcumulable.ColumnEdit = Me.chkFamiliasVentaAcumulado
        Me.colFamiliasVentaAcumulable.FieldName = "Acumulable"
        Me.colFamiliasVentaAcumulable.Name = "colFamiliasVentaAcumulable"
        Me.colFamiliasVentaAcumulable.OptionsColumn.FixedWidth = True
        Me.colFamiliasVentaAcumulable.Visible = True
        Me.colFamiliasVentaAcumulable.VisibleIndex = 5
        Me.colFamiliasVentaAcumulable.Width = 100
        '
        'chkFamiliasVentaAcumulado
        '
        Me.chkFamiliasVentaAcumulado.AutoHeight = False
        Me.chkFamiliasVentaAcumulado.Name = "chkFamiliasVentaAcumulado"
        '
        'dgFamiliasCompra
        '
        Me.dgFamiliasCompra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgFamiliasCompra.DataSource = Me.bsFamiliasCompra
        Me.dgFamiliasCompra.Location = New System.Drawing.Point(4, 27)
        Me.dgFamiliasCompra.MainView = Me.gvFamiliasCompra
        Me.dgFamiliasCompra.Name = "dgFamiliasCompra"
        Me.dgFamiliasCompra.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtFamiliasCompraPrecio, Me.chkFamiliasCompraAcumulable, Me.btnFamiliasCompraTempFamilia, Me.btnFamiliasCompraTempSubFamilia, Me.btnFamiliasCompraTempArticulo})
        Me.dgFamiliasCompra.Size = New System.Drawing.Size(828, 251)
        Me.dgFamiliasCompra.TabIndex = 27
        Me.dgFamiliasCompra.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvFamiliasCompra})
        '
        'bsFamiliasCompra
        '
        Me.bsFamiliasCompra.DataMember = "tarifas"
        Me.bsFamiliasCompra.DataSource = Me.TarifasDS1
        Me.bsFamiliasCompra.Filter = "FamiliaID IS NOT NULL AND ZonaVentasID IS NULL AND SectorID IS NULL AND ClienteID I" & _
            "S NULL AND ProveedorID IS NULL AND TipoTarifaID=1"
        '
        'gvFamiliasCompra
        '
        Me.gvFamiliasCompra.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFamiliasCompraIDTarifa, Me.colFamiliasCompraTipoTarifaID, Me.colFamiliasCompraArticuloID, Me.colFamiliasCompraFamiliaID, Me.colFamiliasCompraSubFamiliaID, Me.colFamiliasCompraZonaVentasID, Me.colFamiliasCompraSectorID, Me.colFamiliasCompraSujetoID, Me.colFamiliasCompraTempFamilia, Me.colFamiliasCompraTempSubFamilia, Me.colFamiliasCompraTempArticulo, Me.colFamiliasCompraPrecio, Me.colFamiliasCompraDto, Me.colFamiliasCompraInicio, Me.colFamiliasCompraFin, Me.colFamiliasCompraCantidadMin, Me.colFamiliasCompraAcumulable})
        Me.gvFamiliasCompra.GridControl = Me.dgFamiliasCompra
        Me.gvFamiliasCompra.Name = "gvFamiliasCompra"
        Me.gvFamiliasCompra.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvFamiliasCompra.OptionsMenu.EnableColumnMenu = False
        Me.gvFamiliasCompra.OptionsView.ShowGroupPanel = False
        '
        'colFamiliasCompraIDTarifa
        '
        Me.colFamiliasCompraIDTarifa.Caption = "IDTarifa"
        Me.colFamiliasCompraIDTarifa.FieldName = "IDTarifa"
        Me.colFamiliasCompraIDTarifa.Name = "colFamiliasCompraIDTarifa"
        Me.colFamiliasCompraIDTarifa.Width = 62
        '
        'colFamiliasCompraTipoTarifaID
        '
        Me.colFamiliasCompraTipoTarifaID.Caption = "TipoTarifaID"
        Me.colFamiliasCompraTipoTarifaID.FieldName = "TipoTarifaID"
        Me.colFamiliasCompraTipoTarifaID.Name = "colFamiliasCompraTipoTarifaID"
        '
        'colFamiliasCompraArticuloID
        '
        Me.colFamiliasCompraArticuloID.Caption = "ArticuloID"
        Me.colFamiliasCompraArticuloID.FieldName = "ArticuloID"
        Me.colFamiliasCompraArticuloID.Name = "colFamiliasCompraArticuloID"
        Me.colFamiliasCompraArticuloID.Width = 60
        '
        'colFamiliasCompraFamiliaID
        '
        Me.colFamiliasCompraFamiliaID.Caption = "FamiliaID"
        Me.colFamiliasCompraFamiliaID.FieldName = "FamiliaID"
        Me.colFamiliasCompraFamiliaID.Name = "colFamiliasCompraFamiliaID"
        Me.colFamiliasCompraFamiliaID.Width = 60
        '
        'colFamiliasCompraSubFamiliaID
        '
        Me.colFamiliasCompraSubFamiliaID.Caption = "SubFamiliaID"
        Me.colFamiliasCompraSubFamiliaID.FieldName = "SubFamiliaID"
        Me.colFamiliasCompraSubFamiliaID.Name = "colFamiliasCompraSubFamiliaID"
        Me.colFamiliasCompraSubFamiliaID.Width = 60
        '
        'colFamiliasCompraZonaVentasID
        '
        Me.colFamiliasCompraZonaVentasID.Caption = "ZonaVentasID"
        Me.colFamiliasCompraZonaVentasID.FieldName = "ZonaVentasID"
        Me.colFamiliasCompraZonaVentasID.Name = "colFamiliasCompraZonaVentasID"
        Me.colFamiliasCompraZonaVentasID.Width = 60
        '
        'colFamiliasCompraSectorID
        '
        Me.colFamiliasCompraSectorID.Caption = "SectorID"
        Me.colFamiliasCompraSectorID.FieldName = "SectorID"
        Me.colFamiliasCompraSectorID.Name = "colFamiliasCompraSectorID"
        Me.colFamiliasCompraSectorID.Width = 60
        '
        'colFamiliasCompraSujetoID
        '
        Me.colFamiliasCompraSujetoID.Caption = "SujetoID"
        Me.colFamiliasCompraSujetoID.FieldName = "SujetoID"
        Me.colFamiliasCompraSujetoID.Name = "colFamiliasCompraSujetoID"
        Me.colFamiliasCompraSujetoID.Width = 60
        '
        'colFamiliasCompraTempFamilia
        '
        Me.colFamiliasCompraTempFamilia.Caption = "Familia"
        Me.colFamiliasCompraTempFamilia.ColumnEdit = Me.btnFamiliasCompraTempFamilia
        Me.colFamiliasCompraTempFamilia.FieldName = "TempFamilia"
        Me.colFamiliasCompraTempFamilia.Name = "colFamiliasCompraTempFamilia"
        Me.colFamiliasCompraTempFamilia.OptionsColumn.ReadOnly = True
        Me.colFamiliasCompraTempFamilia.Visible = True
        Me.colFamiliasCompraTempFamilia.VisibleIndex = 0
        Me.colFamiliasCompraTempFamilia.Width = 461
        '
        'btnFamiliasCompraTempFamilia
        '
        Me.btnFamiliasCompraTempFamilia.AutoHeight = False
        Me.btnFamiliasCompraTempFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnFamiliasCompraTempFamilia.Name = "btnFamiliasCompraTempFamilia"
        '
        'colFamiliasCompraTempSubFamilia
        '
        Me.colFamiliasCompraTempSubFamilia.Caption = "SubFamilia"
        Me.colFamiliasCompraTempSubFamilia.ColumnEdit = Me.btnFamiliasCompraTempSubFamilia
        Me.colFamiliasCompraTempSubFamilia.FieldName = "TempSubFamilia"
        Me.colFamiliasCompraTempSubFamilia.Name = "colFamiliasCompraTempSubFamilia"
        Me.colFamiliasCompraTempSubFamilia.OptionsColumn.ReadOnly = True
        Me.colFamiliasCompraTempSubFamilia.Width = 129
        '
        'btnFamiliasCompraTempSubFamilia
        '
        Me.btnFamiliasCompraTempSubFamilia.AutoHeight = False
        Me.btnFamiliasCompraTempSubFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnFamiliasCompraTempSubFamilia.Name = "btnFamiliasCompraTempSubFamilia"
        '
        'colFamiliasCompraTempArticulo
        '
        Me.colFamiliasCompraTempArticulo.Caption = "Artículo"
        Me.colFamiliasCompraTempArticulo.ColumnEdit = Me.btnFamiliasCompraTempArticulo
        Me.colFamiliasCompraTempArticulo.FieldName = "TempArticulo"
        Me.colFamiliasCompraTempArticulo.Name = "colFamiliasCompraTempArticulo"
        Me.colFamiliasCompraTempArticulo.OptionsColumn.ReadOnly = True
        Me.colFamiliasCompraTempArticulo.Width = 129
        '
        'btnFamiliasCompraTempArticulo
        '
        Me.btnFamiliasCompraTempArticulo.AutoHeight = False
        Me.btnFamiliasCompraTempArticulo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnFamiliasCompraTempArticulo.Name = "btnFamiliasCompraTempArticulo"
        '
        'colFamiliasCompraPrecio
        '
        Me.colFamiliasCompraPrecio.Caption = "Precio"
        Me.colFamiliasCompraPrecio.ColumnEdit = Me.txtFamiliasCompraPrecio
        Me.colFamiliasCompraPrecio.FieldName = "Precio"
        Me.colFamiliasCompraPrecio.Name = "colFamiliasCompraPrecio"
        Me.colFamiliasCompraPrecio.OptionsColumn.FixedWidth = True
        '
        'txtFamiliasCompraPrecio
        '
        Me.txtFamiliasCompraPrecio.AutoHeight = False
        Me.txtFamiliasCompraPrecio.Name = "txtFamiliasCompraPrecio"
        '
        'colFamiliasCompraDto
        '
        Me.colFamiliasCompraDto.Caption = "Dto."
        Me.colFamiliasCompraDto.FieldName = "Dto"
        Me.colFamiliasCompraDto.Name = "colFamiliasCompraDto"
        Me.colFamiliasCompraDto.OptionsColumn.FixedWidth = True
        Me.colFamiliasCompraDto.Visible = True
        Me.colFamiliasCompraDto.VisibleIndex = 1
        Me.colFamiliasCompraDto.Width = 100
        '
        'colFamiliasCompraInicio
        '
        Me.colFamiliasCompraInicio.Caption = "Inicio"
        Me.colFamiliasCompraInicio.FieldName = "FechaInicio"
        Me.colFamiliasCompraInicio.Name = "colFamiliasCompraInicio"
        Me.colFamiliasCompraInicio.OptionsColumn.FixedWidth = True
        Me.colFamiliasCompraInicio.Visible = True
        Me.colFamiliasCompraInicio.VisibleIndex = 2
        Me.colFamiliasCompraInicio.Width = 100
        '
        'colFamiliasCompraFin
        '
        Me.colFamiliasCompraFin.Caption = "Fin"
        Me.colFamiliasCompraFin.FieldName = "FechaFin"
        Me.colFamiliasCompraFin.Name = "colFamiliasCompraFin"
        Me.colFamiliasCompraFin.OptionsColumn.FixedWidth = True
        Me.colFamiliasCompraFin.Visible = True
        Me.colFamiliasCompraFin.VisibleIndex = 3
        Me.colFamiliasCompraFin.Width = 100
        '
        'colFamiliasCompraCantidadMin
        '
        Me.colFamiliasCompraCantidadMin.Caption = "Cantidad Min."
        Me.colFamiliasCompraCantidadMin.FieldName = "CantidadMin"
        Me.colFamiliasCompraCantidadMin.Name = "colFamiliasCompraCantidadMin"
        Me.colFamiliasCompraCantidadMin.OptionsColumn.FixedWidth = True
        Me.colFamiliasCompraCantidadMin.Visible = True
        Me.colFamiliasCompraCantidadMin.VisibleIndex = 4
        Me.colFamiliasCompraCantidadMin.Width = 100
        '
        'colFamiliasCompraAcumulable
        '
        Me.colFamiliasCompraAcumulable.Caption = "Acumulable"
        Me.colFamiliasCompraAcumulable.ColumnEdit = Me.chkFamiliasCompraAcumulable
        Me.colFamiliasCompraAcumulable.FieldName = "Acumulable"
        Me.colFamiliasCompraAcumulable.Name = "colFamiliasCompraAcumulable"
        Me.colFamiliasCompraAcumulable.OptionsColumn.FixedWidth = True
        Me.colFamiliasCompraAcumulable.Visible = True
        Me.colFamiliasCompraAcumulable.VisibleIndex = 5
        Me.colFamiliasCompraAcumulable.Width = 100
        '
        'chkFamiliasCompraAcumulable
        '
        Me.chkFamiliasCompraAcumulable.AutoHeight = False
        Me.chkFamiliasCompraAcumulable.Name = "chkFamiliasCompraAcumulable"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 297)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Tarifas de Venta:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Tarifas de Compra:"
        '
        'btnFamiliasVentaAñadir
        '
        Me.btnFamiliasVentaAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFamiliasVentaAñadir.Location = New System.Drawing.Point(658, 558)
        Me.btnFamiliasVentaAñadir.Name = "btnFamiliasVentaAñadir"
        Me.btnFamiliasVentaAñadir.Size = New System.Drawing.Size(84, 23)
        Me.btnFamiliasVentaAñadir.TabIndex = 24
        Me.btnFamiliasVentaAñadir.Text = "Añadir Linea"
        '
        'btnFamiliasVentaEliminar
        '
        Me.btnFamiliasVentaEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFamiliasVentaEliminar.Location = New System.Drawing.Point(748, 558)
        Me.btnFamiliasVentaEliminar.Name = "btnFamiliasVentaEliminar"
        Me.btnFamiliasVentaEliminar.Size = New System.Drawing.Size(84, 23)
        Me.btnFamiliasVentaEliminar.TabIndex = 23
        Me.btnFamiliasVentaEliminar.Text = "Eliminar Linea"
        '
        'btnFamiliasCompraAñadir
        '
        Me.btnFamiliasCompraAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFamiliasCompraAñadir.Location = New System.Drawing.Point(658, 284)
        Me.btnFamiliasCompraAñadir.Name = "btnFamiliasCompraAñadir"
        Me.btnFamiliasCompraAñadir.Size = New System.Drawing.Size(84, 23)
        Me.btnFamiliasCompraAñadir.TabIndex = 21
        Me.btnFamiliasCompraAñadir.Text = "Añadir Linea"
        '
        'btnFamiliasCompraEliminar
        '
        Me.btnFamiliasCompraEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFamiliasCompraEliminar.Location = New System.Drawing.Point(748, 284)
        Me.btnFamiliasCompraEliminar.Name = "btnFamiliasCompraEliminar"
        Me.btnFamiliasCompraEliminar.Size = New System.Drawing.Size(84, 23)
        Me.btnFamiliasCompraEliminar.TabIndex = 20
        Me.btnFamiliasCompraEliminar.Text = "Eliminar Linea"
        '
        'tpSubFamilias
        '
        Me.tpSubFamilias.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpSubFamilias.Controls.Add(Me.dgSubFamiliasVenta)
        Me.tpSubFamilias.Controls.Add(Me.dgSubFamiliasCompra)
        Me.tpSubFamilias.Controls.Add(Me.Label3)
        Me.tpSubFamilias.Controls.Add(Me.Label4)
        Me.tpSubFamilias.Controls.Add(Me.btnSubFamiliasVentaAñadir)
        Me.tpSubFamilias.Controls.Add(Me.btnSubFamiliasVentaEliminar)
        Me.tpSubFamilias.Controls.Add(Me.btnSubFamiliasCompraAñadir)
        Me.tpSubFamilias.Controls.Add(Me.btnSubFamiliasCompraEliminar)
        Me.tpSubFamilias.Name = "tpSubFamilias"
        Me.tpSubFamilias.Size = New System.Drawing.Size(835, 583)
        Me.tpSubFamilias.Text = "SubFamilias"
        '
        'dgSubFamiliasVenta
        '
        Me.dgSubFamiliasVenta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgSubFamiliasVenta.DataSource = Me.bsSubFamiliasVenta
        Me.dgSubFamiliasVenta.Location = New System.Drawing.Point(4, 313)
        Me.dgSubFamiliasVenta.MainView = Me.gvSubFamiliasVenta
        Me.dgSubFamiliasVenta.Name = "dgSubFamiliasVenta"
        Me.dgSubFamiliasVenta.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtSubFamiliasVentaPrecio, Me.chkSubFamiliasVentaAcumulable, Me.btnSubFamiliasVentaTempFamilia, Me.btnSubFamiliasVentaTempSubFamilia, Me.btnSubFamiliasVentaTempArticulo})
        Me.dgSubFamiliasVenta.Size = New System.Drawing.Size(828, 238)
        Me.dgSubFamiliasVenta.TabIndex = 36
        Me.dgSubFamiliasVenta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSubFamiliasVenta})
        '
        'bsSubFamiliasVenta
        '
        Me.bsSubFamiliasVenta.DataMember = "tarifas"
        Me.bsSubFamiliasVenta.DataSource = Me.TarifasDS1
        Me.bsSubFamiliasVenta.Filter = "SubFamiliaID IS NOT NULL AND ZonaVentasID IS NULL AND SectorID IS NULL AND ClienteI" & _
            "D IS NULL AND ProveedorID IS NULL AND TipoTarifaID=2"
        '
        'gvSubFamiliasVenta
        '
        Me.gvSubFamiliasVenta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSubFamiliasVentaIDTarifa, Me.colSubFamiliasVentaTipoTarifaID, Me.colSubFamiliasVentaArticuloID, Me.colSubFamiliasVentaFamiliaID, Me.colSubFamiliasVentaSubFamiliaID, Me.colSubFamiliasVentaZonaVentasID, Me.colSubFamiliasVentaSectorID, Me.colSubFamiliasVentaSujetoID, Me.colSubFamiliasVentaTempFamilia, Me.colSubFamiliasVentaTempSubFamilia, Me.colSubFamiliasVentaTempArticulo, Me.colSubFamiliasVentaPrecio, Me.colSubFamiliasVentaDto, Me.colSubFamiliasVentaInicio, Me.colSubFamiliasVentaFin, Me.colSubFamiliasVentaCantidadMin, Me.colSubFamiliasVentaAcumulable})
        Me.gvSubFamiliasVenta.GridControl = Me.dgSubFamiliasVenta
        Me.gvSubFamiliasVenta.Name = "gvSubFamiliasVenta"
        Me.gvSubFamiliasVenta.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvSubFamiliasVenta.OptionsMenu.EnableColumnMenu = False
        Me.gvSubFamiliasVenta.OptionsView.ShowGroupPanel = False
        '
        'colSubFamiliasVentaIDTarifa
        '
        Me.colSubFamiliasVentaIDTarifa.Caption = "IDTarifa"
        Me.colSubFamiliasVentaIDTarifa.FieldName = "IDTarifa"
        Me.colSubFamiliasVentaIDTarifa.Name = "colSubFamiliasVentaIDTarifa"
        Me.colSubFamiliasVentaIDTarifa.Width = 62
        '
        'colSubFamiliasVentaTipoTarifaID
        '
        Me.colSubFamiliasVentaTipoTarifaID.Caption = "TipoTarifaID"
        Me.colSubFamiliasVentaTipoTarifaID.FieldName = "TipoTarifaID"
        Me.colSubFamiliasVentaTipoTarifaID.Name = "colSubFamiliasVentaTipoTarifaID"
        '
        'colSubFamiliasVentaArticuloID
        '
        Me.colSubFamiliasVentaArticuloID.Caption = "ArticuloID"
        Me.colSubFamiliasVentaArticuloID.FieldName = "ArticuloID"
        Me.colSubFamiliasVentaArticuloID.Name = "colSubFamiliasVentaArticuloID"
        Me.colSubFamiliasVentaArticuloID.Width = 60
        '
        'colSubFamiliasVentaFamiliaID
        '
        Me.colSubFamiliasVentaFamiliaID.Caption = "FamiliaID"
        Me.colSubFamiliasVentaFamiliaID.FieldName = "FamiliaID"
        Me.colSubFamiliasVentaFamiliaID.Name = "colSubFamiliasVentaFamiliaID"
        Me.colSubFamiliasVentaFamiliaID.Width = 60
        '
        'colSubFamiliasVentaSubFamiliaID
        '
        Me.colSubFamiliasVentaSubFamiliaID.Caption = "SubFamiliaID"
        Me.colSubFamiliasVentaSubFamiliaID.FieldName = "SubFamiliaID"
        Me.colSubFamiliasVentaSubFamiliaID.Name = "colSubFamiliasVentaSubFamiliaID"
        Me.colSubFamiliasVentaSubFamiliaID.Width = 60
        '
        'colSubFamiliasVentaZonaVentasID
        '
        Me.colSubFamiliasVentaZonaVentasID.Caption = "ZonaVentasID"
        Me.colSubFamiliasVentaZonaVentasID.FieldName = "ZonaVentasID"
        Me.colSubFamiliasVentaZonaVentasID.Name = "colSubFamiliasVentaZonaVentasID"
        Me.colSubFamiliasVentaZonaVentasID.Width = 60
        '
        'colSubFamiliasVentaSectorID
        '
        Me.colSubFamiliasVentaSectorID.Caption = "SectorID"
        Me.colSubFamiliasVentaSectorID.FieldName = "SectorID"
        Me.colSubFamiliasVentaSectorID.Name = "colSubFamiliasVentaSectorID"
        Me.colSubFamiliasVentaSectorID.Width = 60
        '
        'colSubFamiliasVentaSujetoID
        '
        Me.colSubFamiliasVentaSujetoID.Caption = "SujetoID"
        Me.colSubFamiliasVentaSujetoID.FieldName = "SujetoID"
        Me.colSubFamiliasVentaSujetoID.Name = "colSubFamiliasVentaSujetoID"
        Me.colSubFamiliasVentaSujetoID.Width = 60
        '
        'colSubFamiliasVentaTempFamilia
        '
        Me.colSubFamiliasVentaTempFamilia.Caption = "Familia"
        Me.colSubFamiliasVentaTempFamilia.ColumnEdit = Me.btnSubFamiliasVentaTempFamilia
        Me.colSubFamiliasVentaTempFamilia.FieldName = "TempFamilia"
        Me.colSubFamiliasVentaTempFamilia.Name = "colSubFamiliasVentaTempFamilia"
        Me.colSubFamiliasVentaTempFamilia.OptionsColumn.ReadOnly = True
        Me.colSubFamiliasVentaTempFamilia.Width = 464
        '
        'btnSubFamiliasVentaTempFamilia
        '
        Me.btnSubFamiliasVentaTempFamilia.AutoHeight = False
        Me.btnSubFamiliasVentaTempFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSubFamiliasVentaTempFamilia.Name = "btnSubFamiliasVentaTempFamilia"
        '
        'colSubFamiliasVentaTempSubFamilia
        '
        Me.colSubFamiliasVentaTempSubFamilia.Caption = "SubFamilia"
        Me.colSubFamiliasVentaTempSubFamilia.ColumnEdit = Me.btnSubFamiliasVentaTempSubFamilia
        Me.colSubFamiliasVentaTempSubFamilia.FieldName = "TempSubFamilia"
        Me.colSubFamiliasVentaTempSubFamilia.Name = "colSubFamiliasVentaTempSubFamilia"
        Me.colSubFamiliasVentaTempSubFamilia.OptionsColumn.ReadOnly = True
        Me.colSubFamiliasVentaTempSubFamilia.Visible = True
        Me.colSubFamiliasVentaTempSubFamilia.VisibleIndex = 0
        Me.colSubFamiliasVentaTempSubFamilia.Width = 129
        '
        'btnSubFamiliasVentaTempSubFamilia
        '
        Me.btnSubFamiliasVentaTempSubFamilia.AutoHeight = False
        Me.btnSubFamiliasVentaTempSubFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSubFamiliasVentaTempSubFamilia.Name = "btnSubFamiliasVentaTempSubFamilia"
        '
        'colSubFamiliasVentaTempArticulo
        '
        Me.colSubFamiliasVentaTempArticulo.Caption = "Artículo"
        Me.colSubFamiliasVentaTempArticulo.ColumnEdit = Me.btnSubFamiliasVentaTempArticulo
        Me.colSubFamiliasVentaTempArticulo.FieldName = "TempArticulo"
        Me.colSubFamiliasVentaTempArticulo.Name = "colSubFamiliasVentaTempArticulo"
        Me.colSubFamiliasVentaTempArticulo.OptionsColumn.ReadOnly = True
        Me.colSubFamiliasVentaTempArticulo.Width = 129
        '
        'btnSubFamiliasVentaTempArticulo
        '
        Me.btnSubFamiliasVentaTempArticulo.AutoHeight = False
        Me.btnSubFamiliasVentaTempArticulo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSubFamiliasVentaTempArticulo.Name = "btnSubFamiliasVentaTempArticulo"
        '
        'colSubFamiliasVentaPrecio
        '
        Me.colSubFamiliasVentaPrecio.Caption = "Precio"
        Me.colSubFamiliasVentaPrecio.ColumnEdit = Me.txtSubFamiliasVentaPrecio
        Me.colSubFamiliasVentaPrecio.FieldName = "Precio"
        Me.colSubFamiliasVentaPrecio.Name = "colSubFamiliasVentaPrecio"
        Me.colSubFamiliasVentaPrecio.OptionsColumn.FixedWidth = True
        '
        'txtSubFamiliasVentaPrecio
        '
        Me.txtSubFamiliasVentaPrecio.AutoHeight = False
        Me.txtSubFamiliasVentaPrecio.Name = "txtSubFamiliasVentaPrecio"
        '
        'colSubFamiliasVentaDto
        '
        Me.colSubFamiliasVentaDto.Caption = "Dto."
        Me.colSubFamiliasVentaDto.FieldName = "Dto"
        Me.colSubFamiliasVentaDto.Name = "colSubFamiliasVentaDto"
        Me.colSubFamiliasVentaDto.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasVentaDto.Visible = True
        Me.colSubFamiliasVentaDto.VisibleIndex = 1
        Me.colSubFamiliasVentaDto.Width = 100
        '
        'colSubFamiliasVentaInicio
        '
        Me.colSubFamiliasVentaInicio.Caption = "Inicio"
        Me.colSubFamiliasVentaInicio.FieldName = "FechaInicio"
        Me.colSubFamiliasVentaInicio.Name = "colSubFamiliasVentaInicio"
        Me.colSubFamiliasVentaInicio.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasVentaInicio.Visible = True
        Me.colSubFamiliasVentaInicio.VisibleIndex = 2
        Me.colSubFamiliasVentaInicio.Width = 100
        '
        'colSubFamiliasVentaFin
        '
        Me.colSubFamiliasVentaFin.Caption = "Fin"
        Me.colSubFamiliasVentaFin.FieldName = "FechaFin"
        Me.colSubFamiliasVentaFin.Name = "colSubFamiliasVentaFin"
        Me.colSubFamiliasVentaFin.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasVentaFin.Visible = True
        Me.colSubFamiliasVentaFin.VisibleIndex = 3
        Me.colSubFamiliasVentaFin.Width = 100
        '
        'colSubFamiliasVentaCantidadMin
        '
        Me.colSubFamiliasVentaCantidadMin.Caption = "Cantidad Min."
        Me.colSubFamiliasVentaCantidadMin.FieldName = "CantidadMin"
        Me.colSubFamiliasVentaCantidadMin.Name = "colSubFamiliasVentaCantidadMin"
        Me.colSubFamiliasVentaCantidadMin.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasVentaCantidadMin.Visible = True
        Me.colSubFamiliasVentaCantidadMin.VisibleIndex = 4
        Me.colSubFamiliasVentaCantidadMin.Width = 100
        '
        'colSubFamiliasVentaAcumulable
        '
        Me.colSubFamiliasVentaAcumulable.Caption = "Acumulable"
        Me.colSubFamiliasVentaAcumulable.ColumnEdit = Me.chkSubFamiliasVentaAcumulable
        Me.colSubFamiliasVentaAcumulable.FieldName = "Acumulable"
        Me.colSubFamiliasVentaAcumulable.Name = "colSubFamiliasVentaAcumulable"
        Me.colSubFamiliasVentaAcumulable.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasVentaAcumulable.Visible = True
        Me.colSubFamiliasVentaAcumulable.VisibleIndex = 5
        Me.colSubFamiliasVentaAcumulable.Width = 100
        '
        'chkSubFamiliasVentaAcumulable
        '
        Me.chkSubFamiliasVentaAcumulable.AutoHeight = False
        Me.chkSubFamiliasVentaAcumulable.Name = "chkSubFamiliasVentaAcumulable"
        '
        'dgSubFamiliasCompra
        '
        Me.dgSubFamiliasCompra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgSubFamiliasCompra.DataSource = Me.bsSubFamiliasCompra
        Me.dgSubFamiliasCompra.Location = New System.Drawing.Point(4, 27)
        Me.dgSubFamiliasCompra.MainView = Me.gvSubFamiliasCompra
        Me.dgSubFamiliasCompra.Name = "dgSubFamiliasCompra"
        Me.dgSubFamiliasCompra.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtSubFamiliasCompraPrecio, Me.chkSubFamiliasCompraAcumulable, Me.btnSubFamiliasCompraTempFamilia, Me.btnSubFamiliasCompraTempSubFamilia, Me.btnSubFamiliasCompraTempArticulo})
        Me.dgSubFamiliasCompra.Size = New System.Drawing.Size(828, 251)
        Me.dgSubFamiliasCompra.TabIndex = 35
        Me.dgSubFamiliasCompra.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSubFamiliasCompra})
        '
        'bsSubFamiliasCompra
        '
        Me.bsSubFamiliasCompra.DataMember = "tarifas"
        Me.bsSubFamiliasCompra.DataSource = Me.TarifasDS1
        Me.bsSubFamiliasCompra.Filter = "SubFamiliaID IS NOT NULL AND ZonaVentasID IS NULL AND SectorID IS NULL AND ClienteI" & _
            "D IS NULL AND ProveedorID IS NULL AND TipoTarifaID=1"
        '
        'gvSubFamiliasCompra
        '
        Me.gvSubFamiliasCompra.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSubFamiliasCompraIDTarifa, Me.colSubFamiliasCompraTipoTarifaID, Me.colSubFamiliasCompraArticuloID, Me.colSubFamiliasCompraFamiliaID, Me.colSubFamiliasCompraSubFamiliaID, Me.colSubFamiliasCompraZonaVentasID, Me.colSubFamiliasCompraSectorID, Me.colSubFamiliasCompraSujetoID, Me.colSubFamiliasCompraTempFamilia, Me.colSubFamiliasCompraTempSubFamilia, Me.colSubFamiliasCompraTempArticulo, Me.colSubFamiliasCompraPrecio, Me.colSubFamiliasCompraDto, Me.colSubFamiliasCompraInicio, Me.colSubFamiliasCompraFin, Me.colSubFamiliasCompraCantidadMin, Me.colSubFamiliasCompraAcumulable})
        Me.gvSubFamiliasCompra.GridControl = Me.dgSubFamiliasCompra
        Me.gvSubFamiliasCompra.Name = "gvSubFamiliasCompra"
        Me.gvSubFamiliasCompra.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvSubFamiliasCompra.OptionsMenu.EnableColumnMenu = False
        Me.gvSubFamiliasCompra.OptionsView.ShowGroupPanel = False
        '
        'colSubFamiliasCompraIDTarifa
        '
        Me.colSubFamiliasCompraIDTarifa.Caption = "IDTarifa"
        Me.colSubFamiliasCompraIDTarifa.FieldName = "IDTarifa"
        Me.colSubFamiliasCompraIDTarifa.Name = "colSubFamiliasCompraIDTarifa"
        Me.colSubFamiliasCompraIDTarifa.Width = 62
        '
        'colSubFamiliasCompraTipoTarifaID
        '
        Me.colSubFamiliasCompraTipoTarifaID.Caption = "TipoTarifaID"
        Me.colSubFamiliasCompraTipoTarifaID.FieldName = "TipoTarifaID"
        Me.colSubFamiliasCompraTipoTarifaID.Name = "colSubFamiliasCompraTipoTarifaID"
        Me.colSubFamiliasCompraTipoTarifaID.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        '
        'colSubFamiliasCompraArticuloID
        '
        Me.colSubFamiliasCompraArticuloID.Caption = "ArticuloID"
        Me.colSubFamiliasCompraArticuloID.FieldName = "ArticuloID"
        Me.colSubFamiliasCompraArticuloID.Name = "colSubFamiliasCompraArticuloID"
        Me.colSubFamiliasCompraArticuloID.Width = 60
        '
        'colSubFamiliasCompraFamiliaID
        '
        Me.colSubFamiliasCompraFamiliaID.Caption = "FamiliaID"
        Me.colSubFamiliasCompraFamiliaID.FieldName = "FamiliaID"
        Me.colSubFamiliasCompraFamiliaID.Name = "colSubFamiliasCompraFamiliaID"
        Me.colSubFamiliasCompraFamiliaID.Width = 60
        '
        'colSubFamiliasCompraSubFamiliaID
        '
        Me.colSubFamiliasCompraSubFamiliaID.Caption = "SubFamiliaID"
        Me.colSubFamiliasCompraSubFamiliaID.FieldName = "SubFamiliaID"
        Me.colSubFamiliasCompraSubFamiliaID.Name = "colSubFamiliasCompraSubFamiliaID"
        Me.colSubFamiliasCompraSubFamiliaID.Width = 60
        '
        'colSubFamiliasCompraZonaVentasID
        '
        Me.colSubFamiliasCompraZonaVentasID.Caption = "ZonaVentasID"
        Me.colSubFamiliasCompraZonaVentasID.FieldName = "ZonaVentasID"
        Me.colSubFamiliasCompraZonaVentasID.Name = "colSubFamiliasCompraZonaVentasID"
        Me.colSubFamiliasCompraZonaVentasID.Width = 60
        '
        'colSubFamiliasCompraSectorID
        '
        Me.colSubFamiliasCompraSectorID.Caption = "SectorID"
        Me.colSubFamiliasCompraSectorID.FieldName = "SectorID"
        Me.colSubFamiliasCompraSectorID.Name = "colSubFamiliasCompraSectorID"
        Me.colSubFamiliasCompraSectorID.Width = 60
        '
        'colSubFamiliasCompraSujetoID
        '
        Me.colSubFamiliasCompraSujetoID.Caption = "SujetoID"
        Me.colSubFamiliasCompraSujetoID.FieldName = "SujetoID"
        Me.colSubFamiliasCompraSujetoID.Name = "colSubFamiliasCompraSujetoID"
        Me.colSubFamiliasCompraSujetoID.Width = 60
        '
        'colSubFamiliasCompraTempFamilia
        '
        Me.colSubFamiliasCompraTempFamilia.Caption = "Familia"
        Me.colSubFamiliasCompraTempFamilia.ColumnEdit = Me.btnSubFamiliasCompraTempFamilia
        Me.colSubFamiliasCompraTempFamilia.FieldName = "TempFamilia"
        Me.colSubFamiliasCompraTempFamilia.Name = "colSubFamiliasCompraTempFamilia"
        Me.colSubFamiliasCompraTempFamilia.OptionsColumn.ReadOnly = True
        Me.colSubFamiliasCompraTempFamilia.Width = 461
        '
        'btnSubFamiliasCompraTempFamilia
        '
        Me.btnSubFamiliasCompraTempFamilia.AutoHeight = False
        Me.btnSubFamiliasCompraTempFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSubFamiliasCompraTempFamilia.Name = "btnSubFamiliasCompraTempFamilia"
        '
        'colSubFamiliasCompraTempSubFamilia
        '
        Me.colSubFamiliasCompraTempSubFamilia.Caption = "SubFamilia"
        Me.colSubFamiliasCompraTempSubFamilia.ColumnEdit = Me.btnSubFamiliasCompraTempSubFamilia
        Me.colSubFamiliasCompraTempSubFamilia.FieldName = "TempSubFamilia"
        Me.colSubFamiliasCompraTempSubFamilia.Name = "colSubFamiliasCompraTempSubFamilia"
        Me.colSubFamiliasCompraTempSubFamilia.OptionsColumn.ReadOnly = True
        Me.colSubFamiliasCompraTempSubFamilia.Visible = True
        Me.colSubFamiliasCompraTempSubFamilia.VisibleIndex = 0
        Me.colSubFamiliasCompraTempSubFamilia.Width = 129
        '
        'btnSubFamiliasCompraTempSubFamilia
        '
        Me.btnSubFamiliasCompraTempSubFamilia.AutoHeight = False
        Me.btnSubFamiliasCompraTempSubFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSubFamiliasCompraTempSubFamilia.Name = "btnSubFamiliasCompraTempSubFamilia"
        '
        'colSubFamiliasCompraTempArticulo
        '
        Me.colSubFamiliasCompraTempArticulo.Caption = "Artículo"
        Me.colSubFamiliasCompraTempArticulo.ColumnEdit = Me.btnSubFamiliasCompraTempArticulo
        Me.colSubFamiliasCompraTempArticulo.FieldName = "TempArticulo"
        Me.colSubFamiliasCompraTempArticulo.Name = "colSubFamiliasCompraTempArticulo"
        Me.colSubFamiliasCompraTempArticulo.OptionsColumn.ReadOnly = True
        Me.colSubFamiliasCompraTempArticulo.Width = 129
        '
        'btnSubFamiliasCompraTempArticulo
        '
        Me.btnSubFamiliasCompraTempArticulo.AutoHeight = False
        Me.btnSubFamiliasCompraTempArticulo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSubFamiliasCompraTempArticulo.Name = "btnSubFamiliasCompraTempArticulo"
        '
        'colSubFamiliasCompraPrecio
        '
        Me.colSubFamiliasCompraPrecio.Caption = "Precio"
        Me.colSubFamiliasCompraPrecio.ColumnEdit = Me.txtSubFamiliasCompraPrecio
        Me.colSubFamiliasCompraPrecio.FieldName = "Precio"
        Me.colSubFamiliasCompraPrecio.Name = "colSubFamiliasCompraPrecio"
        Me.colSubFamiliasCompraPrecio.OptionsColumn.FixedWidth = True
        '
        'txtSubFamiliasCompraPrecio
        '
        Me.txtSubFamiliasCompraPrecio.AutoHeight = False
        Me.txtSubFamiliasCompraPrecio.Name = "txtSubFamiliasCompraPrecio"
        '
        'colSubFamiliasCompraDto
        '
        Me.colSubFamiliasCompraDto.Caption = "Dto."
        Me.colSubFamiliasCompraDto.FieldName = "Dto"
        Me.colSubFamiliasCompraDto.Name = "colSubFamiliasCompraDto"
        Me.colSubFamiliasCompraDto.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasCompraDto.Visible = True
        Me.colSubFamiliasCompraDto.VisibleIndex = 1
        Me.colSubFamiliasCompraDto.Width = 100
        '
        'colSubFamiliasCompraInicio
        '
        Me.colSubFamiliasCompraInicio.Caption = "Inicio"
        Me.colSubFamiliasCompraInicio.FieldName = "FechaInicio"
        Me.colSubFamiliasCompraInicio.Name = "colSubFamiliasCompraInicio"
        Me.colSubFamiliasCompraInicio.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasCompraInicio.Visible = True
        Me.colSubFamiliasCompraInicio.VisibleIndex = 2
        Me.colSubFamiliasCompraInicio.Width = 100
        '
        'colSubFamiliasCompraFin
        '
        Me.colSubFamiliasCompraFin.Caption = "Fin"
        Me.colSubFamiliasCompraFin.FieldName = "FechaFin"
        Me.colSubFamiliasCompraFin.Name = "colSubFamiliasCompraFin"
        Me.colSubFamiliasCompraFin.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasCompraFin.Visible = True
        Me.colSubFamiliasCompraFin.VisibleIndex = 3
        Me.colSubFamiliasCompraFin.Width = 100
        '
        'colSubFamiliasCompraCantidadMin
        '
        Me.colSubFamiliasCompraCantidadMin.Caption = "Cantidad Min."
        Me.colSubFamiliasCompraCantidadMin.FieldName = "CantidadMin"
        Me.colSubFamiliasCompraCantidadMin.Name = "colSubFamiliasCompraCantidadMin"
        Me.colSubFamiliasCompraCantidadMin.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasCompraCantidadMin.Visible = True
        Me.colSubFamiliasCompraCantidadMin.VisibleIndex = 4
        Me.colSubFamiliasCompraCantidadMin.Width = 100
        '
        'colSubFamiliasCompraAcumulable
        '
        Me.colSubFamiliasCompraAcumulable.Caption = "Acumulable"
        Me.colSubFamiliasCompraAcumulable.ColumnEdit = Me.chkSubFamiliasCompraAcumulable
        Me.colSubFamiliasCompraAcumulable.FieldName = "Acumulable"
        Me.colSubFamiliasCompraAcumulable.Name = "colSubFamiliasCompraAcumulable"
        Me.colSubFamiliasCompraAcumulable.OptionsColumn.FixedWidth = True
        Me.colSubFamiliasCompraAcumulable.Visible = True
        Me.colSubFamiliasCompraAcumulable.VisibleIndex = 5
        Me.colSubFamiliasCompraAcumulable.Width = 100
        '
        'chkSubFamiliasCompraAcumulable
        '
        Me.chkSubFamiliasCompraAcumulable.AutoHeight = False
        Me.chkSubFamiliasCompraAcumulable.Name = "chkSubFamiliasCompraAcumulable"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 297)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Tarifas de Venta:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Tarifas de Compra:"
        '
        'btnSubFamiliasVentaAñadir
        '
        Me.btnSubFamiliasVentaAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSubFamiliasVentaAñadir.Location = New System.Drawing.Point(658, 557)
        Me.btnSubFamiliasVentaAñadir.Name = "btnSubFamiliasVentaAñadir"
        Me.btnSubFamiliasVentaAñadir.Size = New System.Drawing.Size(84, 23)
        Me.btnSubFamiliasVentaAñadir.TabIndex = 32
        Me.btnSubFamiliasVentaAñadir.Text = "Añadir Linea"
        '
        'btnSubFamiliasVentaEliminar
        '
        Me.btnSubFamiliasVentaEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSubFamiliasVentaEliminar.Location = New System.Drawing.Point(748, 557)
        Me.btnSubFamiliasVentaEliminar.Name = "btnSubFamiliasVentaEliminar"
        Me.btnSubFamiliasVentaEliminar.Size = New System.Drawing.Size(84, 23)
        Me.btnSubFamiliasVentaEliminar.TabIndex = 31
        Me.btnSubFamiliasVentaEliminar.Text = "Eliminar Linea"
        '
        'btnSubFamiliasCompraAñadir
        '
        Me.btnSubFamiliasCompraAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSubFamiliasCompraAñadir.Location = New System.Drawing.Point(658, 284)
        Me.btnSubFamiliasCompraAñadir.Name = "btnSubFamiliasCompraAñadir"
        Me.btnSubFamiliasCompraAñadir.Size = New System.Drawing.Size(84, 23)
        Me.btnSubFamiliasCompraAñadir.TabIndex = 30
        Me.btnSubFamiliasCompraAñadir.Text = "Añadir Linea"
        '
        'btnSubFamiliasCompraEliminar
        '
        Me.btnSubFamiliasCompraEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSubFamiliasCompraEliminar.Location = New System.Drawing.Point(748, 284)
        Me.btnSubFamiliasCompraEliminar.Name = "btnSubFamiliasCompraEliminar"
        Me.btnSubFamiliasCompraEliminar.Size = New System.Drawing.Size(84, 23)
        Me.btnSubFamiliasCompraEliminar.TabIndex = 29
        Me.btnSubFamiliasCompraEliminar.Text = "Eliminar Linea"
        '
        'tpZonasVenta
        '
        Me.tpZonasVenta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpZonasVenta.Controls.Add(Me.dgZonasVenta)
        Me.tpZonasVenta.Controls.Add(Me.Label5)
        Me.tpZonasVenta.Controls.Add(Me.btnZonasVentaAñadir)
        Me.tpZonasVenta.Controls.Add(Me.btnZonasVentaEliminar)
        Me.tpZonasVenta.Name = "tpZonasVenta"
        Me.tpZonasVenta.Size = New System.Drawing.Size(835, 583)
        Me.tpZonasVenta.Text = "Zonas de Venta"
        '
        'dgZonasVenta
        '
        Me.dgZonasVenta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgZonasVenta.DataSource = Me.bsZonaVentas
        Me.dgZonasVenta.Location = New System.Drawing.Point(4, 27)
        Me.dgZonasVenta.MainView = Me.gvZonasVenta
        Me.dgZonasVenta.Name = "dgZonasVenta"
        Me.dgZonasVenta.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtZonasVentaPrecio, Me.chkZonasVentaAcumulable, Me.btnZonasVentaTempFamilia, Me.btnZonasVentaTempSubFamilia, Me.btnZonasVentaTempArticulo, Me.btnZonasVentaTempZonaVentas})
        Me.dgZonasVenta.Size = New System.Drawing.Size(828, 524)
        Me.dgZonasVenta.TabIndex = 36
        Me.dgZonasVenta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvZonasVenta})
        '
        'bsZonaVentas
        '
        Me.bsZonaVentas.DataMember = "tarifas"
        Me.bsZonaVentas.DataSource = Me.TarifasDS1
        Me.bsZonaVentas.Filter = "ZonaVentasID IS NOT NULL"
        '
        'gvZonasVenta
        '
        Me.gvZonasVenta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colZonasVentaIDTarifa, Me.colZonasVentaTipoTarifaID, Me.colZonasVentaArticuloID, Me.colZonasVentaFamiliaID, Me.colZonasVentaSubFamiliaID, Me.colZonasVentaZonaVentasID, Me.colZonasVentaSectorID, Me.colZonasVentaSujetoID, Me.colZonasVentaTempZonaVentas, Me.colZonasVentaTempFamilia, Me.colZonasVentaTempSubFamilia, Me.colZonasVentaTempArticulo, Me.colZonasVentaPrecio, Me.colZonasVentaDto, Me.colZonasVentaInicio, Me.colZonasVentaFin, Me.colZonasVentaCantidadMin, Me.colZonasVentaAcumulable})
        Me.gvZonasVenta.GridControl = Me.dgZonasVenta
        Me.gvZonasVenta.Name = "gvZonasVenta"
        Me.gvZonasVenta.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvZonasVenta.OptionsMenu.EnableColumnMenu = False
        Me.gvZonasVenta.OptionsView.ShowGroupPanel = False
        '
        'colZonasVentaIDTarifa
        '
        Me.colZonasVentaIDTarifa.Caption = "IDTarifa"
        Me.colZonasVentaIDTarifa.FieldName = "IDTarifa"
        Me.colZonasVentaIDTarifa.Name = "colZonasVentaIDTarifa"
        Me.colZonasVentaIDTarifa.Width = 62
        '
        'colZonasVentaTipoTarifaID
        '
        Me.colZonasVentaTipoTarifaID.Caption = "TipoTarifaID"
        Me.colZonasVentaTipoTarifaID.FieldName = "TipoTarifaID"
        Me.colZonasVentaTipoTarifaID.Name = "colZonasVentaTipoTarifaID"
        '
        'colZonasVentaArticuloID
        '
        Me.colZonasVentaArticuloID.Caption = "ArticuloID"
        Me.colZonasVentaArticuloID.FieldName = "ArticuloID"
        Me.colZonasVentaArticuloID.Name = "colZonasVentaArticuloID"
        Me.colZonasVentaArticuloID.Width = 60
        '
        'colZonasVentaFamiliaID
        '
        Me.colZonasVentaFamiliaID.Caption = "FamiliaID"
        Me.colZonasVentaFamiliaID.FieldName = "FamiliaID"
        Me.colZonasVentaFamiliaID.Name = "colZonasVentaFamiliaID"
        Me.colZonasVentaFamiliaID.Width = 60
        '
        'colZonasVentaSubFamiliaID
        '
        Me.colZonasVentaSubFamiliaID.Caption = "SubFamiliaID"
        Me.colZonasVentaSubFamiliaID.FieldName = "SubFamiliaID"
        Me.colZonasVentaSubFamiliaID.Name = "colZonasVentaSubFamiliaID"
        Me.colZonasVentaSubFamiliaID.Width = 60
        '
        'colZonasVentaZonaVentasID
        '
        Me.colZonasVentaZonaVentasID.Caption = "ZonaVentasID"
        Me.colZonasVentaZonaVentasID.FieldName = "ZonaVentasID"
        Me.colZonasVentaZonaVentasID.Name = "colZonasVentaZonaVentasID"
        Me.colZonasVentaZonaVentasID.Width = 60
        '
        'colZonasVentaSectorID
        '
        Me.colZonasVentaSectorID.Caption = "SectorID"
        Me.colZonasVentaSectorID.FieldName = "SectorID"
        Me.colZonasVentaSectorID.Name = "colZonasVentaSectorID"
        Me.colZonasVentaSectorID.Width = 60
        '
        'colZonasVentaSujetoID
        '
        Me.colZonasVentaSujetoID.Caption = "SujetoID"
        Me.colZonasVentaSujetoID.FieldName = "SujetoID"
        Me.colZonasVentaSujetoID.Name = "colZonasVentaSujetoID"
        Me.colZonasVentaSujetoID.Width = 60
        '
        'colZonasVentaTempZonaVentas
        '
        Me.colZonasVentaTempZonaVentas.Caption = "Zona de Ventas"
        Me.colZonasVentaTempZonaVentas.ColumnEdit = Me.btnZonasVentaTempZonaVentas
        Me.colZonasVentaTempZonaVentas.FieldName = "TempZonaVentas"
        Me.colZonasVentaTempZonaVentas.Name = "colZonasVentaTempZonaVentas"
        Me.colZonasVentaTempZonaVentas.Visible = True
        Me.colZonasVentaTempZonaVentas.VisibleIndex = 0
        Me.colZonasVentaTempZonaVentas.Width = 114
        '
        'btnZonasVentaTempZonaVentas
        '
        Me.btnZonasVentaTempZonaVentas.AutoHeight = False
        Me.btnZonasVentaTempZonaVentas.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnZonasVentaTempZonaVentas.Name = "btnZonasVentaTempZonaVentas"
        '
        'colZonasVentaTempFamilia
        '
        Me.colZonasVentaTempFamilia.Caption = "Familia"
        Me.colZonasVentaTempFamilia.ColumnEdit = Me.btnZonasVentaTempFamilia
        Me.colZonasVentaTempFamilia.FieldName = "TempFamilia"
        Me.colZonasVentaTempFamilia.Name = "colZonasVentaTempFamilia"
        Me.colZonasVentaTempFamilia.OptionsColumn.ReadOnly = True
        Me.colZonasVentaTempFamilia.Visible = True
        Me.colZonasVentaTempFamilia.VisibleIndex = 1
        Me.colZonasVentaTempFamilia.Width = 128
        '
        'btnZonasVentaTempFamilia
        '
        Me.btnZonasVentaTempFamilia.AutoHeight = False
        Me.btnZonasVentaTempFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnZonasVentaTempFamilia.Name = "btnZonasVentaTempFamilia"
        '
        'colZonasVentaTempSubFamilia
        '
        Me.colZonasVentaTempSubFamilia.Caption = "SubFamilia"
        Me.colZonasVentaTempSubFamilia.ColumnEdit = Me.btnZonasVentaTempSubFamilia
        Me.colZonasVentaTempSubFamilia.FieldName = "TempSubFamilia"
        Me.colZonasVentaTempSubFamilia.Name = "colZonasVentaTempSubFamilia"
        Me.colZonasVentaTempSubFamilia.OptionsColumn.ReadOnly = True
        Me.colZonasVentaTempSubFamilia.Visible = True
        Me.colZonasVentaTempSubFamilia.VisibleIndex = 2
        Me.colZonasVentaTempSubFamilia.Width = 128
        '
        'btnZonasVentaTempSubFamilia
        '
        Me.btnZonasVentaTempSubFamilia.AutoHeight = False
        Me.btnZonasVentaTempSubFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnZonasVentaTempSubFamilia.Name = "btnZonasVentaTempSubFamilia"
        '
        'colZonasVentaTempArticulo
        '
        Me.colZonasVentaTempArticulo.Caption = "Artículo"
        Me.colZonasVentaTempArticulo.ColumnEdit = Me.btnZonasVentaTempArticulo
        Me.colZonasVentaTempArticulo.FieldName = "TempArticulo"
        Me.colZonasVentaTempArticulo.Name = "colZonasVentaTempArticulo"
        Me.colZonasVentaTempArticulo.OptionsColumn.ReadOnly = True
        Me.colZonasVentaTempArticulo.Visible = True
        Me.colZonasVentaTempArticulo.VisibleIndex = 3
        Me.colZonasVentaTempArticulo.Width = 101
        '
        'btnZonasVentaTempArticulo
        '
        Me.btnZonasVentaTempArticulo.AutoHeight = False
        Me.btnZonasVentaTempArticulo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnZonasVentaTempArticulo.Name = "btnZonasVentaTempArticulo"
        '
        'colZonasVentaPrecio
        '
        Me.colZonasVentaPrecio.Caption = "Precio"
        Me.colZonasVentaPrecio.ColumnEdit = Me.txtZonasVentaPrecio
        Me.colZonasVentaPrecio.FieldName = "Precio"
        Me.colZonasVentaPrecio.Name = "colZonasVentaPrecio"
        Me.colZonasVentaPrecio.OptionsColumn.FixedWidth = True
        Me.colZonasVentaPrecio.Visible = True
        Me.colZonasVentaPrecio.VisibleIndex = 4
        '
        'txtZonasVentaPrecio
        '
        Me.txtZonasVentaPrecio.AutoHeight = False
        Me.txtZonasVentaPrecio.Name = "txtZonasVentaPrecio"
        '
        'colZonasVentaDto
        '
        Me.colZonasVentaDto.Caption = "Dto."
        Me.colZonasVentaDto.FieldName = "Dto"
        Me.colZonasVentaDto.Name = "colZonasVentaDto"
        Me.colZonasVentaDto.OptionsColumn.FixedWidth = True
        Me.colZonasVentaDto.Visible = True
        Me.colZonasVentaDto.VisibleIndex = 5
        Me.colZonasVentaDto.Width = 60
        '
        'colZonasVentaInicio
        '
        Me.colZonasVentaInicio.Caption = "Inicio"
        Me.colZonasVentaInicio.FieldName = "FechaInicio"
        Me.colZonasVentaInicio.Name = "colZonasVentaInicio"
        Me.colZonasVentaInicio.OptionsColumn.FixedWidth = True
        Me.colZonasVentaInicio.Visible = True
        Me.colZonasVentaInicio.VisibleIndex = 6
        Me.colZonasVentaInicio.Width = 86
        '
        'colZonasVentaFin
        '
        Me.colZonasVentaFin.Caption = "Fin"
        Me.colZonasVentaFin.FieldName = "FechaFin"
        Me.colZonasVentaFin.Name = "colZonasVentaFin"
        Me.colZonasVentaFin.OptionsColumn.FixedWidth = True
        Me.colZonasVentaFin.Visible = True
        Me.colZonasVentaFin.VisibleIndex = 7
        Me.colZonasVentaFin.Width = 86
        '
        'colZonasVentaCantidadMin
        '
        Me.colZonasVentaCantidadMin.Caption = "Cantidad Min."
        Me.colZonasVentaCantidadMin.FieldName = "CantidadMin"
        Me.colZonasVentaCantidadMin.Name = "colZonasVentaCantidadMin"
        Me.colZonasVentaCantidadMin.OptionsColumn.FixedWidth = True
        Me.colZonasVentaCantidadMin.Visible = True
        Me.colZonasVentaCantidadMin.VisibleIndex = 8
        Me.colZonasVentaCantidadMin.Width = 86
        '
        'colZonasVentaAcumulable
        '
        Me.colZonasVentaAcumulable.Caption = "Acumulable"
        Me.colZonasVentaAcumulable.ColumnEdit = Me.chkZonasVentaAcumulable
        Me.colZonasVentaAcumulable.FieldName = "Acumulable"
        Me.colZonasVentaAcumulable.Name = "colZonasVentaAcumulable"
        Me.colZonasVentaAcumulable.OptionsColumn.FixedWidth = True
        Me.colZonasVentaAcumulable.Visible = True
        Me.colZonasVentaAcumulable.VisibleIndex = 9
        '
        'chkZonasVentaAcumulable
        '
        Me.chkZonasVentaAcumulable.AutoHeight = False
        Me.chkZonasVentaAcumulable.Name = "chkZonasVentaAcumulable"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Tarifas de Venta:"
        '
        'btnZonasVentaAñadir
        '
        Me.btnZonasVentaAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZonasVentaAñadir.Location = New System.Drawing.Point(658, 557)
        Me.btnZonasVentaAñadir.Name = "btnZonasVentaAñadir"
        Me.btnZonasVentaAñadir.Size = New System.Drawing.Size(84, 23)
        Me.btnZonasVentaAñadir.TabIndex = 32
        Me.btnZonasVentaAñadir.Text = "Añadir Linea"
        '
        'btnZonasVentaEliminar
        '
        Me.btnZonasVentaEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZonasVentaEliminar.Location = New System.Drawing.Point(748, 557)
        Me.btnZonasVentaEliminar.Name = "btnZonasVentaEliminar"
        Me.btnZonasVentaEliminar.Size = New System.Drawing.Size(84, 23)
        Me.btnZonasVentaEliminar.TabIndex = 31
        Me.btnZonasVentaEliminar.Text = "Eliminar Linea"
        '
        'tpSectores
        '
        Me.tpSectores.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpSectores.Controls.Add(Me.dgSectoresVenta)
        Me.tpSectores.Controls.Add(Me.dgSectoresCompra)
        Me.tpSectores.Controls.Add(Me.Label7)
        Me.tpSectores.Controls.Add(Me.Label8)
        Me.tpSectores.Controls.Add(Me.btnSectoresVentaAñadir)
        Me.tpSectores.Controls.Add(Me.btnSectoresVentaEliminar)
        Me.tpSectores.Controls.Add(Me.btnSectoresCompraAñadir)
        Me.tpSectores.Controls.Add(Me.btnSectoresCompraEliminar)
        Me.tpSectores.Name = "tpSectores"
        Me.tpSectores.Size = New System.Drawing.Size(835, 583)
        Me.tpSectores.Text = "Sectores"
        '
        'dgSectoresVenta
        '
        Me.dgSectoresVenta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgSectoresVenta.DataSource = Me.bsSectoresVenta
        Me.dgSectoresVenta.Location = New System.Drawing.Point(4, 313)
        Me.dgSectoresVenta.MainView = Me.gvSectoresVenta
        Me.dgSectoresVenta.Name = "dgSectoresVenta"
        Me.dgSectoresVenta.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtSectoresVentaPrecio, Me.chkSectoresVentaAcumulable, Me.btnSectoresVentaTempFamilia, Me.btnSectoresVentaTempSubFamilia, Me.btnSectoresVentaTempArticulo, Me.btnSectoresVentaTempSector})
        Me.dgSectoresVenta.Size = New System.Drawing.Size(828, 238)
        Me.dgSectoresVenta.TabIndex = 36
        Me.dgSectoresVenta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSectoresVenta})
        '
        'bsSectoresVenta
        '
        Me.bsSectoresVenta.DataMember = "tarifas"
        Me.bsSectoresVenta.DataSource = Me.TarifasDS1
        Me.bsSectoresVenta.Filter = "SectorID IS NOT NULL AND TipoTarifaID=2"
        '
        'gvSectoresVenta
        '
        Me.gvSectoresVenta.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSectoresVentaIDTarifa, Me.colSectoresVentaTipoTarifaID, Me.colSectoresVentaArticuloID, Me.colSectoresVentaFamiliaID, Me.colSectoresVentaSubFamiliaID, Me.colSectoresVentaZonaVentasID, Me.colSectoresVentaSectorID, Me.colSectoresVentaSujetoID, Me.colSectoresVentaTempSector, Me.colSectoresVentaTempFamilia, Me.colSectoresVentaTempSubFamilia, Me.colSectoresVentaTempArticulo, Me.colSectoresVentaPrecio, Me.colSectoresVentaDto, Me.colSectoresVentaInicio, Me.colSectoresVentaFin, Me.colSectoresVentaCantidadMin, Me.colSectoresVentaAcumulable})
        Me.gvSectoresVenta.GridControl = Me.dgSectoresVenta
        Me.gvSectoresVenta.Name = "gvSectoresVenta"
        Me.gvSectoresVenta.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvSectoresVenta.OptionsMenu.EnableColumnMenu = False
        Me.gvSectoresVenta.OptionsView.ShowGroupPanel = False
        '
        'colSectoresVentaIDTarifa
        '
        Me.colSectoresVentaIDTarifa.Caption = "IDTarifa"
        Me.colSectoresVentaIDTarifa.FieldName = "IDTarifa"
        Me.colSectoresVentaIDTarifa.Name = "colSectoresVentaIDTarifa"
        Me.colSectoresVentaIDTarifa.Width = 62
        '
        'colSectoresVentaTipoTarifaID
        '
        Me.colSectoresVentaTipoTarifaID.Caption = "TipoTarifaID"
        Me.colSectoresVentaTipoTarifaID.FieldName = "TipoTarifaID"
        Me.colSectoresVentaTipoTarifaID.Name = "colSectoresVentaTipoTarifaID"
        '
        'colSectoresVentaArticuloID
        '
        Me.colSectoresVentaArticuloID.Caption = "ArticuloID"
        Me.colSectoresVentaArticuloID.FieldName = "ArticuloID"
        Me.colSectoresVentaArticuloID.Name = "colSectoresVentaArticuloID"
        Me.colSectoresVentaArticuloID.Width = 60
        '
        'colSectoresVentaFamiliaID
        '
        Me.colSectoresVentaFamiliaID.Caption = "FamiliaID"
        Me.colSectoresVentaFamiliaID.FieldName = "FamiliaID"
        Me.colSectoresVentaFamiliaID.Name = "colSectoresVentaFamiliaID"
        Me.colSectoresVentaFamiliaID.Width = 60
        '
        'colSectoresVentaSubFamiliaID
        '
        Me.colSectoresVentaSubFamiliaID.Caption = "SubFamiliaID"
        Me.colSectoresVentaSubFamiliaID.FieldName = "SubFamiliaID"
        Me.colSectoresVentaSubFamiliaID.Name = "colSectoresVentaSubFamiliaID"
        Me.colSectoresVentaSubFamiliaID.Width = 60
        '
        'colSectoresVentaZonaVentasID
        '
        Me.colSectoresVentaZonaVentasID.Caption = "ZonaVentasID"
        Me.colSectoresVentaZonaVentasID.FieldName = "ZonaVentasID"
        Me.colSectoresVentaZonaVentasID.Name = "colSectoresVentaZonaVentasID"
        Me.colSectoresVentaZonaVentasID.Width = 60
        '
        'colSectoresVentaSectorID
        '
        Me.colSectoresVentaSectorID.Caption = "SectorID"
        Me.colSectoresVentaSectorID.FieldName = "SectorID"
        Me.colSectoresVentaSectorID.Name = "colSectoresVentaSectorID"
        Me.colSectoresVentaSectorID.Width = 60
        '
        'colSectoresVentaSujetoID
        '
        Me.colSectoresVentaSujetoID.Caption = "SujetoID"
        Me.colSectoresVentaSujetoID.FieldName = "SujetoID"
        Me.colSectoresVentaSujetoID.Name = "colSectoresVentaSujetoID"
        Me.colSectoresVentaSujetoID.Width = 60
        '
        'colSectoresVentaTempSector
        '
        Me.colSectoresVentaTempSector.Caption = "Sector"
        Me.colSectoresVentaTempSector.ColumnEdit = Me.btnSectoresVentaTempSector
        Me.colSectoresVentaTempSector.FieldName = "TempSector"
        Me.colSectoresVentaTempSector.Name = "colSectoresVentaTempSector"
        Me.colSectoresVentaTempSector.Visible = True
        Me.colSectoresVentaTempSector.VisibleIndex = 0
        Me.colSectoresVentaTempSector.Width = 114
        '
        'btnSectoresVentaTempSector
        '
        Me.btnSectoresVentaTempSector.AutoHeight = False
        Me.btnSectoresVentaTempSector.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSectoresVentaTempSector.Name = "btnSectoresVentaTempSector"
        '
        'colSectoresVentaTempFamilia
        '
        Me.colSectoresVentaTempFamilia.Caption = "Familia"
        Me.colSectoresVentaTempFamilia.ColumnEdit = Me.btnSectoresVentaTempFamilia
        Me.colSectoresVentaTempFamilia.FieldName = "TempFamilia"
        Me.colSectoresVentaTempFamilia.Name = "colSectoresVentaTempFamilia"
        Me.colSectoresVentaTempFamilia.OptionsColumn.ReadOnly = True
        Me.colSectoresVentaTempFamilia.Visible = True
        Me.colSectoresVentaTempFamilia.VisibleIndex = 1
        Me.colSectoresVentaTempFamilia.Width = 128
        '
        'btnSectoresVentaTempFamilia
        '
        Me.btnSectoresVentaTempFamilia.AutoHeight = False
        Me.btnSectoresVentaTempFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSectoresVentaTempFamilia.Name = "btnSectoresVentaTempFamilia"
        '
        'colSectoresVentaTempSubFamilia
        '
        Me.colSectoresVentaTempSubFamilia.Caption = "SubFamilia"
        Me.colSectoresVentaTempSubFamilia.ColumnEdit = Me.btnSectoresVentaTempSubFamilia
        Me.colSectoresVentaTempSubFamilia.FieldName = "TempSubFamilia"
        Me.colSectoresVentaTempSubFamilia.Name = "colSectoresVentaTempSubFamilia"
        Me.colSectoresVentaTempSubFamilia.OptionsColumn.ReadOnly = True
        Me.colSectoresVentaTempSubFamilia.Visible = True
        Me.colSectoresVentaTempSubFamilia.VisibleIndex = 2
        Me.colSectoresVentaTempSubFamilia.Width = 128
        '
        'btnSectoresVentaTempSubFamilia
        '
        Me.btnSectoresVentaTempSubFamilia.AutoHeight = False
        Me.btnSectoresVentaTempSubFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSectoresVentaTempSubFamilia.Name = "btnSectoresVentaTempSubFamilia"
        '
        'colSectoresVentaTempArticulo
        '
        Me.colSectoresVentaTempArticulo.Caption = "Artículo"
        Me.colSectoresVentaTempArticulo.ColumnEdit = Me.btnSectoresVentaTempArticulo
        Me.colSectoresVentaTempArticulo.FieldName = "TempArticulo"
        Me.colSectoresVentaTempArticulo.Name = "colSectoresVentaTempArticulo"
        Me.colSectoresVentaTempArticulo.OptionsColumn.ReadOnly = True
        Me.colSectoresVentaTempArticulo.Visible = True
        Me.colSectoresVentaTempArticulo.VisibleIndex = 3
        Me.colSectoresVentaTempArticulo.Width = 101
        '
        'btnSectoresVentaTempArticulo
        '
        Me.btnSectoresVentaTempArticulo.AutoHeight = False
        Me.btnSectoresVentaTempArticulo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSectoresVentaTempArticulo.Name = "btnSectoresVentaTempArticulo"
        '
        'colSectoresVentaPrecio
        '
        Me.colSectoresVentaPrecio.Caption = "Precio"
        Me.colSectoresVentaPrecio.ColumnEdit = Me.txtSectoresVentaPrecio
        Me.colSectoresVentaPrecio.FieldName = "Precio"
        Me.colSectoresVentaPrecio.Name = "colSectoresVentaPrecio"
        Me.colSectoresVentaPrecio.OptionsColumn.FixedWidth = True
        Me.colSectoresVentaPrecio.Visible = True
        Me.colSectoresVentaPrecio.VisibleIndex = 4
        '
        'txtSectoresVentaPrecio
        '
        Me.txtSectoresVentaPrecio.AutoHeight = False
        Me.txtSectoresVentaPrecio.Name = "txtSectoresVentaPrecio"
        '
        'colSectoresVentaDto
        '
        Me.colSectoresVentaDto.Caption = "Dto."
        Me.colSectoresVentaDto.FieldName = "Dto"
        Me.colSectoresVentaDto.Name = "colSectoresVentaDto"
        Me.colSectoresVentaDto.OptionsColumn.FixedWidth = True
        Me.colSectoresVentaDto.Visible = True
        Me.colSectoresVentaDto.VisibleIndex = 5
        Me.colSectoresVentaDto.Width = 60
        '
        'colSectoresVentaInicio
        '
        Me.colSectoresVentaInicio.Caption = "Inicio"
        Me.colSectoresVentaInicio.FieldName = "FechaInicio"
        Me.colSectoresVentaInicio.Name = "colSectoresVentaInicio"
        Me.colSectoresVentaInicio.OptionsColumn.FixedWidth = True
        Me.colSectoresVentaInicio.Visible = True
        Me.colSectoresVentaInicio.VisibleIndex = 6
        Me.colSectoresVentaInicio.Width = 86
        '
        'colSectoresVentaFin
        '
        Me.colSectoresVentaFin.Caption = "Fin"
        Me.colSectoresVentaFin.FieldName = "FechaFin"
        Me.colSectoresVentaFin.Name = "colSectoresVentaFin"
        Me.colSectoresVentaFin.OptionsColumn.FixedWidth = True
        Me.colSectoresVentaFin.Visible = True
        Me.colSectoresVentaFin.VisibleIndex = 7
        Me.colSectoresVentaFin.Width = 86
        '
        'colSectoresVentaCantidadMin
        '
        Me.colSectoresVentaCantidadMin.Caption = "Cantidad Min."
        Me.colSectoresVentaCantidadMin.FieldName = "CantidadMin"
        Me.colSectoresVentaCantidadMin.Name = "colSectoresVentaCantidadMin"
        Me.colSectoresVentaCantidadMin.OptionsColumn.FixedWidth = True
        Me.colSectoresVentaCantidadMin.Visible = True
        Me.colSectoresVentaCantidadMin.VisibleIndex = 8
        Me.colSectoresVentaCantidadMin.Width = 86
        '
        'colSectoresVentaAcumulable
        '
        Me.colSectoresVentaAcumulable.Caption = "Acumulable"
        Me.colSectoresVentaAcumulable.ColumnEdit = Me.chkSectoresVentaAcumulable
        Me.colSectoresVentaAcumulable.FieldName = "Acumulable"
        Me.colSectoresVentaAcumulable.Name = "colSectoresVentaAcumulable"
        Me.colSectoresVentaAcumulable.OptionsColumn.FixedWidth = True
        Me.colSectoresVentaAcumulable.Visible = True
        Me.colSectoresVentaAcumulable.VisibleIndex = 9
        '
        'chkSectoresVentaAcumulable
        '
        Me.chkSectoresVentaAcumulable.AutoHeight = False
        Me.chkSectoresVentaAcumulable.Name = "chkSectoresVentaAcumulable"
        '
        'dgSectoresCompra
        '
        Me.dgSectoresCompra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgSectoresCompra.DataSource = Me.bsSectoresCompra
        Me.dgSectoresCompra.Location = New System.Drawing.Point(4, 27)
        Me.dgSectoresCompra.MainView = Me.gvSectoresCompra
        Me.dgSectoresCompra.Name = "dgSectoresCompra"
        Me.dgSectoresCompra.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.txtSectoresCompraPrecio, Me.chkSectoresCompraAcumulable, Me.btnSectoresCompraTempFamilia, Me.btnSectoresCompraTempSubFamilia, Me.btnSectoresCompraTempArticulo, Me.btnSectoresCompraTempSector})
        Me.dgSectoresCompra.Size = New System.Drawing.Size(828, 251)
        Me.dgSectoresCompra.TabIndex = 35
        Me.dgSectoresCompra.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSectoresCompra})
        '
        'bsSectoresCompra
        '
        Me.bsSectoresCompra.DataMember = "tarifas"
        Me.bsSectoresCompra.DataSource = Me.TarifasDS1
        Me.bsSectoresCompra.Filter = "SectorID IS NOT NULL AND TipoTarifaID=1"
        '
        'gvSectoresCompra
        '
        Me.gvSectoresCompra.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSectoresCompraIDTarifa, Me.colSectoresCompraTipoTarifaID, Me.colSectoresCompraArticuloID, Me.colSectoresCompraFamiliaID, Me.colSectoresCompraSubFamiliaID, Me.colSectoresCompraZonaVentasID, Me.colSectoresCompraSectorID, Me.colSectoresCompraSujetoID, Me.colSectoresCompraTempSector, Me.colSectoresCompraTempFamilia, Me.colSectoresCompraTempSubFamilia, Me.colSectoresCompraTempArticulo, Me.colSectoresCompraPrecio, Me.colSectoresCompraDto, Me.colSectoresCompraInicio, Me.colSectoresCompraFin, Me.colSectoresCompraCantidadMin, Me.colSectoresCompraAcumulable})
        Me.gvSectoresCompra.GridControl = Me.dgSectoresCompra
        Me.gvSectoresCompra.Name = "gvSectoresCompra"
        Me.gvSectoresCompra.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvSectoresCompra.OptionsMenu.EnableColumnMenu = False
        Me.gvSectoresCompra.OptionsView.ShowGroupPanel = False
        '
        'colSectoresCompraIDTarifa
        '
        Me.colSectoresCompraIDTarifa.Caption = "IDTarifa"
        Me.colSectoresCompraIDTarifa.FieldName = "IDTarifa"
        Me.colSectoresCompraIDTarifa.Name = "colSectoresCompraIDTarifa"
        Me.colSectoresCompraIDTarifa.Width = 62
        '
        'colSectoresCompraTipoTarifaID
        '
        Me.colSectoresCompraTipoTarifaID.Caption = "TipoTarifaID"
        Me.colSectoresCompraTipoTarifaID.FieldName = "TipoTarifaID"
        Me.colSectoresCompraTipoTarifaID.Name = "colSectoresCompraTipoTarifaID"
        '
        'colSectoresCompraArticuloID
        '
        Me.colSectoresCompraArticuloID.Caption = "ArticuloID"
        Me.colSectoresCompraArticuloID.FieldName = "ArticuloID"
        Me.colSectoresCompraArticuloID.Name = "colSectoresCompraArticuloID"
        Me.colSectoresCompraArticuloID.Width = 60
        '
        'colSectoresCompraFamiliaID
        '
        Me.colSectoresCompraFamiliaID.Caption = "FamiliaID"
        Me.colSectoresCompraFamiliaID.FieldName = "FamiliaID"
        Me.colSectoresCompraFamiliaID.Name = "colSectoresCompraFamiliaID"
        Me.colSectoresCompraFamiliaID.Width = 60
        '
        'colSectoresCompraSubFamiliaID
        '
        Me.colSectoresCompraSubFamiliaID.Caption = "SubFamiliaID"
        Me.colSectoresCompraSubFamiliaID.FieldName = "SubFamiliaID"
        Me.colSectoresCompraSubFamiliaID.Name = "colSectoresCompraSubFamiliaID"
        Me.colSectoresCompraSubFamiliaID.Width = 60
        '
        'colSectoresCompraZonaVentasID
        '
        Me.colSectoresCompraZonaVentasID.Caption = "ZonaVentasID"
        Me.colSectoresCompraZonaVentasID.FieldName = "ZonaVentasID"
        Me.colSectoresCompraZonaVentasID.Name = "colSectoresCompraZonaVentasID"
        Me.colSectoresCompraZonaVentasID.Width = 60
        '
        'colSectoresCompraSectorID
        '
        Me.colSectoresCompraSectorID.Caption = "SectorID"
        Me.colSectoresCompraSectorID.FieldName = "SectorID"
        Me.colSectoresCompraSectorID.Name = "colSectoresCompraSectorID"
        Me.colSectoresCompraSectorID.Width = 60
        '
        'colSectoresCompraSujetoID
        '
        Me.colSectoresCompraSujetoID.Caption = "SujetoID"
        Me.colSectoresCompraSujetoID.FieldName = "SujetoID"
        Me.colSectoresCompraSujetoID.Name = "colSectoresCompraSujetoID"
        Me.colSectoresCompraSujetoID.Width = 60
        '
        'colSectoresCompraTempSector
        '
        Me.colSectoresCompraTempSector.Caption = "Sector"
        Me.colSectoresCompraTempSector.ColumnEdit = Me.btnSectoresCompraTempSector
        Me.colSectoresCompraTempSector.FieldName = "TempSector"
        Me.colSectoresCompraTempSector.Name = "colSectoresCompraTempSector"
        Me.colSectoresCompraTempSector.Visible = True
        Me.colSectoresCompraTempSector.VisibleIndex = 0
        Me.colSectoresCompraTempSector.Width = 114
        '
        'btnSectoresCompraTempSector
        '
        Me.btnSectoresCompraTempSector.AutoHeight = False
        Me.btnSectoresCompraTempSector.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSectoresCompraTempSector.Name = "btnSectoresCompraTempSector"
        '
        'colSectoresCompraTempFamilia
        '
        Me.colSectoresCompraTempFamilia.Caption = "Familia"
        Me.colSectoresCompraTempFamilia.ColumnEdit = Me.btnSectoresCompraTempFamilia
        Me.colSectoresCompraTempFamilia.FieldName = "TempFamilia"
        Me.colSectoresCompraTempFamilia.Name = "colSectoresCompraTempFamilia"
        Me.colSectoresCompraTempFamilia.OptionsColumn.ReadOnly = True
        Me.colSectoresCompraTempFamilia.Visible = True
        Me.colSectoresCompraTempFamilia.VisibleIndex = 1
        Me.colSectoresCompraTempFamilia.Width = 128
        '
        'btnSectoresCompraTempFamilia
        '
        Me.btnSectoresCompraTempFamilia.AutoHeight = False
        Me.btnSectoresCompraTempFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSectoresCompraTempFamilia.Name = "btnSectoresCompraTempFamilia"
        '
        'colSectoresCompraTempSubFamilia
        '
        Me.colSectoresCompraTempSubFamilia.Caption = "SubFamilia"
        Me.colSectoresCompraTempSubFamilia.ColumnEdit = Me.btnSectoresCompraTempSubFamilia
        Me.colSectoresCompraTempSubFamilia.FieldName = "TempSubFamilia"
        Me.colSectoresCompraTempSubFamilia.Name = "colSectoresCompraTempSubFamilia"
        Me.colSectoresCompraTempSubFamilia.OptionsColumn.ReadOnly = True
        Me.colSectoresCompraTempSubFamilia.Visible = True
        Me.colSectoresCompraTempSubFamilia.VisibleIndex = 2
        Me.colSectoresCompraTempSubFamilia.Width = 128
        '
        'btnSectoresCompraTempSubFamilia
        '
        Me.btnSectoresCompraTempSubFamilia.AutoHeight = False
        Me.btnSectoresCompraTempSubFamilia.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSectoresCompraTempSubFamilia.Name = "btnSectoresCompraTempSubFamilia"
        '
        'colSectoresCompraTempArticulo
        '
        Me.colSectoresCompraTempArticulo.Caption = "Artículo"
        Me.colSectoresCompraTempArticulo.ColumnEdit = Me.btnSectoresCompraTempArticulo
        Me.colSectoresCompraTempArticulo.FieldName = "TempArticulo"
        Me.colSectoresCompraTempArticulo.Name = "colSectoresCompraTempArticulo"
        Me.colSectoresCompraTempArticulo.OptionsColumn.ReadOnly = True
        Me.colSectoresCompraTempArticulo.Visible = True
        Me.colSectoresCompraTempArticulo.VisibleIndex = 3
        Me.colSectoresCompraTempArticulo.Width = 101
        '
        'btnSectoresCompraTempArticulo
        '
        Me.btnSectoresCompraTempArticulo.AutoHeight = False
        Me.btnSectoresCompraTempArticulo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnSectoresCompraTempArticulo.Name = "btnSectoresCompraTempArticulo"
        '
        'colSectoresCompraPrecio
        '
        Me.colSectoresCompraPrecio.Caption = "Precio"
        Me.colSectoresCompraPrecio.ColumnEdit = Me.txtSectoresCompraPrecio
        Me.colSectoresCompraPrecio.FieldName = "Precio"
        Me.colSectoresCompraPrecio.Name = "colSectoresCompraPrecio"
        Me.colSectoresCompraPrecio.OptionsColumn.FixedWidth = True
        Me.colSectoresCompraPrecio.Visible = True
        Me.colSectoresCompraPrecio.VisibleIndex = 4
        '
        'txtSectoresCompraPrecio
        '
        Me.txtSectoresCompraPrecio.AutoHeight = False
        Me.txtSectoresCompraPrecio.Name = "txtSectoresCompraPrecio"
        '
        'colSectoresCompraDto
        '
        Me.colSectoresCompraDto.Caption = "Dto."
        Me.colSectoresCompraDto.FieldName = "Dto"
        Me.colSectoresCompraDto.Name = "colSectoresCompraDto"
        Me.colSectoresCompraDto.OptionsColumn.FixedWidth = True
        Me.colSectoresCompraDto.Visible = True
        Me.colSectoresCompraDto.VisibleIndex = 5
        Me.colSectoresCompraDto.Width = 60
        '
        'colSectoresCompraInicio
        '
        Me.colSectoresCompraInicio.Caption = "Inicio"
        Me.colSectoresCompraInicio.FieldName = "FechaInicio"
        Me.colSectoresCompraInicio.Name = "colSectoresCompraInicio"
        Me.colSectoresCompraInicio.OptionsColumn.FixedWidth = True
        Me.colSectoresCompraInicio.Visible = True
        Me.colSectoresCompraInicio.VisibleIndex = 6
        Me.colSectoresCompraInicio.Width = 86
        '
        'colSectoresCompraFin
        '
        Me.colSectoresCompraFin.Caption = "Fin"
        Me.colSectoresCompraFin.FieldName = "FechaFin"
        Me.colSectoresCompraFin.Name = "colSectoresCompraFin"
        Me.colSectoresCompraFin.OptionsColumn.FixedWidth = True
        Me.colSectoresCompraFin.Visible = True
        Me.colSectoresCompraFin.VisibleIndex = 7
        Me.colSectoresCompraFin.Width = 86
        '
        'colSectoresCompraCantidadMin
        '
        Me.colSectoresCompraCantidadMin.Caption = "Cantidad Min."
        Me.colSectoresCompraCantidadMin.FieldName = "CantidadMin"
        Me.colSectoresCompraCantidadMin.Name = "colSectoresCompraCantidadMin"
        Me.colSectoresCompraCantidadMin.OptionsColumn.FixedWidth = True
        Me.colSectoresCompraCantidadMin.Visible = True
        Me.colSectoresCompraCantidadMin.VisibleIndex = 8
        Me.colSectoresCompraCantidadMin.Width = 86
        '
        'colSectoresCompraAcumulable
        '
        Me.colSectoresCompraAcumulable.Caption = "Acumulable"
        Me.colSectoresCompraAcumulable.ColumnEdit = Me.chkSectoresCompraAcumulable
        Me.colSectoresCompraAcumulable.FieldName = "Acumulable"
        Me.colSectoresCompraAcumulable.Name = "colSectoresCompraAcumulable"
        Me.colSectoresCompraAcumulable.OptionsColumn.FixedWidth = True
        Me.colSectoresCompraAcumulable.Visible = True
        Me.colSectoresCompraAcumulable.VisibleIndex = 9
        '
        'chkSectoresCompraAcumulable
        '
        Me.chkSectoresCompraAcumulable.AutoHeight = False
        Me.chkSectoresCompraAcumulable.Name = "chkSectoresCompraAcumulable"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 297)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Tarifas de Venta:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Tarifas de Compra:"
        '
        'btnSectoresVentaAñadir
        '
        Me.btnSectoresVentaAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSectoresVentaAñadir.Location = New System.Drawing.Point(658, 557)
        Me.btnSectoresVentaAñadir.Name = "btnSectoresVentaAñadir"
        Me.btnSectoresVentaAñadir.Size = New System.Drawing.Size(84, 23)
        Me.btnSectoresVentaAñadir.TabIndex = 32
        Me.btnSectoresVentaAñadir.Text = "Añadir Linea"
        '
        'btnSectoresVentaEliminar
        '
        Me.btnSectoresVentaEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSectoresVentaEliminar.Location = New System.Drawing.Point(748, 557)
        Me.btnSectoresVentaEliminar.Name = "btnSectoresVentaEliminar"
        Me.btnSectoresVentaEliminar.Size = New System.Drawing.Size(84, 23)
        Me.btnSectoresVentaEliminar.TabIndex = 31
        Me.btnSectoresVentaEliminar.Text = "Eliminar Linea"
        '
        'btnSectoresCompraAñadir
        '
        Me.btnSectoresCompraAñadir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSectoresCompraAñadir.Location = New System.Drawing.Point(658, 284)
        Me.btnSectoresCompraAñadir.Name = "btnSectoresCompraAñadir"
        Me.btnSectoresCompraAñadir.Size = New System.Drawing.Size(84, 23)
        Me.btnSectoresCompraAñadir.TabIndex = 30
        Me.btnSectoresCompraAñadir.Text = "Añadir Linea"
        '
        'btnSectoresCompraEliminar
        '
        Me.btnSectoresCompraEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSectoresCompraEliminar.Location = New System.Drawing.Point(748, 284)
        Me.btnSectoresCompraEliminar.Name = "btnSectoresCompraEliminar"
        Me.btnSectoresCompraEliminar.Size = New System.Drawing.Size(84, 23)
        Me.btnSectoresCompraEliminar.TabIndex = 29
        Me.btnSectoresCompraEliminar.Text = "Eliminar Linea"
        '
        'fTarifas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(868, 654)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.pnlNavegacion)
        Me.Name = "fTarifas"
        Me.Text = "fTarifas"
        Me.pnlNavegacion.ResumeLayout(False)
        Me.pnlNavegacion.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tpFamilias.ResumeLayout(False)
        Me.tpFamilias.PerformLayout()
        CType(Me.dgFamiliasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFamiliasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TarifasDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFamiliasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFamiliasVentaTempFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFamiliasVentaTempSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFamiliasVentaTempArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamiliasVentaPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFamiliasVentaAcumulado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgFamiliasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFamiliasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvFamiliasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFamiliasCompraTempFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFamiliasCompraTempSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFamiliasCompraTempArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamiliasCompraPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFamiliasCompraAcumulable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSubFamilias.ResumeLayout(False)
        Me.tpSubFamilias.PerformLayout()
        CType(Me.dgSubFamiliasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSubFamiliasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSubFamiliasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubFamiliasVentaTempFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubFamiliasVentaTempSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubFamiliasVentaTempArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubFamiliasVentaPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSubFamiliasVentaAcumulable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSubFamiliasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSubFamiliasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSubFamiliasCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubFamiliasCompraTempFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubFamiliasCompraTempSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubFamiliasCompraTempArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubFamiliasCompraPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSubFamiliasCompraAcumulable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpZonasVenta.ResumeLayout(False)
        Me.tpZonasVenta.PerformLayout()
        CType(Me.dgZonasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsZonaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvZonasVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnZonasVentaTempZonaVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnZonasVentaTempFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnZonasVentaTempSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnZonasVentaTempArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZonasVentaPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZonasVentaAcumulable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSectores.ResumeLayout(False)
        Me.tpSectores.PerformLayout()
        CType(Me.dgSectoresVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSectoresVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSectoresVenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSectoresVentaTempSector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSectoresVentaTempFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSectoresVentaTempSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSectoresVentaTempArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSectoresVentaPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSectoresVentaAcumulable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSectoresCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSectoresCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSectoresCompra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSectoresCompraTempSector, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSectoresCompraTempFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSectoresCompraTempSubFamilia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSectoresCompraTempArticulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSectoresCompraPrecio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSectoresCompraAcumulable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
