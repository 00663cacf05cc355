' The bulk quote's save (btnKaydet F2, btnKaydetYeni Shift+F2), which the first commit lacks: it writes what Eski reads back.
Imports System.Data.SqlClient
Imports ObredexCommon

Partial Public Class FrmSatTeklifTop

    ''' <summary>
    ''' The Boolean result of Kaydet is not needed here. Messages and errors are shown inside
    ''' Kaydet, and the screen stays as it was after a failed or cancelled save.
    ''' </summary>
    Private Sub btnKaydet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Kaydet()
    End Sub

    Private Sub btnKaydetYeni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydetYeni.ItemClick
        ' If the save is refused, cancelled or failed, the method stops here, so the grids the
        ' user filled are not cleared.
        If Not Kaydet() Then Exit Sub
        ' A new bulk quote starts without lines: they come from the request list.
        DtKalem.Clear()
        GridControl2.DataSource = DtKalem
        Yeni()
    End Sub

    ''' <summary>
    ''' Saves the bulk quote in one transaction: the header (SATTEKFISGRP), its lines (SATTEKHARGRP), its
    ''' suppliers (SATTEKFISTED) and, for each supplier that has none yet, its own quote (SATTEKFIS with one
    ''' SATTEKHAR per line) whose id goes to TEDGRPTEKID. Then reloads the quote by its reference number.
    ''' </summary>
    Public Function Kaydet() As Boolean
        Try
            ' CloseEditor commits any cell still being edited in both grids, so the rows read
            ' below hold the values the user last typed.
            GridView1.CloseEditor()
            BandedGridView1.CloseEditor()
            ' An empty reference number means a new quote (0). Non-numeric text makes CInt throw;
            ' the outer Catch shows the error and the method returns False.
            Dim RefNo As Integer = If(txtRefNo.Text.Trim = "", 0, CInt(txtRefNo.Text.Trim))
            ' Adding a quote and changing one are checked as separate permissions, chosen by
            ' whether RefNo is still 0.
            If Not Yetki.Satinalma(If(RefNo = 0, ObredexCommon.Obredex.Yetki.Satinalma.TeklifEklesinMi, ObredexCommon.Obredex.Yetki.Satinalma.TeklifDegistirsinMi), True) Then Return False

            ' Only grid rows with a request id become lines. Metin returns "" for a missing column
            ' or a DBNull, so blank trailing rows are skipped as well.
            Dim Satirlar As New List(Of DataRow)
            For i = 0 To BandedGridView1.DataRowCount - 1
                Dim r = BandedGridView1.GetDataRow(i)
                If r IsNot Nothing AndAlso Metin(r, "TALID") <> "" Then Satirlar.Add(r)
            Next
            ' Supplier rows count only when they have a code; a row holding just a group name or a
            ' title is left out of the save.
            Dim Tedarikciler As New List(Of DataRow)
            For i = 0 To GridView1.DataRowCount - 1
                Dim r = GridView1.GetDataRow(i)
                If r IsNot Nothing AndAlso Metin(r, "TEDGRPKOD") <> "" Then Tedarikciler.Add(r)
            Next
            If Satirlar.Count = 0 Then
                Msg.Mesaj("Teklif Oluşturulacak Talep Bulunamadı ...", True)
                Return False
            End If
            If Tedarikciler.Count = 0 Then
                Msg.Mesaj("Lütfen Tedarikçi Seçimi Yapınız ...", True)
                Return False
            End If
            ' The save confirmation is asked only after both lists are known to be non-empty, so
            ' the user is never asked to save nothing.
            If Msg.Sor(Msg.AskSave, False) <> DialogResult.OK Then Return False

            ' With no date entered, the current date and time are stored.
            Dim Tarih As Date = If(txtTarih.EditValue Is Nothing, Now, CDate(txtTarih.EditValue))
            Dim GrupKod As String = txtTedGrup.Text.Trim
            ' When the group box is empty, the first supplier's group name becomes the header's
            ' group code.
            If GrupKod = "" Then GrupKod = Metin(Tedarikciler(0), "TEDGRPADI")

            ' Every write below uses this one connection and transaction. Any exception rolls back
            ' the header, the lines, the suppliers, the supplier quotes and the document number
            ' increment together.
            Using cn As New SqlConnection(Baglan.ConnectionString)
                cn.Open()
                Dim tr = cn.BeginTransaction()
                Try
                    Dim k As New SqlCommand("", cn, tr)
                    ' A number is taken only when the box is empty. It is written into the text
                    ' box at once, and stays there even if the transaction later rolls back.
                    If txtEvrakNo.Text.Trim = "" Then txtEvrakNo.Text = EvrakNoAl(k)
                    Dim EvrakNo As String = txtEvrakNo.Text.Trim

                    ' @ID carries RefNo and is used only by the UPDATE branch; the INSERT ignores
                    ' it.
                    Komut(k, "@TAR", Tarih, "@EVRAKNO", EvrakNo, "@NOT", txtNot.Text.Trim, "@OZKOD1", txtOzkod1.Text.Trim,
                          "@OZKOD2", txtOzkod2.Text.Trim, "@OZKOD3", txtOzkod3.Text.Trim, "@GRPKOD", GrupKod, "@ID", RefNo)
                    If RefNo = 0 Then
                        k.CommandText = "INSERT INTO SATTEKFISGRP (SATTEKFISTAR,SATTEKFISEVRAKNO,SATTEKFISNOT,SATTEKFISOZKOD1,SATTEKFISOZKOD2,SATTEKFISOZKOD3,SATTEKFISGRPKOD) " &
                                        "VALUES (@TAR,@EVRAKNO,@NOT,@OZKOD1,@OZKOD2,@OZKOD3,@GRPKOD) SELECT SCOPE_IDENTITY()"
                        ' SCOPE_IDENTITY returns the new header id. From here RefNo is that id,
                        ' used for the lines, the suppliers, the activity records and the reload.
                        RefNo = CInt(k.ExecuteScalar())
                    Else
                        k.CommandText = "UPDATE SATTEKFISGRP SET SATTEKFISTAR=@TAR,SATTEKFISEVRAKNO=@EVRAKNO,SATTEKFISNOT=@NOT,SATTEKFISOZKOD1=@OZKOD1," &
                                        "SATTEKFISOZKOD2=@OZKOD2,SATTEKFISOZKOD3=@OZKOD3,SATTEKFISGRPKOD=@GRPKOD WHERE SATTEKFISID=@ID"
                        k.ExecuteNonQuery()
                        ' Parameters are reset to @ID alone. The group lines and supplier rows are
                        ' then deleted and rewritten from the grids, while the suppliers' own
                        ' SATTEKFIS quotes are kept and reached again through TEDGRPTEKID.
                        Komut(k, "@ID", RefNo)
                        k.CommandText = "DELETE FROM SATTEKHARGRP WHERE SATHARGRPFISID=@ID"
                        k.ExecuteNonQuery()
                        k.CommandText = "DELETE FROM SATTEKFISTED WHERE TEDGRPFISID=@ID"
                        k.ExecuteNonQuery()
                    End If

                    For Each r In Satirlar
                        ' Passing Nothing keeps each line's own terms with no supplier fallback.
                        ' @FISID is added after the call because SatirParametre clears all
                        ' parameters.
                        SatirParametre(k, r, Nothing)
                        k.Parameters.AddWithValue("@FISID", RefNo)
                        k.CommandText = "INSERT INTO SATTEKHARGRP (SATHARGRPFISID,SATHARGRPTALID,SATTEKHARTERMINTAR,SATTEKHARFIYAT,SATTEKHARTUTAR,SATTEKHARKDVTUTARI," &
                                        "SATTEKHARKDVMATRAHI,SATTEKHARINDTOP,SATTEKHARGENTOP,SATTEKHARISKYUZ1,SATTEKHARISKYUZ2,SATTEKHARISKYUZ3,SATTEKHARACIKLAMA," &
                                        "SATTEKHARACIKLAMA1,SATTEKHARACIKLAMA2,SATTEKHARACIKLAMA3,SATTEKHAROZKOD,SATTEKHARODEMESEKLI,SATTEKHARTESSEKLI,SATTEKHARVADETAR," &
                                        "SATTEKHARVADEGUN,SATTEKHARDOVKOD,SATTEKHARDOVKUR) VALUES (@FISID,@TALID,@TERMINTAR,@FIYAT,@TUTAR,@KDVTUTARI,@KDVMATRAHI,@INDTOP," &
                                        "@GENTOP,@ISKYUZ1,@ISKYUZ2,@ISKYUZ3,@ACIKLAMA,@ACIKLAMA1,@ACIKLAMA2,@ACIKLAMA3,@OZKOD,@ODEMESEKLI,@TESSEKLI,@VADETAR,@VADEGUN," &
                                        "@DOVKOD,@DOVKUR)"
                        k.ExecuteNonQuery()
                    Next

                    For Each t In Tedarikciler
                        ' A TEDGRPTEKID of 0, empty or non-numeric means the supplier has no quote
                        ' yet and one is created below; any other value updates that quote.
                        Dim TekId As Integer = CInt(Sayi(t, "TEDGRPTEKID"))
                        Dim VadeGun As Integer = CInt(Sayi(t, "TEDGRPVADEGUN"))
                        ' An empty type is stored as Cari. A VadeGun of 30 gives the quote date
                        ' plus 30 days as the due date; 0 or less stores the fixed 1900
                        ' placeholder.
                        Komut(k, "@TAR", Tarih, "@EVRAKNO", EvrakNo, "@KODTIP", If(Metin(t, "TEDGRPTIP") = "", "Cari", Metin(t, "TEDGRPTIP")),
                              "@CARKOD", Metin(t, "TEDGRPKOD"), "@CARUNVAN", Metin(t, "TEDGRPUNVAN"), "@CARYETKILI", Metin(t, "TEDGRPYETKILI"),
                              "@EPOSTA", Metin(t, "TEDGRPEMAIL"), "@VADEGUN", VadeGun,
                              "@VADETAR", If(VadeGun > 0, Tarih.Date.AddDays(VadeGun), New Date(1900, 1, 1)),
                              "@ODEMESEKLI", Metin(t, "TEDGRPODEMESEKLI"), "@TESLIMAT", CInt(Sayi(t, "TEDGRPTESSEKLI")), "@KULKOD", If(Islemler.KulKod, ""),
                              "@NOT", txtNot.Text.Trim, "@OZKOD1", txtOzkod1.Text.Trim, "@OZKOD2", txtOzkod2.Text.Trim, "@OZKOD3", txtOzkod3.Text.Trim,
                              "@GRPID", RefNo, "@ID", TekId)
                        If TekId = 0 Then
                            ' A new supplier quote gets GETDATE() and the same user for both its
                            ' first and its last change.
                            k.CommandText = "INSERT INTO SATTEKFIS (SATTEKFISTAR,SATTEKFISEVRAKNO,SATTEKFISKODTIP,SATTEKFISCARKOD,SATTEKFISCARUNVAN,SATTEKFISCARYETKILI," &
                                            "SATTEKFISEPOSTA,SATTEKFISVADEGUN,SATTEKFISVADETAR,SATTEKFISODEMESEKLI,SATTEKFISTESLIMAT,SATTEKFISILKTAR,SATTEKFISILKKULKOD," &
                                            "SATTEKFISSONTAR,SATTEKFISSONKULKOD,SATTEKFISNOT,SATTEKFISOZKOD1,SATTEKFISOZKOD2,SATTEKFISOZKOD3,SATTEKFISGRPID) " &
                                            "VALUES (@TAR,@EVRAKNO,@KODTIP,@CARKOD,@CARUNVAN,@CARYETKILI,@EPOSTA,@VADEGUN,@VADETAR,@ODEMESEKLI,@TESLIMAT,GETDATE(),@KULKOD," &
                                            "GETDATE(),@KULKOD,@NOT,@OZKOD1,@OZKOD2,@OZKOD3,@GRPID) SELECT SCOPE_IDENTITY()"
                            TekId = CInt(k.ExecuteScalar())
                            ' The new quote gets one SATTEKHAR per line. Passing the supplier row
                            ' fills any payment, delivery, term-day or deadline the line leaves
                            ' empty.
                            For Each r In Satirlar
                                SatirParametre(k, r, t)
                                k.Parameters.AddWithValue("@FISID", TekId)
                                k.CommandText = "INSERT INTO SATTEKHAR (SATTEKHARFISID,SATTEKHARTALID,SATTEKHARTERMINTAR,SATTEKHARFIYAT,SATTEKHARTUTAR,SATTEKHARKDVYUZ," &
                                                "SATTEKHARKDVTUTARI,SATTEKHARKDVMATRAHI,SATTEKHARINDTOP,SATTEKHARGENTOP,SATTEKHARISKYUZ1,SATTEKHARISKYUZ2,SATTEKHARISKYUZ3," &
                                                "SATTEKHARACIKLAMA,SATTEKHARACIKLAMA1,SATTEKHARACIKLAMA2,SATTEKHARACIKLAMA3,SATTEKHAROZKOD,SATTEKHARODEMESEKLI,SATTEKHARTESSEKLI," &
                                                "SATTEKHARVADETAR,SATTEKHARVADEGUN,SATTEKHARDOVKOD,SATTEKHARDOVKUR,SATTEKHARTEDBIRIM,SATTEKHARTEDMIKTAR) VALUES (@FISID,@TALID," &
                                                "@TERMINTAR,@FIYAT,@TUTAR,@KDVYUZ,@KDVTUTARI,@KDVMATRAHI,@INDTOP,@GENTOP,@ISKYUZ1,@ISKYUZ2,@ISKYUZ3,@ACIKLAMA,@ACIKLAMA1," &
                                                "@ACIKLAMA2,@ACIKLAMA3,@OZKOD,@ODEMESEKLI,@TESSEKLI,@VADETAR,@VADEGUN,@DOVKOD,@DOVKUR,@TEDBIRIM,@TEDMIKTAR)"
                                k.ExecuteNonQuery()
                            Next
                        Else
                            ' For an existing supplier quote only its header is updated. Its
                            ' SATTEKHAR lines are not touched, so line edits made here do not
                            ' reach quotes created by an earlier save.
                            k.CommandText = "UPDATE SATTEKFIS SET SATTEKFISTAR=@TAR,SATTEKFISEVRAKNO=@EVRAKNO,SATTEKFISKODTIP=@KODTIP,SATTEKFISCARKOD=@CARKOD," &
                                            "SATTEKFISCARUNVAN=@CARUNVAN,SATTEKFISCARYETKILI=@CARYETKILI,SATTEKFISEPOSTA=@EPOSTA,SATTEKFISVADEGUN=@VADEGUN," &
                                            "SATTEKFISVADETAR=@VADETAR,SATTEKFISODEMESEKLI=@ODEMESEKLI,SATTEKFISTESLIMAT=@TESLIMAT,SATTEKFISSONTAR=GETDATE()," &
                                            "SATTEKFISSONKULKOD=@KULKOD,SATTEKFISNOT=@NOT,SATTEKFISOZKOD1=@OZKOD1,SATTEKFISOZKOD2=@OZKOD2,SATTEKFISOZKOD3=@OZKOD3 " &
                                            "WHERE SATTEKFISID=@ID"
                            k.ExecuteNonQuery()
                        End If
                        ' The supplier row is inserted again with TekId, new or existing, so the
                        ' link to its quote survives the delete done earlier in this save.
                        Komut(k, "@FISID", RefNo, "@TEKID", TekId, "@ADI", Metin(t, "TEDGRPADI"), "@TIP", If(Metin(t, "TEDGRPTIP") = "", "Cari", Metin(t, "TEDGRPTIP")),
                              "@KOD", Metin(t, "TEDGRPKOD"), "@UNVAN", Metin(t, "TEDGRPUNVAN"), "@YETKILI", Metin(t, "TEDGRPYETKILI"),
                              "@EMAIL", Metin(t, "TEDGRPEMAIL"), "@TEL", Metin(t, "TEDGRPTEL"), "@ACIKLAMA", Metin(t, "TEDGRPACIKLAMA"),
                              "@VADEGUN", VadeGun, "@ODEMESEKLI", Metin(t, "TEDGRPODEMESEKLI"), "@TESSEKLI", CInt(Sayi(t, "TEDGRPTESSEKLI")))
                        k.CommandText = "INSERT INTO SATTEKFISTED (TEDGRPFISID,TEDGRPTEKID,TEDGRPADI,TEDGRPTIP,TEDGRPKOD,TEDGRPUNVAN,TEDGRPYETKILI,TEDGRPEMAIL," &
                                        "TEDGRPTEL,TEDGRPACIKLAMA,TEDGRPVADEGUN,TEDGRPODEMESEKLI,TEDGRPTESSEKLI) VALUES (@FISID,@TEKID,@ADI,@TIP,@KOD,@UNVAN,@YETKILI," &
                                        "@EMAIL,@TEL,@ACIKLAMA,@VADEGUN,@ODEMESEKLI,@TESSEKLI)"
                        k.ExecuteNonQuery()
                    Next

                    ' As a single quote's save does: each request not yet ordered moves to "quote made".
                    If txtRefNo.Text.Trim = "" Then
                        Dim SatInalma As New ObredexCommon.Obredex.Satinalma.ISatinAlma
                        For Each r In Satirlar
                            Komut(k, "@TALID", CInt(Sayi(r, "TALID")))
                            ' The activity record is written only for requests that have no
                            ' SATTAKIP row yet, counted per request id, so a request already
                            ' tracked is not marked again.
                            k.CommandText = "SELECT COUNT(*) FROM SATTAKIP WHERE TALID=@TALID"
                            If CInt(k.ExecuteScalar()) = 0 Then
                                ' GetAktiviteKayit returns SQL text, which runs on the same
                                ' command and therefore inside this transaction.
                                k.CommandText = SatInalma.GetAktiviteKayit(0, RefNo, CInt(Sayi(r, "TALID")), "", Islemler.KulAdi & " Tarafından Teklif Oluşturuldu ...", "",
                                                                           ObredexCommon.Obredex.Enums.SatinAlmaTalepleri.Teklif_Olusturuldu)
                                k.ExecuteNonQuery()
                            End If
                        Next
                    End If
                    ' Commit is reached only when every statement above has succeeded.
                    tr.Commit()
                Catch
                    ' After the rollback the exception is rethrown, so the outer Catch reports it
                    ' and Eski is never called for a save that did not happen.
                    tr.Rollback()
                    Throw
                End Try
            End Using

            Eski(RefNo)
            Msg.Mesaj(Msg.Saved, False)
            Return True
        Catch ex As Exception
            Msg.Hata(ex)
            Return False
        End Try
    End Function

    ''' <summary>The next number of the supplier quote series (EVRAKNO module 43), taken inside the save's transaction.</summary>
    Private Function EvrakNoAl(k As SqlCommand) As String
        ' The counter is increased first and the old value is read back as EVRNO-1. With EVRNO 42,
        ' a prefix of A and a length of 6, the counter becomes 43 and the method returns A000042.
        Komut(k, "@MODUL", CInt(ObredexCommon.Obredex.Enums.EvrakNo.TedTeklifNo))
        k.CommandText = "UPDATE EVRAKNO SET EVRNO=EVRNO+1 WHERE EVRNOMODUL=@MODUL AND EVRSIRANO=1"
        ' When the series has no row, no number is taken and the header is saved with an empty
        ' document number.
        If k.ExecuteNonQuery() = 0 Then Return ""
        k.CommandText = "SELECT EVRONTAKI,EVRNO-1,EVRHANEBOY FROM EVRAKNO WHERE EVRNOMODUL=@MODUL AND EVRSIRANO=1"
        Using dr = k.ExecuteReader()
            dr.Read()
            ' A NULL length pads to 0, so the number is used without leading zeros.
            Return dr(0).ToString.Trim & dr(1).ToString.PadLeft(If(IsDBNull(dr(2)), 0, CInt(dr(2))), "0"c)
        End Using
    End Function

    ''' <summary>The parameters of one line; a supplier row (for its own quote) fills the terms the line leaves empty.</summary>
    Private Sub SatirParametre(k As SqlCommand, r As DataRow, t As DataRow)
        ' Fallbacks apply only when a supplier row is given. A line VadeGun of 0 with a supplier
        ' value of 45 gives 45. A missing deadline takes the request date TALTALEPTAR. The due
        ' date itself always comes from the line, never from VadeGun.
        Dim VadeGun As Integer = CInt(Sayi(r, "SATTEKHARVADEGUN"))
        Dim OdemeSekli As String = Metin(r, "SATTEKHARODEMESEKLI")
        Dim TesSekli As String = Metin(r, "SATTEKHARTESSEKLI")
        Dim Termin As Object = TarihDeger(r, "SATTEKHARTERMINTAR")
        If t IsNot Nothing Then
            If VadeGun = 0 Then VadeGun = CInt(Sayi(t, "TEDGRPVADEGUN"))
            If OdemeSekli = "" Then OdemeSekli = Metin(t, "TEDGRPODEMESEKLI")
            ' The supplier's delivery term is used only when it is non-zero, so an unset supplier
            ' value does not overwrite an empty line value with 0.
            If TesSekli = "" AndAlso Sayi(t, "TEDGRPTESSEKLI") <> 0 Then TesSekli = Metin(t, "TEDGRPTESSEKLI")
            If Termin Is DBNull.Value Then Termin = TarihDeger(r, "TALTALEPTAR")
        End If
        ' Komut clears the collection, so callers must add @FISID after this call. @KDVYUZ,
        ' @TEDBIRIM and @TEDMIKTAR are named only in the SATTEKHAR insert.
        Komut(k, "@TALID", CInt(Sayi(r, "TALID")), "@TERMINTAR", Termin, "@FIYAT", Sayi(r, "SATTEKHARFIYAT"),
              "@TUTAR", Sayi(r, "SATTEKHARTUTAR"), "@KDVYUZ", Sayi(r, "SATTEKHARKDVYUZ"), "@KDVTUTARI", Sayi(r, "SATTEKHARKDVTUTARI"),
              "@KDVMATRAHI", Sayi(r, "SATTEKHARKDVMATRAHI"), "@INDTOP", Sayi(r, "SATTEKHARINDTOP"), "@GENTOP", Sayi(r, "SATTEKHARGENTOP"),
              "@ISKYUZ1", Sayi(r, "SATTEKHARISKYUZ1"), "@ISKYUZ2", Sayi(r, "SATTEKHARISKYUZ2"), "@ISKYUZ3", Sayi(r, "SATTEKHARISKYUZ3"),
              "@ACIKLAMA", Metin(r, "SATTEKHARACIKLAMA"), "@ACIKLAMA1", Metin(r, "SATTEKHARACIKLAMA1"), "@ACIKLAMA2", Metin(r, "SATTEKHARACIKLAMA2"),
              "@ACIKLAMA3", Metin(r, "SATTEKHARACIKLAMA3"), "@OZKOD", Metin(r, "SATTEKHAROZKOD"), "@ODEMESEKLI", OdemeSekli, "@TESSEKLI", TesSekli,
              "@VADETAR", TarihDeger(r, "SATTEKHARVADETAR"), "@VADEGUN", VadeGun, "@DOVKOD", Metin(r, "SATTEKHARDOVKOD"),
              "@DOVKUR", Sayi(r, "SATTEKHARDOVKUR"), "@TEDBIRIM", Metin(r, "TALSTKBRM"), "@TEDMIKTAR", Sayi(r, "TALMIKTAR"))
    End Sub

    ''' <summary>
    ''' Arguments come in name and value pairs, and a trailing name without a value is ignored. Five
    ''' items give pairs (0,1) and (2,3), while item 4 is dropped.
    ''' </summary>
    Private Shared Sub Komut(k As SqlCommand, ParamArray adDeger As Object())
        ' Clearing first lets each statement start with only its own parameters on the shared
        ' command.
        k.Parameters.Clear()
        For i = 0 To adDeger.Length - 2 Step 2
            ' A Nothing value becomes DBNull, since AddWithValue needs a value for SQL NULL.
            k.Parameters.AddWithValue(CStr(adDeger(i)), If(adDeger(i + 1), DBNull.Value))
        Next
    End Sub

    Private Shared Function Deger(r As DataRow, kolon As String) As Object
        ' A missing column yields DBNull instead of throwing. This lets the same helpers read both
        ' grids and rows that lack some fields.
        If Not r.Table.Columns.Contains(kolon) Then Return DBNull.Value
        Return r(kolon)
    End Function

    Private Shared Function Metin(r As DataRow, kolon As String) As String
        ' DBNull converts to an empty string, so callers only test for "".
        Return Deger(r, kolon).ToString.Trim
    End Function

    Private Shared Function Sayi(r As DataRow, kolon As String) As Decimal
        Dim d = Deger(r, kolon)
        ' DBNull, empty or non-numeric cells all give 0, which the callers treat as not set.
        Return If(IsNumeric(d), CDec(d), 0D)
    End Function

    ''' <summary>A date cell as a parameter value: empty, or the year-1 placeholder, is NULL.</summary>
    Private Shared Function TarihDeger(r As DataRow, kolon As String) As Object
        Dim d = Deger(r, kolon)
        ' Year 1 is the default Date value, so an unset date cell is stored as NULL rather than as
        ' that date.
        If Not IsDate(d) OrElse CDate(d).Year = 1 Then Return DBNull.Value
        Return CDate(d)
    End Function

End Class
