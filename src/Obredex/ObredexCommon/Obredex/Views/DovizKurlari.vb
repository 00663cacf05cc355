' Stands in for the ERP library's exchange rates (ObredexCommon.Obredex.Views.DovizKurlari): the rates in force today, from the master database's DOVIZKUR table.
Namespace ObredexCommon.Obredex.Views

    Public Class DovizKurlari

        Public Class KurDetay
            Public Property UsdAlis As Decimal
            Public Property UsdSatis As Decimal
            Public Property EuroAlis As Decimal
            Public Property EuroSatis As Decimal
        End Class

        ''' <summary>USD and EURO buying/selling rates of the latest rate day up to today (0 when none).</summary>
        Public ReadOnly Property Detay As KurDetay
            Get
                Dim d As New KurDetay
                Dim bugun = Date.Today
                Kur("USD", bugun, d.UsdAlis, d.UsdSatis)
                Kur("EURO", bugun, d.EuroAlis, d.EuroSatis)
                Return d
            End Get
        End Property

        Private Shared Sub Kur(dovKod As String, tarih As Date, ByRef alis As Decimal, ByRef satis As Decimal)
            Using cn As New SqlConnection(Islemler.Command.Connection.ConnectionString)
                cn.Open()
                Using cmd As New SqlCommand("SELECT TOP 1 DOVALIS,DOVSATIS FROM " & Islemler.MasterName &
                                            "..DOVIZKUR WHERE DOVKOD=@Kod AND DOVTAR<@Gun ORDER BY DOVTAR DESC", cn)
                    cmd.Parameters.AddWithValue("@Kod", dovKod)
                    cmd.Parameters.AddWithValue("@Gun", tarih.Date.AddDays(1))
                    Using dr = cmd.ExecuteReader()
                        If dr.Read() Then
                            alis = System.Convert.ToDecimal(dr("DOVALIS"))
                            satis = System.Convert.ToDecimal(dr("DOVSATIS"))
                        End If
                    End Using
                End Using
            End Using
        End Sub

    End Class

End Namespace
