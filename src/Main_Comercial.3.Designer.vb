Partial Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents btnGiftCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDescuentosPreferenciales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnLiquidaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnValeAutomatico As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReposicionesLocal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransferencias As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisTRF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMaestroRutas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnContabilizarVentasCredito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnIGMeta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnIGTransaccion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FichaIndicadores As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnReporteDAOT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPromocionCruzada As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListaClientesPC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConsignacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoPromocion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMotorPromociones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNotasCredito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnIncidenteTicket As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRPTVentaMayorista As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPedidoAgencia As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZonas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAreas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnModulos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBandejaCierreCaja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage7 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCambioClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBuscarActualizacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGenerarDocMasivos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSucursales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquiConsignacion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRPLM As DevExpress.XtraBars.BarButtonItem
End Class
