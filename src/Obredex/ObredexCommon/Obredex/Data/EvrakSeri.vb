' Stands in for the ERP library's document-number series: the next number of a series from the company database's EVRAKNO table.
Namespace ObredexCommon.Obredex.Data

    Friend NotInheritable Class EvrakSeri

        ''' <summary>
        ''' Takes the series' next number (EVRNO) and moves the series on by one, on the given command's
        ''' connection and transaction. The number is EVRONTAKI followed by EVRNO padded with zeros to
        ''' EVRHANEBOY digits, e.g. TLP000012.
        ''' </summary>
        Friend Shared Function Sonraki(cn As SqlConnection, tr As SqlTransaction, seri As Enums.EvrakNo) As String
            Using cmd As New SqlCommand("UPDATE EVRAKNO SET EVRNO=EVRNO+1 WHERE EVRNOMODUL=@Modul AND EVRSIRANO=1", cn, tr)
                cmd.Parameters.AddWithValue("@Modul", CInt(seri))
                If cmd.ExecuteNonQuery() = 0 Then Throw New InvalidOperationException("Evrak No Bulunamadı ... (" & seri.ToString & ")")
                cmd.CommandText = "SELECT EVRONTAKI,EVRNO-1 AS NO,EVRHANEBOY FROM EVRAKNO WHERE EVRNOMODUL=@Modul AND EVRSIRANO=1"
                Using dr = cmd.ExecuteReader()
                    dr.Read()
                    Dim onTaki = If(IsDBNull(dr("EVRONTAKI")), "", dr("EVRONTAKI").ToString.Trim)
                    Dim no = System.Convert.ToInt64(dr("NO"))
                    Dim hane = If(IsDBNull(dr("EVRHANEBOY")), 0, System.Convert.ToInt32(dr("EVRHANEBOY")))
                    Return onTaki & no.ToString.PadLeft(hane, "0"c)
                End Using
            End Using
        End Function

    End Class

End Namespace
