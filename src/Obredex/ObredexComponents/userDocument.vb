' Stands in for the ERP library's document control (ObredexComponents.userDocument): the files of a record's folder, with add, open and delete.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexComponents

    Public Class userDocument
        Inherits UserControl

        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        ''' <summary>
        ''' GridView1 is declared WithEvents so that the Handles clause on GridView1_DoubleClick can
        ''' bind to it. It is built over GridControl1 and becomes the grid's MainView in the
        ''' constructor.
        ''' </summary>
        Public WithEvents GridView1 As New GridView(GridControl1) With {.Name = "GridView1"}
        Private ReadOnly btnEkle As New SimpleButton With {.Text = "Ekle", .AutoSize = True}
        Private ReadOnly btnAc As New SimpleButton With {.Text = "Aç", .AutoSize = True}
        Private ReadOnly btnSil As New SimpleButton With {.Text = "Sil", .AutoSize = True}
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()
        ''' <summary>
        ''' Holds the folder being shown. Only Getir sets it, always trimmed, with Nothing turned
        ''' into "". While it is "", Listele binds an empty table and Ekle refuses to add.
        ''' </summary>
        Private _Yol As String = ""

        Public Sub New()
            GridControl1.MainView = GridView1
            GridView1.OptionsBehavior.Editable = False
            ' These grid columns bind by field name to the DataTable that Listele builds. That
            ' table's YOL column has no grid column, so the full path stays hidden but SeciliDosya
            ' can still read it from the focused row.
            GridView1.Columns.AddVisible("DOSYA", "Dosya")
            GridView1.Columns.AddVisible("BOYUT", "Boyut (KB)")
            GridView1.Columns.AddVisible("TARIH", "Tarih")
            Dim ust As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32}
            ust.Controls.AddRange({btnEkle, btnAc, btnSil})
            AddHandler btnEkle.Click, Sub() Ekle()
            AddHandler btnAc.Click, Sub() Ac()
            AddHandler btnSil.Click, Sub() Sil()
            ' In WinForms the control added last is docked first. The top button panel therefore
            ' takes its strip before the grid, which is docked Fill, takes the remaining space.
            Controls.Add(GridControl1)
            Controls.Add(ust)
            ' With _Yol still "", this binds an empty table, so the grid shows its columns before
            ' Getir is first called.
            Listele()
        End Sub

        ''' <summary>Shows the files of folder yol ("" shows nothing); olustur makes the folder when it is missing.</summary>
        Public Sub Getir(yol As String, Optional olustur As Boolean = False)
            _Yol = If(yol, "").Trim
            ' The folder is created here only when olustur is True and the path is non-empty.
            ' Otherwise a missing folder simply lists no files until Ekle creates it.
            If olustur AndAlso _Yol <> "" AndAlso Not Directory.Exists(_Yol) Then Directory.CreateDirectory(_Yol)
            Listele()
        End Sub

        ''' <summary>Hides adding and deleting: the files can only be opened.</summary>
        Public Sub GizleIslemler()
            btnEkle.Visible = False
            btnSil.Visible = False
        End Sub

        Private Sub Listele()
            Dim dt As New DataTable
            dt.Columns.Add("DOSYA", GetType(String))
            dt.Columns.Add("BOYUT", GetType(Decimal))
            dt.Columns.Add("TARIH", GetType(Date))
            dt.Columns.Add("YOL", GetType(String))
            If _Yol <> "" AndAlso Directory.Exists(_Yol) Then
                ' Only the files directly in the folder are listed, not subfolders, sorted by
                ' name. The size is shown in KB to one decimal, for example 1536 bytes / 1024 =
                ' 1.5. YOL keeps the full path for opening and deleting.
                For Each f In New DirectoryInfo(_Yol).GetFiles().OrderBy(Function(x) x.Name)
                    dt.Rows.Add(f.Name, Math.Round(f.Length / 1024D, 1), f.LastWriteTime, f.FullName)
                Next
            End If
            ' Every call builds a new table from the disk, so the grid always reflects the folder
            ' as it is now.
            GridControl1.DataSource = dt
        End Sub

        Private Function SeciliDosya() As String
            ' A negative handle means no data row is focused. Returning "" makes Ac and Sil do
            ' nothing.
            If GridView1.FocusedRowHandle < 0 Then Return ""
            Return If(GridView1.GetFocusedRowCellValue("YOL"), "").ToString
        End Function

        Private Sub Ekle()
            Try
                If _Yol = "" Then
                    Msg.Mesaj("Doküman Eklemek İçin Önce Kaydı Kaydediniz ...", True)
                    Return
                End If
                Using dlg As New OpenFileDialog With {.Multiselect = True, .Title = "Doküman Ekle"}
                    If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                    ' The folder may not exist yet if Getir was called without olustur.
                    ' CreateDirectory does nothing when the folder is already there.
                    Directory.CreateDirectory(_Yol)
                    For Each f In dlg.FileNames
                        ' Each chosen file keeps its own name in the record folder. A file already
                        ' there with that name is overwritten without asking.
                        File.Copy(f, Path.Combine(_Yol, Path.GetFileName(f)), True)
                    Next
                End Using
                ' The list is refreshed only after every copy succeeds. If a copy throws, the
                ' later files are skipped and the grid keeps the old list until the next Listele.
                Listele()
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        Private Sub Ac()
            Try
                Dim f = SeciliDosya()
                ' UseShellExecute must be True for the operating system to open the file with its
                ' associated program instead of trying to run it as an executable.
                If f <> "" Then Process.Start(New ProcessStartInfo(f) With {.UseShellExecute = True})
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        Private Sub Sil()
            Try
                Dim f = SeciliDosya()
                If f = "" Then Return
                ' Any answer other than OK leaves the file in place.
                If Msg.Sor(Msg.AskDelete, True) <> DialogResult.OK Then Return
                File.Delete(f)
                Listele()
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        ''' <summary>
        ''' A double-click does the same as btnAc: it opens the focused row's file.
        ''' </summary>
        Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
            Ac()
        End Sub

    End Class

End Namespace
