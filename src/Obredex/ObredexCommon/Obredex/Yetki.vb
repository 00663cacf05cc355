' Stands in for the ERP library's rights check (ObredexCommon.Obredex.Yetki): reads which rights a rights code allows from the master database's YETKI table.
Namespace ObredexCommon.Obredex.Yetki

    ''' <summary>Purchasing rights (YETKI.YETMODUL = 'Satinalma', YETNO = the value).</summary>
    Public Enum Satinalma
        SatinAlmaTalepListeGorme = 1
        Ekle = 2
        Degistir = 3
        Eski_Satinalma_Talep_Sorgula = 4
        Satinalma_Talep_Dizayn_Ekrani = 5
        Satinalma_Talep_Sil = 6
        UretimSatinAlmaTalep = 7
        UretimSatinAlmaGuncelleme = 8
        Talep = 9
        SatTalep = 10
        Talep_Iptal = 11
        Talep_Durumu_Guncelle = 12
        KalanMiktarIcinTalepOlustur = 13
        SatAlma_Talep_Onay_Red_Kayit = 14
        SatisTeklifleri = 15
        TeklifEklesinMi = 16
        TeklifDegistirsinMi = 17
        Tekliflerim = 18
        DizaynTeklif = 19
        Siparislerim = 20
        SatinAlma = 21
    End Enum

    ''' <summary>Stock rights (YETKI.YETMODUL = 'Stok').</summary>
    Public Enum Stok
        Kart_GoruntuleDegistir = 1
        Detay = 2
        DetayStok = 3
        DetayStokKartBilgi = 4
        Stok_Durumu_Raporu = 5
    End Enum

    ''' <summary>
    ''' Each check runs against the given rights code, using the command only for its connection
    ''' string. An empty code, or a missing command or connection, makes every check return False.
    ''' </summary>
    Public Class Controls

        Private ReadOnly _YetkiKod As String
        ''' <summary>
        ''' Only Connection.ConnectionString is read from this command. Queries run on a new
        ''' connection of their own, so the command's open state and transaction are not touched.
        ''' </summary>
        Private ReadOnly _Command As SqlCommand

        Public Sub New(yetkiKod As String, command As SqlCommand)
            _YetkiKod = If(yetkiKod, "")
            _Command = command
        End Sub

        ''' <summary>
        ''' The enum number becomes YETNO under module "Satinalma". For example, Talep_Iptal looks
        ''' up YETNO 11.
        ''' </summary>
        Public Function Satinalma(yetki As Satinalma, mesajGoster As Boolean) As Boolean
            Return Kontrol("Satinalma", CInt(yetki), mesajGoster)
        End Function

        Public Function Stok(yetki As Stok, mesajGoster As Boolean) As Boolean
            Return Kontrol("Stok", CInt(yetki), mesajGoster)
        End Function

        ''' <summary>True when the rights code has an allowing row for the right; otherwise False, with a notice when asked.</summary>
        Private Function Kontrol(modul As String, no As Integer, mesajGoster As Boolean) As Boolean
            Dim izin As Boolean = False
            ' If this guard fails, izin stays False. The right is then denied without a query, and
            ' the notice below still shows when asked.
            If _YetkiKod <> "" AndAlso _Command IsNot Nothing AndAlso _Command.Connection IsNot Nothing Then
                Using cn As New SqlConnection(_Command.Connection.ConnectionString)
                    cn.Open()
                    Using cmd As New SqlCommand("SELECT YETIZIN FROM " & Islemler.MasterName & "..YETKI WHERE YETKOD=@Kod AND YETMODUL=@Modul AND YETNO=@No", cn)
                        cmd.Parameters.AddWithValue("@Kod", _YetkiKod)
                        cmd.Parameters.AddWithValue("@Modul", modul)
                        cmd.Parameters.AddWithValue("@No", no)
                        Dim sonuc = cmd.ExecuteScalar()
                        ' No row or a NULL YETIZIN counts as denied. Otherwise CBool turns any
                        ' nonzero value into True.
                        izin = sonuc IsNot Nothing AndAlso Not IsDBNull(sonuc) AndAlso CBool(sonuc)
                    End Using
                End Using
            End If
            ' The notice is shown only for a denial, and only when the caller asks for it. Callers
            ' that want a silent check pass False and act on the result themselves.
            If Not izin AndAlso mesajGoster Then
                Call New Editors.Messages(Islemler.ApplicationName).Mesaj("Bu İşlem İçin Yetkiniz Bulunmamaktadır ...", True)
            End If
            Return izin
        End Function

    End Class

End Namespace
