Partial Class Main_Compras
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
