' Stands in for the ERP library's CRM activity screen (ObredexCrmForms.FrmAktivite): the activities noted on a record of a module (AKTIVITE rows), and a new one added.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexCrmForms

    Public Class FrmAktivite
        Inherits XtraForm

        Public ReadOnly txtKonu As New TextEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly txtAciklama As New MemoEdit With {.Dock = DockStyle.Fill}
        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        Public ReadOnly GridView1 As New GridView(GridControl1)
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()
        ''' <summary>
        ''' These two values identify the record. Together they filter the list and are written into
        ''' every new activity row.
        ''' </summary>
        Private ReadOnly _RefNo, _Modul As Integer

        Public Sub New(refNo As Integer, ek As String, Optional modul As Integer = 43)
            _RefNo = refNo
            _Modul = modul
            Text = "Aktivite - " & refNo
            Size = New Size(700, 520)
            StartPosition = FormStartPosition.CenterParent
            GridControl1.MainView = GridView1
            GridView1.OptionsBehavior.Editable = False
            GridView1.Columns.AddVisible("AKTTAR", "Tarih")
            GridView1.Columns.AddVisible("KULADI", "Kullanıcı")
            GridView1.Columns.AddVisible("AKTKONU", "Konu")
            GridView1.Columns.AddVisible("AKTACIKLAMA", "Açıklama")
            ' This is a two-row entry area: the subject gets a fixed 28-pixel row and the
            ' description takes the rest of the 130 pixels. The labels sit in an 80-pixel column.
            Dim giris As New TableLayoutPanel With {.Dock = DockStyle.Top, .Height = 130, .ColumnCount = 2, .RowCount = 2, .Padding = New Padding(4)}
            giris.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 80))
            giris.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            giris.RowStyles.Add(New RowStyle(SizeType.Absolute, 28))
            giris.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
            giris.Controls.Add(New Label With {.Text = "Konu", .Dock = DockStyle.Fill}, 0, 0)
            giris.Controls.Add(txtKonu, 1, 0)
            giris.Controls.Add(New Label With {.Text = "Açıklama", .Dock = DockStyle.Fill}, 0, 1)
            giris.Controls.Add(txtAciklama, 1, 1)
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
            Dim btnKapat As New SimpleButton With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}
            Dim btnKaydet As New SimpleButton With {.Text = "Kaydet"}
            ' Errors from Kaydet, such as a failed insert, are shown through Msg.Hata so that they
            ' do not escape the click handler.
            AddHandler btnKaydet.Click, Sub()
                                            Try
                                                Kaydet()
                                            Catch ex As Exception
                                                Msg.Hata(ex)
                                            End Try
                                        End Sub
            alt.Controls.AddRange({btnKapat, btnKaydet})
            ' The panels added after the grid are docked first: alt at the bottom and giris at the
            ' top. The grid fills what is left between them.
            Controls.Add(GridControl1)
            Controls.Add(giris)
            Controls.Add(alt)
            ' Esc presses btnKapat. Its DialogResult of Cancel closes the form when it is shown as
            ' a dialog.
            CancelButton = btnKapat
            Listele()
        End Sub

        Public Sub Listele()
            ' Lists the activities newest first. The user table's name comes from Veri.Master.
            ' When no user row matches, ISNULL shows the raw user code, so the row is still
            ' listed.
            GridControl1.DataSource = ObredexForms.Veri.Tablo(
                "SELECT A.AKTTAR, ISNULL(K.KULADI, A.AKTKULKOD) AS KULADI, A.AKTKONU, A.AKTACIKLAMA FROM AKTIVITE A WITH(NOLOCK) " &
                "LEFT JOIN " & ObredexForms.Veri.Master("KULLANICI") & " K ON K.KULKOD=A.AKTKULKOD " &
                "WHERE A.AKTMODUL=@Modul AND A.AKTREFNO=@Ref ORDER BY A.AKTTAR DESC", "@Modul", _Modul, "@Ref", _RefNo)
        End Sub

        ''' <summary>Adds the activity typed in (by the signed-in user, now).</summary>
        Public Sub Kaydet()
            ' The subject is required and the description may be empty. Nothing is written when
            ' the subject is blank.
            If txtKonu.Text.Trim = "" Then
                Msg.Mesaj("Konu Boş Olamaz ...", True)
                Return
            End If
            ' The timestamp comes from the database server through GETDATE, not from the client
            ' clock. The user is the signed-in code from Islemler.KulKod.
            ObredexForms.Veri.Calistir("INSERT INTO AKTIVITE (AKTMODUL, AKTREFNO, AKTTAR, AKTKULKOD, AKTKONU, AKTACIKLAMA) VALUES (@Modul, @Ref, GETDATE(), @Kul, @Konu, @Aciklama)",
                "@Modul", _Modul, "@Ref", _RefNo, "@Kul", ObredexCommon.Islemler.KulKod, "@Konu", txtKonu.Text.Trim, "@Aciklama", txtAciklama.Text.Trim)
            ' The inputs are cleared only after the insert returns. If Calistir throws, the typed
            ' text stays so it can be saved again.
            txtKonu.Text = ""
            txtAciklama.Text = ""
            Listele()
        End Sub

    End Class

End Namespace
