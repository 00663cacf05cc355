' Stands in for the ERP library's parameter list (ObredexCommon.Obredex.Params.ParamList): company settings read from the company database's PARAMETRE table.
Namespace ObredexCommon.Obredex.Params

    Public Class ParamList

        Public Class Satinalma
            ''' <summary>1: requests use the stock's min/max quantities and lead time (STKREZERV).</summary>
            Public Shared ReadOnly Property GTalepStokKontrolKullan As Integer
                Get
                    Return Oku("Satinalma", "GTalepStokKontrolKullan")
                End Get
            End Property

            ''' <summary>1: approving a request needs at least one document.</summary>
            Public Shared ReadOnly Property GTalepOnayDokumanZorunlu As Integer
                Get
                    Return Oku("Satinalma", "GTalepOnayDokumanZorunlu")
                End Get
            End Property
        End Class

        ''' <summary>The parameter's value as a number; 0 when it is missing or not a number.</summary>
        Private Shared Function Oku(modul As String, kod As String) As Integer
            If Islemler.Command Is Nothing OrElse Islemler.Command.Connection Is Nothing Then Return 0
            Using cn As New SqlConnection(Islemler.Command.Connection.ConnectionString)
                cn.Open()
                Using cmd As New SqlCommand("SELECT PARDEGER FROM " & Islemler.SirketName & "..PARAMETRE WHERE PARMODUL=@Modul AND PARKOD=@Kod", cn)
                    cmd.Parameters.AddWithValue("@Modul", modul)
                    cmd.Parameters.AddWithValue("@Kod", kod)
                    Dim deger = cmd.ExecuteScalar()
                    Dim sayi As Integer
                    If deger Is Nothing OrElse IsDBNull(deger) OrElse Not Integer.TryParse(deger.ToString.Trim, sayi) Then Return 0
                    Return sayi
                End Using
            End Using
        End Function

    End Class

End Namespace
