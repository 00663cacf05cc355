Partial Public Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Works out each line's amounts and the header totals from the lines. The unit price is the
    ''' price column of the chosen price type (SATTEKHARFIYAT, SATTEKHARFIYAT2 … 10; the first one
    ''' when no type is chosen) and the quantity is the quoted one (the request's when empty). The
    ''' amount less the three successive discounts is the VAT base. The TL totals convert each line
    ''' by its own rate (the header rate when it has none, 1 for TL lines); the currency totals are
    ''' the TL totals at the header rate.
    ''' </summary>
    Sub AltToplam()
        Try
            Dim Tip As Integer = If(IsNumeric(txtFiyatTipi.EditValue), CInt(txtFiyatTipi.EditValue), 1)
            Dim FiyatKolon As String = If(Tip >= 2 AndAlso Tip <= 10, "SATTEKHARFIYAT" & Tip, "SATTEKHARFIYAT")
            Dim BasKur As Decimal = If(IsNumeric(txtDovKuru.EditValue), CDec(txtDovKuru.EditValue), 0)
            If txtDovKod.Text.Trim = "" OrElse txtDovKod.Text.Trim = "TL" OrElse BasKur <= 0 Then BasKur = 1
            Dim TopTutar, TopMatrah, TopKdv, TopGenel As Decimal

            YanBekle = True
            For i As Integer = 0 To SatTeklifBanded1.DataRowCount - 1
                Dim Miktar As Decimal = Sayi(SatTeklifBanded1.GetRowCellValue(i, "SATTEKHARTEDMIKTAR2"))
                If Miktar = 0 Then Miktar = Sayi(SatTeklifBanded1.GetRowCellValue(i, "TALMIKTAR"))
                Dim Tutar As Decimal = Miktar * Sayi(SatTeklifBanded1.GetRowCellValue(i, FiyatKolon))
                Dim Matrah As Decimal = Tutar
                For Each Iskonto In {"SATTEKHARISKYUZ1", "SATTEKHARISKYUZ2", "SATTEKHARISKYUZ3"}
                    Matrah -= Matrah * Sayi(SatTeklifBanded1.GetRowCellValue(i, Iskonto)) / 100
                Next
                Dim Kdv As Decimal = Matrah * Sayi(SatTeklifBanded1.GetRowCellValue(i, "SATTEKHARKDVYUZ")) / 100
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARTUTAR", Tutar)
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARINDTOP", Tutar - Matrah)
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARKDVMATRAHI", Matrah)
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARKDVTUTARI", Kdv)
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARGENTOP", Matrah + Kdv)

                Dim SatirDoviz As String = SatTeklifBanded1.GetRowCellValue(i, "SATTEKHARDOVKOD").ToString.Trim
                Dim Kur As Decimal = Sayi(SatTeklifBanded1.GetRowCellValue(i, "SATTEKHARDOVKUR"))
                If SatirDoviz = "TL" OrElse (SatirDoviz = "" AndAlso BasKur = 1) Then Kur = 1
                If Kur <= 0 Then Kur = BasKur
                TopTutar += Tutar * Kur
                TopMatrah += Matrah * Kur
                TopKdv += Kdv * Kur
                TopGenel += (Matrah + Kdv) * Kur
            Next
            YanBekle = False

            txtTopToplam.EditValue = TopTutar
            txtTopMatrah.EditValue = TopMatrah
            txtTopKdv.EditValue = TopKdv
            txtTopGenel.EditValue = TopGenel
            txtDovToplam.EditValue = TopTutar / BasKur
            txtDovTopMatrah.EditValue = TopMatrah / BasKur
            txtDovTopKdv.EditValue = TopKdv / BasKur
            txtDovTopGenel.EditValue = TopGenel / BasKur
        Catch ex As Exception
            YanBekle = False
            Msg.Hata(ex)
        End Try
    End Sub

    Private Shared Function Sayi(Deger As Object) As Decimal
        Return If(IsNumeric(Deger), CDec(Deger), 0D)
    End Function

End Class
