' Stand-in for the DevExpress.XtraPrinting export work: writes the visible rows of a view or pivot as CSV, text, HTML, SpreadsheetML (xls/xlsx) or a plain PDF.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Security
Imports System.Text

Namespace DevExpress.XtraPrinting

    Friend Module ExportWriter

        Friend Sub Write(view As DevExpress.XtraGrid.Views.Base.BaseView, filePath As String, kind As String)
            Dim headers As New List(Of String)
            Dim rows As New List(Of String())
            view.GetExportTable(headers, rows)
            Write(filePath, kind, If(view.Name, "Sheet1"), headers, rows)
        End Sub

        Friend Sub Write(filePath As String, kind As String, title As String, headers As List(Of String), rows As List(Of String()))
            Dim dir = Path.GetDirectoryName(Path.GetFullPath(filePath))
            If Not Directory.Exists(dir) Then Directory.CreateDirectory(dir)
            Select Case kind
                Case "csv" : File.WriteAllText(filePath, Delimited(headers, rows, CultureInfo.CurrentCulture.TextInfo.ListSeparator), New UTF8Encoding(True))
                Case "txt" : File.WriteAllText(filePath, Delimited(headers, rows, vbTab), New UTF8Encoding(True))
                Case "html" : File.WriteAllText(filePath, Html(title, headers, rows), New UTF8Encoding(False))
                ' The xlsx kind writes the same SpreadsheetML XML text as xls, unlike DevExpress,
                ' whose XLSX export writes an Office Open XML package.
                Case "xls", "xlsx" : File.WriteAllText(filePath, SpreadsheetMl(title, headers, rows), New UTF8Encoding(False))
                Case "pdf" : File.WriteAllBytes(filePath, Pdf(headers, rows))
            End Select
        End Sub

        Private Function Delimited(headers As List(Of String), rows As List(Of String()), sep As String) As String
            Dim sb As New StringBuilder
            Dim q = Function(s As String) As String
                        s = If(s, "")
                        If s.Contains(sep) OrElse s.Contains("""") OrElse s.Contains(vbLf) OrElse s.Contains(vbCr) Then Return """" & s.Replace("""", """""") & """"
                        Return s
                    End Function
            sb.AppendLine(String.Join(sep, headers.Select(q)))
            For Each r In rows
                sb.AppendLine(String.Join(sep, r.Select(q)))
            Next
            Return sb.ToString()
        End Function

        Private Function Html(title As String, headers As List(Of String), rows As List(Of String())) As String
            Dim sb As New StringBuilder
            sb.AppendLine("<!DOCTYPE html><html><head><meta charset=""utf-8""><title>" & WebUtility.HtmlEncode(title) & "</title></head><body>")
            sb.AppendLine("<table border=""1"" cellspacing=""0"" cellpadding=""3"">")
            sb.Append("<tr>")
            For Each h In headers
                sb.Append("<th>").Append(WebUtility.HtmlEncode(h)).Append("</th>")
            Next
            sb.AppendLine("</tr>")
            For Each r In rows
                sb.Append("<tr>")
                For Each c In r
                    sb.Append("<td>").Append(WebUtility.HtmlEncode(If(c, ""))).Append("</td>")
                Next
                sb.AppendLine("</tr>")
            Next
            sb.AppendLine("</table></body></html>")
            Return sb.ToString()
        End Function

        Private Function SpreadsheetMl(title As String, headers As List(Of String), rows As List(Of String())) As String
            Dim x = Function(s As String) SecurityElement.Escape(If(s, ""))
            Dim sb As New StringBuilder
            sb.AppendLine("<?xml version=""1.0"" encoding=""utf-8""?>")
            sb.AppendLine("<?mso-application progid=""Excel.Sheet""?>")
            sb.AppendLine("<Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"">")
            sb.AppendLine("<Worksheet ss:Name=""" & x(If(String.IsNullOrEmpty(title), "Sheet1", title)) & """><Table>")
            sb.Append("<Row>")
            For Each h In headers
                sb.Append("<Cell><Data ss:Type=""String"">").Append(x(h)).Append("</Data></Cell>")
            Next
            sb.AppendLine("</Row>")
            For Each r In rows
                sb.Append("<Row>")
                For Each c In r
                    Dim d As Decimal
                    Dim isNum = Not String.IsNullOrEmpty(c) AndAlso Decimal.TryParse(c, NumberStyles.Number, CultureInfo.CurrentCulture, d)
                    If isNum Then
                        sb.Append("<Cell><Data ss:Type=""Number"">").Append(d.ToString(CultureInfo.InvariantCulture)).Append("</Data></Cell>")
                    Else
                        sb.Append("<Cell><Data ss:Type=""String"">").Append(x(c)).Append("</Data></Cell>")
                    End If
                Next
                sb.AppendLine("</Row>")
            Next
            sb.AppendLine("</Table></Worksheet></Workbook>")
            Return sb.ToString()
        End Function

        ''' <summary>A plain PDF (A4 landscape, Helvetica 8 pt): one text line a row, columns separated by " | ".</summary>
        Private Function Pdf(headers As List(Of String), rows As List(Of String())) As Byte()
            Dim lines As New List(Of String) From {String.Join(" | ", headers)}
            lines.AddRange(rows.Select(Function(r) String.Join(" | ", r)))
            Const perPage = 52
            Dim pages = Math.Max(1, CInt(Math.Ceiling(lines.Count / perPage)))
            Dim enc As Encoding
            Try
                enc = Encoding.GetEncoding(1252)
            Catch ex As Exception
                enc = Encoding.GetEncoding("iso-8859-1")
            End Try
            Dim objs As New List(Of Byte())
            Dim kids = String.Join(" ", Enumerable.Range(0, pages).Select(Function(i) (4 + i * 2).ToString() & " 0 R"))
            objs.Add(enc.GetBytes("<< /Type /Catalog /Pages 2 0 R >>"))
            objs.Add(enc.GetBytes("<< /Type /Pages /Kids [" & kids & "] /Count " & pages & " >>"))
            objs.Add(enc.GetBytes("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>"))
            For p = 0 To pages - 1
                Dim content As New StringBuilder("BT /F1 8 Tf 30 565 Td 10 TL" & vbLf)
                For Each l In lines.Skip(p * perPage).Take(perPage)
                    Dim t = PdfText(l)
                    ' Each row becomes one line of text that is cut at 190 characters, with no
                    ' cell grid, column widths or colours. DevExpress PDF export instead draws the
                    ' printed layout of the grid.
                    If t.Length > 190 Then t = t.Substring(0, 190)
                    content.Append("(").Append(t).Append(") Tj T*" & vbLf)
                Next
                content.Append("ET")
                Dim body = enc.GetBytes(content.ToString())
                objs.Add(enc.GetBytes("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 842 595] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + p * 2) & " 0 R >>"))
                Dim stream As New List(Of Byte)(enc.GetBytes("<< /Length " & body.Length & " >>" & vbLf & "stream" & vbLf))
                stream.AddRange(body)
                stream.AddRange(enc.GetBytes(vbLf & "endstream"))
                objs.Add(stream.ToArray())
            Next
            Dim ms As New MemoryStream
            Dim put = Sub(s As String)
                          Dim b = enc.GetBytes(s)
                          ms.Write(b, 0, b.Length)
                      End Sub
            put("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Long)
            For i = 0 To objs.Count - 1
                offsets.Add(ms.Position)
                put((i + 1) & " 0 obj" & vbLf)
                ms.Write(objs(i), 0, objs(i).Length)
                put(vbLf & "endobj" & vbLf)
            Next
            Dim xref = ms.Position
            put("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                put(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            put("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF")
            Return ms.ToArray()
        End Function

        Private Function PdfText(s As String) As String
            Dim sb As New StringBuilder
            For Each ch In If(s, "")
                Select Case ch
                    Case "ğ"c : ch = "g"c
                    Case "Ğ"c : ch = "G"c
                    Case "ı"c : ch = "i"c
                    Case "İ"c : ch = "I"c
                    Case "ş"c : ch = "s"c
                    Case "Ş"c : ch = "S"c
                End Select
                If ch = "("c OrElse ch = ")"c OrElse ch = "\"c Then sb.Append("\"c)
                ' Any character above code 255 becomes "?", and only six Turkish letters are
                ' folded to ASCII. DevExpress PDF export keeps Unicode text by embedding fonts.
                sb.Append(If(AscW(ch) > 255, "?"c, ch))
            Next
            Return sb.ToString()
        End Function

    End Module

End Namespace
