' Stands in for the ERP library's picture strip (ObredexComponents.obredexPreviewSlider): the image slider the request screen shows its pictures in.
Namespace ObredexComponents

    Public Class obredexPreviewSlider
        Inherits DevExpress.XtraEditors.Controls.ImageSlider
    End Class

End Namespace
