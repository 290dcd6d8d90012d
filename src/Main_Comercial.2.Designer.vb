Partial Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNotaVenta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVentasVendedor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingProducto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRankingCliente As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPuntosVencidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnProductos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAnalisisPuntos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnLiquidacionRipley As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPedidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportarPedidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTarjetaPuntos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoTarjetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEvaluacionClientes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnFormaPagoComercial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLetras As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConbilizarVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAprobacionPedidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnFacturarPedidos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiasContraPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPercepciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportarVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisPedido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFacturarGuias As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPromociones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametrosPuntos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnValesMotivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCostoVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisDistribucionComercial As DevExpress.XtraBars.BarButtonItem
End Class
