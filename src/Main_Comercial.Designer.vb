Partial Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents BarAndDockingController2 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents comboEmpresa As DevExpress.XtraBars.BarEditItem
    Friend WithEvents cbEmpresa As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents gNombreUsuario As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnVentasEfectivo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnRegistroVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClienes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidacionVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnliquidacionComodato As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVendedores As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFormaPago As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnSerieDocumento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnTipoCambio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFactura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBoleta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNotaCredito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNotaDebito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCotizaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGuiasRemision As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnListaPrecios As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTipoPrecio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLiquidarConsignaciones As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnParametros As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCajaRegistradora As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCajas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCanales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZona As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRuta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnModulo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage

End Class
