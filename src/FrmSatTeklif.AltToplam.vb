Partial Public Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Works out each line's amounts and the totals from the lines, as the save and the order read them. The unit
    ''' price is the price column of the chosen price type (SATTEKHARFIYAT, SATTEKHARFIYAT2 … 10; the first one when
    ''' no type is chosen) and the quantity the quoted one (the request's when empty). The amount less the three
    ''' successive discounts is the VAT base. Prices are in the line's currency; a line without currency and rate
    ''' takes the header's (the save writes them so). A line with a currency and a rate counts rate × amount in TL,
    ''' any other line counts as TL (the order converts the same way). The TL totals add the lines in TL, the
    ''' currency totals are the TL totals at the header rate, and the "Döviz Toplamları" grid adds them per currency.
    ''' </summary>
    Sub AltToplam()
        Try
            Dim Tip As Integer = If(IsNumeric(txtFiyatTipi.EditValue), CInt(txtFiyatTipi.EditValue), 1)
            Dim FiyatKolon As String = If(Tip >= 2 AndAlso Tip <= 10, "SATTEKHARFIYAT" & Tip, "SATTEKHARFIYAT")
            Dim BasDoviz As String = If(txtDovKod.SelectedIndex = -1, "", txtDovKod.Text.Trim)
            Dim BasKur As Decimal = Sayi(txtDovKuru.EditValue)
            Dim TopTutar, TopMatrah, TopKdv, TopGenel As Decimal

            DtToplam = New DataTable
            DtToplam.Columns.Add("SIPFISDOVKOD", GetType(String))
            For Each Kolon In {"SIPFISTOPLAMTUT", "SIPFISKDVMATRAH", "SIPFISKDVTUT", "SIPFISGENTOPLAM"}
                DtToplam.Columns.Add(Kolon, GetType(Decimal))
            Next

            YanBekle = True
            For i As Integer = 0 To SatTeklifBanded1.DataRowCount - 1
                Dim Miktar As Decimal = Sayi(SatTeklifBanded1.GetRowCellValue(i, "SATTEKHARTEDMIKTAR2"))
                If Miktar = 0 Then Miktar = Sayi(SatTeklifBanded1.GetRowCellValue(i, "TALMIKTAR"))
                Dim Tutar As Decimal = Math.Round(Miktar * Sayi(SatTeklifBanded1.GetRowCellValue(i, FiyatKolon)), 2)
                Dim Matrah As Decimal = Tutar
                For Each Iskonto In {"SATTEKHARISKYUZ1", "SATTEKHARISKYUZ2", "SATTEKHARISKYUZ3"}
                    Matrah -= Matrah * Sayi(SatTeklifBanded1.GetRowCellValue(i, Iskonto)) / 100
                Next
                Matrah = Math.Round(Matrah, 2)
                Dim Kdv As Decimal = Math.Round(Matrah * Sayi(SatTeklifBanded1.GetRowCellValue(i, "SATTEKHARKDVYUZ")) / 100, 2)
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARTUTAR", Tutar)
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARINDTOP", Tutar - Matrah)
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARKDVMATRAHI", Matrah)
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARKDVTUTARI", Kdv)
                SatTeklifBanded1.SetRowCellValue(i, "SATTEKHARGENTOP", Matrah + Kdv)

                Dim Doviz As String = (SatTeklifBanded1.GetRowCellValue(i, "SATTEKHARDOVKOD") & "").ToString.Trim
                Dim Kur As Decimal = Sayi(SatTeklifBanded1.GetRowCellValue(i, "SATTEKHARDOVKUR"))
                If Doviz = "" AndAlso Kur <= 0 AndAlso BasDoviz <> "" AndAlso BasKur <> 0 Then
                    Doviz = BasDoviz
                    Kur = BasKur
                End If
                If Doviz = "" OrElse Kur = 0 Then
                    Doviz = "TL"
                    Kur = 1
                End If
                TopTutar += Tutar * Kur
                TopMatrah += Matrah * Kur
                TopKdv += Kdv * Kur
                TopGenel += (Matrah + Kdv) * Kur

                Dim Satir As DataRow = DtToplam.Select("SIPFISDOVKOD='" & Doviz.Replace("'", "''") & "'").FirstOrDefault
                If Satir Is Nothing Then Satir = DtToplam.Rows.Add(Doviz, 0D, 0D, 0D, 0D)
                Satir("SIPFISTOPLAMTUT") += Tutar
                Satir("SIPFISKDVMATRAH") += Matrah
                Satir("SIPFISKDVTUT") += Kdv
                Satir("SIPFISGENTOPLAM") += Matrah + Kdv
            Next
            YanBekle = False

            ' Without a header currency and rate the currency totals are the TL ones.
            If BasDoviz = "" OrElse BasKur = 0 Then BasKur = 1
            txtTopToplam.EditValue = Math.Round(TopTutar, 2)
            txtTopMatrah.EditValue = Math.Round(TopMatrah, 2)
            txtTopKdv.EditValue = Math.Round(TopKdv, 2)
            txtTopGenel.EditValue = Math.Round(TopGenel, 2)
            txtDovToplam.EditValue = Math.Round(TopTutar / BasKur, 2)
            txtDovTopMatrah.EditValue = Math.Round(TopMatrah / BasKur, 2)
            txtDovTopKdv.EditValue = Math.Round(TopKdv / BasKur, 2)
            txtDovTopGenel.EditValue = Math.Round(TopGenel / BasKur, 2)
            GridControl1.DataSource = DtToplam
        Catch ex As Exception
            YanBekle = False
            Msg.Hata(ex)
        End Try
    End Sub

    Private Shared Function Sayi(Deger As Object) As Decimal
        Return If(IsNumeric(Deger), CDec(Deger), 0D)
    End Function

End Class
