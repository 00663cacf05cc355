' Stands in for the ERP library's supplier-group screen (ObredexCariForms.FrmTedarikciGrubu): a named group of suppliers (accounts or prospects) saved as SATTEDGRP rows.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexCariForms

    Public Class FrmTedarikciGrubu
        Inherits XtraForm

        ''' <summary>
        ''' These names are used three ways: as the grid columns, as the DataTable columns and as
        ''' the SATTEDGRP insert columns. Basliklar holds the caption at the same index, so the two
        ''' arrays must keep the same length and order.
        ''' </summary>
        Private Shared ReadOnly Alanlar As String() = {"TEDGRPTIP", "TEDGRPKOD", "TEDGRPUNVAN", "TEDGRPYETKILI", "TEDGRPEMAIL", "TEDGRPTEL", "TEDGRPACIKLAMA"}
        Private Shared ReadOnly Basliklar As String() = {"Tip", "Kod", "Ünvan", "Yetkili", "E-Posta", "Telefon", "Açıklama"}

        Public ReadOnly txtGrupAdi As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        Public ReadOnly GridView1 As New GridView(GridControl1)
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()
        ''' <summary>
        ''' Yeni rebuilds this table, whose string columns are named from Alanlar. Both the grid and
        ''' Kaydet read it.
        ''' </summary>
        Private _Tablo As DataTable

        Public Sub New()
            Text = "Tedarikçi Grubu"
            Size = New Size(820, 480)
            StartPosition = FormStartPosition.CenterParent
            GridControl1.MainView = GridView1
            GridView1.OptionsBehavior.Editable = True
            For i = 0 To Alanlar.Length - 1
                GridView1.Columns.AddVisible(Alanlar(i), Basliklar(i))
            Next
            Dim ust As New Panel With {.Dock = DockStyle.Top, .Height = 30, .Padding = New Padding(4)}
            ust.Controls.Add(txtGrupAdi)
            ust.Controls.Add(New Label With {.Text = "Grup Adı:", .Dock = DockStyle.Left, .Width = 70, .TextAlign = ContentAlignment.MiddleLeft})
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
            Dim btnKapat As New SimpleButton With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}
            Dim btnKaydet As New SimpleButton With {.Text = "Kaydet"}
            Dim btnSil As New SimpleButton With {.Text = "Satır Sil"}
            Dim btnAday As New SimpleButton With {.Text = "Aday Ekle"}
            Dim btnCari As New SimpleButton With {.Text = "Cari Ekle"}
            AddHandler btnKapat.Click, Sub() Close()
            AddHandler btnKaydet.Click, Sub()
                                            ' If Kaydet returns False, it has already shown its
                                            ' message and the form stays open. An exception is
                                            ' reported and also leaves the form open, so only a
                                            ' successful save closes it with OK.
                                            Try
                                                If Kaydet() Then DialogResult = DialogResult.OK : Close()
                                            Catch ex As Exception
                                                Msg.Hata(ex)
                                            End Try
                                        End Sub
            ' Only a focused data row (handle 0 or more) is deleted. Negative handles are not data
            ' rows and are ignored.
            AddHandler btnSil.Click, Sub() If GridView1.FocusedRowHandle >= 0 Then GridView1.DeleteRow(GridView1.FocusedRowHandle)
            AddHandler btnCari.Click, Sub()
                                          ' The list allows multi-select, and each picked account
                                          ' becomes a "Cari" row. A code already in the grid is
                                          ' added again as another row.
                                          Dim f As New FrmListCarKart(True)
                                          If f.ShowDialog(Me) = DialogResult.OK Then
                                              For Each c In f.Result
                                                  SatirEkle("Cari", c.CarKod, c.CarUnvan)
                                              Next
                                          End If
                                      End Sub
            AddHandler btnAday.Click, Sub()
                                          ' TedarikPot only picks the list's title, which here is
                                          ' the prospect-list title. The rows still come from
                                          ' SATKART.
                                          Dim f As New FrmListPotKart(FrmListPotKart.PotType.TedarikPot, True)
                                          If f.ShowDialog(Me) = DialogResult.OK Then
                                              For Each c In f.Result
                                                  SatirEkle("Aday", c.SatKod, c.SatUnvan)
                                              Next
                                          End If
                                      End Sub
            ' The panel flows right to left, so Kapat sits rightmost and Cari Ekle leftmost.
            alt.Controls.AddRange({btnKapat, btnKaydet, btnSil, btnAday, btnCari})
            ' The grid is added before the top and bottom panels, so its Fill docking takes only
            ' the space they leave.
            Controls.Add(GridControl1)
            Controls.Add(ust)
            Controls.Add(alt)
            CancelButton = btnKapat
            ' The table must exist before any SatirEkle call adds rows to it.
            Yeni()
        End Sub

        ''' <summary>A new, empty group.</summary>
        Public Sub Yeni()
            ' A fresh table drops earlier rows along with their states.
            _Tablo = New DataTable
            For Each a In Alanlar
                _Tablo.Columns.Add(a, GetType(String))
            Next
            txtGrupAdi.Text = ""
            GridControl1.DataSource = _Tablo
        End Sub

        ''' <summary>Adds a member; its contact details come from its card (CARKART or SATKART).</summary>
        Public Sub SatirEkle(tip As String, kod As String, unvan As String)
            ' "Aday" rows look up SATKART and any other tip looks up CARKART. Only the contact
            ' person is read; e-mail, phone and note start empty for the user to type.
            Dim kart = If(tip = "Aday",
                ObredexForms.Veri.Tablo("SELECT TOP 1 SATYETKILI AS YETKILI FROM SATKART WITH(NOLOCK) WHERE SATKOD=@Kod", "@Kod", kod),
                ObredexForms.Veri.Tablo("SELECT TOP 1 CARYETKILI AS YETKILI FROM CARKART WITH(NOLOCK) WHERE CARKOD=@Kod", "@Kod", kod))
            ' An unknown code gives an empty contact, and so does a NULL value.
            Dim yetkili = If(kart.Rows.Count > 0, kart.Rows(0)("YETKILI").ToString.Trim, "")
            _Tablo.Rows.Add(tip, kod, unvan, yetkili, "", "", "")
        End Sub

        ''' <summary>Saves the group's members with a code; a group name already in use is refused.</summary>
        Public Function Kaydet() As Boolean
            ' This commits a cell still being edited, so its value is in _Tablo before the rows
            ' are read.
            GridView1.CloseEditor()
            Dim ad = txtGrupAdi.Text.Trim
            If ad = "" Then
                Msg.Mesaj("Grup Adı Boş Olamaz ...", True)
                Return False
            End If
            ' The name is checked against every SATTEDGRP row. An existing group therefore cannot
            ' be saved again under its name; it is never updated here.
            If CInt(ObredexForms.Veri.Deger("SELECT COUNT(*) FROM SATTEDGRP WHERE TEDGRPADI=@Adi", "@Adi", ad)) > 0 Then
                Msg.Mesaj("Bu Grup Adı Daha Önce Kullanılmış ...", True)
                Return False
            End If
            ' Reading a field of a Deleted row throws, so the state test comes first in the
            ' AndAlso. Rows with a blank code are left out.
            Dim uyeler = _Tablo.Rows.Cast(Of DataRow).Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r("TEDGRPKOD").ToString.Trim <> "").ToList
            If uyeler.Count = 0 Then
                Msg.Mesaj("Gruba Tedarikçi Ekleyiniz ...", True)
                Return False
            End If
            ' This builds one statement reused for every member: INSERT INTO SATTEDGRP
            ' (TEDGRPADI,TEDGRPTIP,...,TEDGRPACIKLAMA) VALUES
            ' (@Adi,@TEDGRPTIP,...,@TEDGRPACIKLAMA).
            Dim sql = "INSERT INTO SATTEDGRP (TEDGRPADI," & String.Join(",", Alanlar) & ") VALUES (@Adi,@" & String.Join(",@", Alanlar) & ")"
            For Each r In uyeler
                ' Parameters go in as alternating names and values. For a "Cari" row this gives
                ' "@Adi", name, "@TEDGRPTIP", "Cari", and so on. Every member row stores the same
                ' group name.
                Dim p As New List(Of Object) From {"@Adi", ad}
                For Each a In Alanlar
                    p.Add("@" & a)
                    p.Add(r(a).ToString.Trim)
                Next
                ObredexForms.Veri.Calistir(sql, p.ToArray)
            Next
            ' The saved message shows only after every member row is inserted.
            Msg.Mesaj(Msg.Saved, False)
            Return True
        End Function

    End Class

End Namespace
