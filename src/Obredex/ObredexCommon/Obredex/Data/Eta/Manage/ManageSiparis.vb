' Stands in for the ERP library's order writer (ObredexCommon.Obredex.Data.Eta.Manage.ManageSiparis): saves orders (SIPFIS + SIPHAR) numbered from the order-number series.
Imports System.Reflection
Imports ObredexCommon.Obredex.Data.Eta.Models

Namespace ObredexCommon.Obredex.Data.Eta.Manage

    Public Class ManageSiparis

        Private ReadOnly _Cmd As SqlCommand
        Private ReadOnly _MasterName As String
        Private ReadOnly _KulKod As String
        Private ReadOnly _SirketName As String

        ''' <summary>Works on cmd's connection, inside cmd's transaction when it has one (else in its own).</summary>
        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String, sirketName As String)
            _Cmd = cmd
            _MasterName = masterName
            _KulKod = If(kulKod, "")
            _SirketName = sirketName
        End Sub

        ''' <summary>
        ''' Saves each order: SIPFISEVRAKNO from the order-number series, the header row (its identity
        ''' SIPFISREFNO is written back into the model), then its lines with SIPHARREFNO, SIPHAREVRAKNO and
        ''' SIPHARTIPI of the header, the whole quantity still open (SIPHARKALMIKTAR) and none delivered.
        ''' </summary>
        Public Sub CreateSiparis(liste As List(Of ModelSiparisGrup.SIPFIS))
            Dim cn = _Cmd.Connection
            Dim acildi = cn.State <> ConnectionState.Open
            If acildi Then cn.Open()
            Dim tr = _Cmd.Transaction
            Dim kendi = tr Is Nothing
            If kendi Then tr = cn.BeginTransaction()
            Try
                For Each fis In liste
                    If String.IsNullOrWhiteSpace(fis.SIPFISEVRAKNO) Then fis.SIPFISEVRAKNO = EvrakSeri.Sonraki(cn, tr, Enums.EvrakNo.SatinalmaSiparisNo)
                    If fis.SIPFISTAR = Date.MinValue Then fis.SIPFISTAR = Now
                    Using cmd = Komut(cn, tr, "SIPFIS", fis, {"SIPFISREFNO", "SIPHAREKET"}, Nothing)
                        cmd.CommandText &= "; SELECT CAST(SCOPE_IDENTITY() AS int)"
                        fis.SIPFISREFNO = System.Convert.ToInt32(cmd.ExecuteScalar())
                    End Using
                    Dim sira = 0
                    For Each har In fis.SIPHAREKET
                        sira += 1
                        har.SIPHARREFNO = fis.SIPFISREFNO
                        har.SIPHAREVRAKNO = fis.SIPFISEVRAKNO
                        If har.SIPHARSIRANO = 0 Then har.SIPHARSIRANO = sira
                        If har.SIPHARTAR = Date.MinValue Then har.SIPHARTAR = fis.SIPFISTAR
                        Dim ek As New Dictionary(Of String, Object) From {
                            {"SIPHARTIPI", fis.SIPFISTIPI},
                            {"SIPHARTESMIKTAR", 0D},
                            {"SIPHARKALMIKTAR", har.SIPHARMIKTAR}}
                        Using cmd = Komut(cn, tr, "SIPHAR", har, {}, ek)
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                Next
                If kendi Then tr.Commit()
            Catch
                If kendi Then tr.Rollback()
                Throw
            Finally
                If acildi Then cn.Close()
            End Try
        End Sub

        ''' <summary>An INSERT of the model's properties (less the skipped ones, plus the extra columns), each as a parameter.</summary>
        Private Shared Function Komut(cn As SqlConnection, tr As SqlTransaction, tablo As String, model As Object,
                                      atla As String(), ek As Dictionary(Of String, Object)) As SqlCommand
            Dim cmd As New SqlCommand With {.Connection = cn, .Transaction = tr}
            Dim kolonlar As New List(Of String)
            For Each p As PropertyInfo In model.GetType().GetProperties()
                If atla.Contains(p.Name) Then Continue For
                Dim deger = p.GetValue(model)
                If deger Is Nothing Then
                    deger = ""
                ElseIf TypeOf deger Is Date AndAlso CDate(deger) = Date.MinValue Then
                    deger = DBNull.Value
                End If
                kolonlar.Add(p.Name)
                cmd.Parameters.AddWithValue("@" & p.Name, deger)
            Next
            If ek IsNot Nothing Then
                For Each e In ek
                    kolonlar.Add(e.Key)
                    cmd.Parameters.AddWithValue("@" & e.Key, e.Value)
                Next
            End If
            cmd.CommandText = "INSERT INTO " & tablo & " (" & String.Join(",", kolonlar) & ") VALUES (@" & String.Join(",@", kolonlar) & ")"
            Return cmd
        End Function

    End Class

End Namespace
