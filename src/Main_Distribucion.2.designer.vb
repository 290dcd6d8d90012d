Partial Class Main_Distribucion
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
