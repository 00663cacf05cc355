' Stands in for the ERP library's user look-up (ObredexCommon.Obredex.Data.TTech.Repository.KullaniciBilgileriniDoldur): a user's row from the master database's KULLANICI table.
Imports ObredexCommon.Obredex.Data.Eta.Models.ModelYardimciAraclarGrup

Namespace ObredexCommon.Obredex.Data.TTech.Repository

    ''' <summary>
    ''' Reads user rows from the KULLANICI table of the database named by Islemler.MasterName.
    ''' </summary>
    Public Module KullaniciIslemleri

        ''' <summary>The user with the code (a list of one, or empty when there is none).</summary>
        Public Function KullaniciBilgileriniDoldur(kulKod As String, cmd As SqlCommand) As List(Of KullaniciModel)
            Dim liste As New List(Of KullaniciModel)
            ' Opens a separate connection from the command's connection string, so the read runs
            ' outside the command's transaction and does not depend on that connection being open.
            Using cn As New SqlConnection(cmd.Connection.ConnectionString)
                cn.Open()
                Using k As New SqlCommand("SELECT KULKOD,KULADI,KULYETKIKOD,KULDEPARTMAN,KULEPOSTA,KULSEVNO,KULAKTIF FROM " &
                                          Islemler.MasterName & "..KULLANICI WHERE KULKOD=@KulKod", cn)
                    ' A Nothing code is searched as an empty string.
                    k.Parameters.AddWithValue("@KulKod", If(kulKod, ""))
                    Using dr = k.ExecuteReader()
                        While dr.Read()
                            ' Text columns are trimmed, and a NULL gives an empty string. A NULL
                            ' KULAKTIF gives False, even though the model's default is True.
                            liste.Add(New KullaniciModel With {
                                .KULKOD = dr("KULKOD").ToString.Trim,
                                .KULADI = dr("KULADI").ToString.Trim,
                                .KULYETKIKOD = dr("KULYETKIKOD").ToString.Trim,
                                .KULDEPARTMAN = dr("KULDEPARTMAN").ToString.Trim,
                                .KULEPOSTA = dr("KULEPOSTA").ToString.Trim,
                                .KULSEVNO = dr("KULSEVNO").ToString.Trim,
                                .KULAKTIF = Not IsDBNull(dr("KULAKTIF")) AndAlso System.Convert.ToBoolean(dr("KULAKTIF"))})
                        End While
                    End Using
                End Using
            End Using
            ' The list holds one item per matching row, and it is empty when no row matches.
            Return liste
        End Function

    End Module

End Namespace
