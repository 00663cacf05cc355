' Stands in for the ERP library's shared enumerations (ObredexCommon.Obredex.Enums, .Design, .Eta and ObredexCommon.Obredex.Durumlar).
Namespace ObredexCommon.Obredex.Enums

    ''' <summary>ERP flavour. Obredex is the plain one: none of the flavour-specific branches apply.</summary>
    Public Enum Uygulama
        Obredex = 0
        obredexNET = 1
        Netsis = 2
        Mex = 3
        Ebat = 4
        Uretim = 5
        Ticaret = 6
        ASNA = 7
        TTECH = 8
        Mercek = 9
        Seg = 10
        GenelMuhasebe = 11
        TEK = 12
        Nebim = 13
        FonNd = 14
    End Enum

    ''' <summary>Module numbers: stored in TALKAYNAK, ADRMODUL, MUHKONTMODUL, SIPFTMODUL, BASTANMODUL and the title/special-code tables.</summary>
    Public Enum Moduller
        Stok = 1
        CariKart = 2
        CarKart = 2
        Cari = 2
        CariHesap = 2
        Potansiyeller = 3
        PotansiyelMusteri = 3
        SatKart = 3
        Siparisler = 5
        Alis = 6
        TEDARIKCI = 7
        SatinAlmaTedarikciAdayi = 8
        TedarikTalebi = 9
        Satinalma = 43
        SATTALEP = 44
        Satinalma_Talep = 45
        TopluTalep = 46
        SatinAlmaSatinAlmaTalebiGirisi = 47
        SabitListeler_SatinalmaOzelKodlar = 48
        SatinAlmaTeklif = 106
    End Enum

    ''' <summary>
    ''' Status shown for a request (SONDURUM). It is the SATAKTTIPI of the request's latest activity
    ''' (see SatinAlmaTalepleri, same numbers), or 9/11 when the list works it out from the deliveries.
    ''' </summary>
    Public Enum SatinAlmaDurum
        Tumu = -1
        Onay_Bekliyor = 0
        BASBEKLIYOR = 0
        Teklif_Hazırlanacak = 1
        ALINAN = 1
        IPTALEDILDI = 2
        Fiyat_Bekliyor = 3
        TEDARIKCIDEBEKLIYOR = 3
        TEKLIFTEBEKLEYEN = 4
        Teklif_Onay_Bekleyen = 6
        KONTROLDE = 6
        SATINALMADA = 7
        SIPARISEDILDI = 7
        SATISCILARKABULETTI = 8
        Sonlandirildi = 9
        DEPODANTESLIM = 9
        TESLIMALINAMADI = 10
        KISMITESLIM = 11
    End Enum

    ''' <summary>Activity types written to SATAKT.SATAKTTIPI.</summary>
    Public Enum SatinAlmaTalepleri
        Talep_Olusturuldu = 0
        Talep_Onaylandi = 1
        Onayla = 1
        Red_Et = 2
        Reddedildi = 2
        Teklif_Olusturuldu = 3
        Fiyat_Alindi = 4
        Onay_Ok = 4
        Onay_Surecinde = 6
        Asama2 = 6
        SatinAlmada = 7
        Asama3 = 7
        TalebiIptalEt = 8
        TeslimAlindiOlarakIsaretle = 9
    End Enum

    ''' <summary>What happens to the part of a request that was not ordered (TALKALDURUM).</summary>
    Public Enum SatinAlmaTalepKalan
        Kapat = 1
        Kopyala = 2
    End Enum

    Public Enum StkKodTipi
        StokKod = 1
        HizmetKod = 2
    End Enum

    Public Enum Flagler
        Hayir = 0
        Evet = 1
    End Enum

    ''' <summary>Document-number series (EVRAKNO.EVRNOMODUL).</summary>
    Public Enum EvrakNo
        SatinalmaTalepNo = 41
        SatinalmaTakipNo = 42
        TedTeklifNo = 43
        SatinalmaSiparisNo = 44
    End Enum

    Public Enum CrmAnaModul
        Satinalma = 43
    End Enum

    Public Enum CrmAltModul
        Talep = 3
    End Enum

End Namespace

Namespace ObredexCommon.Obredex.Enums.Design
    ''' <summary>Report-design groups.</summary>
    Public Enum Moduller
        SatinAlmaDizayn = 1
        SatinalmaTeklif = 2
        ModulSatinAlmaTeklif = 2
        SatinAlmaTeklifRapor = 2
        Siparisler = 3
    End Enum
End Namespace

Namespace ObredexCommon.Obredex.Enums.Eta
    Public Enum KodTipi
        Urun = 1
        Hizmet = 2
    End Enum
End Namespace

Namespace ObredexCommon.Obredex.Durumlar
    ''' <summary>Request statuses a quote may take requests from (SatinAlmaDurum numbers).</summary>
    Public Enum Talep
        Yeni = 1
        Restleniyor = 3
        TalepEdildi = 4
    End Enum
End Namespace
