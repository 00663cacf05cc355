' Stands in for the ERP library's purchase-request writer (ObredexCommon.Obredex.Data.TTech.Manage.ManegeSatinalma): saves requests (SATTALEP) and logs their creation (SATAKT).
Imports ObredexCommon.Obredex.Data.TTech.Models

Namespace ObredexCommon.Obredex.Data.TTech.Manage

    ''' <summary>
    ''' Writes purchase requests to SATTALEP. Each public call goes through Islem, which gives the
    ''' work one connection and one transaction. Inserts and updates share the column list Kolonlar,
    ''' and Parametreler fills it by reflection from TALEP.
    ''' </summary>
    Public Class ManegeSatinalma

        ''' <summary>
        ''' What each saved request reports back: the identity and the two numbers after any were
        ''' drawn from the series.
        ''' </summary>
        Public Class TalepIResult
            Public Property TalId As Integer
            Public Property TalNo As String
            Public Property TakipNo As String
        End Class

        ''' <summary>The SATTALEP columns written from the model (TALID is the identity).</summary>
        Private Shared ReadOnly Kolonlar As String() = {
            "TALNO", "TALTAR", "TALTALEPTAR", "TALTALEPEDEN", "TALBIRIMAMIRI", "TALKODTIP", "TALSTKKOD", "TALSTKCINS",
            "TALSTKBRM", "TALSTKBRM2", "TALMIKTAR", "TALMIKTAR2", "TALFIYAT", "TALDOVTUR", "TALDEPO", "TALCARKOD",
            "TALCARUNVAN", "TALACIKLAMA", "TALMLZMARKA", "TALMLZKALITE", "TALMLZMEKANIK", "TALMLZMATERYAL", "TALMLZOZKUTLE",
            "TALMLZSEKLI", "TALEBT0", "TALEBT1", "TALEBT2", "TALEBT3", "TALTOPBRMAGR", "TALTOPAGR", "TALSIRKET", "TALKAYNAK",
            "TALKAYNAKID", "TALONCARKOD", "TALONCARUNVAN", "TALONCARTIP", "TALACIKLAMA1", "TALACIKLAMA2", "TALACIKLAMA3",
            "TALOZKOD1", "TALSATONTAR", "TALTAKIPNO", "TALDEPARTMAN", "TALESKIID"}

        ''' <summary>
        ''' Supplies the connection and, when the command has one, the transaction. This class never
        ''' disposes or closes a connection it did not open itself.
        ''' </summary>
        Private ReadOnly _Cmd As SqlCommand
        Private ReadOnly _MasterName As String
        Private ReadOnly _KulKod As String
        Private ReadOnly _SatinAlma As Satinalma.ISatinAlma

        ''' <summary>Works on cmd's connection, inside cmd's transaction when it has one (else in its own).</summary>
        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String, satinAlma As Satinalma.ISatinAlma)
            _Cmd = cmd
            _MasterName = masterName
            _KulKod = If(kulKod, "")
            ' With no ISatinAlma given, one is built from the user code and Islemler.KulAdi. Its
            ' KulAdi is the name written into the SATAKT description.
            _SatinAlma = If(satinAlma, New Satinalma.ISatinAlma(kulKod, Islemler.KulAdi))
        End Sub

        ''' <summary>
        ''' Saves the requests in one transaction. TALID 0: a new row, its TALNO from the request-number
        ''' series and TALTAKIPNO from the tracking-number series (unless given), and a type-0 SATAKT row naming
        ''' this user as the creator. TALID &lt;&gt; 0: the row is updated (an empty TALNO/TALTAKIPNO keeps
        ''' the stored one). The ids and numbers are written back into the models and returned.
        ''' </summary>
        Public Function CreateTalep(liste As List(Of ModelSatinalmaGrup.TALEP)) As List(Of TalepIResult)
            ' The whole list runs in a single Islem call. When the transaction is Islem's own, one
            ' failing item rolls back every item before it.
            Return Islem(Function(cn, tr)
                             Dim sonuc As New List(Of TalepIResult)
                             For Each t In liste
                                 If t.TALID = 0 Then
                                     Ekle(cn, tr, t, _SatinAlma.KulAdi & " Tarafından Talep Oluşturuldu.")
                                 Else
                                     Guncelle(cn, tr, t)
                                 End If
                                 ' This is read after Ekle or Guncelle has written TALID, TALNO
                                 ' and TALTAKIPNO into the model, so the results follow the input
                                 ' order with final values.
                                 sonuc.Add(New TalepIResult With {.TalId = t.TALID, .TalNo = t.TALNO, .TakipNo = t.TALTAKIPNO})
                             Next
                             Return sonuc
                         End Function)
        End Function

        ''' <summary>
        ''' A new request for the rest of a request: a copy of it with the quantity |miktar| (the second
        ''' quantity in proportion), a new number, and TALESKIID pointing at the original.
        ''' </summary>
        Public Function CopyTalep(talId As Integer, miktar As Decimal) As TalepIResult
            ' The read and the insert share one transaction, so the copy is built from the row as
            ' this transaction sees it.
            Return Islem(Function(cn, tr)
                             Dim dt As New DataTable
                             Using cmd As New SqlCommand("SELECT * FROM SATTALEP WHERE TALID=@TALID", cn, tr)
                                 cmd.Parameters.AddWithValue("@TALID", talId)
                                 Using da As New SqlDataAdapter(cmd)
                                     da.Fill(dt)
                                 End Using
                             End Using
                             ' Throwing inside the work makes Islem roll back its own transaction.
                             If dt.Rows.Count = 0 Then Throw New InvalidOperationException("Talep Bulunamadı ... (" & talId & ")")
                             Dim r = dt.Rows(0)
                             Dim t = ModelOku(r)
                             Dim eskiNo = t.TALNO
                             ' A negative quantity is taken as positive; for example, -4 becomes
                             ' 4.
                             Dim yeniMiktar = Math.Abs(miktar)
                             ' The second quantity keeps its ratio to the first. For example, with
                             ' TALMIKTAR 10, TALMIKTAR2 25 and miktar 4, the result is 25 * 4 / 10
                             ' = 10. A zero first quantity gives 0 instead of dividing by zero.
                             t.TALMIKTAR2 = If(t.TALMIKTAR = 0, 0D, Math.Round(t.TALMIKTAR2 * yeniMiktar / t.TALMIKTAR, 6))
                             t.TALMIKTAR = yeniMiktar
                             ' Clearing the id and both numbers makes Ekle insert a new row and
                             ' draw fresh numbers from both series.
                             t.TALID = 0
                             t.TALNO = ""
                             t.TALTAKIPNO = ""
                             t.TALESKIID = talId
                             t.TALTAR = Now
                             Ekle(cn, tr, t, _SatinAlma.KulAdi & " Tarafından " & eskiNo & " Nolu Talebin Kalan Miktarı İçin Oluşturuldu.")
                             Return New TalepIResult With {.TalId = t.TALID, .TalNo = t.TALNO, .TakipNo = t.TALTAKIPNO}
                         End Function)
        End Function

        ''' <summary>Runs the work on cmd's connection (opened if closed) in cmd's transaction, or in one of its own.</summary>
        Private Function Islem(Of T)(is_ As Func(Of SqlConnection, SqlTransaction, T)) As T
            ' Opens the connection only when it is closed and uses the command's transaction if
            ' there is one. Commit, rollback and close happen only for what this method itself
            ' started, so a caller's transaction is left for the caller to finish.
            Dim cn = _Cmd.Connection
            Dim acildi = cn.State <> ConnectionState.Open
            If acildi Then cn.Open()
            Dim tr = _Cmd.Transaction
            Dim kendi = tr Is Nothing
            If kendi Then tr = cn.BeginTransaction()
            Try
                Dim sonuc = is_(cn, tr)
                If kendi Then tr.Commit()
                Return sonuc
            Catch
                If kendi Then tr.Rollback()
                Throw
            Finally
                If acildi Then cn.Close()
            End Try
        End Function

        ''' <summary>
        ''' Inserts the request and its SATAKT creation row. The series numbers are drawn in the
        ''' same transaction, so a rollback also undoes the series increments.
        ''' </summary>
        Private Sub Ekle(cn As SqlConnection, tr As SqlTransaction, t As ModelSatinalmaGrup.TALEP, aciklama As String)
            ' A number already given is kept. Only an empty or blank one is taken from the series.
            If String.IsNullOrWhiteSpace(t.TALNO) Then t.TALNO = EvrakSeri.Sonraki(cn, tr, Enums.EvrakNo.SatinalmaTalepNo)
            If String.IsNullOrWhiteSpace(t.TALTAKIPNO) Then t.TALTAKIPNO = EvrakSeri.Sonraki(cn, tr, Enums.EvrakNo.SatinalmaTakipNo)
            ' Date.MinValue is the value of an unset Date, so a model that never set TALTAR is
            ' stamped with the current time.
            If t.TALTAR = Date.MinValue Then t.TALTAR = Now
            ' Builds "INSERT INTO SATTALEP (TALNO,TALTAR,...) VALUES (@TALNO,@TALTAR,...)". TALID
            ' is not in Kolonlar, and SCOPE_IDENTITY returns the identity this insert created.
            Using cmd As New SqlCommand("INSERT INTO SATTALEP (" & String.Join(",", Kolonlar) & ") VALUES (@" &
                                        String.Join(",@", Kolonlar) & "); SELECT CAST(SCOPE_IDENTITY() AS int)", cn, tr)
                Parametreler(cmd, t)
                t.TALID = System.Convert.ToInt32(cmd.ExecuteScalar())
            End Using
            ' Logs the creation against the new TALID, with an empty SATAKTNEDEN and SATAKTDURUM
            ' 0. The server clock sets the date.
            Using cmd As New SqlCommand("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTTAR,SATAKTKULKOD,SATAKTACIKLAMA,SATAKTNEDEN,SATAKTDURUM) " &
                                        "VALUES (@REFNO,@TIPI,GETDATE(),@KULKOD,@ACIKLAMA,'',0)", cn, tr)
                cmd.Parameters.AddWithValue("@REFNO", t.TALID)
                cmd.Parameters.AddWithValue("@TIPI", CInt(Enums.SatinAlmaTalepleri.Talep_Olusturuldu))
                cmd.Parameters.AddWithValue("@KULKOD", _KulKod)
                cmd.Parameters.AddWithValue("@ACIKLAMA", aciklama)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' Reads the stored numbers first so that blank ones in the model are filled from the row.
        ''' It throws when the TALID has no row.
        ''' </summary>
        Private Sub Guncelle(cn As SqlConnection, tr As SqlTransaction, t As ModelSatinalmaGrup.TALEP)
            Using cmd As New SqlCommand("SELECT TALNO,TALTAKIPNO FROM SATTALEP WHERE TALID=@TALID", cn, tr)
                cmd.Parameters.AddWithValue("@TALID", t.TALID)
                Using dr = cmd.ExecuteReader()
                    If Not dr.Read() Then Throw New InvalidOperationException("Talep Bulunamadı ... (" & t.TALID & ")")
                    If String.IsNullOrWhiteSpace(t.TALNO) Then t.TALNO = dr("TALNO").ToString.Trim
                    If String.IsNullOrWhiteSpace(t.TALTAKIPNO) Then t.TALTAKIPNO = dr("TALTAKIPNO").ToString.Trim
                End Using
            End Using
            If t.TALTAR = Date.MinValue Then t.TALTAR = Now
            ' Builds "SET TALNO=@TALNO,TALTAR=@TALTAR,...", which rewrites every column in
            ' Kolonlar from the model.
            Using cmd As New SqlCommand("UPDATE SATTALEP SET " & String.Join(",", Kolonlar.Select(Function(k) k & "=@" & k)) &
                                        " WHERE TALID=@TALID", cn, tr)
                Parametreler(cmd, t)
                cmd.Parameters.AddWithValue("@TALID", t.TALID)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' Every name in Kolonlar must match a TALEP property exactly, because the value is found
        ''' with GetProperty. Nothing becomes an empty string, and an unset date becomes NULL, so,
        ''' for example, a TALSATONTAR that was never set is stored as NULL.
        ''' </summary>
        Private Shared Sub Parametreler(cmd As SqlCommand, t As ModelSatinalmaGrup.TALEP)
            Dim tip = GetType(ModelSatinalmaGrup.TALEP)
            For Each k In Kolonlar
                Dim deger = tip.GetProperty(k).GetValue(t)
                If deger Is Nothing Then
                    deger = ""
                ElseIf TypeOf deger Is Date AndAlso CDate(deger) = Date.MinValue Then
                    deger = DBNull.Value
                End If
                cmd.Parameters.AddWithValue("@" & k, deger)
            Next
        End Sub

        ''' <summary>A model from a SATTALEP row; columns the row lacks keep their defaults.</summary>
        Private Shared Function ModelOku(r As DataRow) As ModelSatinalmaGrup.TALEP
            ' Uses reflection over TALEP's properties. Strings are trimmed, other values are
            ' converted with ChangeType to the property type, and DBNull values are skipped so the
            ' model's defaults stay.
            Dim t As New ModelSatinalmaGrup.TALEP
            For Each p In GetType(ModelSatinalmaGrup.TALEP).GetProperties()
                If Not r.Table.Columns.Contains(p.Name) OrElse IsDBNull(r(p.Name)) Then Continue For
                Dim v = r(p.Name)
                p.SetValue(t, If(p.PropertyType Is GetType(String), v.ToString.Trim, System.Convert.ChangeType(v, p.PropertyType)))
            Next
            Return t
        End Function

    End Class

End Namespace
