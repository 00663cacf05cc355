' Stands in for the ERP library's export screen (ObredexForms.FrmExport): writes a grid view or pivot to a file the user picks, in the format chosen.
Imports DevExpress.XtraEditors

Namespace ObredexForms

    Public Class FrmExport
        Inherits XtraForm

        ''' <summary>Format name, file filter and the export method of the grid/pivot (ExportTo...).</summary>
        Private Shared ReadOnly Bicimler As String(,) = {
            {"Excel (xlsx)", "Excel Dosyası|*.xlsx", "Xlsx"},
            {"Excel 97-2003 (xls)", "Excel 97-2003 Dosyası|*.xls", "Xls"},
            {"CSV", "CSV Dosyası|*.csv", "Csv"},
            {"Metin (txt)", "Metin Dosyası|*.txt", "Text"},
            {"HTML", "HTML Dosyası|*.html", "Html"},
            {"PDF", "PDF Dosyası|*.pdf", "Pdf"}}

        Private ReadOnly _Kaynak As Object
        Private ReadOnly _Baslik As String
        Private ReadOnly cmbBicim As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 220}
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()

        Public Sub New(view As DevExpress.XtraGrid.Views.Base.BaseView, baslik As String)
            Me.New(CObj(view), baslik)
        End Sub

        Public Sub New(pivot As DevExpress.XtraPivotGrid.PivotGridControl, baslik As String)
            Me.New(CObj(pivot), baslik)
        End Sub

        Private Sub New(kaynak As Object, baslik As String)
            _Kaynak = kaynak
            _Baslik = If(baslik, "")
            Text = "Dışa Aktar - " & _Baslik
            Size = New Size(420, 150)
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            StartPosition = FormStartPosition.CenterParent
            For i = 0 To Bicimler.GetLength(0) - 1
                cmbBicim.Items.Add(Bicimler(i, 0))
            Next
            cmbBicim.SelectedIndex = 0
            Dim ust As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 40, .Padding = New Padding(8)}
            ust.Controls.Add(New Label With {.Text = "Biçim:", .AutoSize = True, .Margin = New Padding(0, 6, 6, 0)})
            ust.Controls.Add(cmbBicim)
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
            Dim btnKapat As New SimpleButton With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}
            Dim btnAktar As New SimpleButton With {.Text = "Dışa Aktar", .AutoSize = True}
            AddHandler btnAktar.Click, Sub() Aktar()
            ' Opened with Show (not as a dialog) the DialogResult alone would not close it.
            AddHandler btnKapat.Click, Sub() If Not Modal Then Close()
            alt.Controls.Add(btnKapat)
            alt.Controls.Add(btnAktar)
            Controls.Add(ust)
            Controls.Add(alt)
            CancelButton = btnKapat
        End Sub

        ''' <summary>Asks for the file name and writes it.</summary>
        Private Sub Aktar()
            Try
                Dim i = cmbBicim.SelectedIndex
                Dim ad = String.Concat(_Baslik.Split(IO.Path.GetInvalidFileNameChars())).Trim
                Using dlg As New SaveFileDialog With {.Filter = Bicimler(i, 1), .FileName = If(ad = "", "Liste", ad), .OverwritePrompt = True}
                    If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                    Yaz(dlg.FileName, i)
                    Msg.Mesaj("Dosya Kaydedildi: " & dlg.FileName, False)
                End Using
                DialogResult = DialogResult.OK
                If Not Modal Then Close()
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        ''' <summary>Writes the grid/pivot to yol in format number bicim (the order of the list).</summary>
        Public Sub Yaz(yol As String, bicim As Integer)
            CallByName(_Kaynak, "ExportTo" & Bicimler(bicim, 2), CallType.Method, yol)
        End Sub

    End Class

End Namespace
