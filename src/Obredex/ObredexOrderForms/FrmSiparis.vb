' Stands in for the ERP library's order slip (ObredexOrderForms.FrmSiparis): a new purchase order filled by the caller and saved (SIPFIS + SIPHAR), or a saved one shown read-only.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports ObredexCommon.Obredex.Data.Eta.Models.ModelSiparisGrup

Namespace ObredexOrderForms

    ''' <summary>
    ''' Before the form is shown the caller calls Yeni (editable and blank) or Eski (loaded and
    ''' read-only), and both bind the grid to a table from BosTablo. Cell edits recompute the line
    ''' and the footer through CellValueChanged. The save button runs Kaydet, which builds one
    ''' SIPFIS with its SIPHAR lines and writes them in one transaction.
    ''' </summary>
    Public Class FrmSiparis
        Inherits XtraForm

        ''' <summary>The grid's columns (SIPHAR fields) and their types; the first ones are shown.</summary>
        Private Shared ReadOnly Kolonlar As Object(,) = {
            {"SIPHARSTKKOD", GetType(String), "Kod"}, {"SIPHARSTKCINS", GetType(String), "Açıklama"}, {"SIPHARSTKBRM", GetType(String), "Birim"},
            {"SIPHARMIKTAR", GetType(Decimal), "Miktar"}, {"SIPHARMIKTAR2", GetType(Decimal), "Miktar 2"}, {"SIPHARFIYAT", GetType(Decimal), "Fiyat"},
            {"SIPHARISKYUZ1", GetType(Decimal), "İsk.1 %"}, {"SIPHARKDVYUZ", GetType(Decimal), "KDV %"}, {"SIPHARTUTAR", GetType(Decimal), "Tutar"},
            {"SIPHARTOPLAMTUT", GetType(Decimal), "Toplam"}, {"SIPHARDOVKOD", GetType(String), "Döviz"}, {"SIPHARDOVFIYAT", GetType(Decimal), "Döv.Fiyat"},
            {"SIPHARTERMINTAR", GetType(Date), "Termin"}, {"SIPHARTAKIPNO", GetType(String), "Takip No"}, {"SIPHARDEPOKOD", GetType(String), "Depo"},
            {"SIPHARACIKLAMA", GetType(String), "Not"},
            {"SIPHARKODTIP", GetType(Integer), Nothing}, {"SIPHARFIYTIP", GetType(String), Nothing}, {"SIPHARISKYUZ2", GetType(Decimal), Nothing},
            {"SIPHARISKYUZ3", GetType(Decimal), Nothing}, {"SIPHARTOPLAMIND", GetType(Decimal), Nothing}, {"SIPHARKDVMATRAH", GetType(Decimal), Nothing},
            {"SIPHARKDVTUTAR", GetType(Decimal), Nothing}, {"SIPHARDOVKUR", GetType(Decimal), Nothing}, {"SIPHARDOVTUR", GetType(String), Nothing},
            {"SIPHARDOVTUTAR", GetType(Decimal), Nothing}, {"SIPHARVADETAR", GetType(Date), Nothing}, {"SIPHAREBTEN", GetType(Decimal), Nothing},
            {"SIPHAREBTBOY", GetType(Decimal), Nothing}, {"SIPHAREBTYUK", GetType(Decimal), Nothing}, {"SIPHARACIKLAMA1", GetType(String), Nothing},
            {"SIPHARACIKLAMA2", GetType(String), Nothing}, {"SIPHARACIKLAMA3", GetType(String), Nothing}, {"SIPHAROZKOD", GetType(String), Nothing},
            {"SIPHAREKINT1", GetType(Integer), Nothing}}

        ''' <summary>
        ''' These are Public so the caller can set values before showing the form. Kaydet reads
        ''' their Text at save time, and Eski fills them and locks them.
        ''' </summary>
        Public ReadOnly txtcarkod As New ButtonEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtcarunvan As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txttarih As New DateEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtvadetar As New DateEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtEvrakNo As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtEvrakNo2 As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtodemesekli As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtteslimatsekli As New LookUpEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtDovKod As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtDovKur As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtDepo As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtOzkod1 As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtOzkod2 As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtOzkod3 As New TextEdit With {.Dock = DockStyle.Fill}
        ''' <summary>
        ''' AltToplam is the only code that writes these footer boxes, and the constructor makes
        ''' them read-only. They have a fixed width because they sit in the bottom flow panel
        ''' instead of being docked.
        ''' </summary>
        Public ReadOnly txtMalTop As New TextEdit With {.Width = 110}
        Public ReadOnly txtIndTop As New TextEdit With {.Width = 110}
        Public ReadOnly txtKdvTop As New TextEdit With {.Width = 110}
        Public ReadOnly txtGenTop As New TextEdit With {.Width = 110}
        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        ''' <summary>
        ''' WithEvents lets the Handles clause on FrmSipFisGridView1_CellValueChanged attach. The
        ''' constructor makes this view GridControl1's MainView.
        ''' </summary>
        Public WithEvents FrmSipFisGridView1 As New GridView(GridControl1) With {.Name = "FrmSipFisGridView1"}
        Private ReadOnly btnKaydet As New SimpleButton With {.Text = "Kaydet"}
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()

        ''' <summary>True while the caller writes cells: the line totals are then not recomputed.</summary>
        Public Property YanBekle As Boolean
        ''' <summary>The order number (SIPFISREFNO) once saved or opened.</summary>
        Public Property IResult As Integer

        ''' <summary>
        ''' The slip type is set by Yeni or read from SIPFISTIPI in Eski, and Kaydet writes it to
        ''' SIPFISTIPI.
        ''' </summary>
        Private _FisTip As Integer
        ''' <summary>
        ''' When this is not empty, Kaydet also writes the new order number into the SATTEKFIS row
        ''' whose id is its numeric value.
        ''' </summary>
        Private _TeklifRef As String = ""
        ''' <summary>
        ''' In Kaydet this chooses SIPFISKAYNAK, and through it each line's SIPHARKAYNAK: 17 when
        ''' True, 0 otherwise.
        ''' </summary>
        Private _Teklif As Boolean
        ''' <summary>
        ''' Only Carigetir_teklif fills these. They stay Nothing until it runs, so Kaydet writes
        ''' them through If(x, "").
        ''' </summary>
        Private _VerDaire, _VerHesNo, _Yetkili As String

        Public Sub New()
            Text = "Satınalma Siparişi"
            Size = New Size(1100, 680)
            StartPosition = FormStartPosition.CenterParent
            GridControl1.MainView = FrmSipFisGridView1
            ' Only rows with a caption in their third cell become grid columns, 16 of the 35. The
            ' rest exist only in the DataTable, where SatirHesapla writes results such as
            ' SIPHARKDVMATRAH and Kaydet reads them.
            For i = 0 To Kolonlar.GetLength(0) - 1
                If Kolonlar(i, 2) IsNot Nothing Then FrmSipFisGridView1.Columns.AddVisible(CStr(Kolonlar(i, 0)), CStr(Kolonlar(i, 2)))
            Next
            ' Four columns hold two label/editor pairs per row, and the 14 pairs below fill
            ' exactly the seven rows.
            Dim ust As New TableLayoutPanel With {.Dock = DockStyle.Top, .Height = 200, .ColumnCount = 4, .RowCount = 7, .Padding = New Padding(4)}
            For i = 0 To 1
                ust.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 100))
                ust.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
            Next
            Dim alanlar As Object() = {"Cari Kodu", txtcarkod, "Ünvan", txtcarunvan, "Tarih", txttarih, "Vade Tarihi", txtvadetar,
                                       "Sipariş No", txtEvrakNo, "Evrak No 2", txtEvrakNo2, "Ödeme Şekli", txtodemesekli, "Teslimat Şekli", txtteslimatsekli,
                                       "Döviz", txtDovKod, "Kur", txtDovKur, "Depo", txtDepo, "Özel Kod 1", txtOzkod1, "Özel Kod 2", txtOzkod2, "Özel Kod 3", txtOzkod3}
            ' alanlar alternates caption and control, so i steps by 2 and sira is the pair index.
            ' Even pairs go to columns 0-1 and odd pairs to columns 2-3, in row sira \ 2. For
            ' Evrak No 2 (i = 10, sira = 5) the label lands in column 2, row 2, and the editor in
            ' column 3.
            For i = 0 To alanlar.Length - 2 Step 2
                Dim sira = i \ 2
                ust.Controls.Add(New Label With {.Text = CStr(alanlar(i)), .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}, (sira Mod 2) * 2, sira \ 2)
                ust.Controls.Add(CType(alanlar(i + 1), Control), (sira Mod 2) * 2 + 1, sira \ 2)
            Next
            ' The name comes from Carigetir_teklif and the order number from the writer after
            ' saving, so neither is typed in.
            txtcarunvan.Properties.ReadOnly = True
            txtEvrakNo.Properties.ReadOnly = True
            ' RightToLeft puts the first control added at the right edge: Kapat, then Kaydet, then
            ' the totals. Each value box is added before its label, so the label sits to its left
            ' and the row reads Mal Toplamı through Genel Toplam from left to right.
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
            Dim btnKapat As New SimpleButton With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}
            AddHandler btnKapat.Click, Sub() Close()
            ' The form closes with OK only when Kaydet returns True. On False, Kaydet has already
            ' shown its message and the form stays open. On an exception the error is shown and
            ' nothing has been committed.
            AddHandler btnKaydet.Click, Sub()
                                            Try
                                                If Kaydet() Then
                                                    Msg.Mesaj(Msg.Saved, False)
                                                    DialogResult = DialogResult.OK
                                                    Close()
                                                End If
                                            Catch ex As Exception
                                                Msg.Hata(ex)
                                            End Try
                                        End Sub
            alt.Controls.AddRange({btnKapat, btnKaydet})
            For Each t In {New KeyValuePair(Of String, TextEdit)("Genel Toplam", txtGenTop), New KeyValuePair(Of String, TextEdit)("KDV", txtKdvTop),
                           New KeyValuePair(Of String, TextEdit)("İndirim", txtIndTop), New KeyValuePair(Of String, TextEdit)("Mal Toplamı", txtMalTop)}
                t.Value.Properties.ReadOnly = True
                alt.Controls.Add(t.Value)
                alt.Controls.Add(New Label With {.Text = t.Key, .AutoSize = True, .Margin = New Padding(12, 8, 2, 0)})
            Next
            ' The filling grid is added before the top and bottom panels because WinForms docks
            ' the last-added control first. This way the grid takes only the space the panels
            ' leave.
            Controls.Add(GridControl1)
            Controls.Add(ust)
            Controls.Add(alt)
            CancelButton = btnKapat
            ' This opens the account pick list seeded with the typed code. On OK the first
            ' selected row gives the code, and the name and tax details are then loaded from
            ' CARKART.
            AddHandler txtcarkod.ButtonClick, Sub()
                                                  Dim f As New ObredexCariForms.FrmListCarKart(False)
                                                  f.txtAra.Text = txtcarkod.Text.Trim
                                                  If f.ShowDialog(Me) = DialogResult.OK Then
                                                      txtcarkod.Text = f.Result(0).CarKod
                                                      Carigetir_teklif(f.Result(0).CarKod, "Kayıtlı")
                                                  End If
                                              End Sub
            Dim teslimat As New ObredexCommon.Obredex.Data.TTech.Repository.TeslimatTip(ObredexCommon.Islemler.Command, txtteslimatsekli)
        End Sub

        ''' <summary>A blank order of slip type fisTip with 50 empty lines; from a quote, teklifRef is the quote it is made from.</summary>
        Public Sub Yeni(fisTip As Integer, Optional teklif As Boolean = False, Optional teklifRef As String = "")
            _FisTip = fisTip
            _Teklif = teklif
            ' The If guards against a Nothing argument before Trim.
            _TeklifRef = If(teklifRef, "").Trim
            ' IResult is 0 until Kaydet succeeds.
            IResult = 0
            txttarih.EditValue = Date.Today
            txtvadetar.EditValue = Date.Today
            ' The delivery lookup is not cleared here, and the two dates were already set to today
            ' above.
            For Each t In {txtcarkod, txtcarunvan, txtEvrakNo, txtEvrakNo2, txtodemesekli, txtDovKod, txtDovKur, txtDepo, txtOzkod1, txtOzkod2, txtOzkod3}
                t.Text = ""
            Next
            ' A fresh table drops any lines left from an earlier Yeni or Eski call.
            GridControl1.DataSource = BosTablo()
            ' YanBekle makes CellValueChanged return at once while the 50 blank rows are added, so
            ' no line is computed or looked up during that time. It is cleared right after.
            YanBekle = True
            For i = 1 To 50
                FrmSipFisGridView1.AddNewRow()
            Next
            YanBekle = False
            FrmSipFisGridView1.FocusedRowHandle = 0
            btnKaydet.Visible = True
            FrmSipFisGridView1.OptionsBehavior.Editable = True
            ' With only blank lines, every footer total is zero.
            AltToplam()
        End Sub

        ''' <summary>Shows saved order refNo (SIPFIS + SIPHAR), read-only.</summary>
        Public Sub Eski(refNo As Integer)
            ' IResult is set even when the order is not found.
            IResult = refNo
            Dim fis = ObredexForms.Veri.Tablo("SELECT TOP 1 * FROM SIPFIS WITH(NOLOCK) WHERE SIPFISREFNO=@Ref", "@Ref", refNo)
            Dim tablo = BosTablo()
            ' With no header row the message is shown, and the form still goes read-only with an
            ' empty grid.
            If fis.Rows.Count = 0 Then
                Msg.Mesaj("Sipariş Bulunamadı ...", True)
            Else
                Dim r = fis.Rows(0)
                ' Val reads the leading number of the text, so a null or non-numeric type becomes
                ' 0.
                _FisTip = CInt(Val(r("SIPFISTIPI").ToString))
                txtcarkod.Text = r("SIPFISCARKOD").ToString.Trim
                txtcarunvan.Text = r("SIPFISCARUNVAN").ToString.Trim
                ' DBNull becomes Nothing so the date editor is left empty.
                txttarih.EditValue = If(r("SIPFISTAR") Is DBNull.Value, Nothing, r("SIPFISTAR"))
                txtvadetar.EditValue = If(r("SIPFISVADETAR") Is DBNull.Value, Nothing, r("SIPFISVADETAR"))
                txtEvrakNo.Text = r("SIPFISEVRAKNO").ToString.Trim
                txtEvrakNo2.Text = r("SIPFISEVRAKNO2").ToString.Trim
                txtodemesekli.Text = r("SIPFISODEMEKOD").ToString.Trim
                txtDepo.Text = r("SIPFISANADEPO").ToString.Trim
                txtOzkod1.Text = r("SIPFISOZKOD1").ToString.Trim
                txtOzkod2.Text = r("SIPFISOZKOD2").ToString.Trim
                txtOzkod3.Text = r("SIPFISOZKOD3").ToString.Trim
                txtDovKod.Text = r("SIPFISDOVKOD").ToString.Trim
                ' The rate is shown as the text of the database value, not reformatted.
                txtDovKur.Text = r("SIPFISDOVKUR").ToString.Trim
                Text = "Satınalma Siparişi - " & txtEvrakNo.Text
                Dim har = ObredexForms.Veri.Tablo("SELECT * FROM SIPHAR WITH(NOLOCK) WHERE SIPHARREFNO=@Ref ORDER BY SIPHARSIRANO", "@Ref", refNo)
                For Each h As DataRow In har.Rows
                    Dim yeni = tablo.NewRow
                    ' Only columns that exist in both tables and are not DBNull are copied. The
                    ' other cells stay DBNull, which Sayi reads as 0.
                    For Each c As DataColumn In tablo.Columns
                        If har.Columns.Contains(c.ColumnName) AndAlso h(c.ColumnName) IsNot DBNull.Value Then yeni(c) = h(c.ColumnName)
                    Next
                    tablo.Rows.Add(yeni)
                Next
                ' AcceptChanges marks the loaded lines Unchanged. Toplamlar and YanTopla skip only
                ' Deleted rows, so all of these lines still count.
                tablo.AcceptChanges()
            End If
            GridControl1.DataSource = tablo
            ' Besides the grid, the header editors are set read-only. The name and order number
            ' boxes already are read-only from the constructor.
            FrmSipFisGridView1.OptionsBehavior.Editable = False
            For Each t In {txtcarkod, txtEvrakNo2, txtodemesekli, txtDovKod, txtDovKur, txtDepo, txtOzkod1, txtOzkod2, txtOzkod3}
                t.Properties.ReadOnly = True
            Next
            txttarih.Properties.ReadOnly = True
            txtvadetar.Properties.ReadOnly = True
            txtteslimatsekli.Properties.ReadOnly = True
            btnKaydet.Visible = False
            ' The footer sums the stored line values. YanTopla is not called, so saved amounts
            ' appear exactly as they are in SIPHAR.
            AltToplam()
        End Sub

        ''' <summary>
        ''' Both Yeni and Eski bind a table built here, so every field that SatirHesapla, Sayi and
        ''' Kaydet read by name exists, typed as in Kolonlar. A name missing from Kolonlar would
        ''' make those reads throw.
        ''' </summary>
        Private Shared Function BosTablo() As DataTable
            Dim dt As New DataTable("SIPHAR")
            For i = 0 To Kolonlar.GetLength(0) - 1
                dt.Columns.Add(CStr(Kolonlar(i, 0)), CType(Kolonlar(i, 1), Type))
            Next
            Return dt
        End Function

        ''' <summary>
        ''' This is Nothing until Yeni or Eski binds a DataTable; YanTopla and Toplamlar check for
        ''' that.
        ''' </summary>
        Private ReadOnly Property Tablo As DataTable
            Get
                Return TryCast(GridControl1.DataSource, DataTable)
            End Get
        End Property

        ''' <summary>The account's name and tax details: "Kayıtlı" from CARKART, otherwise (a prospect) from SATKART.</summary>
        Public Sub Carigetir_teklif(carKod As String, tip As String)
            ' The comparison with "Kayıtlı" is exact and case-sensitive, and any other tip reads
            ' SATKART. Both queries alias their columns to UNVAN, VERDAIRE, VERHESNO and YETKILI,
            ' so the reads below serve either table.
            Dim dt = If(tip = "Kayıtlı",
                ObredexForms.Veri.Tablo("SELECT TOP 1 CARUNVAN AS UNVAN, CARVERDAIRE AS VERDAIRE, CARVERHESNO AS VERHESNO, CARYETKILI AS YETKILI FROM CARKART WITH(NOLOCK) WHERE CARKOD=@Kod", "@Kod", If(carKod, "").Trim),
                ObredexForms.Veri.Tablo("SELECT TOP 1 SATUNVAN AS UNVAN, SATVERDAIRE AS VERDAIRE, SATVERHESNO AS VERHESNO, SATYETKILI AS YETKILI FROM SATKART WITH(NOLOCK) WHERE SATKOD=@Kod", "@Kod", If(carKod, "").Trim))
            ' An unknown code clears the name and sets the three tax fields to empty strings.
            If dt.Rows.Count = 0 Then
                txtcarunvan.Text = ""
                _VerDaire = "" : _VerHesNo = "" : _Yetkili = ""
                Return
            End If
            txtcarunvan.Text = dt.Rows(0)("UNVAN").ToString.Trim
            _VerDaire = dt.Rows(0)("VERDAIRE").ToString.Trim
            _VerHesNo = dt.Rows(0)("VERHESNO").ToString.Trim
            _Yetkili = dt.Rows(0)("YETKILI").ToString.Trim
        End Sub

        ''' <summary>
        ''' DBNull reads as 0. Any other value goes through CDec, which the Decimal and Integer
        ''' column types allow.
        ''' </summary>
        Private Shared Function Sayi(r As DataRow, alan As String) As Decimal
            Return If(r(alan) Is DBNull.Value, 0D, CDec(r(alan)))
        End Function

        ''' <summary>Recomputes each line: amount, discounts, VAT base, VAT, total and the foreign-currency amount.</summary>
        Public Sub YanTopla()
            ' Without a bound table there is nothing to compute. Deleted rows are skipped because
            ' reading their fields throws.
            If Tablo Is Nothing Then Return
            For Each r As DataRow In Tablo.Rows
                If r.RowState <> DataRowState.Deleted Then SatirHesapla(r)
            Next
        End Sub

        Private Shared Sub SatirHesapla(r As DataRow)
            ' Lines without a stock code are left as they are.
            If r("SIPHARSTKKOD").ToString.Trim = "" Then Return
            Dim miktar = Sayi(r, "SIPHARMIKTAR")
            Dim tutar = miktar * Sayi(r, "SIPHARFIYAT")
            ' The three discounts compound: 10 % and 10 % leave 0.9 × 0.9 = 81 % of the amount, a
            ' 19 % discount, not 20 %.
            Dim net = tutar * (1 - Sayi(r, "SIPHARISKYUZ1") / 100) * (1 - Sayi(r, "SIPHARISKYUZ2") / 100) * (1 - Sayi(r, "SIPHARISKYUZ3") / 100)
            Dim kdv = net * Sayi(r, "SIPHARKDVYUZ") / 100
            ' Worked line: quantity 10, price 25, discount 1 at 10 % and VAT at 20 % give amount
            ' 250, discount 25, VAT base 225, VAT 45 and total 270. Each field is rounded on its
            ' own from unrounded values with Math.Round's default to-even rule, so the total can
            ' differ by 0.01 from base plus VAT.
            r("SIPHARTUTAR") = Math.Round(tutar, 2)
            r("SIPHARTOPLAMIND") = Math.Round(tutar - net, 2)
            r("SIPHARKDVMATRAH") = Math.Round(net, 2)
            r("SIPHARKDVTUTAR") = Math.Round(kdv, 2)
            r("SIPHARTOPLAMTUT") = Math.Round(net + kdv, 2)
            ' The foreign amount is quantity times the foreign price alone, with no discounts, VAT
            ' or rate applied.
            r("SIPHARDOVTUTAR") = Math.Round(miktar * Sayi(r, "SIPHARDOVFIYAT"), 2)
        End Sub

        ''' <summary>The footer totals of the lines.</summary>
        Public Sub AltToplam()
            Dim t = Toplamlar()
            ' N2 formats with the current culture's separators.
            txtMalTop.Text = t("SIPHARTUTAR").ToString("N2")
            txtIndTop.Text = t("SIPHARTOPLAMIND").ToString("N2")
            txtKdvTop.Text = t("SIPHARKDVTUTAR").ToString("N2")
            txtGenTop.Text = t("SIPHARTOPLAMTUT").ToString("N2")
        End Sub

        Private Function Toplamlar() As Dictionary(Of String, Decimal)
            Dim t As New Dictionary(Of String, Decimal)
            ' Each of the six fields is summed over every row that is not Deleted, with or without
            ' a stock code, and DBNull cells add 0. Kaydet takes the header totals from this
            ' dictionary.
            For Each a In {"SIPHARTUTAR", "SIPHARTOPLAMIND", "SIPHARKDVMATRAH", "SIPHARKDVTUTAR", "SIPHARTOPLAMTUT", "SIPHARDOVTUTAR"}
                t(a) = 0D
                If Tablo IsNot Nothing Then
                    For Each r As DataRow In Tablo.Rows
                        If r.RowState <> DataRowState.Deleted Then t(a) += Sayi(r, a)
                    Next
                End If
            Next
            Return t
        End Function

        Private Sub FrmSipFisGridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles FrmSipFisGridView1.CellValueChanged
            ' This returns at once while YanBekle is set, whether by the caller, by Yeni, or by an
            ' earlier run of this handler that is still writing the row.
            If YanBekle OrElse e.Column Is Nothing Then Return
            Dim r = FrmSipFisGridView1.GetDataRow(e.RowHandle)
            If r Is Nothing Then Return
            ' Setting YanBekle here keeps change events raised by the writes below from
            ' re-entering. Finally clears it even after an error.
            YanBekle = True
            Try
                ' The stock card is looked up only when the code column changed and the line has
                ' no description yet. Changing the code of a filled line therefore keeps its old
                ' description and unit.
                If e.Column.FieldName = "SIPHARSTKKOD" AndAlso r("SIPHARSTKCINS").ToString.Trim = "" Then
                    Dim stk = ObredexForms.Veri.Tablo("SELECT TOP 1 STKCINSI, STKBIRIM FROM STKKART WITH(NOLOCK) WHERE STKKOD=@Kod", "@Kod", r("SIPHARSTKKOD").ToString.Trim)
                    ' An unknown code leaves the description empty, and the line is still
                    ' computed.
                    If stk.Rows.Count > 0 Then
                        r("SIPHARSTKCINS") = stk.Rows(0)("STKCINSI").ToString.Trim
                        r("SIPHARSTKBRM") = stk.Rows(0)("STKBIRIM").ToString.Trim
                    End If
                End If
                ' Every edit, of any column, recomputes this line and the whole footer.
                SatirHesapla(r)
                AltToplam()
            Catch ex As Exception
                Msg.Hata(ex)
            Finally
                YanBekle = False
            End Try
        End Sub

        ''' <summary>Saves the order (lines with a code) through the library's order writer; from a quote, the quote is marked with the order number.</summary>
        Public Function Kaydet() As Boolean
            ' This commits the cell still being edited into its DataRow. Without it, the last
            ' typed value would be missing from the save.
            FrmSipFisGridView1.CloseEditor()
            If txtcarkod.Text.Trim = "" Then
                Msg.Mesaj("Cari Kodu Boş Olamaz ...", True)
                Return False
            End If
            ' All lines are recomputed so the saved values do not depend on the edit handler
            ' having run, for example for cells the caller wrote while YanBekle was True.
            YanTopla()
            AltToplam()
            ' Only lines with a stock code are written, so the blank lines from Yeni are dropped.
            Dim satirlar = Tablo.Rows.Cast(Of DataRow).Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r("SIPHARSTKKOD").ToString.Trim <> "").ToList
            If satirlar.Count = 0 Then
                Msg.Mesaj("Sipariş Satırı Giriniz ...", True)
                Return False
            End If
            ' An empty date becomes today, and an empty due date becomes the order date.
            Dim tarih = If(txttarih.EditValue Is Nothing OrElse txttarih.EditValue Is DBNull.Value, Date.Today, CDate(txttarih.EditValue))
            Dim vade = If(txtvadetar.EditValue Is Nothing OrElse txtvadetar.EditValue Is DBNull.Value, tarih, CDate(txtvadetar.EditValue))
            Dim kur As Decimal
            ' An unparseable rate leaves kur at 0. Parsing uses the current culture.
            Decimal.TryParse(txtDovKur.Text, kur)
            Dim t = Toplamlar()
            ' The header totals come from Toplamlar. The order number is not set here: SIPFISREFNO
            ' and SIPFISEVRAKNO are read back from fis after CreateSiparis.
            Dim fis As New SIPFIS With {
                .SIPFISTIPI = _FisTip, .SIPFISCARKOD = txtcarkod.Text.Trim, .SIPFISCARUNVAN = txtcarunvan.Text.Trim, .SIPFISTAR = tarih,
                .SIPFISVADETAR = vade, .SIPFISEVRAKNO2 = txtEvrakNo2.Text.Trim, .SIPFISANADEPO = txtDepo.Text.Trim,
                .SIPFISODEMEKOD = txtodemesekli.Text.Trim, .SIPFISYETKILI = If(_Yetkili, ""), .SIPFISOZKOD1 = txtOzkod1.Text.Trim,
                .SIPFISOZKOD2 = txtOzkod2.Text.Trim, .SIPFISOZKOD3 = txtOzkod3.Text.Trim, .SIPFISDOVKOD = txtDovKod.Text.Trim, .SIPFISDOVKUR = kur,
                .SIPFISMALTOP = t("SIPHARTUTAR"), .SIPFISKALINDTTOP = t("SIPHARTOPLAMIND"), .SIPFISKDVTUTARI = t("SIPHARKDVTUTAR"),
                .SIPFISKDVMATRAHI = t("SIPHARKDVMATRAH"), .SIPFISGENTOPLAM = t("SIPHARTOPLAMTUT"), .SIPFISGENDOVTOP = t("SIPHARDOVTUTAR"),
                .SIPFISKAYNAK = If(_Teklif, 17, 0), .SIPFISSEVNO = If(ObredexCommon.Islemler.KulSevNo, ""),
                .SIPFISVERDAIRE = If(_VerDaire, ""), .SIPFISVERHESNO = If(_VerHesNo, "")}
            ' Each line takes the order date, the header account and the header source. An empty
            ' line depot falls back to the header depot, and empty due or delivery dates become
            ' Date.MinValue.
            For Each r In satirlar
                Dim tarihOku = Function(a As String) If(r(a) Is DBNull.Value, Date.MinValue, CDate(r(a)))
                fis.SIPHAREKET.Add(New SIPHAR With {
                    .SIPHARTAR = tarih, .SIPHARVADETAR = tarihOku("SIPHARVADETAR"), .SIPHARTERMINTAR = tarihOku("SIPHARTERMINTAR"),
                    .SIPHARCARKOD = fis.SIPFISCARKOD, .SIPHARDEPOKOD = If(r("SIPHARDEPOKOD").ToString.Trim = "", fis.SIPFISANADEPO, r("SIPHARDEPOKOD").ToString.Trim),
                    .SIPHARKODTIP = CInt(Sayi(r, "SIPHARKODTIP")), .SIPHARSTKKOD = r("SIPHARSTKKOD").ToString.Trim, .SIPHARSTKCINS = r("SIPHARSTKCINS").ToString.Trim,
                    .SIPHARSTKBRM = r("SIPHARSTKBRM").ToString.Trim, .SIPHARMIKTAR = Sayi(r, "SIPHARMIKTAR"), .SIPHARMIKTAR2 = Sayi(r, "SIPHARMIKTAR2"),
                    .SIPHARFIYTIP = r("SIPHARFIYTIP").ToString.Trim, .SIPHARFIYAT = Sayi(r, "SIPHARFIYAT"), .SIPHARTUTAR = Sayi(r, "SIPHARTUTAR"),
                    .SIPHARKDVYUZ = Sayi(r, "SIPHARKDVYUZ"), .SIPHARKDVTUTAR = Sayi(r, "SIPHARKDVTUTAR"), .SIPHARKDVMATRAH = Sayi(r, "SIPHARKDVMATRAH"),
                    .SIPHARTOPLAMIND = Sayi(r, "SIPHARTOPLAMIND"), .SIPHARTOPLAMTUT = Sayi(r, "SIPHARTOPLAMTUT"), .SIPHARISKYUZ1 = Sayi(r, "SIPHARISKYUZ1"),
                    .SIPHARISKYUZ2 = Sayi(r, "SIPHARISKYUZ2"), .SIPHARISKYUZ3 = Sayi(r, "SIPHARISKYUZ3"), .SIPHARTAKIPNO = r("SIPHARTAKIPNO").ToString.Trim,
                    .SIPHARDOVKOD = r("SIPHARDOVKOD").ToString.Trim, .SIPHARDOVKUR = Sayi(r, "SIPHARDOVKUR"), .SIPHARDOVTUTAR = Sayi(r, "SIPHARDOVTUTAR"),
                    .SIPHARDOVFIYAT = Sayi(r, "SIPHARDOVFIYAT"), .SIPHARACIKLAMA = r("SIPHARACIKLAMA").ToString.Trim, .SIPHARACIKLAMA1 = r("SIPHARACIKLAMA1").ToString.Trim,
                    .SIPHARACIKLAMA2 = r("SIPHARACIKLAMA2").ToString.Trim, .SIPHARACIKLAMA3 = r("SIPHARACIKLAMA3").ToString.Trim, .SIPHAROZKOD = r("SIPHAROZKOD").ToString.Trim,
                    .SIPHARKAYNAK = fis.SIPFISKAYNAK, .SIPHAREKINT1 = CInt(Sayi(r, "SIPHAREKINT1"))})
            Next
            ' A connection separate from Islemler.Command carries one transaction for both the
            ' order write and the quote update, so they commit together. An exception before
            ' Commit leaves the transaction to be rolled back when it is disposed.
            Using cn = ObredexForms.Veri.Baglanti()
                cn.Open()
                Using tr = cn.BeginTransaction()
                    Dim cmd As New SqlCommand With {.Connection = cn, .Transaction = tr}
                    Call New ObredexCommon.Obredex.Data.Eta.Manage.ManageSiparis(cmd, ObredexCommon.Islemler.MasterName, ObredexCommon.Islemler.KulKod,
                                                                               ObredexCommon.Islemler.SirketName).CreateSiparis(New List(Of SIPFIS) From {fis})
                    ' This runs after CreateSiparis because it needs the new SIPFISREFNO.
                    If _TeklifRef <> "" Then
                        cmd.CommandText = "UPDATE SATTEKFIS SET SATTEKFISSIPREFNO=@Sip WHERE SATTEKFISID=@Tek"
                        ' This clears any parameters left on the shared command before the update
                        ' adds its own.
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@Sip", fis.SIPFISREFNO)
                        cmd.Parameters.AddWithValue("@Tek", CInt(Val(_TeklifRef)))
                        cmd.ExecuteNonQuery()
                    End If
                    tr.Commit()
                End Using
            End Using
            ' This is reached only after Commit, so IResult and the order number box change only
            ' for a saved order.
            IResult = fis.SIPFISREFNO
            txtEvrakNo.Text = fis.SIPFISEVRAKNO
            Return True
        End Function

    End Class

End Namespace
