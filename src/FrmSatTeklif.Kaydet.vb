Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports Bunifu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports ObredexCommon.Obredex.Yetki
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports ObredexCariForms
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Forms
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraSplashScreen
Imports ObredexOrder.TkNetsisBaglanti
Imports ObredexComponents
Imports ObredexPreview
Imports ObredexResources
Imports ObredexResources.Classes
Imports DevExpress.XtraLayout
Imports Bunifu.Framework.UI
Imports ObredexCommon.Obredex.Cari
Imports ObredexStokForms
Imports ObredexCrmForms
Imports ObredexCommon.Obredex
Imports ObredexOrderForms

Partial Public Class FrmSatTeklif
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try

            If SatTeklifBanded1.DataRowCount = 0 Then
                Msg.Mesaj("Kayıt Edilecek Talep Bilgisi Bulunamadı ...", True)
                Exit Sub
            End If

            SatTeklifBanded1.FocusedRowHandle = -1
            If txtSipRefNo.Text.Trim = "" Or txtSipRefNo.Text.Trim = "0" Then

            Else
                Msg.Mesaj("Siparişleştirilmiş Teklif Üzerinde Değişiklik Yapılamaz ...", True)
                Exit Sub
            End If

            If txtRefNo.Text.Trim() <> "" AndAlso txtRefNo.Text.Trim() <> 0 Then
                If Yetki.Satinalma(Obredex.Yetki.Satinalma.TeklifDegistirsinMi, True) = False Then Exit Sub
            Else
                If Yetki.Satinalma(Obredex.Yetki.Satinalma.TeklifEklesinMi, True) = False Then Exit Sub
            End If

            If txtTarih.EditValue Is Nothing Then txtTarih.EditValue = Now
            If CType(txtTarih.EditValue, Date).ToString("yyyyMMdd") < Now.ToString("yyyyMMdd") Then
                If Msg.Sor("Teklif Tarihi Bugünden Küçük." + ControlChars.NewLine +
                           "Yinede Kayıt İşlemine Devam Etmek İstediğinizden Emin misiniz ...", True) = DialogResult.OK Then
                Else
                    Exit Sub
                End If
            End If

            If txtVadeTAr.EditValue IsNot Nothing AndAlso CType(txtVadeTAr.EditValue, Date).ToString("yyyyMMdd") < Now.ToString("yyyyMMdd") Then
                If Msg.Sor("Vade Tarihi Bugünden Küçük." + ControlChars.NewLine +
                           "Yinede Kayıt İşlemine Devam Etmek İstediğinizden Emin misiniz ...", True) = DialogResult.OK Then
                Else
                    Exit Sub
                End If
            End If

            If txtTedKod.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Tedarikçi Seçimi Yapınız ...", True)
                Exit Sub
            End If

            If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
            Baglanti.Open()

            Dim Komut As New SqlClient.SqlCommand

            Komut.Connection = Baglanti
            If txtTedKodTip.Text.Trim = "Cari" Then
                If Islemler.Uygulama = Enums.Uygulama.GenelMuhasebe Then
                    Komut.CommandText = "select *,cast(0 as int) CARKARALISTEFLAG,cast(1 as int) CARCALFLAG," + ControlChars.NewLine +
        "'' CARUYARI" + ControlChars.NewLine +
        "from TBLCASABIT WHERE CARI_KOD=@CARKOD"
                    Komut.Parameters.AddWithValue("@CARKOD", txtTedKod.Text)
                Else
                    Komut.CommandText = "select * from CARKART WHERE CARKOD=@CARKOD"
                    Komut.Parameters.AddWithValue("@CARKOD", txtTedKod.Text)
                End If
            Else
                Komut.CommandText = "select SATKOD CARKOD,SATUNVAN CARUNVAN,SATCALFLAG CARCALFLAG,SATKARALISTEFLAG CARKARALISTEFLAG,SATUYARI AS CARUYARI " + ControlChars.NewLine +
                                    "from SATKART WHERE SATKOD=@CARKOD"
                Komut.Parameters.AddWithValue("@CARKOD", txtTedKod.Text.Trim())
            End If
            Dim Dr As SqlClient.SqlDataReader = Komut.ExecuteReader()

            If Dr.Read() Then
                Dim CariKaraListeFlag As Integer = CInt(Dr("CARKARALISTEFLAG"))
                Dim CarCalFlag As Integer = CInt(Dr("CARCALFLAG"))
                Dim CariUyariMesaj As String = Dr("CARUYARI").ToString.Trim
                Dr.Close()

                If CarCalFlag = 0 Then
                    Msg.Mesaj("Belirtmiş Olduğunuz Tedarikçi Çalışma Durumu Kapalı ...", True)
                    If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                    Exit Sub
                End If

                If CariUyariMesaj.ToString.Trim <> "" Then
                    If Msg.Sor(CariUyariMesaj, False) = DialogResult.OK Then

                    Else
                        Exit Sub
                    End If
                End If

            Else
                Dr.Close()
                Msg.Mesaj("Belirtmiş Olduğunuz Tedarikçi Tabloda Bulunamadı ...", True)
                Exit Sub
            End If

            If Msg.Sor("Ekrandaki Bilgiyi Kayıt Etmek İstediğinizden Emin misiniz ...", False) = DialogResult.OK Then

            Else
                Exit Sub
            End If

            Dim sqlTran As SqlClient.SqlTransaction
            sqlTran = Baglanti.BeginTransaction

            Komut.Transaction = sqlTran

            Dim EvrNo As Integer = 0
            Dim EvrakNo As String = txtEvrakNo.Text.Trim
            If txtEvrakNo.Text.Trim = "" Then
                Komut.CommandText = "DECLARE @ONTAKI Varchar(40),@HANE int,@NO int " + ControlChars.NewLine +
                                    "SELECT @ONTAKI=ISNULL (EVRONTAKI,'')," + ControlChars.NewLine +
                                    "@NO=ISNULL (EVRNO,0)," + ControlChars.NewLine +
                                    "@HANE=ISNULL (EVRHANEBOY,0) FROM  " & Islemler.SirketName &
                                    "..EVRAKNO WHERE EVRNOMODUL=" & Enums.EvrakNo.TedTeklifNo & " AND EVRSIRANO=1" & ControlChars.NewLine &
                                    "SELECT ISNULL(@ONTAKI + REPLICATE('0',(@HANE- LEN(@NO)))+CAST(@NO AS VARCHAR),'') AS EvrakNo,ISNULL(@NO+1,0) as EvrNo"
                Dr = Komut.ExecuteReader()

                If Dr.Read() Then
                    EvrNo = CInt(Dr("EvrNo"))
                    EvrakNo = Dr("EvrakNo").ToString()
                    Dr.Close()
                    Komut.CommandText = "UPDATE  " & Islemler.SirketName & "..EVRAKNO SET EVRNO='" & EvrNo &
                                        "' WHERE EVRNOMODUL=" & Enums.EvrakNo.TedTeklifNo & " AND EVRSIRANO=1"
                    Komut.ExecuteNonQuery()
                Else
                    Dr.Close()
                    Msg.Mesaj("Evrak No Bulunamadı ...", True)
                End If
                txtEvrakNo.Text = EvrakNo
            End If

            Try

                Dim TeklifRefNo As Integer = If(txtRefNo.Text = "", 0, CInt(txtRefNo.Text))
                EvrakNo = txtEvrakNo.Text.Trim
                Dim Tarih As String = CDate(txtTarih.EditValue).ToString("yyyyMMdd")
                Dim VadeGunu As Integer = If(txtVadeGun.EditValue Is Nothing, 0, CInt(txtVadeGun.EditValue))
                Dim VadeTarih As String = If(txtVadeTAr.EditValue Is Nothing, "", CDate(txtVadeTAr.EditValue).ToString("yyyyMMdd"))

                Dim OdemeSekli As String = If(txtOdemeSekli.SelectedIndex = -1, "",
                                              txtOdemeSekli.SelectedItem)
                Dim TeslimatSekli As Integer = If(txtTeslimatSekli.EditValue Is Nothing Or txtTeslimatSekli.Text = "",
                                               0, txtTeslimatSekli.EditValue)

                Dim Dovizkodu As String = If(txtDovKod.SelectedIndex = -1, "", txtDovKod.SelectedItem.ToString.Trim)
                Dim Kur As String = If(txtDovKuru.EditValue Is Nothing, 0, CDec(txtDovKuru.EditValue).ToString.Replace(",", "."))
                Dim Tarih1 As String = Now.ToString("yyyyMMdd HH:mm:ss")

                Komut.Parameters.Clear()
                Komut.Parameters.AddWithValue("@EVRAKNO", EvrakNo)
                Komut.Parameters.AddWithValue("@KODTIP", txtTedKodTip.Text.Trim)
                Komut.Parameters.AddWithValue("@CARKOD", txtTedKod.Text.Trim)
                Komut.Parameters.AddWithValue("@CARUNVAN", txtTedUnvan.Text.Trim)
                Komut.Parameters.AddWithValue("@CARYETKILI", txtTedYetkili.Text.Trim)
                Komut.Parameters.AddWithValue("@EPOSTA", txtTedEPosta.Text.Trim)
                Komut.Parameters.AddWithValue("@VERDAIRE", txtVerdaire.Text.Trim)
                Komut.Parameters.AddWithValue("@VERHESNO", txtVerHesNo.Text.Trim)
                Komut.Parameters.AddWithValue("@ODEMESEKLI", If(OdemeSekli, ""))
                Komut.Parameters.AddWithValue("@DOVKOD", Dovizkodu)
                Komut.Parameters.AddWithValue("@KULKOD", If(Islemler.KulKod, ""))
                Komut.Parameters.AddWithValue("@NOT", txtNot.Text.Trim)
                Komut.Parameters.AddWithValue("@FIYTIP", If(txtFiyatTipi.EditValue Is Nothing, -1, txtFiyatTipi.EditValue) & "")
                Komut.Parameters.AddWithValue("@OZKOD1", txtOzkod1.Text.Trim)
                Komut.Parameters.AddWithValue("@OZKOD2", txtOzkod2.Text.Trim)
                Komut.Parameters.AddWithValue("@OZKOD3", txtOzkod3.Text.Trim)

                If TeklifRefNo = 0 Then
                    Komut.CommandText = "INSERT INTO SATTEKFIS(SATTEKFISTAR," + ControlChars.NewLine +
                                        "SATTEKFISEVRAKNO," + ControlChars.NewLine +
                                        "SATTEKFISKODTIP,SATTEKFISCARKOD,SATTEKFISCARUNVAN,SATTEKFISCARYETKILI," + ControlChars.NewLine +
                                        "SATTEKFISEPOSTA,SATTEKFISVERDAIRE,SATTEKFISVERHESNO," + ControlChars.NewLine +
                                        "SATTEKFISVADEGUN,SATTEKFISVADETAR,SATTEKFISODEMESEKLI,SATTEKFISTESLIMAT,SATTEKFISDOVKOD," + ControlChars.NewLine +
                                        "SATTEKFISDOVKUR,SATTEKFISILKTAR,SATTEKFISILKKULKOD," + ControlChars.NewLine +
                                        "SATTEKFISSONTAR,SATTEKFISSONKULKOD,SATTEKFISNOT," + ControlChars.NewLine +
                                        "SATTEKFISDOVTUTTOP,SATTEKFISDOVINDTOP,SATTEKFISDOVKDVTUT," + ControlChars.NewLine +
                                        "SATTEKFISDOVKDVMAT,SATTEKFISDOVGENTOP,SATTEKFISTUTTOP," + ControlChars.NewLine +
                                        "SATTEKFISINDTOP,SATTEKFISKDVTUT,SATTEKFISKDVMAT,SATTEKFISGENTOP,SATTEKFISFIRMA,SATTEKFISFIYTIP,SATTEKFISOZKOD1,SATTEKFISOZKOD2,SATTEKFISOZKOD3)" + ControlChars.NewLine +
                                        "VALUES('" & Tarih & "',@EVRAKNO," & ControlChars.NewLine &
                                        "@KODTIP,@CARKOD,@CARUNVAN,@CARYETKILI," & ControlChars.NewLine &
                                        "@EPOSTA,@VERDAIRE,@VERHESNO," & ControlChars.NewLine &
                                        "'" & VadeGunu & "','" & VadeTarih & "',@ODEMESEKLI,'" & TeslimatSekli & "',@DOVKOD," & ControlChars.NewLine &
                                        "'" & Kur & "','" & Tarih1 & "',@KULKOD," & ControlChars.NewLine &
                                        "'" & Tarih1 & "',@KULKOD,@NOT," & ControlChars.NewLine &
                                        "'" & CDec(txtDovToplam.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "'" & CDec(0).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "'" & CDec(txtDovTopKdv.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "'" & CDec(txtDovTopMatrah.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "'" & CDec(txtDovTopGenel.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "'" & CDec(txtTopToplam.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "'" & CDec(0).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "'" & CDec(txtTopKdv.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "'" & CDec(txtTopMatrah.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "'" & CDec(txtTopGenel.EditValue).ToString.Replace(",", ".") & "','" & 0 & "',@FIYTIP," & ControlChars.NewLine &
                                        "@OZKOD1,@OZKOD2,@OZKOD3" &
                                        ")" & ControlChars.NewLine &
                                        "SELECT SCOPE_IDENTITY()"
                    TeklifRefNo = Komut.ExecuteScalar.ToString
                Else
                    Komut.CommandText = "UPDATE SATTEKFIS" & ControlChars.NewLine &
                                        "SET SATTEKFISTAR='" & Tarih & "',SATTEKFISEVRAKNO=@EVRAKNO," & ControlChars.NewLine &
                                        "SATTEKFISKODTIP=@KODTIP,SATTEKFISCARKOD=@CARKOD," & ControlChars.NewLine &
                                        "SATTEKFISCARUNVAN=@CARUNVAN,SATTEKFISCARYETKILI=@CARYETKILI," & ControlChars.NewLine &
                                        "SATTEKFISEPOSTA=@EPOSTA,SATTEKFISVERDAIRE=@VERDAIRE," & ControlChars.NewLine &
                                        "SATTEKFISVERHESNO=@VERHESNO,SATTEKFISVADEGUN='" & VadeGunu & "'," & ControlChars.NewLine &
                                        "SATTEKFISVADETAR='" & VadeTarih & "',SATTEKFISODEMESEKLI=@ODEMESEKLI," & ControlChars.NewLine &
                                        "SATTEKFISTESLIMAT='" & TeslimatSekli & "',SATTEKFISDOVKOD=@DOVKOD," & ControlChars.NewLine &
                                        "SATTEKFISDOVKUR='" & Kur & "',SATTEKFISSONTAR='" & Tarih1 & "',SATTEKFISSONKULKOD=@KULKOD," & ControlChars.NewLine &
                                        "SATTEKFISNOT=@NOT," & ControlChars.NewLine &
                                        "SATTEKFISDOVTUTTOP='" & CDec(txtDovToplam.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISDOVINDTOP='" & CDec(0).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISDOVKDVTUT='" & CDec(txtDovTopKdv.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISDOVKDVMAT='" & CDec(txtDovTopMatrah.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISDOVGENTOP='" & CDec(txtDovTopGenel.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISTUTTOP='" & CDec(txtTopToplam.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISINDTOP='" & CDec(0).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISKDVTUT='" & CDec(txtTopKdv.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISKDVMAT='" & CDec(txtTopMatrah.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISGENTOP='" & CDec(txtTopGenel.EditValue).ToString.Replace(",", ".") & "'," & ControlChars.NewLine &
                                        "SATTEKFISFIRMA='" & 0 & "',SATTEKFISOZKOD1=@OZKOD1,SATTEKFISOZKOD2=@OZKOD2,SATTEKFISOZKOD3=@OZKOD3," & ControlChars.NewLine &
                                        "SATTEKFISFIYTIP=@FIYTIP" &
                                        ControlChars.NewLine &
                                        "WHERE SATTEKFISID='" & TeklifRefNo & "'"
                    Komut.ExecuteNonQuery()
                    Komut.CommandText = "DELETE FROM SATTEKHAR WHERE SATTEKHARFISID='" & TeklifRefNo & "'"
                    Komut.ExecuteNonQuery()

                End If

                Dim SatInalma As New Obredex.Satinalma.ISatinAlma

                For A = 0 To SatTeklifBanded1.DataRowCount - 1
                    Dim TalID As String = SatTeklifBanded1.GetRowCellValue(A, "TALID")
                    Dim Fiyat1 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT").ToString.Trim = "", 0,
                                      CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT").ToString.Trim).
                                      ToString.Replace(",", "."))
                    Dim Fiyat2 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT2").ToString.Trim = "", 0,
                                          CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT2").ToString.Trim).
                                              ToString.Replace(",", "."))
                    Dim Fiyat3 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT3").ToString.Trim = "", 0,
                                        CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT3").ToString.Trim).
                                            ToString.Replace(",", "."))
                    Dim Fiyat4 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT4").ToString.Trim = "", 0,
                                   CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT4").ToString.Trim).
                                       ToString.Replace(",", "."))
                    Dim Fiyat5 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT5").ToString.Trim = "", 0,
                           CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT5").ToString.Trim).
                               ToString.Replace(",", "."))
                    Dim Fiyat6 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT6").ToString.Trim = "", 0,
                                  CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT6").ToString.Trim).
                                      ToString.Replace(",", "."))
                    Dim Fiyat7 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT7").ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT7").ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Fiyat8 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT8").ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT8").ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Fiyat9 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT9").ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT9").ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Fiyat10 As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT10").ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARFIYAT10").ToString.Trim).
                                                  ToString.Replace(",", "."))

                    Dim EdiMik As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARTEDMIKTAR2").ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARTEDMIKTAR2").ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Mik As String = If(SatTeklifBanded1.GetRowCellValue(A, "TALMIKTAR").ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, "TALMIKTAR").ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim EdiBirim As String = SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARTEDBIRIM2").ToString.Trim
                    Dim Tutar As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARTUTAR").ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARTUTAR").ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Dovizkod As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARDOVKOD").ToString.Trim = "", Dovizkodu,
                                              SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARDOVKOD").ToString.Trim)
                    Dim DovKur As String = If(SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARDOVKUR").ToString.Trim = "", Kur, CDec(
                                              SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARDOVKUR").ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Kdvtut As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARKDVTUTARIColumn.ColumnName).ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARKDVTUTARIColumn.ColumnName).ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Kdvyuz As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARKDVYUZColumn.ColumnName).ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARKDVYUZColumn.ColumnName).ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim KdvMatrahi As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARKDVMATRAHIColumn.ColumnName).ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARKDVMATRAHIColumn.ColumnName).ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim GenToplam As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARGENTOPColumn.ColumnName).ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARGENTOPColumn.ColumnName).ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim IndToplam As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARINDTOPColumn.ColumnName).ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARINDTOPColumn.ColumnName).ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Isky1 As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARISKYUZ1Column.ColumnName).ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARISKYUZ1Column.ColumnName).ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Isky2 As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARISKYUZ2Column.ColumnName).ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARISKYUZ2Column.ColumnName).ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Isky3 As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARISKYUZ3Column.ColumnName).ToString.Trim = "", 0,
                                              CDec(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARISKYUZ3Column.ColumnName).ToString.Trim).
                                                  ToString.Replace(",", "."))
                    Dim Aciklama As String = SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARACIKLAMAColumn.ColumnName)
                    Dim Aciklama1 As String = SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARACIKLAMA1").ToString.Trim
                    Dim Aciklama2 As String = SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARACIKLAMA2").ToString.Trim
                    Dim Aciklama3 As String = SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARACIKLAMA3").ToString.Trim
                    Dim Ozkod As String = SatTeklifBanded1.GetRowCellValue(A, "SATTEKHAROZKOD").ToString.Trim
                    Dim Takipno As String = SatTeklifBanded1.GetRowCellValue(A, "SATTEKHARTAKIPNO").ToString.Trim

                    Dim OdemeSek As String = SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARODEMESEKLIColumn.ColumnName)
                    Dim TeslimatSek As String = SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARTESSEKLIColumn.ColumnName)
                    Dim TeslimatTarih As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARVADETARColumn.ColumnName).ToString.Trim = "", "",
                                                 CDate(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARVADETARColumn.ColumnName).ToString.Trim).
                                                     ToString("yyyyMMdd"))
                    If TeslimatTarih = "" Then TeslimatTarih = VadeTarih
                    Dim Vadegun As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARVADEGUNColumn.ColumnName).ToString.Trim = "", "0",
                                                 CInt(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARVADEGUNColumn.ColumnName).ToString.Trim))

                    Dim TermTarihi As String = If(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARTERMINTARColumn.ColumnName).ToString.Trim = "",
                                                  If(CDate(SatTeklifBanded1.GetRowCellValue(A, DtKalem.TALTALEPTARColumn.ColumnName).ToString.Trim).ToString("yyyyMMdd").ToString.Trim = "", "",
                                                     CDate(SatTeklifBanded1.GetRowCellValue(A, DtKalem.TALTALEPTARColumn.ColumnName).ToString.Trim).ToString(
                                                    "yyyyMMdd")),
                                                  CDate(SatTeklifBanded1.GetRowCellValue(A, DtKalem.SATTEKHARTERMINTARColumn.ColumnName).ToString.Trim).
                                                    ToString("yyyyMMdd"))

                    If Vadegun = "0" Then Vadegun = VadeGunu
                    If TeslimatSek = "" Then TeslimatSek = TeslimatSekli
                    If OdemeSek = "" Then OdemeSek = OdemeSekli
                    If Dovizkod = "" And DovKur <= 0 Then
                        If Dovizkodu <> "" And Kur <> 0 Then
                            Dovizkod = Dovizkodu
                            DovKur = Kur
                        End If
                    End If

                    Komut.Parameters.Clear()
                    Komut.Parameters.AddWithValue("@TALID", If(TalID, ""))
                    Komut.Parameters.AddWithValue("@ACIKLAMA", If(Aciklama, ""))
                    Komut.Parameters.AddWithValue("@ODEMESEKLI", If(OdemeSek, ""))
                    Komut.Parameters.AddWithValue("@TESSEKLI", If(TeslimatSek, ""))
                    Komut.Parameters.AddWithValue("@DOVKOD", Dovizkod)
                    Komut.Parameters.AddWithValue("@TEDBIRIM", EdiBirim)
                    Komut.Parameters.AddWithValue("@FIYTIP", If(txtFiyatTipi.EditValue Is Nothing, -1, txtFiyatTipi.EditValue) & "")
                    Komut.Parameters.AddWithValue("@ACIKLAMA1", Aciklama1)
                    Komut.Parameters.AddWithValue("@ACIKLAMA2", Aciklama2)
                    Komut.Parameters.AddWithValue("@ACIKLAMA3", Aciklama3)
                    Komut.Parameters.AddWithValue("@OZKOD", Ozkod)
                    Komut.Parameters.AddWithValue("@TAKIPNO", Takipno)

                    Komut.CommandText = "INSERT INTO SATTEKHAR(SATTEKHARFISID,SATTEKHARTALID," + ControlChars.NewLine +
                                        "SATTEKHARTERMINTAR,SATTEKHARFIYAT,SATTEKHARFIYAT2,SATTEKHARFIYAT3,SATTEKHARFIYAT4," + ControlChars.NewLine +
                                        "SATTEKHARFIYAT5,SATTEKHARFIYAT6,SATTEKHARFIYAT7,SATTEKHARFIYAT8,SATTEKHARFIYAT9,SATTEKHARFIYAT10," + ControlChars.NewLine +
                                        "SATTEKHARTUTAR,SATTEKHARKDVYUZ,SATTEKHARKDVTUTARI,SATTEKHARKDVMATRAHI,SATTEKHARINDTOP,SATTEKHARGENTOP," + ControlChars.NewLine +
                                        "SATTEKHARISKYUZ1,SATTEKHARISKYUZ2,SATTEKHARISKYUZ3,SATTEKHARACIKLAMA,SATTEKHARODEMESEKLI," + ControlChars.NewLine +
                                        "SATTEKHARTESSEKLI,SATTEKHARVADETAR,SATTEKHARVADEGUN,SATTEKHARDOVKOD,SATTEKHARDOVKUR,SATTEKHARTEDBIRIM," + ControlChars.NewLine +
                                        "SATTEKHARTEDMIKTAR,SATTEKHARFIYTIP,SATTEKHARACIKLAMA1,SATTEKHARACIKLAMA2,SATTEKHARACIKLAMA3,SATTEKHAROZKOD,SATTEKHARTAKIPNO)" & ControlChars.NewLine &
                                        "VALUES('" & TeklifRefNo & "',@TALID,'" & TermTarihi & "','" & Fiyat1 & "','" & Fiyat2 & "'," & ControlChars.NewLine &
                                        "'" & Fiyat3 & "','" & Fiyat4 & "','" & Fiyat5 & "','" & Fiyat6 & "','" & Fiyat7 & "','" & Fiyat8 & "'," & ControlChars.NewLine &
                                        "'" & Fiyat9 & "','" & Fiyat10 & "','" & Tutar & "','" & Kdvyuz & "','" & Kdvtut & "','" & KdvMatrahi & "','" & IndToplam & "','" & GenToplam & "'," & ControlChars.NewLine &
                                        "'" & Isky1 & "','" & Isky2 & "','" & Isky3 & "',@ACIKLAMA,@ODEMESEKLI," & ControlChars.NewLine &
                                        "@TESSEKLI,'" & TeslimatTarih & "','" & Vadegun & "',@DOVKOD,'" & DovKur & "',@TEDBIRIM," & ControlChars.NewLine &
                                        "'" & EdiMik & "',@FIYTIP,@ACIKLAMA1,@ACIKLAMA2,@ACIKLAMA3,@OZKOD,@TAKIPNO)"
                    Komut.ExecuteNonQuery()
                    Komut.Parameters.Clear()

                    'Aktivite Kayıt
                    Dim AktiviteTemsilciKod As String = Islemler.KulAdi + " Tarafından "
                    Dim AktiviteEvrakOzelKod As Obredex.Enums.SatinAlmaTalepleri
                    If Fiyat1 <> 0 Then
                        AktiviteEvrakOzelKod = Obredex.Enums.SatinAlmaTalepleri.Fiyat_Alindi
                        AktiviteTemsilciKod = AktiviteTemsilciKod + "Fiyat Alındı ..."
                    Else
                        AktiviteEvrakOzelKod = Obredex.Enums.SatinAlmaTalepleri.Teklif_Olusturuldu
                        AktiviteTemsilciKod = AktiviteTemsilciKod + "Teklif Oluşturuldu ..."

                    End If

                    Dim kayitvar = False
                    Using checkCommand As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT COUNT(*) FROM " + Islemler.SirketName + "..SATTAKIP WITH(NOLOCK) WHERE TALID = @TalId", Baglanti, sqlTran)
                        checkCommand.Parameters.AddWithValue("@TalId", TalID)
                        Dim count As Integer = CInt(checkCommand.ExecuteScalar())
                        If count > 0 Then
                            kayitvar = True
                        End If
                    End Using
                    If kayitvar = False Then
                        Komut.CommandText = SatInalma.GetAktiviteKayit(0, TeklifRefNo, CInt(TalID), "", AktiviteTemsilciKod, "", AktiviteEvrakOzelKod)
                        Komut.ExecuteNonQuery()
                    End If
                Next

                sqlTran.Commit()

                txtRefNo.Text = TeklifRefNo

                If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                Bekle = False
                Msg.Mesaj(Msg.Saved, False)
            Catch ex As Exception
                Try
                    sqlTran.Rollback()
                Catch
                End Try
                If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
                Msg.Hata(ex)
            End Try
        Catch ex As Exception
            If Baglanti.State = ConnectionState.Open Then Baglanti.Close()
            Msg.Hata(ex)
        End Try
    End Sub

End Class
