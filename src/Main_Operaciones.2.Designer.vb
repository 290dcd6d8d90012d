Partial Class Main_Operaciones
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnStockFecha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisMovimiento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisStock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStock2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInventarioInicial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListaConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidarConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStockConListaPrecios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisVenta2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentaVendedor2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingproductos2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingCliente2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImpresionEtiquetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCambioClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnActualización As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKardexProducto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProductosVendidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecalcular As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNuevaTarjeta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConsultaSaldosPuntos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMovimientosPuntos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPuntosChic2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRecepcionDespachos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGiftCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCuentasXCobrar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEntreTiendas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAvanceMeta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSeguimientoTRF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRegAsistencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
End Class
