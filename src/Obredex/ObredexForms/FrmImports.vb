' Stands in for the ERP library's import screen (ObredexForms.FrmImports): reads a CSV/text file whose first line names the grid's columns into the grid's empty rows.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexForms

    Public Class FrmImports
        Inherits XtraForm

        ''' <summary>
        ''' This is the caller's grid view. Every imported value is written into its rows.
        ''' </summary>
        Private ReadOnly _View As GridView
        Private ReadOnly Msg As New ObredexCommon.Obredex.Editors.Messages()

        Public Sub New(view As GridView, modul As ObredexCommon.Obredex.Enums.Moduller)
            _View = view
            Text = "Dosyadan Aktar"
            Size = New Size(460, 170)
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            StartPosition = FormStartPosition.CenterParent
            ' Only the visible field names are listed as a hint. Aktar also matches captions and
            ' hidden columns.
            Dim alanlar = String.Join(", ", view.Columns.Cast(Of GridColumn).Where(Function(c) c.Visible).Select(Function(c) c.FieldName))
            Controls.Add(New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(8),
                .Text = "CSV ya da sekmeyle ayrılmış metin dosyası. İlk satır sütun adlarıdır (alan adı ya da başlık): " & alanlar})
            Dim alt As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
            Dim btnKapat As New SimpleButton With {.Text = "Kapat", .DialogResult = DialogResult.Cancel}
            Dim btnSec As New SimpleButton With {.Text = "Dosya Seç ve Aktar", .AutoSize = True}
            AddHandler btnSec.Click, Sub() DosyaSec()
            alt.Controls.Add(btnKapat)
            alt.Controls.Add(btnSec)
            Controls.Add(alt)
            CancelButton = btnKapat
        End Sub

        Private Sub DosyaSec()
            Try
                Using dlg As New OpenFileDialog With {.Filter = "CSV / Metin Dosyası|*.csv;*.txt|Tüm Dosyalar|*.*"}
                    If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                    Dim n = Aktar(dlg.FileName)
                    Msg.Mesaj(n & " Satır Aktarıldı ...", False)
                End Using
                ' The result is set only after a successful import, which closes the form when it
                ' is shown modally. On an error the form stays open.
                DialogResult = DialogResult.OK
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Writes each line of the file into the next row whose imported cells are all empty (a new row when none is left),
        ''' through the focused row so that the screen's own cell handlers run. Returns the number of lines written.
        ''' </summary>
        Public Function Aktar(yol As String) As Integer
            ' Blank lines are removed before the header is taken. A file with only a header, or
            ' with nothing, imports 0 rows.
            Dim satirlar = File.ReadAllLines(yol).Where(Function(s) s.Trim <> "").ToList
            If satirlar.Count < 2 Then Return 0
            ' The separator is chosen from the header line alone: tab first, then semicolon,
            ' otherwise comma. For example, "KOD;ADI" picks ";".
            Dim ayrac = If(satirlar(0).Contains(vbTab), vbTab, If(satirlar(0).Contains(";"), ";", ","))
            Dim kolonlar As New List(Of GridColumn)
            ' Adds one entry per header field, with Nothing where no column matches. This keeps
            ' the positions aligned with the data fields of each line.
            For Each ad In Bol(satirlar(0), ayrac)
                kolonlar.Add(_View.Columns.Cast(Of GridColumn).FirstOrDefault(
                    Function(c) String.Equals(c.FieldName, ad.Trim, StringComparison.OrdinalIgnoreCase) OrElse
                                String.Equals(c.Caption, ad.Trim, StringComparison.OrdinalIgnoreCase)))
            Next
            Dim satir = 0
            Dim sayi = 0
            For Each s In satirlar.Skip(1)
                ' Skips rows that already hold a value in any matched column. satir carries over
                ' between lines, so the search continues after the last row filled.
                While satir < _View.DataRowCount AndAlso Not Bos(satir, kolonlar)
                    satir += 1
                End While
                ' A new row is appended only when no empty existing row is left.
                If satir >= _View.DataRowCount Then _View.AddNewRow()
                _View.FocusedRowHandle = satir
                Dim degerler = Bol(s, ayrac)
                ' Values beyond the header's field count are ignored. A short line leaves the
                ' remaining columns untouched. For example, a 3-field header with a 5-field line
                ' writes 3 values.
                For i = 0 To Math.Min(degerler.Count, kolonlar.Count) - 1
                    ' Values are written as trimmed strings, and fields whose header matched no
                    ' column are skipped.
                    If kolonlar(i) IsNot Nothing Then _View.SetFocusedRowCellValue(kolonlar(i), degerler(i).Trim)
                Next
                ' Moves past the row just filled so that the next line cannot land in it again.
                satir += 1
                sayi += 1
            Next
            Return sayi
        End Function

        Private Function Bos(satir As Integer, kolonlar As List(Of GridColumn)) As Boolean
            For Each c In kolonlar
                ' NULL and DBNull both count as empty here. If no header name matches, every row
                ' counts as empty.
                If c IsNot Nothing AndAlso If(_View.GetRowCellValue(satir, c), "").ToString.Trim <> "" Then Return False
            Next
            Return True
        End Function

        ''' <summary>Splits a line at the separator; a field in double quotes may hold the separator and "" for a quote.</summary>
        Private Shared Function Bol(s As String, ayrac As String) As List(Of String)
            Dim alanlar As New List(Of String)
            Dim sb As New Text.StringBuilder
            ' This is True while inside a quoted field. The quote characters themselves are never
            ' kept.
            Dim tirnak = False
            Dim i = 0
            While i < s.Length
                Dim c = s(i)
                If tirnak Then
                    ' Inside quotes, a doubled quote yields one quote, and the second one is
                    ' skipped.
                    If c = """"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = """"c Then
                        sb.Append(""""c) : i += 1
                    ElseIf c = """"c Then
                        tirnak = False
                    Else
                        sb.Append(c)
                    End If
                ElseIf c = """"c Then
                    tirnak = True
                ElseIf c = ayrac(0) Then
                    alanlar.Add(sb.ToString) : sb.Clear()
                Else
                    sb.Append(c)
                End If
                i += 1
            End While
            ' The last field is added after the loop. So "a,b," gives three fields with an empty
            ' last one, and x,"a,b","""" gives x, a,b and ".
            alanlar.Add(sb.ToString)
            Return alanlar
        End Function

    End Class

End Namespace
