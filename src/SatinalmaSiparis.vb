''' <summary>
''' Builds the rows of an order form from one SATTEKFIS header and its SATTEKHAR lines, adding at
''' most one grid row for each id in TalId. SiparisOlustur opens its own connection and reads the
''' header. It copies the header fields into the form's editors. It then replaces the grid's
''' DataSource with an emptied copy of that table and adds rows built from the SATTEKHAR, SATTALEP,
''' SATTAKIP and STKKART lookups. One SqlCommand and one reader variable serve every query, so each
''' reader must be closed before the next command runs. Afterwards it clears year-1 term dates,
''' calls the form's two total routines and appends 51 blank grid rows.
''' </summary>
Public Class SatinalmaSiparis
    ''' <summary>
    ''' Shared message helper. It shows the early-exit warnings and reports any error caught at the
    ''' end of SiparisOlustur.
    ''' </summary>
    Public Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)

    ''' <summary>
    ''' TeklifId selects the header and filters the SATTEKHAR lines. Each TalId entry is skipped
    ''' when its SATTEKHAR or SATTALEP lookup finds nothing. A duplicate id yields a duplicate row,
    ''' whose TakipNo suffix may advance through DicAyniTlpAdet.
    ''' </summary>
    Public Sub SiparisOlustur(TeklifId As Integer, TalId As List(Of Integer), _Frm As ObredexOrderForms.FrmSiparis)
        Try
            Using Conn As New SqlClient.SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
            Dim CariKod As String = ""
            Dim CariUnvan As String = ""
            Dim DovKod As String = ""
            Dim DovFiyat As String = ""
            Dim DovKur As String = ""
            ' Tarih is taken once, when the call starts, and becomes the form date. The header
            ' supplies no date for it.
            Dim Tarih As Date = Now
            Dim VadeTar As New Date
            Dim BrmSy As Integer = 0
            Dim SipBrm As String = ""
            Dim SipBrm2 As String = ""
            Dim FtlBrm As String = ""
            Dim FtlBrm2 As String = ""
            Dim Durum As String = ""
            Dim SipVeren As String = ""
            Dim EvrakNo As String = ""
            Dim OdemeSekli As String = ""
            Dim Ozkod1 As String = ""
            Dim Ozkod2 As String = ""
            Dim Ozkod3 As String = ""
            Dim TeslimatSekli As Integer = 0
            If Conn.State = ConnectionState.Open Then
                Conn.Close()
            End If
            Conn.Open()
            Dim Com As New SqlClient.SqlCommand
            Com.Connection = Conn

            'Teklif Fişi Alınıyor
            '-------------------------------------------------------------------------------------------------------------------------------------------------------------
            Com.CommandText = "SELECT * FROM SATTEKFIS WITH(NOLOCK) WHERE SATTEKFISID='" & TeklifId & "'"
            ' Dr is reused for the later SATTEKHAR query, so every path closes it before Com runs
            ' again.
            Dim Dr As SqlClient.SqlDataReader = Com.ExecuteReader()
            If Dr.Read Then
                '-------------------------------------------------------------------------------------------------------------------------------------------------------
                If Dr.Item("SATTEKFISKODTIP").ToString.Trim = "Cari" Then
                Else
                    Msg.Mesaj("Teklif İçerinde Belirtmiş Olduğunuz Tedarikçi Aday Durumundadır.", True)
                    Dr.Close()
                    Exit Sub
                End If
                CariKod = Dr.Item("SATTEKFISCARKOD").ToString.Trim
                CariUnvan = Dr.Item("SATTEKFISCARUNVAN").ToString.Trim
                ' VadeTar is converted from the column's text form, so a NULL column gives an
                ' empty string, the conversion throws and the outer Catch handles it.
                ' TeslimatSekli below is converted from text in the same way.
                VadeTar = Dr.Item("SATTEKFISVADETAR").ToString
                EvrakNo = Dr.Item("SATTEKFISEVRAKNO").ToString.Trim
                OdemeSekli = Dr.Item("SATTEKFISODEMESEKLI").ToString.Trim
                Ozkod1 = Dr.Item("SATTEKFISOZKOD1").ToString.Trim
                Ozkod2 = Dr.Item("SATTEKFISOZKOD2").ToString.Trim
                Ozkod3 = Dr.Item("SATTEKFISOZKOD3").ToString.Trim
                TeslimatSekli = Dr.Item("SATTEKFISTESLIMAT").ToString.Trim
                ' The header reader is closed here so that the shared Com can run the per-line
                ' queries on the same connection.
                Dr.Close()
                _Frm.txtcarkod.Text = CariKod
                _Frm.Carigetir_teklif(CariKod, "Kayıtlı")
                _Frm.txttarih.EditValue = Tarih
                _Frm.txtEvrakNo2.Text = EvrakNo
                _Frm.txtvadetar.EditValue = VadeTar
                _Frm.txtodemesekli.EditValue = OdemeSekli
                _Frm.txtOzkod1.Text = Ozkod1
                _Frm.txtOzkod2.Text = Ozkod2
                _Frm.txtOzkod3.Text = Ozkod3
                'Grid Boşaltılıyor
                '-------------------------------------------------------------------------------------------------------------
                Dim Tbl As DataTable = TryCast(_Frm.GridControl1.DataSource, DataTable).Copy
                Tbl.Rows.Clear()
                _Frm.GridControl1.DataSource = Tbl
                ' Counts repeats of one TakipNo within this call. Its first use is stored as 0 and
                ' each later use adds 1, so the same TakipNo gets rising suffixes.
                Dim DicAyniTlpAdet As New Dictionary(Of String, Integer)
                For Each id As Integer In TalId


                    'Fiyat Tip Belitiliyor
                    '--------------------------------------------------------------------------------------------------
                    Com.CommandText = "SELECT CASE SS.FIYTIP 
WHEN 1 THEN SATTEKHARFIYAT
WHEN 2 THEN SATTEKHARFIYAT2
WHEN 3 THEN SATTEKHARFIYAT3
WHEN 4 THEN SATTEKHARFIYAT4
WHEN 5 THEN SATTEKHARFIYAT5
WHEN 6 THEN SATTEKHARFIYAT6
WHEN 7 THEN SATTEKHARFIYAT7
WHEN 8 THEN SATTEKHARFIYAT8
WHEN 9 THEN SATTEKHARFIYAT9
WHEN 10 THEN SATTEKHARFIYAT10
ELSE 0 END AS FIYAT,* FROM (
SELECT ISNULL(SATTEKHARFIYTIP,
ISNULL((SELECT TOP 1 SATTEKFISFIYTIP FROM SATTEKFIS WHERE SATTEKFISID=SATTEKHARFISID),0)) AS FIYTIP,*,
CASE WHEN ISNULL(SATTEKHARSIPMIKTAR,0)>0 THEN ISNULL(SATTEKHARSIPMIKTAR,0) ELSE
CASE WHEN ISNULL(SATTEKHARTEDMIKTAR,0)>0 THEN ISNULL(SATTEKHARTEDMIKTAR,0) ELSE 0 END END as MIKTAR
FROM SATTEKHAR WITH(NOLOCK) 
WHERE SATTEKHARTALID='" & id & "' and SATTEKHARFISID='" & TeklifId & "')SS"
                    ' The query picks FIYAT from the line's SATTEKHARFIYTIP. If that is NULL it
                    ' uses the header's SATTEKFISFIYTIP, then 0. Type 1 reads SATTEKHARFIYAT,
                    ' types 2 to 10 read SATTEKHARFIYAT2 to SATTEKHARFIYAT10, and 0 or any other
                    ' value gives 0. MIKTAR is SATTEKHARSIPMIKTAR when positive, otherwise
                    ' SATTEKHARTEDMIKTAR when positive, otherwise 0; for example, 0 and 12 give
                    ' 12.
                    Dim TalTekCinsi As String = ""
                    ' Only the first matching line is read, even when several match.
                    Dr = Com.ExecuteReader
                    If Dr.Read Then
                        Dim FiyTipi As Integer = 0
                        Dim TalFiyat As Decimal = 0
                        TalFiyat = Dr.Item("FIYAT")
                        Dim SipMiktar As Decimal = 0
                        SipMiktar = Dr.Item("MIKTAR")
                        Dim SipTerminTar As New Date
                        SipTerminTar = Dr.Item("SATTEKHARTERMINTAR").ToString
                        Dim TeklifDovKod As String = ""
                        TeklifDovKod = Dr.Item("SATTEKHARDOVKOD").ToString.Trim
                        Dim TeklifDovKur As Decimal = 0
                        TeklifDovKur = Dr.Item("SATTEKHARDOVKUR").ToString.Trim
                        Dim SipKdvYuz As Decimal = 0
                        SipKdvYuz = Dr.Item("SATTEKHARKDVYUZ")
                        Dim TeklifIsk1 As Decimal = 0
                        TeklifIsk1 = Dr.Item("SATTEKHARISKYUZ1")
                        Dim TeklifIsk2 As Decimal = 0
                        TeklifIsk2 = Dr.Item("SATTEKHARISKYUZ2")
                        Dim TeklifIsk3 As Decimal = 0
                        TeklifIsk3 = Dr.Item("SATTEKHARISKYUZ3")
                        Dim TeklifAciklama As String = ""
                        TeklifAciklama = Dr.Item("SATTEKHARACIKLAMA").ToString.Trim
                        Dim TeklifAciklama1 As String = ""
                        TeklifAciklama1 = Dr.Item("SATTEKHARACIKLAMA1").ToString.Trim
                        Dim TeklifAciklama2 As String = ""
                        TeklifAciklama2 = Dr.Item("SATTEKHARACIKLAMA2").ToString.Trim
                        Dim TeklifAciklama3 As String = ""
                        TeklifAciklama3 = Dr.Item("SATTEKHARACIKLAMA3").ToString.Trim

                        Dim TeklifOzKod As String = ""
                        TeklifOzKod = Dr.Item("SATTEKHAROZKOD").ToString.Trim

                        TalTekCinsi = Dr.Item("SATTEKHARTEDBIRIM").ToString.Trim
                        Dim SipDovFiyat As Decimal = 0
                        ' The price counts as a foreign-currency price only when there is both a
                        ' currency code and a nonzero rate. In that case the local price is the
                        ' rate times FIYAT. Example: rate 30 and FIYAT 2 give SipDovFiyat 2 and
                        ' TalFiyat 60. With rate 0, SipDovFiyat is 0 and TalFiyat stays equal to
                        ' FIYAT.
                        SipDovFiyat = If(TeklifDovKod <> "" And TeklifDovKur <> 0, TalFiyat, 0)
                        If SipDovFiyat <> 0 Then
                            TalFiyat = TeklifDovKur * SipDovFiyat
                        End If
                        ' Must close before the adapter below reuses Com on the same connection.
                        Dr.Close()
                        Com.CommandText = "SELECT top 1 * FROM SATTALEP WITH(NOLOCK) WHERE TALID='" & id & "'"
                        Dim Da As New SqlClient.SqlDataAdapter(Com)
                        Dim Dt As New DataTable
                        Da.Fill(Dt)
                        ' When no SATTALEP row exists, the line is dropped and no grid row is
                        ' added.
                        If Dt.Rows.Count > 0 Then
                            Dim Drw As DataRow = Dt.Rows(0)
                            Dim TakipNo As String = ""
                            Dim NewRow As DataRow = Tbl.NewRow
                            Dim SipStkKod As String = ""
                            SipStkKod = Drw.Item("TALSTKKOD").ToString.Trim
                            Dim SipStkBrm As String = ""
                            SipStkBrm = Drw.Item("TALSTKBRM").ToString.Trim
                            Dim SipStkCins As String = ""
                            SipStkCins = Drw.Item("TALSTKCINS").ToString.Trim
                            Dim SipDepoKod As String = ""
                            TakipNo = Drw.Item("TALTAKIPNO").ToString.Trim
                            Dim TalMiktar As Decimal = 0
                            TalMiktar = Drw.Item("TALMIKTAR").ToString.Trim
                            SipDepoKod = Drw.Item("TALDEPO").ToString.Trim
                            NewRow.Item("SIPHARSTKKOD") = SipStkKod
                            NewRow.Item("SIPHARSTKCINS") = SipStkCins
                            NewRow.Item("SIPHARSTKBRM") = SipStkBrm
                            NewRow.Item("SIPHARKDVYUZ") = SipKdvYuz
                            NewRow.Item("SIPHARMIKTAR") = SipMiktar
                            NewRow.Item("SIPHARFIYAT") = TalFiyat
                            ' SIPHARTUTAR is the local price times MIKTAR, with no discount
                            ' applied; for example, 60 × 5 = 300.
                            NewRow.Item("SIPHARTUTAR") = TalFiyat * SipMiktar
                            NewRow.Item("SIPHARDOVKOD") = TeklifDovKod
                            NewRow.Item("SIPHARDOVFIYAT") = SipDovFiyat
                            NewRow.Item("SIPHARDOVKUR") = TeklifDovKur
                            NewRow.Item("SIPHARISKYUZ1") = TeklifIsk1
                            NewRow.Item("SIPHARISKYUZ2") = TeklifIsk2
                            NewRow.Item("SIPHARISKYUZ3") = TeklifIsk3
                            NewRow.Item("SIPHARACIKLAMA") = TeklifAciklama
                            NewRow.Item("SIPHARACIKLAMA1") = TeklifAciklama1
                            NewRow.Item("SIPHARACIKLAMA2") = TeklifAciklama2
                            NewRow.Item("SIPHARACIKLAMA3") = TeklifAciklama3
                            NewRow.Item("SIPHAROZKOD") = TeklifOzKod
                            NewRow.Item("SIPHARDEPOKOD") = SipDepoKod
                            ' A term date in year 1900 is stored as Nothing, so the row carries no
                            ' date.
                            NewRow.Item("SIPHARTERMINTAR") = If(SipTerminTar.Year = 1900, Nothing, SipTerminTar)
                            Dim KapaliSiparisVar As Boolean = False
                            ' The row is treated as having a closed order when the ordered MIKTAR
                            ' is below the requested TALMIKTAR, or when SATTAKIP already holds
                            ' rows for this TALID.
                            If SipMiktar < TalMiktar Then
                                KapaliSiparisVar = True
                            End If
                            Com.CommandText = "SELECT COUNT(*) FROM SATTAKIP WITH(NOLOCK) WHERE TALID=" & id
                            Dim KSTalepSay As Integer = Com.ExecuteScalar

                            If KSTalepSay > 0 Then
                                KapaliSiparisVar = True
                            End If
                            If KapaliSiparisVar = True Then
                                Dim yenidegeraddKapalisip As Integer = 1
                                ' Suffix = 1 + SATTAKIP count + repeat counter. Example: TakipNo
                                ' "A" with 2 SATTAKIP rows gives "A-3" the first time and "A-4" on
                                ' a repeat in the same call.
                                yenidegeraddKapalisip = 1 + KSTalepSay

                                If DicAyniTlpAdet.ContainsKey(TakipNo) Then

                                    DicAyniTlpAdet(TakipNo) += 1

                                Else

                                    DicAyniTlpAdet.Add(TakipNo, 0)

                                End If
                                yenidegeraddKapalisip += DicAyniTlpAdet(TakipNo)
                                TakipNo = TakipNo & "-" & yenidegeraddKapalisip

                            End If
                            NewRow.Item("SIPHARTAKIPNO") = TakipNo
                            NewRow.Item("SIPHAREKINT1") = id
                            ' These header editors are overwritten on every added row, so after
                            ' the loop they hold the last row's currency, rate, depot and delivery
                            ' values.
                            _Frm.txtDovKod.Text = TeklifDovKod
                            _Frm.txtDovKur.Text = TeklifDovKur '' Kur ne zaman gelirse
                            _Frm.txtDepo.Text = SipDepoKod
                            _Frm.txtteslimatsekli.EditValue = TeslimatSekli
                            Dim TalKodTip As ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi = Nothing
                            TalKodTip = Drw.Item("TALKODTIP").ToString.Trim
                            '   SipDrKodtipi = 1 <---- Cari Kodlu Sipariş Satırı
                            '   SipDrKodtipi = 2 <---- Masraf Kodlu Sipariş Satırı 
                            If TalKodTip = ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Masraf Then
                                ' Masraf maps to 2. Every other kind, Stok included, maps to 1.
                                NewRow.Item("SIPHARKODTIP") = 2
                            Else
                                NewRow.Item("SIPHARKODTIP") = 1
                            End If
                            '------------------------------------------------------------------------------------------------
                            Dim SipBirimCar As Decimal = 0
                            Dim SipBirimBol As Decimal = 0
                            Dim Brm As String = ""
                            Dim Brm2 As String = ""
                            ' Only Stok rows look up STKKART. For other kinds both factors stay 0
                            ' and SIPHARMIKTAR2 ends up 0.
                            If TalKodTip = ObredexCommon.Obredex.Satinalma.SatinalmaKodTipi.Stok Then
                                Com.CommandText = "select top 1 STKBIRIM, STKBIRIM2, STKBRM2CAR, STKBRM2BOL, STKCINSI from STKKART WITH(NOLOCK) WHERE STKKOD=@STKKOD"
                                ' Parameters are cleared before and after this query because Com
                                ' is shared and the other queries are built without parameters.
                                Com.Parameters.Clear()
                                Com.Parameters.AddWithValue("@STKKOD", SipStkKod)
                                Dim Dr1 As SqlClient.SqlDataReader = Com.ExecuteReader
                                Com.Parameters.Clear()
                                If Dr1.Read Then
                                    Brm = Dr1.Item("STKBIRIM").ToString.Trim
                                    Brm2 = Dr1.Item("STKBIRIM2").ToString.Trim
                                    If Not IsDBNull(Dr1.Item("STKBRM2CAR")) Then
                                        SipBirimCar = Dr1.Item("STKBRM2CAR")
                                    End If
                                    If Not IsDBNull(Dr1.Item("STKBRM2BOL")) Then
                                        SipBirimBol = Dr1.Item("STKBRM2BOL")
                                    End If
                                    ' STKKART supplies the name and unit only when SATTALEP left
                                    ' them empty.
                                    If SipStkCins = "" Then
                                        NewRow.Item("SIPHARSTKCINS") = Dr1.Item("STKCINSI").ToString.Trim
                                    End If
                                    If SipStkBrm = "" Then
                                        NewRow.Item("SIPHARSTKBRM") = Brm
                                    End If
                                    ' Dr1 is closed in both branches so the next iteration can run
                                    ' Com again.
                                    Dr1.Close()
                                Else
                                    Dr1.Close()
                                End If
                            End If
                            Dim SipMiktar2 As Decimal = 0
                            ' If neither factor is set, the second quantity is 0. Otherwise a
                            ' missing factor counts as 1, so the division is never by zero, and
                            ' the quantity is MIKTAR × STKBRM2BOL / STKBRM2CAR. The exception is
                            ' when SATTEKHARTEDBIRIM equals STKBIRIM2: MIKTAR is then copied
                            ' unchanged. Example: MIKTAR 10, CAR 4 and BOL 0 (taken as 1) give
                            ' 2.5.
                            If SipBirimCar = 0 And SipBirimBol = 0 Then
                                SipMiktar2 = 0
                            Else
                                If SipBirimCar = 0 Then
                                    SipBirimCar = 1
                                End If
                                If SipBirimBol = 0 Then
                                    SipBirimBol = 1
                                End If
                                If TalTekCinsi <> "" Then
                                    If TalTekCinsi = Brm2 Then
                                        SipMiktar2 = SipMiktar
                                    Else
                                        SipMiktar2 = (SipMiktar * SipBirimBol) / (SipBirimCar)
                                    End If
                                Else
                                    SipMiktar2 = (SipMiktar * SipBirimBol) / (SipBirimCar)
                                End If
                            End If
                            NewRow.Item("SIPHARMIKTAR2") = SipMiktar2
                            Tbl.Rows.Add(NewRow)

                        Else
                        End If


                    Else
                        ' No SATTEKHAR line means the reader is closed and no row is added for
                        ' this id.
                        Dr.Close()
                    End If


                Next
                ' AcceptChanges marks the new rows as unchanged, so the table's change tracking
                ' does not list them as added.
                Tbl.AcceptChanges()
                Try
                    ' YanBekle is set to True around the cell edits. It is reset to False on both
                    ' the normal path and the exception path.
                    _Frm.YanBekle = True
                    For i As Integer = 0 To _Frm.FrmSipFisGridView1.DataRowCount - 1
                        ' Cells are read back through the view. Empty text is skipped, and a
                        ' year-1 date, which is Date's default value, is cleared.
                        Dim Dt = _Frm.FrmSipFisGridView1.GetRowCellValue(i, "SIPHARTERMINTAR").ToString.Trim
                        If Dt = "" Then
                            Continue For
                        End If

                        If CType(Dt, Date).Year = 1 Then
                            _Frm.FrmSipFisGridView1.SetRowCellValue(i, "SIPHARTERMINTAR", Nothing)

                        End If

                    Next
                    _Frm.YanBekle = False
                Catch ex As Exception
                    _Frm.YanBekle = False

                End Try
                ' The form's two total routines run only after all rows and dates are final.
                _Frm.YanTopla()
                _Frm.AltToplam()
                ' Runs 51 times (0 to 50), each time appending a blank row and setting the focused
                ' handle to -1.
                For i As Integer = 0 To 50
                    _Frm.FrmSipFisGridView1.AddNewRow()
                    _Frm.FrmSipFisGridView1.FocusedRowHandle = -1
                Next
            Else
                Dr.Close()
                ' No header row for TeklifId: the form is left unchanged and only this message
                ' appears.
                Msg.Mesaj("Teklif Fişi Bulunamadı ...", True)
            End If
            End Using

        Catch ex As Exception
            ' Errors from any step, including failed conversions of NULL or empty columns, end
            ' here. Rows already added stay in the grid.
            Msg.Hata(ex)
        End Try

    End Sub

End Class
