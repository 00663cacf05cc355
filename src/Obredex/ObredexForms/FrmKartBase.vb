' Stands in for the ERP library's card screens at their plainest: a saved record's fields read from its table, or a new record's code and name saved as a row.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexForms

    Public Class FrmKartBase
        Inherits XtraForm

        Public ReadOnly txtKod As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtAdi As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        Public ReadOnly GridView1 As New GridView(GridControl1)
        Private ReadOnly btnKaydet As New SimpleButton With {.Text = "Kaydet"}
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()
        ''' <summary>
        ''' Only TabloAyarla sets these. Only the code and name values are sent as parameters; the
        ''' table and column names go into the SQL text as they are.
        ''' </summary>
        Private _Tablo, _KodAlan, _AdAlan As String

        Protected Sub New(baslik As String, tablo As String, kodAlan As String, adAlan As String)
            Text = baslik
            Size = New Size(620, 560)
            StartPosition = FormStartPosition.CenterParent
            KeyPreview = True
            TabloAyarla(tablo, kodAlan, adAlan)
            GridControl1.MainView = GridView1
            GridView1.OptionsBehavior.Editable = False
            Dim ust As New TableLayoutPanel With {.Dock = DockStyle.Top, .Height = 62, .ColumnCount = 2, .RowCount = 2, .Padding = New Padding(4)}
            ust.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 80))
            ust.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            ust.Controls.Add(New Label With {.Text = "Kodu", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}, 0, 0)
            ust.Controls.Add(txtKod, 1, 0)
            ust.Controls.Add(New Label With {.Text = "Adı", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}, 0, 1)
            ust.Controls.Add(txtAdi, 1, 1)
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
            Dim btnKapat As New SimpleButton With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}
            ' Close is called directly so that the button also closes the form when it was opened
            ' with Show.
            AddHandler btnKapat.Click, Sub() Close()
            AddHandler btnKaydet.Click, Sub() Kaydet()
            alt.Controls.Add(btnKapat)
            alt.Controls.Add(btnKaydet)
            Controls.Add(GridControl1)
            Controls.Add(ust)
            Controls.Add(alt)
            CancelButton = btnKapat
            ' The save button stays hidden until YeniKayit shows it.
            btnKaydet.Visible = False
        End Sub

        ''' <summary>The table of the card, its code column and its name column.</summary>
        Protected Sub TabloAyarla(tablo As String, kodAlan As String, adAlan As String)
            _Tablo = tablo
            _KodAlan = kodAlan
            _AdAlan = adAlan
        End Sub

        ''' <summary>Shows the saved record with this code: every column of its row, read-only.</summary>
        Protected Sub EskiKayit(kod As String)
            ' The code is trimmed. TOP 1 means that if a code appears more than once, only one of
            ' its rows is shown.
            Dim dt = Veri.Tablo("SELECT TOP 1 * FROM " & _Tablo & " WITH(NOLOCK) WHERE " & _KodAlan & "=@Kod", "@Kod", If(kod, "").Trim)
            Dim alanlar As New DataTable
            alanlar.Columns.Add("ALAN", GetType(String))
            alanlar.Columns.Add("DEGER", GetType(String))
            txtKod.Text = If(kod, "").Trim
            txtAdi.Text = ""
            If dt.Rows.Count > 0 Then
                For Each c As DataColumn In dt.Columns
                    ' Each column of the row becomes one grid row: its name in upper case and its
                    ' value as trimmed text. A NULL value shows as "".
                    alanlar.Rows.Add(c.ColumnName.ToUpperInvariant, dt.Rows(0)(c).ToString.Trim)
                Next
                ' _AdAlan must be a column of this table, or the row lookup throws.
                txtAdi.Text = dt.Rows(0)(_AdAlan).ToString.Trim
            Else
                ' When no row is found, the code is still shown, the name stays blank and the grid
                ' is empty.
                Msg.Mesaj("Kayıt Bulunamadı ...", True)
            End If
            ' Clearing the columns lets the grid create ALAN and DEGER from the new table. The
            ' caption lines below depend on those columns existing.
            GridView1.Columns.Clear()
            GridControl1.DataSource = alanlar
            GridView1.Columns("ALAN").Caption = "Alan"
            GridView1.Columns("DEGER").Caption = "Değer"
            ' A shown record cannot be edited. Only YeniKayit makes the fields editable again.
            txtKod.Properties.ReadOnly = True
            txtAdi.Properties.ReadOnly = True
            btnKaydet.Visible = False
        End Sub

        ''' <summary>A blank card: code and name are entered and saved.</summary>
        Protected Sub YeniKayit()
            txtKod.Text = ""
            txtAdi.Text = ""
            ' Removes the data source so that the previous record's fields disappear.
            GridControl1.DataSource = Nothing
            txtKod.Properties.ReadOnly = False
            txtAdi.Properties.ReadOnly = False
            btnKaydet.Visible = True
        End Sub

        ''' <summary>Saves the new record (code and name) and shows it; a used or empty code is refused.</summary>
        Public Function Kaydet() As Boolean
            Dim kod = txtKod.Text.Trim
            If kod = "" Then
                Msg.Mesaj("Kod Boş Olamaz ...", True)
                Return False
            End If
            ' Refuses the code when any row already uses it. The comparison follows the database's
            ' collation.
            If CInt(Veri.Deger("SELECT COUNT(*) FROM " & _Tablo & " WHERE " & _KodAlan & "=@Kod", "@Kod", kod)) > 0 Then
                Msg.Mesaj("Bu Kod Daha Önce Kullanılmış ...", True)
                Return False
            End If
            ' Only the code and name columns are given. The table's other columns take their
            ' defaults or NULL.
            Veri.Calistir("INSERT INTO " & _Tablo & " (" & _KodAlan & "," & _AdAlan & ") VALUES (@Kod,@Adi)", "@Kod", kod, "@Adi", txtAdi.Text.Trim)
            ' Reloads the new row from the database. This shows it read-only and hides the save
            ' button again.
            EskiKayit(kod)
            Return True
        End Function

    End Class

End Namespace
