' Stands in for the data access the ERP library's forms share: each query on a fresh connection of the session's connection string, every value a parameter.
Namespace ObredexForms

    Friend Module Veri

        Function Baglanti() As SqlConnection
            Return New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
        End Function

        ''' <summary>A table of the shared (master) database, as MasterName..TABLO.</summary>
        Function Master(tablo As String) As String
            Return ObredexCommon.Islemler.MasterName & ".." & tablo
        End Function

        ''' <summary>Runs sql with the parameters given as name, value, name, value, ... and returns the rows.</summary>
        Function Tablo(sql As String, ParamArray p As Object()) As DataTable
            Using cn = Baglanti(), cmd = Komut(cn, sql, p), da As New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                da.Fill(dt)
                Return dt
            End Using
        End Function

        Function Calistir(sql As String, ParamArray p As Object()) As Integer
            Using cn = Baglanti(), cmd = Komut(cn, sql, p)
                cn.Open()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Function Deger(sql As String, ParamArray p As Object()) As Object
            Using cn = Baglanti(), cmd = Komut(cn, sql, p)
                cn.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Private Function Komut(cn As SqlConnection, sql As String, p As Object()) As SqlCommand
            Dim cmd As New SqlCommand(sql, cn)
            For i = 0 To p.Length - 2 Step 2
                cmd.Parameters.AddWithValue(CStr(p(i)), If(p(i + 1), DBNull.Value))
            Next
            Return cmd
        End Function

        ''' <summary>The search text as a LIKE pattern that matches it anywhere.</summary>
        Function Desen(ara As String) As String
            Return "%" & If(ara, "").Trim() & "%"
        End Function

    End Module

End Namespace
