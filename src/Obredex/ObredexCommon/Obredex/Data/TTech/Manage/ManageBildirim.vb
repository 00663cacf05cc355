' Stands in for the ERP library's notification writer (ObredexCommon.Obredex.Data.TTech.Manage.ManageBildirim): one row in the master database's BILDIRIM table.
Namespace ObredexCommon.Obredex.Data.TTech.Manage

    ''' <summary>
    ''' Writes one notification row per call. It works on the connection and transaction of the
    ''' command given at construction, so the row is committed or rolled back together with the
    ''' caller's work.
    ''' </summary>
    Public Class ManageBildirim

        Private ReadOnly _Cmd As SqlCommand
        Private ReadOnly _MasterName As String
        Private ReadOnly _KulKod As String
        Private ReadOnly _KulAdi As String
        Private ReadOnly _SirketName As String

        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String, kulAdi As String, sirketName As String)
            _Cmd = cmd
            _MasterName = masterName
            ' A null user code, user name or company name becomes an empty string, so the insert
            ' parameters and the message text never carry Nothing.
            _KulKod = If(kulKod, "")
            _KulAdi = If(kulAdi, "")
            _SirketName = If(sirketName, "")
        End Sub

        ''' <summary>Records a notification about a request (tip 3: rejected, 10: cancelled) on cmd's connection and transaction.</summary>
        Public Sub BildirimYaz(anaModul As Enums.CrmAnaModul, altModul As Enums.CrmAltModul, tip As Integer, takipNo As String, refNo As Integer)
            ' Any tip other than 3 or 10 gets the "Güncellendi" wording; for example, tip 10 ends
            ' the text with "Tarafından İptal Edildi.".
            Dim olay = If(tip = 3, "Red Edildi", If(tip = 10, "İptal Edildi", "Güncellendi"))
            ' The connection is opened only when it is found closed, and the Finally block closes
            ' it only in that case, so a caller's open connection stays open.
            Dim acildi = _Cmd.Connection.State <> ConnectionState.Open
            If acildi Then _Cmd.Connection.Open()
            Try
                ' The table name carries the master database prefix, so the row goes to the master
                ' database whatever database the connection points at. BILTAR comes from the
                ' server clock, and BILOKUNDU always starts at 0.
                Using cmd As New SqlCommand("INSERT INTO " & _MasterName & "..BILDIRIM (BILANAMODUL,BILALTMODUL,BILTIP,BILTAKIPNO,BILREFNO,BILSIRKET,BILKULKOD,BILMETIN,BILTAR,BILOKUNDU) " &
                                            "VALUES (@Ana,@Alt,@Tip,@TakipNo,@RefNo,@Sirket,@KulKod,@Metin,GETDATE(),0)", _Cmd.Connection, _Cmd.Transaction)
                    cmd.Parameters.AddWithValue("@Ana", CInt(anaModul))
                    cmd.Parameters.AddWithValue("@Alt", CInt(altModul))
                    cmd.Parameters.AddWithValue("@Tip", tip)
                    cmd.Parameters.AddWithValue("@TakipNo", If(takipNo, ""))
                    cmd.Parameters.AddWithValue("@RefNo", refNo)
                    cmd.Parameters.AddWithValue("@Sirket", _SirketName)
                    cmd.Parameters.AddWithValue("@KulKod", _KulKod)
                    ' A Nothing takipNo is stored as an empty string, and it also concatenates as
                    ' empty, so the text then starts with " Takip Nolu Talep".
                    cmd.Parameters.AddWithValue("@Metin", takipNo & " Takip Nolu Talep " & _KulAdi & " Tarafından " & olay & ".")
                    cmd.ExecuteNonQuery()
                End Using
            Finally
                If acildi Then _Cmd.Connection.Close()
            End Try
        End Sub

    End Class

End Namespace
