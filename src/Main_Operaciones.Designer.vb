Partial Class Main_Operaciones
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents comboEmpresa As DevExpress.XtraBars.BarEditItem
    Friend WithEvents gNombreUsuario As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnAfiliado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClienes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidacionVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnliquidacionComodato As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoIncidencias As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoLocalizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnIncidentes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnSerieDocumento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiasRemision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListaPrecios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoPrecio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaRapida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLocalizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListaVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovimientoCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCierreCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNotaCredito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevolucionDinero As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisVenta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaVenderes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingProducto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockDocumentos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParteEntrada As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParteSalida As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProveedores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecalcularStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAperturaInventario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTomaInventario As DevExpress.XtraBars.BarButtonItem
End Class
