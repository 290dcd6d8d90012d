Partial Class Main_Comercial
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RtpMotorPromocion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPersonaCampaniaRs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPersonaRs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFacturarMasivos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnIGRptEncuesta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FichaEncuesta As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnControlMuestras As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RtpMotorVentas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RptConcesionario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MotorDescuentosManuales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRPTVentaMayoristaPed As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMillasBenefit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GCCorporativo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnConsignacionComercial As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPromedioSerie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPedidosComerciales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBA As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonMiniToolbar1 As DevExpress.XtraBars.Ribbon.RibbonMiniToolbar
    Friend WithEvents rpPlaneamiento As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RptTarjetas As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGroup1 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents btnDashboard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgReporte As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnFormasPago As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPedidosOnline As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFacturarPedidosLinio As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVisorNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametrosSurtido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametrosReposicion As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParametrosMaximos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisSurtido As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisVentasRA As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAnalisisTiendaLinea As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCalculoSOQ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevolucionCD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPedidosECEnviadosDinet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage8 As DevExpress.XtraBars.Ribbon.RibbonPage
End Class
