' Stands in for the ERP library's purchasing helpers (ObredexCommon.Obredex.Satinalma.ISatinAlma, SatinalmaKodTipi): lookup lists, the activity-log SQL and the picture-file check.
Imports ObredexCommon.Obredex.Enums

Namespace ObredexCommon.Obredex.Satinalma

    ''' <summary>Kind of the requested item (SATTALEP.TALKODTIP). Several names are kept for the same kind.</summary>
    Public Enum SatinalmaKodTipi
        Stok = 1
        Malzeme = 1
        Urun = 1
        UrunHizmet = 1
        StokKart = 1
        IsTanim = 1
        Demirbas = 1
        Hizmet = 2
        Masraf = 2
        Sarf = 3
        Sarflar = 3
        Sekil = 3
    End Enum

    Public Class ISatinAlma

        Private ReadOnly _KulKod As String
        Private ReadOnly _KulAdi As String

        ''' <summary>Works for the signed-in user (Islemler.KulKod / KulAdi).</summary>
        Public Sub New()
            Me.New(Islemler.KulKod, Islemler.KulAdi)
        End Sub

        Public Sub New(kulKod As String, kulAdi As String)
            _KulKod = If(kulKod, "")
            _KulAdi = If(kulAdi, "")
        End Sub

        Public ReadOnly Property KulKod As String
            Get
                Return _KulKod
            End Get
        End Property

        Public ReadOnly Property KulAdi As String
            Get
                Return _KulAdi
            End Get
        End Property

        Private Shared Function Liste(idKolon As String, adKolon As String, ParamArray satirlar As Object()) As DataTable
            Dim dt As New DataTable
            dt.Columns.Add(idKolon, GetType(Integer))
            dt.Columns.Add(adKolon, GetType(String))
            For i = 0 To satirlar.Length - 1 Step 2
                dt.Rows.Add(CInt(satirlar(i)), CStr(satirlar(i + 1)))
            Next
            Return dt
        End Function

        ''' <summary>Activity types (SATAKTTIPI) with their names: columns id, name.</summary>
        Public Shared Function SatinAlmaTalepleri() As DataTable
            Return Liste("id", "name",
                         Enums.SatinAlmaTalepleri.Talep_Olusturuldu, "Talep Oluşturuldu",
                         Enums.SatinAlmaTalepleri.Talep_Onaylandi, "Talep Onaylandı",
                         Enums.SatinAlmaTalepleri.Red_Et, "Red Edildi",
                         Enums.SatinAlmaTalepleri.Teklif_Olusturuldu, "Teklif Oluşturuldu",
                         Enums.SatinAlmaTalepleri.Fiyat_Alindi, "Fiyat Alındı",
                         Enums.SatinAlmaTalepleri.Onay_Surecinde, "Teklif Onay Sürecinde",
                         Enums.SatinAlmaTalepleri.SatinAlmada, "Satınalmada",
                         Enums.SatinAlmaTalepleri.TalebiIptalEt, "Talep İptal Edildi",
                         Enums.SatinAlmaTalepleri.TeslimAlindiOlarakIsaretle, "Teslim Alındı")
        End Function

        ''' <summary>Request statuses (SONDURUM) with their names: columns ID, NAME.</summary>
        Public Shared Function GetSatinAlmaDurum() As DataTable
            Return Liste("ID", "NAME",
                         SatinAlmaDurum.Onay_Bekliyor, "Onay Bekliyor",
                         SatinAlmaDurum.Teklif_Hazırlanacak, "Teklif Hazırlanacak",
                         SatinAlmaDurum.IPTALEDILDI, "Red Edildi",
                         SatinAlmaDurum.Fiyat_Bekliyor, "Fiyat Bekliyor",
                         SatinAlmaDurum.TEKLIFTEBEKLEYEN, "Fiyat Alındı",
                         SatinAlmaDurum.Teklif_Onay_Bekleyen, "Teklif Onay Bekliyor",
                         SatinAlmaDurum.SATINALMADA, "Satınalmada",
                         SatinAlmaDurum.SATISCILARKABULETTI, "İptal Edildi",
                         SatinAlmaDurum.Sonlandirildi, "Teslim Alındı",
                         SatinAlmaDurum.TESLIMALINAMADI, "Teslim Alınamadı",
                         SatinAlmaDurum.KISMITESLIM, "Kısmi Teslim Alındı")
        End Function

        ''' <summary>Item kinds for TALKODTIP: columns ID, NAME.</summary>
        Public Function GetSatinalmaKodTipi() As DataTable
            Return Liste("ID", "NAME",
                         SatinalmaKodTipi.Stok, "Stok",
                         SatinalmaKodTipi.Hizmet, "Hizmet",
                         SatinalmaKodTipi.Sarf, "Sarf")
        End Function

        ''' <summary>Choices for the part of a request that was not ordered: columns ID, NAME.</summary>
        Public Function GetSatinalmaTalepKalan() As DataTable
            Return Liste("ID", "NAME",
                         SatinAlmaTalepKalan.Kapat, "Kalan Miktarı Kapat",
                         SatinAlmaTalepKalan.Kopyala, "Kalan Miktar İçin Yeni Talep Oluştur")
        End Function

        ''' <summary>True for the picture file extensions (with the dot) the screens show.</summary>
        Public Shared Function ResimFormatKontrol(uzanti As String) As Boolean
            Select Case If(uzanti, "").Trim.ToLowerInvariant
                Case ".jpg", ".jpeg", ".jpe", ".jfif", ".png", ".bmp", ".gif"
                    Return True
                Case Else
                    Return False
            End Select
        End Function

        ''' <summary>
        ''' The SQL that logs one activity of a request (a SATAKT row by this user, now). The caller runs
        ''' it on its own command, inside its own transaction; the values are written in as literals.
        ''' </summary>
        Public Function GetAktiviteKayit(ustAktiviteId As Integer, teklifRefNo As Integer, talId As Integer, evrakNo As String,
                                         aciklama As String, neden As String, tip As Enums.SatinAlmaTalepleri) As String
            Return "INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD,SATAKTACIKLAMA,SATAKTNEDEN,SATAKTDURUM) VALUES (" &
                   CInt(talId).ToString & "," & CInt(tip).ToString & ",GETDATE()," & Metin(_KulKod) & "," & Metin(aciklama) & "," &
                   Metin(neden) & ",0)"
        End Function

        Private Shared Function Metin(deger As String) As String
            Return "N'" & If(deger, "").Replace("'", "''") & "'"
        End Function

    End Class

End Namespace
