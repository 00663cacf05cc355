' Stands in for the ERP library's query helper (ObredexCommon.Obredex.Data.DataFill).
Namespace ObredexCommon.Obredex.Data

    Public Class DataFill

        ''' <summary>Runs the command (opening its connection when closed, and closing it again) and returns the rows.</summary>
        Public Shared Function Datatable(cmd As SqlCommand) As DataTable
            Dim dt As New DataTable
            Dim acildi = cmd.Connection.State <> ConnectionState.Open
            If acildi Then cmd.Connection.Open()
            Try
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
            Finally
                If acildi Then cmd.Connection.Close()
            End Try
            Return dt
        End Function

    End Class

End Namespace
