Partial Class Main_Inventarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnSeparaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisSeparaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCuentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidacionSeparaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockCostos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockFechaCostos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKardexProductoCostos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup25 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCaracteristicas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrepararDespacho As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnulacionMasiva As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGenerarAnulados As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup27 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnFichaTecnicaTelas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCambioClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnImpresoras As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFirmas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnBusquedaAvanzada As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnActualizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUbicaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTrabajadores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage11 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTransformaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSkuClientes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecepcionDespachos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMaquinaria As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSolicitudesUsuario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportacionNathan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConsumoPartidas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDetalleMovimientos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoCambio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBindCardCostos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInventarioUnidades As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInventarioValorizado As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
