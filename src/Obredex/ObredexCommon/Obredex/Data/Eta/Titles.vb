' Stands in for the ERP library's caption titles (ObredexCommon.Obredex.Data.Eta.Titles): the company-named captions of the free text and special-code fields, from the company database's ALANBASLIK table.
Namespace ObredexCommon.Obredex.Data.Eta

    Public Class Titles

        ''' <summary>Which caption group: its value is ALANBASLIK.ALBKONU.</summary>
        Public Enum [Type]
            ''' <summary>Captions of the three free text fields (ACIKLAMA1-3).</summary>
            Okuma = 2
            Munferit = 2
            GridTitles = 2
            Talep = 2
            ''' <summary>Captions of the special-code fields (OZKOD1-5).</summary>
            Getir = 3
            Teklif = 3
            Ozel = 3
            SiparisFisOzelAlan = 3
        End Enum

        Public Class IResult
            Public Property Saha1 As String
            Public Property Saha2 As String
            Public Property Saha3 As String
            Public Property Saha4 As String
            Public Property Saha5 As String
        End Class

        Private ReadOnly _Command As SqlCommand
        Private ReadOnly _Modul As Enums.Moduller

        Public Sub New(command As SqlCommand, modul As Enums.Moduller)
            _Command = command
            _Modul = modul
        End Sub

        ''' <summary>The captions of the module's group; a field with no row keeps its plain name.</summary>
        Public Function Islem(tip As [Type]) As IResult
            Dim adlar As String() = If(tip = [Type].Okuma,
                {"Açıklama 1", "Açıklama 2", "Açıklama 3", "Açıklama 4", "Açıklama 5"},
                {"Özel Kod 1", "Özel Kod 2", "Özel Kod 3", "Özel Kod 4", "Özel Kod 5"})
            Using cn As New SqlConnection(_Command.Connection.ConnectionString)
                cn.Open()
                Using cmd As New SqlCommand("SELECT ALBITEMNO,ALBSTR FROM ALANBASLIK WHERE ALBMODUL=@Modul AND ALBKONU=@Konu ORDER BY ALBITEMNO", cn)
                    cmd.Parameters.AddWithValue("@Modul", CInt(_Modul))
                    cmd.Parameters.AddWithValue("@Konu", CInt(tip))
                    Using dr = cmd.ExecuteReader()
                        While dr.Read()
                            Dim no = System.Convert.ToInt32(dr("ALBITEMNO"))
                            Dim metin = dr("ALBSTR").ToString.Trim
                            If no >= 1 AndAlso no <= 5 AndAlso metin <> "" Then adlar(no - 1) = metin
                        End While
                    End Using
                End Using
            End Using
            Return New IResult With {.Saha1 = adlar(0), .Saha2 = adlar(1), .Saha3 = adlar(2), .Saha4 = adlar(3), .Saha5 = adlar(4)}
        End Function

    End Class

End Namespace
