Imports ObredexForms
Imports SelvaVo

' The price comparison report (FrmSatFiyatTespitRaporu).
Public Class FrmSatFiyatTespitRaporuTests

    ''' <summary>A request and one quote line of a supplier; returns the request id.</summary>
    Friend Shared Function Talep(no As String) As Integer
        ' Quantity 5, unit AD and price 9 are fixed. The stock code is "STK" plus the request
        ' number, and the pivot shows it as Malzeme Kodu.
        Return CInt(Sql("INSERT INTO SATTALEP(TALNO,TALSTKKOD,TALSTKCINS,TALMIKTAR,TALSTKBRM,TALFIYAT,TALTALEPTAR) VALUES(@p0,@p1,'Vida',5,'AD',9,GETDATE()); SELECT SCOPE_IDENTITY()", no, "STK" & no))
    End Function

    Friend Shared Sub Teklif(talId As Integer, unvan As String, doviz As String, kur As Decimal, fiyat As Decimal, fiyat3 As Decimal)
        ' The supplier title is passed as both the code and the title (@p0 twice), so the pivot
        ' column names begin with that title.
        Dim fis = CInt(Sql("INSERT INTO SATTEKFIS(SATTEKFISCARKOD,SATTEKFISCARUNVAN,SATTEKFISDOVKOD) VALUES(@p0,@p0,@p1); SELECT SCOPE_IDENTITY()", unvan, doviz))
        ' fiyat is the price shown under Peşin and fiyat3 the one under 30 Gün Vadeli; kur is the
        ' rate used to fill the TL columns.
        Sql("INSERT INTO SATTEKHAR(SATTEKHARFISID,SATTEKHARTALID,SATTEKHARFIYAT,SATTEKHARFIYAT3,SATTEKHARDOVKUR) VALUES(@p0,@p1,@p2,@p3,@p4)", fis, talId, fiyat, fiyat3, kur)
    End Sub

    ''' <summary>The pivot row of a request number and payment type.</summary>
    Private Shared Function Satir(f As FrmSatFiyatTespitRaporu, talNo As String, odeme As String) As DataRow
        ' Matches on both request number and payment type and returns Nothing when no such row
        ' exists, which the tests use to assert that a row is absent.
        Return f.PivotGridControl1.ResultTable.Rows.Cast(Of DataRow).FirstOrDefault(Function(r) CStr(r("Talep No")) = talNo AndAlso CStr(r("Ödeme Tipi")) = odeme)
    End Function

    <Fact>
    Public Sub KiyasTablosu()
        Baslat()
        Dim no = YeniKod("TAL")
        Dim id = Talep(no)
        Dim a = "A " & no, b = "B " & no
        ' Worked numbers for a: the USD price 10 at rate 30 gives 300 TL under Peşin, and fiyat3
        ' 12 at rate 30 gives 360 TL under 30 Gün Vadeli.
        Teklif(id, a, "USD", 30, 10, 12)
        ' b quotes in TL with rate 0 and still expects 300 TL, so TL prices are not multiplied by
        ' the rate. Its fiyat3 of 0 leaves b's 30 Gün Vadeli price empty (DBNull).
        Teklif(id, b, "TL", 0, 300, 0)
        ' An empty argument does not limit the requests, so rows from other tests may appear; the
        ' checks find this test's rows by request number.
        Dim f = DirectCast(SelvaVo.Program.FormOlustur({"FrmSatFiyatTespitRaporu", ""}), FrmSatFiyatTespitRaporu)
        Try
            f.Show()
            Dim t = f.PivotGridControl1.ResultTable
            ' the rows by request and payment type (the price columns' titles), the columns by supplier
            Dim pesin = Satir(f, no, "Peşin")
            Assert.NotNull(pesin)
            Assert.Equal("STK" & no, pesin("Malzeme Kodu"))
            Assert.Equal(10D, CDec(pesin(a & " - Fiyat")))
            Assert.Equal("USD", pesin(a & " - Döviz"))
            Assert.Equal(300D, CDec(pesin(a & " - Fiyat (TL)")))
            Assert.Equal(300D, CDec(pesin(b & " - Fiyat (TL)")))
            Dim vadeli = Satir(f, no, "30 Gün Vadeli")
            Assert.Equal(360D, CDec(vadeli(a & " - Fiyat (TL)")))
            Assert.True(IsDBNull(vadeli(b & " - Fiyat")))
            ' Grand-total columns are expected to be dropped from the result table.
            Assert.DoesNotContain(t.Columns.Cast(Of DataColumn), Function(c) c.ColumnName.StartsWith("Grand Total"))
            Assert.Null(Satir(f, no, "15 Gün Vadeli"))

            ' the export window writes the table
            f.btnDisaVer.PerformClick()
            ' The export button opens a FrmExport without waiting, so the newest one in OpenForms
            ' is the one just opened.
            Dim ex = Application.OpenForms.OfType(Of FrmExport).Last()
            Dim yol = IO.Path.GetTempFileName()
            Try
                ex.Yaz(yol, 2)
                Dim metin = IO.File.ReadAllText(yol)
                Assert.Contains(a & " - Fiyat (TL)", metin)
                Assert.Contains("Peşin", metin)
                ' Shown without being a dialog, it still closes with Kapat (and Esc).
                ex.CancelButton.PerformClick()
                ' The cancel button closes and disposes this modeless window; the Dispose in
                ' Finally still covers a failed assertion.
                Assert.True(ex.IsDisposed)
            Finally
                ex.Dispose()
                IO.File.Delete(yol)
            End Try

            ' close
            f.btnKapat.PerformClick()
            Assert.False(f.Visible)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TalepListesiSuzer_AyniTedarikcininIkiTeklifiAyriSutun()
        Baslat()
        Dim no1 = YeniKod("TAL"), no2 = YeniKod("TAL"), no3 = YeniKod("TAL")
        Dim id1 = Talep(no1), id2 = Talep(no2), id3 = Talep(no3)
        Dim c = "C " & no1
        Teklif(id1, c, "TL", 1, 100, 0)
        Teklif(id1, c, "TL", 1, 90, 0)
        Teklif(id2, c, "TL", 1, 50, 0)
        Teklif(id3, c, "TL", 1, 70, 0)
        ' The argument is a comma-separated list of request ids, and only those requests get rows,
        ' so no3 is absent.
        Using f As New FrmSatFiyatTespitRaporu(id1 & ", " & id2)
            f.Show()
            Assert.NotNull(Satir(f, no1, "Peşin"))
            Assert.NotNull(Satir(f, no2, "Peşin"))
            Assert.Null(Satir(f, no3, "Peşin"))
            ' two quotes of one supplier for one request: the quote id tells them apart
            Dim ayri = f.PivotGridControl1.ResultTable.Columns.Cast(Of DataColumn).Where(Function(k) k.ColumnName.StartsWith(c & " (") AndAlso k.ColumnName.EndsWith(" - Fiyat")).ToList()
            Assert.Equal(2, ayri.Count)
            Assert.Equal(50D, CDec(Satir(f, no2, "Peşin")(c & " - Fiyat")))
        End Using
    End Sub

End Class
