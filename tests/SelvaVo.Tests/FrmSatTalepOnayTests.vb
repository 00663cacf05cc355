Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Enums
Imports SelvaVo
Imports L = SelvaVo.Tests.FrmSatMlzTalepListTests

' Request approval, opened as the list's "1-Talep Onay/Red" opens it with the chosen requests.
Public Class FrmSatTalepOnayTests

    ''' <summary>Opens the list, chooses the requests, and runs isle on the approval form it opens; sonra handles the forms isle opens.</summary>
    Private Shared Sub OnayFormu(talIdler As Integer(), isle As Action(Of FrmSatTalepOnay), ParamArray sonra As Action(Of Form)())
        ' Builds the handler list with isle first, so the first form handed back by L.Diyaloglar
        ' is cast to FrmSatTalepOnay, and the forms opened later go to the sonra handlers in the
        ' order given.
        Using f = L.ListeAc()
            Dim hepsi As New List(Of Action(Of Form)) From {Sub(fr) isle(DirectCast(fr, FrmSatTalepOnay))}
            hepsi.AddRange(sonra)
            ' The assertion checks that element 0 of what L.Diyaloglar returns is a
            ' FrmSatTalepOnay, that is, that choosing the requests and clicking btnTalepOnay
            ' opened the approval form before any other form.
            Assert.IsType(Of FrmSatTalepOnay)(L.Diyaloglar(Sub()
                                                             L.Sec(f, talIdler)
                                                             f.btnTalepOnay.PerformClick()
                                                         End Sub, hepsi.ToArray())(0))
        End Using
    End Sub

    ''' <summary>
    ''' Clears the selection first so that only the given requests end up selected; each data row
    ''' whose TALID is in talIdler is selected, and IDs that are not on the grid are ignored.
    ''' </summary>
    Private Shared Sub Sec(o As FrmSatTalepOnay, ParamArray talIdler As Integer())
        Dim v = o.GridViewSatinalmaTalepOnay
        v.ClearSelection()
        For i = 0 To v.DataRowCount - 1
            ' CInt on the TALID cell throws if a row has no TALID, so every row on this grid must
            ' carry one.
            If talIdler.Contains(CInt(v.GetRowCellValue(i, "TALID"))) Then v.SelectRow(i)
        Next
    End Sub

    ''' <summary>Approves every request on the screen and saves.</summary>
    Private Shared Sub HepsiniOnayla(o As FrmSatTalepOnay)
        ' The order matters: everything is selected so the approve click covers every row, and the
        ' save comes last so it writes the decisions just made.
        o.GridViewSatinalmaTalepOnay.SelectAll()
        o.btnOnayla.PerformClick()
        o.btnKaydet.PerformClick()
    End Sub

    Private Shared Function Tarih(alan As String, id As Integer) As Date
        Return CDate(Sql("SELECT " & alan & " FROM SATTALEP WHERE TALID=@p0", id))
    End Function

    <Fact>
    Public Sub OnayVeRedKaydedilirTarihlerKayar()
        Baslat()
        ' Two new requests with unique codes; L.TalepEkle returns each one's TALID.
        Dim onay = L.TalepEkle(YeniKod("TO"))
        Dim red = L.TalepEkle(YeniKod("TO"))
        ' Read before approval so that the later date shift can be measured against it.
        Dim satOnTar = Tarih("TALSATONTAR", onay)
        ' Both requests are chosen in the list, so the approval grid is expected to hold exactly
        ' these two rows.
        OnayFormu({onay, red}, Sub(o)
                                   Assert.Equal(2, o.GridViewSatinalmaTalepOnay.DataRowCount)
                                   Sec(o, onay)
                                   o.btnOnayla.PerformClick()
                                   ' Rejecting opens a reason prompt, which is answered by the
                                   ' extra handler L.Yanit("Fiyat yüksek") passed after the
                                   ' lambda.
                                   Sec(o, red)
                                   o.btnRed.PerformClick()
                                   ' After the reject click no row stays selected, so the
                                   ' following save does not depend on the selection.
                                   Assert.Equal(0, o.GridViewSatinalmaTalepOnay.SelectedRowsCount)
                                   o.btnKaydet.PerformClick()
                               End Sub, L.Yanit("Fiyat yüksek"))
        ' Messages.Gecmis keeps the messages shown during the test, so the success text is looked
        ' up there.
        Assert.Contains("Onaylama / Red İşlemi Başarıyla Tamamlandı ...", Messages.Gecmis)
        ' Each request gets exactly one activity: type "1" with the manager text for the approval,
        ' and type "2" with the entered reason for the rejection.
        Dim a = Assert.Single(L.Aktiviteler(onay))
        Assert.Equal({"1", "Yönetici Tarafından Onaylandı"}, {a("SATAKTTIPI").ToString, a("SATAKTACIKLAMA").ToString})
        Dim r = Assert.Single(L.Aktiviteler(red))
        Assert.Equal({"2", "Fiyat yüksek"}, {r("SATAKTTIPI").ToString, r("SATAKTNEDEN").ToString})
        ' The planned dates move on by the days since the request was made (two days ago).
        Assert.Equal(satOnTar.AddDays(2), Tarih("TALSATONTAR", onay))
        ' The rejected request's TALTALEPTAR is compared with the approved one's original
        ' TALSATONTAR, which holds only if L.TalepEkle gives both requests the same starting date.
        Assert.Equal(satOnTar.AddDays(2), Tarih("TALTALEPTAR", red))
    End Sub

    <Fact>
    Public Sub KararsizSatirNedensizRedHaksizlikVeGecilmisSurecYazmaz()
        Baslat()
        Dim a = L.TalepEkle(YeniKod("TO"))
        Dim b = L.TalepEkle(YeniKod("TO"))
        OnayFormu({a, b}, Sub(o)
                              Sec(o, a)
                              o.btnOnayla.PerformClick()
                              ' Request b has no decision yet, so the whole save is refused with
                              ' "Lütfen Talep Durumunu Belirtiniz ..."; the empty activity check
                              ' on a further down shows nothing was written for a either.
                              o.btnKaydet.PerformClick()
                              ' A rejection without a reason changes nothing.
                              Sec(o, b)
                              ' L.Yanit("") answers the reason prompt with an empty text, which
                              ' records "Lütfen İptal Nedeni Giriniz" and leaves the row
                              ' unchanged.
                              o.btnRed.PerformClick()
                              ' GetSelectedRows()(0) is b's row, because Sec left only b selected.
                              Assert.Equal("Onay Bekliyor", o.GridViewSatinalmaTalepOnay.GetRowCellValue(o.GridViewSatinalmaTalepOnay.GetSelectedRows()(0), "TALDURUM").ToString)
                          End Sub, L.Yanit(""))
        Assert.Contains("Lütfen Talep Durumunu Belirtiniz ...", Messages.Gecmis)
        Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Lütfen İptal Nedeni Giriniz"))

        ' Without the save right (the approval form is made under that rights code).
        Dim eski = Islemler.KulInfo.KULYETKIKOD
        ' The old rights code is kept so the Finally block restores it even if the dialog or an
        ' assertion fails; later steps and tests depend on the original rights.
        Using f = L.ListeAc()
            Try
                ' The user is left with only the list-viewing right, so saving on the approval
                ' form is refused with a message containing "Yetkiniz".
                Islemler.KulInfo.KULYETKIKOD = L.YetkiKodu(ObredexCommon.Obredex.Yetki.Satinalma.SatinAlmaTalepListeGorme)
                ' Only one handler is passed here, so only the approval form is expected to open.
                L.Diyaloglar(Sub()
                                 L.Sec(f, a)
                                 f.btnTalepOnay.PerformClick()
                             End Sub, Sub(fr) HepsiniOnayla(DirectCast(fr, FrmSatTalepOnay)))
            Finally
                Islemler.KulInfo.KULYETKIKOD = eski
            End Try
        End Using
        Assert.Contains(Messages.Gecmis, Function(m) m.Contains("Yetkiniz"))
        ' Neither the undecided save nor the save without rights wrote an activity for a.
        Assert.Empty(L.Aktiviteler(a))

        ' A quote was made meanwhile: the request is past approval.
        OnayFormu({a}, Sub(o)
                           ' The quote activity is added after the form has loaded its rows, so
                           ' the form's data is behind the database; the save still refuses with
                           ' "Talep Onay/Red Sürecini Aşmış.".
                           L.AktiviteEkle(a, SatinAlmaTalepleri.Teklif_Olusturuldu, 1)
                           HepsiniOnayla(o)
                       End Sub)
        Assert.Contains(Messages.Gecmis, Function(m) m.StartsWith("Talep Onay/Red Sürecini Aşmış."))
        ' The one activity left is the quote just inserted, so no approval was added.
        Assert.Single(L.Aktiviteler(a))
    End Sub

    <Fact>
    Public Sub DokumanZorunluysaHerOnaylananinKendiDokumaniAranir()
        Baslat()
        Dim kod = YeniKod("TO")
        Dim belgeli = L.TalepEkle(kod)
        Dim belgesiz = L.TalepEkle(YeniKod("TO"))
        ' Request documents are looked for in a folder named by the request code under
        ' Islemler.Path.SatinalmaPath; only belgeli gets one, holding a single file.
        Dim klasor = IO.Path.Combine(Islemler.Path.SatinalmaPath, kod)
        IO.Directory.CreateDirectory(klasor)
        IO.File.WriteAllText(IO.Path.Combine(klasor, "teklif.txt"), "belge")
        ' Turns on the document rule for approval; the Finally below sets it back to '0' so other
        ' tests run without it even if this one fails.
        Sql("UPDATE PARAMETRE SET PARDEGER='1' WHERE PARMODUL='Satinalma' AND PARKOD='GTalepOnayDokumanZorunlu'")
        Try
            ' Refused although the request with documents was focused last.
            OnayFormu({belgeli, belgesiz}, Sub(o)
                                               ' Focus passes through both rows, so a check that
                                               ' looked only at the focused row could not decide
                                               ' the result; each approved row's own folder has to
                                               ' be checked.
                                               o.GridViewSatinalmaTalepOnay.FocusedRowHandle = 0
                                               o.GridViewSatinalmaTalepOnay.FocusedRowHandle = 1
                                               HepsiniOnayla(o)
                                           End Sub)
            ' The save is refused as a whole, so even belgeli, which has a document, gets no
            ' activity.
            Assert.Contains(Messages.Gecmis, Function(m) m.Contains("için doküman yüklenmesi zorunludur."))
            Assert.Empty(L.Aktiviteler(belgeli))
            ' With only belgeli chosen, the document check passes and exactly one activity is
            ' written.
            OnayFormu({belgeli}, AddressOf HepsiniOnayla)
            Assert.Single(L.Aktiviteler(belgeli))
        Finally
            Sql("UPDATE PARAMETRE SET PARDEGER='0' WHERE PARMODUL='Satinalma' AND PARKOD='GTalepOnayDokumanZorunlu'")
        End Try
    End Sub

    <Fact>
    Public Sub DepoStokuSecimKaldirmaKartlarVeKapat()
        Baslat()
        Dim kod = YeniKod("TO")
        ' Request a gets customer code C1, which the customer-card button needs later; b has none.
        Dim a = L.TalepEkle(kod, carKod:="C1")
        Dim b = L.TalepEkle(YeniKod("TO"))
        ' The depot stock rows use the same code passed to L.TalepEkle, which is the stock code
        ' the depot grid for a is expected to look up: 7 in depot 01 and 3 in depot 02.
        Sql("INSERT INTO DEPSTKKART (DEPSTKSTKKOD,DEPSTKDEPOKOD,DEPSTKBAKIYE) VALUES (@p0,'01',7),(@p0,'02',3)", kod)
        Dim goruldu As New List(Of String)
        ' yaz records the type name and caption of each form opened after the approval form; it is
        ' passed four times, once for each of the four buttons that open a form below.
        Dim yaz As Action(Of Form) = Sub(fr) goruldu.Add(fr.GetType.Name & ":" & fr.Text)
        OnayFormu({a, b}, Sub(o)
                              Dim v = o.GridViewSatinalmaTalepOnay
                              ' Focus goes to -1 first so that moving it to a's row is a real
                              ' change of focus, even if that row was focused when the form
                              ' loaded.
                              v.FocusedRowHandle = -1
                              v.FocusedRowHandle = Enumerable.Range(0, v.DataRowCount).First(Function(i) CInt(v.GetRowCellValue(i, "TALID")) = a)
                              ' Balances are formatted with "0", so 7 becomes "7"; the rows are
                              ' compared in the order the grid holds them, without sorting.
                              Assert.Equal({"01:7", "02:3"}, DirectCast(o.GridControl2.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("DEPSTKDEPOKOD").ToString & ":" & CDec(r("DEPSTKBAKIYE")).ToString("0")))
                              ' Both card buttons are enabled for a, which has a stock code and a
                              ' customer code.
                              Assert.True(o.btnStkKart.Enabled AndAlso o.btnCarKart.Enabled)
                              o.btnSelectAll.PerformClick()
                              Assert.Equal(2, v.SelectedRowsCount)
                              o.btnUnSelect.PerformClick()
                              Assert.Equal(0, v.SelectedRowsCount)
                              Sec(o, b)
                              ' Kaldir takes the selected row b out of the form's Dt table,
                              ' leaving only a's row.
                              o.btnKaldir.PerformClick()
                              Assert.Equal(a, CInt(Assert.Single(o.Dt.Rows.Cast(Of DataRow))("TALID")))
                              ' After the removal, handle 0 is a's row, the only one left.
                              v.FocusedRowHandle = 0
                              ' These four clicks each open a form in turn, which the yaz handlers
                              ' record in click order.
                              o.btnCarKart.PerformClick()
                              o.btnStkKart.PerformClick()
                              o.btnStkDurum.PerformClick()
                              o.btnDisaVer.PerformClick()
                              o.btnKapat.PerformClick()
                              ' Kapat leaves the approval form hidden.
                              Assert.False(o.Visible)
                          End Sub, yaz, yaz, yaz, yaz)
        ' One entry per opened form, checked in the order of the clicks: customer card, stock
        ' card, stock detail, export.
        Assert.Equal(4, goruldu.Count)
        Assert.StartsWith("FrmCariKart:", goruldu(0))
        Assert.StartsWith("FrmStkKart:", goruldu(1))
        ' The stock detail caption carries the request code.
        Assert.Equal("FrmDetayStk:Stok Detay - " & kod, goruldu(2))
        Assert.StartsWith("FrmExport:Dışa Aktar - ", goruldu(3))
    End Sub

    <Fact>
    Public Sub NebimdeDepolarVeStokHareketlerdenHesaplanir()
        Baslat()
        Dim kod = YeniKod("TO")
        Dim a = L.TalepEkle(kod)
        ' Movements: depot 01 has 100 in (G) and 30 out (C), giving 100 - 30 = 70; depot 02 has 5
        ' in, giving 5.
        Sql("INSERT INTO TBLSTHAR (STOK_KODU,DEPO_KODU,STHAR_GCKOD,STHAR_GCMIK) VALUES (@p0,'01','G',100),(@p0,'01','C',30),(@p0,'02','G',5)", kod)
        Dim eski = Islemler.Uygulama
        ' In Nebim mode the balances come from TBLSTHAR instead of DEPSTKKART; the Finally
        ' restores the previous mode.
        Islemler.Uygulama = Uygulama.Nebim
        Try
            OnayFormu({a}, Sub(o)
                               ' The same -1 step as above, so that focusing row 0 counts as a
                               ' change of focus.
                               o.GridViewSatinalmaTalepOnay.FocusedRowHandle = -1
                               o.GridViewSatinalmaTalepOnay.FocusedRowHandle = 0
                               ' The rows are sorted by depot code because their order is not
                               ' fixed here: 01 gives 70 and 02 gives 5.
                               Assert.Equal({"01:70", "02:5"}, DirectCast(o.GridControl2.DataSource, DataTable).Rows.Cast(Of DataRow).
                                            OrderBy(Function(r) r("DEPSTKDEPOKOD").ToString).Select(Function(r) r("DEPSTKDEPOKOD").ToString & ":" & CDec(r("DEPSTKBAKIYE")).ToString("0")))
                               ' The depot picker also gets a data source in this mode.
                               Assert.NotNull(o.secDepo.DataSource)
                           End Sub)
        Finally
            Islemler.Uygulama = eski
        End Try
    End Sub

End Class
