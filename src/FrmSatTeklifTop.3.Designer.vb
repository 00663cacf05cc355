Partial Class FrmSatTeklifTop
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
