' Approves purchase quotes and turns the approved quantities into supplier orders in one save. The
' handler first validates every quote line in Dt and every request in GridView1, and any failure
' shows a message and stops. After two confirmations, one transaction writes the order quantities
' back to the quote lines, logs approval or rejection activity per request, and may copy short
' requests. It then builds one order header per supplier, with lines and tracking links, and hands
' the headers to ManageSiparis. Any exception after the transaction starts rolls everything back,
' so either all of this is saved or none of it is.
Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Islemler
Imports ObredexComponents
Imports ObredexPreview
Imports ObredexOrderForms

Partial Public Class FrmSatTeklifOny
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Save handler: validation runs first, against in-memory rows only apart from a supplier card
    ''' lookup, and nothing is written until both confirmation dialogs are accepted.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            ' Yetki.Satinalma returning False stops the handler before anything is touched.
            If Yetki.Satinalma(Obredex.Yetki.Satinalma.SatinAlma, True) = False Then Exit Sub
            GridView1.FocusedRowHandle = -1
            GridView2.FocusedRowHandle = -1

            ' First validation pass over every quote line in Dt; the first failing line gets a
            ' message, Secim is called with its request and line ids, and the whole handler exits.
            For i As Integer = 0 To Dt.Rows.Count - 1 'Sipariş Miktarı Tedarik Edilebilir Miktardan Büyükse Miktar Hesaplama İşlemi
                ' satTeklifVeren is the order quantity summed over all Dt rows, not just this
                ' request, and is recomputed the same way on every outer pass; for rows of 5,
                ' empty and 3 it is 8.
                Dim satTeklifVeren As Decimal = 0
                For i1 As Integer = 0 To Dt.Rows.Count - 1
                    Dim dRowh As DataRow = Dt.Rows(i1)
                    ' Empty cells count as zero; other non-numeric text fails the implicit Decimal
                    ' conversion and lands in the outer Catch.
                    Dim satTeklifVerenMik As Decimal = If(dRowh("SATTEKHARSIPMIKTAR").ToString() = "", "0", dRowh("SATTEKHARSIPMIKTAR").ToString())
                    satTeklifVeren = satTeklifVeren + satTeklifVerenMik
                Next

                Dim dRow As DataRow = Dt.Rows(i)
                Dim talepId As String = dRow("SATTEKHARTALID").ToString

                ' Lines whose request id is missing from DtTalepList skip all the checks below.
                Dim talepDvz As DataRow() = DtTalepList.Select("TALID='" & talepId & "'")
                If talepDvz.Length = 0 Then
                    Continue For
                End If

                Dim talepfiskodtip As String = dRow("SATTEKFISKODTIP").ToString

                Dim talepSiparisMiktarControl As Decimal = If(dRow("SATTEKHARSIPMIKTAR").ToString() = "", "0", dRow("SATTEKHARSIPMIKTAR").ToString())
                ' The supplier card check runs only for non-"Cari" quotes with a positive order
                ' quantity.
                If talepfiskodtip = "Cari" Then

                Else
                    If talepSiparisMiktarControl > 0 Then
                        ' The connection is opened here only if closed and left open; it is
                        ' reopened before the transaction anyway.
                        If Baglan.State = ConnectionState.Closed Then Baglan.Open()
                        Dim Sorgu As New SqlCommand
                        Sorgu.Connection = Baglan
                        Dim fiscarkotcp As String = dRow("SATTEKFISCARKOD").ToString.Trim
                        Dim fiscarunvantcp As String = ""
                        ' The quote's supplier code is matched against CAROZELKARTNO in the
                        ' SirketName database: a match with an empty CARKOD means the potential
                        ' card is not converted, and no match means a supplier candidate; both
                        ' block the save.
                        Sorgu.CommandText = "SELECT TOP 1 * FROM " + SirketName + "..CARKART WITH(NOLOCK) WHERE CAROZELKARTNO=@OzelKartNo"
                        Sorgu.Parameters.AddWithValue("@OzelKartNo", fiscarkotcp)
                        Dim Dr As SqlDataReader = Sorgu.ExecuteReader
                        If Dr.Read Then
                            Dim Carkod As String = Dr("CARKOD").ToString.Trim
                            If Carkod = "" Then
                                Dr.Close()
                                Msg.Mesaj("Lütfen Potansiyel Kartı Cari Karta Dönüştürünüz ...", True)
                                Exit Sub
                            Else
                            End If
                            Dr.Close()
                        Else
                            Dr.Close()
                            Msg.Mesaj("Tedarikçi Adayına Sipariş Oluşturulamaz ...", True)
                            Exit Sub
                        End If
                    End If
                End If
                Dim sattekharTedMiktar As Decimal = If(dRow("SATTEKHARTEDMIKTAR").ToString() = "", "0", dRow("SATTEKHARTEDMIKTAR").ToString())
                Dim sattekharSipMiktar As Decimal = If(dRow("SATTEKHARSIPMIKTAR").ToString() = "", "0", dRow("SATTEKHARSIPMIKTAR").ToString())
                Dim sattekharFiyTip As String = dRow("SATTEKHARFIYTIP").ToString
                Dim sattekharTalId As String = dRow("SATTEKHARTALID").ToString
                Dim sattekharFisId As String = dRow("SATTEKHARFISID").ToString
                Dim sattekharId As String = dRow("SATTEKHARID").ToString
                Dim AktNeden As String = dRow("SATAKTNEDEN").ToString.Trim
                ' Lines with an activity reason (rejected requests) bypass all quantity and price
                ' checks.
                If AktNeden = "" Then 'Aktivite Nedeni Seçili Değilse
                    If sattekharSipMiktar < 0 Then 'Sipariş Miktarı Kontrolü
                        Msg.Mesaj("Geçersiz Sipariş Miktarı ...", True)
                        Secim(sattekharTalId, sattekharId)
                        Exit Sub
                    End If
                    ' Nonzero supply: an ordered line needs a price type, a positive price under
                    ' that type, and must not exceed supply.
                    If sattekharTedMiktar <> 0 Then
                        If sattekharSipMiktar <> 0 Then
                            ' A price type of "", "0" or "-1" (the quote's "none") counts as not selected.
                            If sattekharFiyTip = "" OrElse sattekharFiyTip = "0" OrElse sattekharFiyTip = "-1" Then 'Sipariş Oluşturulacak Satırlar için Fiyat Tipi Seçilmesi Zorunlu
                                Msg.Mesaj("Lütfen Sipariş Oluşturulacak Satırlar İçin Fiyat Tipi Seçiniz...", True)
                                Secim(sattekharTalId, sattekharId)
                                Exit Sub
                            End If
                        End If
                        If sattekharFiyTip <> "" And sattekharFiyTip <> "0" And sattekharSipMiktar <= 0 And satTeklifVeren < sattekharSipMiktar Then
                            Msg.Mesaj("Lütfen Sipariş Miktarı Giriniz ...", True)
                            Secim(sattekharTalId, sattekharId)
                            Exit Sub
                        End If
                        ' The price column is found by stripping the SATTEKHARFIYAT prefix from
                        ' GridView2 field names, so type "2" matches SATTEKHARFIYAT2, and that
                        ' cell in the Dt row must be above zero.
                        If sattekharFiyTip <> "" And sattekharFiyTip <> "0" And sattekharSipMiktar > 0 Then
                            For i2 As Integer = 0 To ((GridView2.Columns.Count) - 1)
                                Dim clm As DevExpress.XtraGrid.Columns.GridColumn = GridView2.Columns(i2)
                                If (clm.FieldName.Replace("SATTEKHARFIYAT", "") = sattekharFiyTip) Then
                                    Dim fiyat As String = dRow(clm.FieldName).ToString
                                    Dim fiyat_ As Decimal = If(fiyat = "", 0, fiyat)
                                    If fiyat_ <= 0 Then
                                        Msg.Mesaj("Geçersiz Fiyat Tipi Seçimi ...", True)
                                        Secim(sattekharTalId, sattekharId)
                                        Exit Sub
                                    End If
                                End If
                            Next
                        End If
                        ' For example supply 10 and order 12 are rejected here, while order 10
                        ' passes.
                        If sattekharTedMiktar < sattekharSipMiktar Then 'Sipariş Miktarı Kontrolü
                            Msg.Mesaj("Sipariş Miktarı Tedarik Edilebilir Miktardan Fazla Olamaz ...", True)
                            Secim(sattekharTalId, sattekharId)
                            Exit Sub
                        End If
                    Else
                        ' Zero supply means the supplier lacks the item, so any nonzero order on
                        ' that line is refused.
                        If sattekharSipMiktar <> 0 Then
                            Msg.Mesaj("Geçersiz Sipariş Miktarı ..." & vbCrLf & "Talep Edilen Ürün Tedarikçi Firmada Bulunmamaktadır ...", True)
                            Secim(sattekharTalId, sattekharId)
                            Exit Sub
                        End If
                    End If
                End If
            Next

            For i As Integer = 0 To (GridView1.DataRowCount - 1)
                Dim talTalId As String = GridView1.GetRowCellValue(i, "TALID").ToString
                Dim talMiktar As Decimal = GridView1.GetRowCellValue(i, "TALMIKTAR").ToString
                Dim siparisMiktar As Decimal = 0
                Dim AktNeden As String = GridView1.GetRowCellValue(i, "SATAKTNEDEN").ToString.Trim
                If AktNeden = "" Then 'Aktivite Nedeni Seçili Değilse
                    For i1 As Integer = 0 To Dt.Rows.Count - 1
                        Dim sattekharTalId As String = Dt.Rows(i1).Item("SATTEKHARTALID").ToString
                        If talTalId = sattekharTalId Then
                            Dim sattekSiparisMiktar As Decimal = If(Dt.Rows(i1).Item("SATTEKHARSIPMIKTAR").ToString = "", 0, Dt.Rows(i1).Item("SATTEKHARSIPMIKTAR").ToString)
                            siparisMiktar = siparisMiktar + sattekSiparisMiktar
                        End If
                    Next
                    If siparisMiktar <= 0 Then
                        Msg.Mesaj("Lütfen Sipariş Miktarı Belirtiniz ...", True)
                        GridView1.FocusedRowHandle = i
                        Exit Sub
                    Else
                        If siparisMiktar < talMiktar Then
                            If Msg.Sor("Dikkat Sipariş Miktarı Talep Edilen Miktarı Karşılamıyor." + vbCrLf + "Yinede Kayıt İşlemine Devam Etmek İstediğinizden Emin misiniz ...", True) = DialogResult.OK Then
                            Else
                                GridView1.FocusedRowHandle = i
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Next

            Dim fistiptantim As String = ""
            ' Final confirmation; cancelling leaves every row and table untouched.
            If Msg.Sor("Ekrandaki Bilgiyi Kayıt Etmek İstediğinizden Emin misiniz ...", False) = DialogResult.OK Then
            Else
                Exit Sub
            End If

            ' The chosen order slip type becomes SIPFISTIPI on every header created below.
            Dim frmtp As New ObredexOrderForms.FrmSipFisTipList(1, 1)
            If frmtp.ShowDialog() = DialogResult.OK Then
                fistiptantim = frmtp.Result(0).FisTipNo
            Else
                Exit Sub
            End If


            ' The connection is reopened fresh so the transaction starts on it; every command
            ' after this must carry Tran, since SqlClient rejects commands without the pending
            ' transaction on that connection.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Sorgu1 As New SqlCommand
            Sorgu1.Connection = Baglan
            Dim Tran As SqlTransaction
            Tran = Baglan.BeginTransaction
            Sorgu1.Transaction = Tran
            Try
                Dim TalepID_ As String = ""
                ' Writes each line's order quantity back to SATTEKHAR and builds TalepID_, a comma
                ' list of request ids with one entry per line, e.g. "12,12,15", used in the IN
                ' clause of the supplier query.
                For i As Integer = 0 To Dt.Rows.Count - 1
                    Dim dr As DataRow = Dt.Rows(i)
                    ' A rejected request orders nothing, so its lines are written and grouped with 0.
                    If dr("SATAKTNEDEN").ToString.Trim <> "" Then dr("SATTEKHARSIPMIKTAR") = 0D
                    Dim talMiktar As Decimal = dr("TALMIKTAR").ToString
                    Dim sattekharTedMiktar As Decimal = If(dr("SATTEKHARTEDMIKTAR").ToString() = "", "0", dr("SATTEKHARTEDMIKTAR").ToString())
                    Dim sattekharSipMiktar As Decimal = If(dr("SATTEKHARSIPMIKTAR").ToString() = "", "0", dr("SATTEKHARSIPMIKTAR").ToString())
                    Dim sattekharFiyTip As String = dr("SATTEKHARFIYTIP").ToString
                    Dim sattekharTalId As String = dr("SATTEKHARTALID").ToString
                    Dim sattekharFisId As String = dr("SATTEKHARFISID").ToString
                    Dim sattekharId As String = dr("SATTEKHARID").ToString

                    If i = 0 Then
                        TalepID_ = TalepID_ & sattekharTalId
                    Else
                        TalepID_ = TalepID_ + "," + sattekharTalId
                    End If
                    Sorgu1.CommandText = "update SATTEKHAR SET SATTEKHARSIPMIKTAR=@SipMiktar " & vbCrLf & "WHERE SATTEKHARID=@SatTekHarId" 'Update Miktar Verilmiş Satır
                    Sorgu1.Parameters.Clear()
                    Sorgu1.Parameters.AddWithValue("@SipMiktar", sattekharSipMiktar)
                    Sorgu1.Parameters.AddWithValue("@SatTekHarId", sattekharId)
                    Sorgu1.ExecuteNonQuery()
                    Sorgu1.Parameters.Clear()
                Next
                ' isAtama produces the activity-log SQL text that Sorgu1 executes inside the same
                ' transaction.
                Dim isAtama As New ObredexCommon.Obredex.Satinalma.ISatinAlma(KulKod, KulAdi)
                ' Per request: approved ones log an approval only when no SATTAKIP row exists yet,
                ' and rejected ones always log a rejection with their reason.
                For i As Integer = 0 To (GridView1.DataRowCount - 1)
                    Dim talId As String = GridView1.GetRowCellValue(i, "TALID").ToString
                    Dim AktNeden As String = GridView1.GetRowCellValue(i, "SATAKTNEDEN").ToString
                    Dim TalepKalDurum As Obredex.Enums.SatinAlmaTalepKalan = CType(CInt(GridView1.GetRowCellValue(i, "TALKALDURUM")), Obredex.Enums.SatinAlmaTalepKalan)
                    Dim talMiktar As Decimal = GridView1.GetRowCellValue(i, "TALMIKTAR").ToString
                    Dim satTeklifVeren As Decimal = 0
                    If AktNeden = "" Then 'Aktivite Nedeni Seçili Değilse
                        Dim aktKayitControl As Boolean = False
                        ' This count sees only SATTAKIP rows committed by earlier saves or written
                        ' earlier in this transaction; this save's own links are inserted later,
                        ' in the supplier loop.
                        Using sqlCommand As New SqlCommand("SELECT COUNT(*) FROM SATTAKIP WHERE TALID = @TalId", Baglan, Tran)
                            sqlCommand.Parameters.AddWithValue("@TalId", talId)
                            Dim count As Integer = Convert.ToInt32(sqlCommand.ExecuteScalar())
                            If count > 0 Then aktKayitControl = True
                        End Using
                        If aktKayitControl = False Then
                            Sorgu1.CommandText = isAtama.GetAktiviteKayit(0, 0, CInt(talId), "", KulAdi + " Tarafından Teklif Onaylandı.", AktNeden, Obredex.Enums.SatinAlmaTalepleri.SatinAlmada)
                            Sorgu1.ExecuteNonQuery()
                        End If
                        For i1 As Integer = 0 To Dt.Rows.Count - 1
                            Dim sattekharTalId As String = Dt.Rows(i1).Item("SATTEKHARTALID").ToString
                            If talId = sattekharTalId Then
                                Dim sattekSiparisMiktar As Decimal = If(Dt.Rows(i1).Item("SATTEKHARSIPMIKTAR").ToString = "", 0, Dt.Rows(i1).Item("SATTEKHARSIPMIKTAR").ToString)
                                satTeklifVeren = satTeklifVeren + sattekSiparisMiktar
                            End If
                        Next
                        ' A request ordered below its quantity whose remainder setting is Kopyala
                        ' is copied through ManegeSatinalma, passing satTeklifVeren minus
                        ' talMiktar, e.g. 70 - 100 = -30.
                        If satTeklifVeren < talMiktar And TalepKalDurum = Obredex.Enums.SatinAlmaTalepKalan.Kopyala Then
                            Dim manageSatinAlma As New Obredex.Data.TTech.Manage.ManegeSatinalma(Sorgu1, MasterName, KulKod, isAtama)
                            manageSatinAlma.CopyTalep(talId, satTeklifVeren - talMiktar)
                        End If
                    Else
                        Sorgu1.CommandText = isAtama.GetAktiviteKayit(0, 0, CInt(talId), "", KulAdi + " Tarafından Teklif Red Edildi.", AktNeden, Obredex.Enums.SatinAlmaTalepleri.Reddedildi)
                        Sorgu1.ExecuteNonQuery()
                    End If
                Next
                ' ManageSiparis receives Sorgu1, so the order creation runs on the same connection
                ' and transaction.
                Dim manageSiparis = New Obredex.Data.Eta.Manage.ManageSiparis(Sorgu1, MasterName, KulKod, SirketName)
                Dim SIPFISGRUP As New List(Of Obredex.Data.Eta.Models.ModelSiparisGrup.SIPFIS)
                ' Groups lines with nonzero order quantity by supplier code and title, one row per
                ' supplier; the loop below reads only the code and title columns.
                Sorgu1.CommandText = "SELECT CAST(MAX(SATTEKFISVADEGUN)+GETDATE() AS date) as VADE, SATTEKFISCARKOD, SATTEKFISCARUNVAN, MAX(SATTEKFISEVRAKNO) AS EVRAKNO FROM SATTEKHAR WITH(NOLOCK), SATTEKFIS WITH(NOLOCK), SATTALEP WITH(NOLOCK) WHERE SATTEKHARFISID=SATTEKFISID AND SATTEKHARTALID=TALID AND SATTEKHARSIPMIKTAR<>0 AND TALID IN (" & TalepID_ & ") GROUP BY SATTEKFISCARKOD, SATTEKFISCARUNVAN ORDER BY SATTEKFISCARKOD"
                Dim da As SqlDataAdapter = New SqlDataAdapter(Sorgu1)
                Dim dtCari As DataTable = New DataTable()
                da.Fill(dtCari)
                ' Suffix counters per request id, shared across all suppliers, so a request split
                ' over several lines keeps numbering even when the lines go to different
                ' suppliers.
                Dim takipNoCounterDict As New Dictionary(Of Integer, Integer)()

                For Each dRow As DataRow In dtCari.Rows
                    Dim Carkod As String = dRow("SATTEKFISCARKOD").ToString.Trim
                    Dim CarUnvan As String = dRow("SATTEKFISCARUNVAN").ToString.Trim
                    ' eskiCarKod keeps the quote's code because the Dt rows are filtered by it,
                    ' while Carkod may be replaced by the real card code.
                    Dim eskiCarKod As String = Carkod
                    Dim tcp_Sorgu As New SqlCommand
                    tcp_Sorgu.Connection = Baglan
                    tcp_Sorgu.Transaction = Tran
                    ' The quote code is resolved through CAROZELKARTNO in the SirketName database;
                    ' with no match or an empty CARKOD, the quote's own code and title are kept.
                    tcp_Sorgu.CommandText = "SELECT TOP 1 * FROM " + SirketName + "..CARKART WITH(NOLOCK) WHERE CAROZELKARTNO=@OzelKartNo"
                    tcp_Sorgu.Parameters.AddWithValue("@OzelKartNo", Carkod)
                    Dim tcp_Dr As SqlDataReader = tcp_Sorgu.ExecuteReader
                    If tcp_Dr.Read Then
                        Dim Carkod_ As String = tcp_Dr("CARKOD").ToString.Trim
                        If Carkod_ <> "" Then
                            Carkod = Carkod_
                            CarUnvan = tcp_Dr("CARUNVAN").ToString.Trim
                        End If
                    End If
                    tcp_Dr.Close()

                    ' Header data comes from the first Dt row with this supplier code, so when
                    ' several quotes share a supplier only that row's terms and currency are
                    ' used; the totals are summed from the order lines below. No matching row
                    ' throws and rolls the whole save back.
                    Dim satTekFisDr As DataRow = Dt.Select("SATTEKFISCARKOD = '" & eskiCarKod.Replace("'", "''") & "'")(0)

                    ' The header combines the resolved supplier, the chosen slip type and fixed
                    ' flags; the due date falls back to Now and the exchange rate to 1 when the
                    ' quote values are not usable.
                    Dim SIPFIS As New Obredex.Data.Eta.Models.ModelSiparisGrup.SIPFIS() With {
                                .SIPFISTIPI = fistiptantim,
                                .SIPFISAKFLAG = 1,
                                .SIPFISCARKOD = Carkod,
                                .SIPFISCARUNVAN = CarUnvan,
                                .SIPFISTAR = Now,
                                .SIPFISVADETAR = If(IsDate(satTekFisDr("SATTEKFISVADETAR")), satTekFisDr("SATTEKFISVADETAR"), Now),
                                .SIPFISEVRAKNO2 = satTekFisDr("SATTEKFISEVRAKNO").ToString.Trim,
                                .SIPFISANADEPO = satTekFisDr("TALDEPO").ToString.Trim,
                                .SIPFISODEMEKOD = satTekFisDr("SATTEKFISODEMESEKLI").ToString.Trim,
                                .SIPFISYETKILI = satTekFisDr("SATTEKFISCARYETKILI").ToString.Trim,
                                .SIPFISOZKOD1 = satTekFisDr("SATTEKFISOZKOD1").ToString.Trim,
                                .SIPFISOZKOD2 = satTekFisDr("SATTEKFISOZKOD2").ToString.Trim,
                                .SIPFISOZKOD3 = satTekFisDr("SATTEKFISOZKOD3").ToString.Trim,
                                .SIPFISACIKLAMA1 = satTekFisDr("SATTEKFISODEMESEKLI").ToString.Trim,
                                .SIPFISACIKLAMA2 = satTekFisDr("SATTEKFISTESLIMAT").ToString.Trim,
                                .SIPFISACIKLAMA3 = satTekFisDr("SATTEKFISNOT").ToString.Trim,
                                .SIPFISDOVKOD = satTekFisDr("SATTEKFISDOVKOD").ToString.Trim,
                                .SIPFISDOVKUR = If(IsNumeric(satTekFisDr("SATTEKFISDOVKUR")), satTekFisDr("SATTEKFISDOVKUR"), 1),
                                .SIPFISHAZKOD = KulKod,
                                .SIPFISKARSILAFLAG = 1,
                                .SIPFISKESINFLAG = 1,
                                .SIPFISREFNO = 0,
                                .SIPFISGCFLAG = 1,
                                .SIPFISKAYONC = 1,
                                .SIPFISKAYNAK = 17,
                                .SIPFISSEVNO = KulSevNo,
                                .SIPHAREKET = New List(Of Obredex.Data.Eta.Models.ModelSiparisGrup.SIPHAR)()}

                    ' Tax office, tax number and address come from CARKART without a database
                    ' prefix, keyed by the resolved code; the address row is the one whose ADRTIP
                    ' equals the card's CARYAZADRNO, and a zero or non-numeric value skips the
                    ' address.
                    Sorgu1.CommandText = "SELECT TOP 1 * FROM CARKART WITH(NOLOCK) WHERE CARKOD=@CarKod"
                    Sorgu1.Parameters.Clear()
                    Sorgu1.Parameters.AddWithValue("@CarKod", Carkod)
                    Using cDr As SqlDataReader = Sorgu1.ExecuteReader
                        If cDr.Read Then
                            SIPFIS.SIPFISVERDAIRE = cDr("CARVERDAIRE").ToString.Trim
                            SIPFIS.SIPFISVERHESNO = cDr("CARVERHESNO").ToString.Trim
                            Dim CarAdres As Integer = If(IsNumeric(cDr("CARYAZADRNO")), cDr("CARYAZADRNO"), 0)
                            ' The reader is closed before Sorgu1 runs the address query because
                            ' the connection allows only one open reader at a time.
                            cDr.Close()
                            If CarAdres <> 0 Then
                                Sorgu1.CommandText = "SELECT TOP 1 * FROM ADRESLER WITH(NOLOCK) WHERE ADRMODUL=2 AND ADRKOD1=@CarKod AND ADRTIP=@AdrTip"
                                Sorgu1.Parameters.Clear()
                                Sorgu1.Parameters.AddWithValue("@CarKod", Carkod)
                                Sorgu1.Parameters.AddWithValue("@AdrTip", CStr(CarAdres))
                                Using cDr1 As SqlDataReader = Sorgu1.ExecuteReader
                                    If cDr1.Read Then
                                        SIPFIS.SIPFISADRES1 = cDr1("ADRADRES1").ToString.Trim
                                        SIPFIS.SIPFISADRES2 = cDr1("ADRADRES2").ToString.Trim
                                        SIPFIS.SIPFISADRES3 = cDr1("ADRADRES3").ToString.Trim
                                        SIPFIS.SIPFISIL = cDr1("ADRIL").ToString.Trim
                                        SIPFIS.SIPFISILCE = cDr1("ADRILCE").ToString.Trim
                                    End If
                                End Using
                            End If
                        Else
                            cDr.Close()
                        End If
                    End Using
                    Sorgu1.Parameters.Clear()
                    ' Only lines with a positive order quantity become order lines, while the
                    ' grouping query above selects suppliers on any nonzero quantity.
                    Dim satTekFilteredSohTek As DataRow() = Dt.Select("SATTEKFISCARKOD = '" & eskiCarKod.Replace("'", "''") & "' AND SATTEKHARSIPMIKTAR > 0")
                    For Each satTekRow As DataRow In satTekFilteredSohTek
                        Dim TALID As Integer = satTekRow("SATTEKHARTALID")
                        Dim STKKOD As String = satTekRow("TALSTKKOD").ToString
                        Dim DOVKOD As String = satTekRow("SATTEKHARDOVKOD").ToString.Trim
                        Dim DOVKUR As Decimal = If(IsNumeric(satTekRow("SATTEKHARDOVKUR")), satTekRow("SATTEKHARDOVKUR"), 1)
                        ' A zero rate is treated as 1 so foreign amounts never convert to zero.
                        If DOVKUR = 0 Then DOVKUR = 1
                        Dim TAKIPNO As String = satTekRow("SATTEKHARTAKIPNO").ToString
                        Dim SIPHARTAKIPNO As String = TAKIPNO

                        ' When one request has more than one positive line anywhere in Dt, each
                        ' line's tracking number gets a running suffix, e.g. T100-1, T100-2 in
                        ' processing order; a single line keeps T100 unchanged.
                        Dim SatTekHarCount As Integer = Dt.Compute("COUNT(SATTEKHARTALID)", "SATTEKHARTALID=" & TALID & " AND SATTEKHARSIPMIKTAR>0")
                        If SatTekHarCount > 1 Then
                            If Not takipNoCounterDict.ContainsKey(TALID) Then
                                takipNoCounterDict(TALID) = 1
                            Else
                                takipNoCounterDict(TALID) += 1
                            End If
                            SIPHARTAKIPNO = TAKIPNO & "-" & takipNoCounterDict(TALID)
                        End If

                        Dim Miktar As Decimal = satTekRow("SATTEKHARSIPMIKTAR")
                        Dim STKBIRIM2 As String = satTekRow("STKBIRIM2").ToString.Trim
                        Dim STKBRM2CAR As Decimal = If(IsNumeric(satTekRow("STKBRM2CAR")), satTekRow("STKBRM2CAR"), 0)
                        Dim STKBRM2BOL As Decimal = If(IsNumeric(satTekRow("STKBRM2BOL")), satTekRow("STKBRM2BOL"), 0)

                        Dim TEDBIRIM As String = satTekRow("SATTEKHARTEDBIRIM").ToString.Trim

                        ' Second-unit quantity: 0 when both factors are zero; a line already in
                        ' the second unit keeps its quantity; otherwise Miktar * BOL / CAR, with a
                        ' zero factor read as 1, e.g. 12 * 1 / 6 = 2.
                        Dim Miktar2 As Decimal = 0
                        If STKBRM2CAR = 0 AndAlso STKBRM2BOL = 0 Then
                            Miktar2 = 0
                        Else
                            If STKBRM2CAR = 0 Then STKBRM2CAR = 1
                            If STKBRM2BOL = 0 Then STKBRM2BOL = 1
                            If TEDBIRIM <> "" AndAlso TEDBIRIM = STKBIRIM2 Then
                                Miktar2 = Miktar
                            Else
                                Miktar2 = (Miktar * STKBRM2BOL) / STKBRM2CAR
                            End If
                        End If

                        Dim TUTAR As Decimal = If(IsNumeric(satTekRow("SATTEKHARTUTAR")), satTekRow("SATTEKHARTUTAR"), 0)
                        Dim FIYAT As Decimal = 0
                        ' Miktar is always positive here because of the filter, so the unit price
                        ' is TUTAR / Miktar, e.g. 150 / 12 = 12.5.
                        If Miktar <> 0 Then
                            FIYAT = TUTAR / Miktar
                        End If

                        Dim FIYAT_TL As Decimal = 0
                        Dim FIYAT_VL As Decimal = 0
                        Dim DOVFIYAT As Decimal = 0
                        Dim DOVTUTAR As Decimal = 0
                        Dim DOVKODU As String = ""

                        ' Without a currency the prices are already local and the foreign fields
                        ' are zero; Nothing makes the Decimal rate 0. With a currency, the quote
                        ' values become the foreign ones and are converted, e.g. 12.5 * 30 = 375
                        ' and 150 * 30 = 4500.
                        If String.IsNullOrEmpty(DOVKOD) Then
                            FIYAT_TL = FIYAT
                            FIYAT_VL = TUTAR
                            DOVFIYAT = 0
                            DOVTUTAR = 0
                            DOVKODU = ""
                            DOVKUR = Nothing
                        Else
                            DOVFIYAT = FIYAT
                            DOVTUTAR = TUTAR
                            FIYAT_TL = FIYAT * DOVKUR
                            FIYAT_VL = TUTAR * DOVKUR
                            DOVKODU = DOVKOD
                        End If

                        Dim SIPHAR As New Obredex.Data.Eta.Models.ModelSiparisGrup.SIPHAR With {
                            .SIPHARSTKKOD = STKKOD,
                            .SIPHARSTKCINS = satTekRow("TALSTKCINS").ToString,
                            .SIPHARSTKBRM = satTekRow("TALSTKBRM").ToString,
                            .SIPHARMIKTAR = Miktar,
                            .SIPHARMIKTAR2 = Miktar2,
                            .SIPHARFIYAT = FIYAT_TL,
                            .SIPHARTUTAR = FIYAT_VL,
                            .SIPHARFIYTIP = "",
                            .SIPHARKDVYUZ = If(IsNumeric(satTekRow("SATTEKHARKDVYUZ")), satTekRow("SATTEKHARKDVYUZ"), 20),
                            .SIPHARKDVTUTAR = (FIYAT_VL * .SIPHARKDVYUZ) / 100,
                            .SIPHARKDVMATRAH = FIYAT_VL,
                            .SIPHARTOPLAMIND = If(IsNumeric(satTekRow("SATTEKHARINDTOP")), satTekRow("SATTEKHARINDTOP"), 0),
                            .SIPHARTOPLAMTUT = (FIYAT_VL + ((FIYAT_VL * .SIPHARKDVYUZ) / 100)),
                            .SIPHARKODTIP = If(satTekRow("TALKODTIP").ToString = "3", 1, satTekRow("TALKODTIP")),
                            .SIPHARTERMINTAR = If(IsDate(satTekRow("SATTEKHARTERMINTAR")), satTekRow("SATTEKHARTERMINTAR"), Now),
                            .SIPHARTAKIPNO = SIPHARTAKIPNO,
                            .SIPHARDOVKOD = DOVKODU,
                            .SIPHARDOVKUR = DOVKUR,
                            .SIPHARDOVTUTAR = DOVTUTAR,
                            .SIPHARDOVFIYAT = DOVFIYAT,
                            .SIPHARACIKLAMA = satTekRow("SATTEKHARACIKLAMA").ToString.Trim,
                            .SIPHARACIKLAMA1 = satTekRow("SATTEKHARACIKLAMA1").ToString.Trim,
                            .SIPHARACIKLAMA2 = satTekRow("SATTEKHARACIKLAMA2").ToString.Trim,
                            .SIPHARACIKLAMA3 = satTekRow("SATTEKHARACIKLAMA3").ToString.Trim,
                            .SIPHAROZKOD = satTekRow("SATTEKHAROZKOD").ToString.Trim,
                            .SIPHARISKYUZ1 = If(IsNumeric(satTekRow("SATTEKHARISKYUZ1")), satTekRow("SATTEKHARISKYUZ1"), 0),
                            .SIPHARISKYUZ2 = If(IsNumeric(satTekRow("SATTEKHARISKYUZ2")), satTekRow("SATTEKHARISKYUZ2"), 0),
                            .SIPHARISKYUZ3 = If(IsNumeric(satTekRow("SATTEKHARISKYUZ3")), satTekRow("SATTEKHARISKYUZ3"), 0),
                            .SIPHARKARSILAFLAG = 1,
                            .SIPHARKAYONC = 1,
                            .SIPHARREFNO = 0,
                            .SIPHARKAYNAK = 17,
                            .SIPHARCARKOD = Carkod,
                            .SIPHARDEPOKOD = satTekRow("TALDEPO").ToString,
                            .SIPHARAKFLAG = 1,
                            .SIPHARGCFLAG = 1,
                            .SIPHAREKINT1 = If(IsNumeric(satTekRow("TALID")), satTekRow("TALID"), 0),
                            .SIPHAREVRAKNO = "",
                            .SIPHARSIRANO = SIPFIS.SIPHAREKET.Count + 1,
                            .SIPHARTAR = Now,
                            .SIPHARVADETAR = If(IsDate(satTekRow("SATTEKHARVADETAR")), satTekRow("SATTEKHARVADETAR"), Now)
                        }

                        ' Each order line is linked to its request in SATTAKIP inside the
                        ' transaction; these rows make the approval check above skip logging on
                        ' later saves.
                        SIPFIS.SIPHAREKET.Add(SIPHAR)
                        ' SATTAKIP ekleme sorgusunu çalıştır
                        Sorgu1.CommandText = "INSERT INTO SATTAKIP(TALID, TALTAKIPNO, SIPHARTAKIPNO) VALUES(@TalId, @TalTakipNo, @SipHarTakipNo)"
                        Sorgu1.Parameters.Clear()
                        Sorgu1.Parameters.AddWithValue("@TalId", TALID)
                        Sorgu1.Parameters.AddWithValue("@TalTakipNo", TAKIPNO)
                        Sorgu1.Parameters.AddWithValue("@SipHarTakipNo", SIPHARTAKIPNO)
                        Sorgu1.ExecuteNonQuery()
                        Sorgu1.Parameters.Clear()

                    Next
                    ' Header totals are sums over its lines; the foreign grand total adds tax per
                    ' line, e.g. 150 * (1 + 20 / 100) = 180, and local-currency lines add 0.
                    SIPFIS.SIPFISMALTOP = SIPFIS.SIPHAREKET.Sum(Function(h) h.SIPHARTUTAR)
                    SIPFIS.SIPFISKALINDTTOP = SIPFIS.SIPHAREKET.Sum(Function(h) h.SIPHARTOPLAMIND)
                    SIPFIS.SIPFISKDVTUTARI = SIPFIS.SIPHAREKET.Sum(Function(h) h.SIPHARKDVTUTAR)
                    SIPFIS.SIPFISKDVMATRAHI = SIPFIS.SIPHAREKET.Sum(Function(h) h.SIPHARKDVMATRAH)
                    SIPFIS.SIPFISGENTOPLAM = SIPFIS.SIPHAREKET.Sum(Function(h) h.SIPHARTOPLAMTUT)
                    SIPFIS.SIPFISGENDOVTOP = SIPFIS.SIPHAREKET.Sum(Function(h) h.SIPHARDOVTUTAR * (1 + h.SIPHARKDVYUZ / 100))

                    SIPFISGRUP.Add(SIPFIS)
                Next

                ' All headers are passed to CreateSiparis together, before the commit.
                If SIPFISGRUP.Count > 0 Then manageSiparis.CreateSiparis(SIPFISGRUP)
                ' Commit happens only after every update, log entry, copy, link and order has
                ' succeeded.
                Tran.Commit()
                Msg.Mesaj(Msg.Saved, False)
            Catch ex2 As Exception
                Try
                    Tran.Rollback()
                Catch ex3 As Exception
                End Try
                Msg.Hata(ex2)
            End Try
        Catch ex As Exception
            ' Catches failures from validation and setup, such as bad number conversions or a
            ' failed card lookup, before the transaction exists.
            Msg.Hata(ex)
        End Try
    End Sub


End Class
