Partial Class Main_Pos_Oline
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
