' Stands in for the mail server: an SMTP listener on 127.0.0.1 that keeps each message it receives as a file (.eml).
' Usage: Smtp [port [folder]]   (defaults: 2525, <temp>/selvavo-mail)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Program

    Sub Main(args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 2525)
        Dim klasor = If(args.Length > 1, args(1), Path.Combine(Path.GetTempPath(), "selvavo-mail"))
        Directory.CreateDirectory(klasor)
        Dim dinleyici As New TcpListener(IPAddress.Loopback, port)
        dinleyici.Start()
        Console.WriteLine("SMTP stand-in on 127.0.0.1:" & port & ", messages in " & klasor)
        Do
            Dim istemci = dinleyici.AcceptTcpClient()
            Task.Run(Sub() Oturum(istemci, klasor))
        Loop
    End Sub

    ''' <summary>One SMTP session: HELO/EHLO, MAIL FROM, RCPT TO, DATA (written to a file), RSET, NOOP, QUIT.</summary>
    Private Sub Oturum(istemci As TcpClient, klasor As String)
        Try
            Using istemci
                Dim akis = istemci.GetStream()
                Dim oku As New StreamReader(akis, Encoding.Latin1)
                Dim yaz As New StreamWriter(akis, Encoding.Latin1) With {.NewLine = vbCrLf, .AutoFlush = True}
                Dim kimden = ""
                Dim kime As New List(Of String)
                yaz.WriteLine("220 localhost SMTP stand-in")
                Do
                    Dim satir = oku.ReadLine()
                    If satir Is Nothing Then Exit Do
                    Dim komut = satir.ToUpperInvariant()
                    If komut.StartsWith("EHLO") Then
                        ' Only 8BITMIME is offered, with no STARTTLS or AUTH.
                        yaz.WriteLine("250-localhost")
                        yaz.WriteLine("250 8BITMIME")
                    ElseIf komut.StartsWith("HELO") Then
                        yaz.WriteLine("250 localhost")
                    ElseIf komut.StartsWith("MAIL FROM:") Then
                        kimden = satir.Substring(10).Trim()
                        kime.Clear()
                        yaz.WriteLine("250 OK")
                    ElseIf komut.StartsWith("RCPT TO:") Then
                        kime.Add(satir.Substring(8).Trim())
                        yaz.WriteLine("250 OK")
                    ElseIf komut = "DATA" Then
                        yaz.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                        Dim metin As New StringBuilder()
                        metin.Append("X-Mail-From: ").Append(kimden).Append(vbCrLf)
                        metin.Append("X-Rcpt-To: ").Append(String.Join(", ", kime)).Append(vbCrLf)
                        Do
                            Dim d = oku.ReadLine()
                            If d Is Nothing OrElse d = "." Then Exit Do
                            metin.Append(If(d.StartsWith(".."), d.Substring(1), d)).Append(vbCrLf)
                        Loop
                        Dim ad = DateTime.Now.ToString("yyyyMMddHHmmssfff") & "-" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".eml"
                        File.WriteAllText(Path.Combine(klasor, ad), metin.ToString(), Encoding.Latin1)
                        ' Sender and recipients are kept after the message, while a standard
                        ' server ends the transaction here, so a second DATA reuses them.
                        yaz.WriteLine("250 OK")
                    ElseIf komut = "RSET" Then
                        kimden = ""
                        kime.Clear()
                        yaz.WriteLine("250 OK")
                    ElseIf komut = "NOOP" Then
                        yaz.WriteLine("250 OK")
                    ElseIf komut = "QUIT" Then
                        yaz.WriteLine("221 Bye")
                        Exit Do
                    Else
                        yaz.WriteLine("502 Command not implemented")
                    End If
                Loop
            End Using
        Catch ex As IOException
        End Try
    End Sub

End Module
