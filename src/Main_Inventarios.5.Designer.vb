Partial Class Main_Inventarios
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnKardexAlmacen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLineaContable As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCostoVenta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSFvsSI As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovNoValidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage12 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnSFVsSIPorAlmacen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovimientosSaldoCero As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVariacionCostoUnit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCodigoAjusteCosto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransferenciasInconsistentes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReposicionesLocal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReposicionesLocalColor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReposicionesCubicajeLocal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReposicionesPlantillaCurvas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FichaTransferencias As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnImportar_Parametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametroMax As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportarReposiciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransferencias As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup26 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup30 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnListarParametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRPL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCruceSaldos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiaCorporativas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMarcaPorLocal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisTRF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup28 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTransferenciaAlmacenes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNivelStockTienda As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTRFPredistPorAprobar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisRQ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInterfaces As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRequerimientoTela As DevExpress.XtraBars.BarButtonItem
End Class
