' Supplies shared helpers for purchasing screens: SQL filter fragments that split stock rows by
' GRUP_KODU, a status-to-colour mapping for grid row cells, and a routine that reads price
' captions from the BASLIKTANIM table. That routine applies the captions either to the price
' columns of a grid view or to the item list of a lookup editor. GetFiyatCaption opens its own
' connection from the connection string of Command.Connection, so that object must be set up
' before it is called. Every routine catches its own exceptions and passes them to the
' module-level Msg object, so callers never see an exception.
Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Enums
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon.Obredex.Const
Imports ObredexCommon.Obredex.Classes
Imports ObredexCommon.Obredex.Extensions
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors

Module SatinalmaIslemler
    ''' <summary>
    ''' Each fragment starts with " AND", so it must be appended to a query that already has a WHERE
    ''' clause. SartHammadde excludes exactly the two values the other two select, so together they
    ''' split the rows. Rows with a NULL GRUP_KODU match none of them, because NOT IN against NULL
    ''' is never true in SQL. These are mutable Shared fields, so any assignment changes the filter
    ''' for every later caller.
    ''' </summary>
    Public Class NetsisStokGrup
        ''' <summary>
        ''' HAMMADDE İÇİN GELDİĞİNDE İLK ÇAĞRILMASI GEREKEN SORGUDUR.
        ''' HAMMADDE TANIMINDA SADECE BURADA HARİCİ GELEN KAYITLAR ÇEKİLMELİDİR.
        ''' HAMMADDE DIŞINDA KALAN HİZMET,SARF VB GRUPLAR AYRI ÇEKİLMELİDİR...
        ''' </summary>
        ''' <remarks></remarks>
        Public Shared SartHammadde As String = " AND GRUP_KODU NOT IN ('HIZMET','S')"

        Public Shared SartHizmet As String = " AND GRUP_KODU='HIZMET'"
        Public Shared SartSarf As String = " AND GRUP_KODU='S'"
    End Class
    ''' <summary>
    ''' Shared by all routines in the module; each catch block hands the exception to Msg.Hata, and
    ''' the routine then returns normally.
    ''' </summary>
    Dim Msg As New Messages(ApplicationName)
    ''' <summary>
    ''' Meant for a RowCellStyle event: sets the cell background for the given status and switches
    ''' the text to white where the background is dark. A status not listed here leaves the
    ''' appearance unchanged.
    ''' </summary>
    Public Sub TalepColor(_SonDurum As SatinAlmaDurum, e As RowCellStyleEventArgs)
        Try
            Select Case _SonDurum
                'Turuncu Satınalmada Bekliyor
                Case SatinAlmaDurum.BASBEKLIYOR
                    e.Appearance.BackColor = ColorDrawing(237, 121, 20)
                    'Açık Turuncu Tedarikcide Bekliyor
                Case SatinAlmaDurum.TEDARIKCIDEBEKLIYOR
                    e.Appearance.BackColor = ColorDrawing(243, 165, 97)
                    'Açık Kırmızı Kontrolde
                Case SatinAlmaDurum.KONTROLDE
                    ' KONTROLDE and TESLIMALINAMADI use the same colours (250,47,36 with white
                    ' text), so the two statuses look identical in the grid.
                    e.Appearance.BackColor = ColorDrawing(250, 47, 36)
                    e.Appearance.ForeColor = Color.White
                    'Tuğla Kırmızısı Satınalmada Onayda
                Case SatinAlmaDurum.SATINALMADA
                    e.Appearance.BackColor = ColorDrawing(231, 106, 58)
                    'Mor Teklifte Bekleyen
                Case SatinAlmaDurum.TEKLIFTEBEKLEYEN
                    e.Appearance.BackColor = ColorDrawing(98, 85, 115)
                    e.Appearance.ForeColor = Color.White
                    'Mavi Alınan Talep
                Case SatinAlmaDurum.ALINAN
                    e.Appearance.BackColor = ColorDrawing(16, 110, 190)
                    'Yeşil Sipariş Edilen
                Case SatinAlmaDurum.SIPARISEDILDI
                    e.Appearance.BackColor = ColorDrawing(4, 105, 39)
                    e.Appearance.ForeColor = Color.White
                    'Siyah Depodan Teslim Alındı
                Case SatinAlmaDurum.DEPODANTESLIM
                    e.Appearance.BackColor = ColorDrawing(31, 31, 31)
                    e.Appearance.ForeColor = Color.White
                    'Kırmızı İptal Edildi
                Case SatinAlmaDurum.IPTALEDILDI
                    e.Appearance.BackColor = ColorDrawing(110, 16, 42)
                    'Kobalt Mavisi SAtışçılar Tarafından Kabul Edildi
                Case SatinAlmaDurum.SATISCILARKABULETTI
                    e.Appearance.BackColor = ColorDrawing(9, 60, 113)
                    e.Appearance.ForeColor = Color.White
                    'Teslim Alınamadı
                Case SatinAlmaDurum.TESLIMALINAMADI
                    e.Appearance.BackColor = ColorDrawing(250, 47, 36)
                    e.Appearance.ForeColor = Color.White
            End Select
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' CByte raises OverflowException for any component outside 0..255. In that case the error is
    ''' reported and the function falls through, returning the default Color (Color.Empty). For
    ''' example, ColorDrawing(256, 0, 0) shows an error and gives an empty colour. Alpha is always
    ''' 255.
    ''' </summary>
    Function ColorDrawing(Red As Integer, Green As Integer, Blue As Integer) As Drawing.Color
        Try
            Return Color.FromArgb(CByte(Red), CByte(Green), CByte(Blue))
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Function
    ''' <summary>
    ''' Accepts a GridView, BandedGridView, LookUpEdit, RepositoryItemLookUpEdit or GridColumn as
    ''' Object. The type checks below compare exact runtime types, so a subclass of any of these
    ''' matches no branch and nothing is changed after the query runs.
    ''' </summary>
    Public Sub GetFiyatCaption(view As Object)
        Try
            Dim baglanti As New SqlConnection(Command.Connection.ConnectionString)
            If baglanti.State = ConnectionState.Open Then baglanti.Close()
            baglanti.Open()
            Dim cmd As New SqlCommand
            cmd.Connection = baglanti
            ' Reads the caption rows for module '106', topic 1 and an empty user code, ordered by
            ' item number. If two rows share an item number, the later one overwrites the earlier
            ' slot value in the loop below.
            cmd.CommandText = "SELECT * from BASLIKTANIM WITH(NOLOCK)" & vbCrLf &
                            "WHERE BASTANMODUL='106'" & vbCrLf &
                            "AND BASTANKONU=1 AND BASTANKULKOD=''" & vbCrLf &
                            "order by BASTANITEMNO"

            Dim da As New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            ' Dispose in Finally releases the connection even when Fill fails; the data is already
            ' in dt before the connection goes away.
            Try
                da.Fill(dt)
            Finally
                baglanti.Dispose()
            End Try
            ' Slots 1 to 10 hold the caption text for each price column. An empty string marks a
            ' slot as undefined, which later hides the column or leaves it out of the lookup list.
            Dim Fiyat1 As String = ""
            Dim Fiyat2 As String = ""
            Dim Fiyat3 As String = ""
            Dim Fiyat4 As String = ""
            Dim Fiyat5 As String = ""
            Dim Fiyat6 As String = ""
            Dim Fiyat7 As String = ""
            Dim Fiyat8 As String = ""
            Dim Fiyat9 As String = ""
            Dim Fiyat10 As String = ""

            ' Numeric companions of the captions; they end up in the grid column Tag and are not
            ' used in the lookup path.
            Dim Fiyat1Int As Integer = 0
            Dim Fiyat2Int As Integer = 0
            Dim Fiyat3Int As Integer = 0
            Dim Fiyat4Int As Integer = 0
            Dim Fiyat5Int As Integer = 0
            Dim Fiyat6Int As Integer = 0
            Dim Fiyat7Int As Integer = 0
            Dim Fiyat8Int As Integer = 0
            Dim Fiyat9Int As Integer = 0
            Dim Fiyat10Int As Integer = 0

            For i As Integer = 0 To dt.Rows.Count - 1
                ' The string is converted implicitly to Integer. A NULL item number becomes "" and
                ' throws InvalidCastException, which aborts the whole method through the outer
                ' catch. BASTANINT is converted the same way when a slot is assigned.
                Dim BASTANITEMNO As Integer = dt(i).Item("BASTANITEMNO").ToString
                Dim BASTANSTR As String = dt(i).Item("BASTANSTR").ToString
                Dim BASTANINT As String = dt(i).Item("BASTANINT").ToString

                ' Captions that still start with "Fiyat" are treated as undefined and leave the
                ' slot empty, so that column is hidden. StartsWith is case-sensitive, so an
                ' uppercase "FİYAT 2" is not skipped here; it is caught by the comparisons further
                ' down instead.
                If BASTANSTR.StartsWith("Fiyat") Then
                    Continue For
                End If

                ' Item numbers outside 1..10 match no case and are ignored.
                Select Case BASTANITEMNO
                    Case 1
                        Fiyat1 = BASTANSTR
                        Fiyat1Int = BASTANINT

                    Case 2
                        Fiyat2 = BASTANSTR
                        Fiyat2Int = BASTANINT

                    Case 3
                        Fiyat3 = BASTANSTR
                        Fiyat3Int = BASTANINT

                    Case 4
                        Fiyat4 = BASTANSTR
                        Fiyat4Int = BASTANINT

                    Case 5
                        Fiyat5 = BASTANSTR
                        Fiyat5Int = BASTANINT

                    Case 6
                        Fiyat6 = BASTANSTR
                        Fiyat6Int = BASTANINT

                    Case 7
                        Fiyat7 = BASTANSTR
                        Fiyat7Int = BASTANINT

                    Case 8
                        Fiyat8 = BASTANSTR
                        Fiyat8Int = BASTANINT

                    Case 9
                        Fiyat9 = BASTANSTR
                        Fiyat9Int = BASTANINT

                    Case 10
                        Fiyat10 = BASTANSTR
                        Fiyat10Int = BASTANINT
                End Select
            Next

            ' x only selects the branch: Nothing means the target is not a grid view, so a lookup
            ' data source is built instead.
            Dim x As Object = Nothing

            Select Case view.GetType
                Case GetType(GridView)
                    x = TryCast(view, GridView)
                Case GetType(BandedGridView)
                    x = TryCast(view, BandedGridView)
            End Select
            If x Is Nothing Then
                ' The id column is typed String, so the integers added become "0", "1" and so on.
                ' The editor's value is therefore a string, not a number. Row 0 with an empty name
                ' is always first and serves as a blank choice.
                Dim dtFiyatTipi As New DataTable
                dtFiyatTipi.Columns.Add("id", GetType(String))
                dtFiyatTipi.Columns.Add("name", GetType(String))
                dtFiyatTipi.Rows.Add(0, "")
                If Fiyat1 = "" Or Fiyat1.ToUpper = "FİYAT" Then
                Else
                    dtFiyatTipi.Rows.Add(1, Fiyat1)
                End If
                If Fiyat2 = "" Or Fiyat2.ToUpper = "FİYAT 2" Then
                Else
                    dtFiyatTipi.Rows.Add(2, Fiyat2)
                End If
                If Fiyat3 = "" Or Fiyat3.ToUpper = "FİYAT 3" Then
                Else
                    dtFiyatTipi.Rows.Add(3, Fiyat3)
                End If
                If Fiyat4 = "" Or Fiyat4.ToUpper = "FİYAT 4" Then
                Else
                    dtFiyatTipi.Rows.Add(4, Fiyat4)
                End If
                If Fiyat5 = "" Or Fiyat5.ToUpper = "FİYAT 5" Then
                Else
                    dtFiyatTipi.Rows.Add(5, Fiyat5)
                End If
                If Fiyat6 = "" Or Fiyat6.ToUpper = "FİYAT 6" Then
                Else
                    dtFiyatTipi.Rows.Add(6, Fiyat6)
                End If
                If Fiyat7 = "" Or Fiyat7.ToUpper = "FİYAT 7" Then
                Else
                    dtFiyatTipi.Rows.Add(7, Fiyat7)
                End If
                If Fiyat8 = "" Or Fiyat8.ToUpper = "FİYAT 8" Then
                Else
                    dtFiyatTipi.Rows.Add(8, Fiyat8)
                End If
                If Fiyat9 = "" Or Fiyat9.ToUpper = "FİYAT 9" Then
                Else
                    dtFiyatTipi.Rows.Add(9, Fiyat9)
                End If
                If Fiyat10 = "" Or Fiyat10.ToUpper = "FİYAT 10" Then
                Else
                    dtFiyatTipi.Rows.Add(10, Fiyat10)
                End If
                ' Columns are cleared before being re-added, so calling this again on the same
                ' editor does not duplicate them. The id column is hidden, leaving only the name
                ' visible in the drop-down.
                If view.GetType() = GetType(LookUpEdit) Then
                    Dim z As LookUpEdit = TryCast(view, LookUpEdit)
                    z.Properties.Columns.Clear()
                    Dim id As New LookUpColumnInfo("id", "Lütfen Seçim Yapınız ...")
                    Dim name As New LookUpColumnInfo("name", "Fiyat Tipi")
                    id.Visible = False
                    z.Properties.Columns.Add(id)
                    z.Properties.Columns.Add(name)
                    z.Properties.DataSource = dtFiyatTipi
                    z.Properties.ValueMember = "id"
                    z.Properties.DisplayMember = "name"
                ElseIf view.GetType() = GetType(RepositoryItemLookUpEdit) Then
                    Dim z As RepositoryItemLookUpEdit = TryCast(view, RepositoryItemLookUpEdit)
                    z.Columns.Clear()
                    Dim id As New LookUpColumnInfo("id", "Lütfen Seçim Yapınız ...")
                    Dim name As New LookUpColumnInfo("name", "Fiyat Tipi")
                    id.Visible = False
                    z.Columns.Add(id)
                    z.Columns.Add(name)
                    z.DataSource = dtFiyatTipi
                    z.ValueMember = "id"
                    z.DisplayMember = "name"
                ElseIf view.GetType.Equals(GetType(GridColumn)) Then
                    Dim x1 As GridColumn = TryCast(view, GridColumn)
                    Dim RepositoryItem As New RepositoryItemLookUpEdit
                    RepositoryItem.Columns.Clear()
                    RepositoryItem.NullText = ""
                    Dim id As New LookUpColumnInfo("id", "Lütfen Seçim Yapınız ...")
                    Dim name As New LookUpColumnInfo("name", "Fiyat Tipi")
                    id.Visible = False
                    RepositoryItem.Columns.Add(id)
                    RepositoryItem.Columns.Add(name)
                    RepositoryItem.DataSource = dtFiyatTipi
                    RepositoryItem.ValueMember = "id"
                    RepositoryItem.DisplayMember = "name"
                    x1.ColumnEdit = RepositoryItem
                End If
            Else
                ' The view must contain columns named SATTEKHARFIYAT (slot 1) and SATTEKHARFIYAT2
                ' to SATTEKHARFIYAT10. Slots are applied in order, so an exception on one slot is
                ' reported by the outer handler and leaves the later slots untouched.
                If view.GetType = GetType(BandedGridView) Then
                    Dim view1 As BandedGridView = TryCast(view, BandedGridView)
                    If Fiyat1 = "" Or Fiyat1.ToUpper = "FİYAT" Then
                        view1.Columns("SATTEKHARFIYAT").Visible = False
                    Else
                        ' Visible is set back to True, so a column hidden by an earlier call
                        ' reappears once its caption is defined. Tag carries the slot's BASTANINT
                        ' value for code that reads the column later.
                        view1.Columns("SATTEKHARFIYAT").Visible = True
                        view1.Columns("SATTEKHARFIYAT").Caption = Fiyat1
                        view1.Columns("SATTEKHARFIYAT").Tag = Fiyat1Int
                    End If
                    If Fiyat2 = "" Or Fiyat2.ToUpper = "FİYAT 2" Then
                        view1.Columns("SATTEKHARFIYAT2").Visible = False
                    Else
                        view1.Columns("SATTEKHARFIYAT2").Visible = True
                        view1.Columns("SATTEKHARFIYAT2").Caption = Fiyat2
                        view1.Columns("SATTEKHARFIYAT2").Tag = Fiyat2Int
                    End If
                    If Fiyat3 = "" Or Fiyat3.ToUpper = "FİYAT 3" Then
                        view1.Columns("SATTEKHARFIYAT3").Visible = False
                    Else
                        view1.Columns("SATTEKHARFIYAT3").Visible = True
                        view1.Columns("SATTEKHARFIYAT3").Caption = Fiyat3
                        view1.Columns("SATTEKHARFIYAT3").Tag = Fiyat3Int
                    End If
                    If Fiyat4 = "" Or Fiyat4.ToUpper = "FİYAT 4" Then
                        view1.Columns("SATTEKHARFIYAT4").Visible = False
                    Else
                        view1.Columns("SATTEKHARFIYAT4").Visible = True
                        view1.Columns("SATTEKHARFIYAT4").Caption = Fiyat4
                        view1.Columns("SATTEKHARFIYAT4").Tag = Fiyat4Int
                    End If
                    If Fiyat5 = "" Or Fiyat5.ToUpper = "FİYAT 5" Then
                        view1.Columns("SATTEKHARFIYAT5").Visible = False
                    Else
                        view1.Columns("SATTEKHARFIYAT5").Visible = True
                        view1.Columns("SATTEKHARFIYAT5").Caption = Fiyat5
                        view1.Columns("SATTEKHARFIYAT5").Tag = Fiyat5Int
                    End If
                    If Fiyat6 = "" Or Fiyat6.ToUpper = "FİYAT 6" Then
                        view1.Columns("SATTEKHARFIYAT6").Visible = False
                    Else
                        view1.Columns("SATTEKHARFIYAT6").Visible = True
                        view1.Columns("SATTEKHARFIYAT6").Caption = Fiyat6
                        view1.Columns("SATTEKHARFIYAT6").Tag = Fiyat6Int
                    End If
                    If Fiyat7 = "" Or Fiyat7.ToUpper = "FİYAT 7" Then
                        view1.Columns("SATTEKHARFIYAT7").Visible = False
                    Else
                        view1.Columns("SATTEKHARFIYAT7").Visible = True
                        view1.Columns("SATTEKHARFIYAT7").Caption = Fiyat7
                        view1.Columns("SATTEKHARFIYAT7").Tag = Fiyat7Int
                    End If
                    If Fiyat8 = "" Or Fiyat8.ToUpper = "FİYAT 8" Then
                        view1.Columns("SATTEKHARFIYAT8").Visible = False
                    Else
                        view1.Columns("SATTEKHARFIYAT8").Visible = True
                        view1.Columns("SATTEKHARFIYAT8").Caption = Fiyat8
                        view1.Columns("SATTEKHARFIYAT8").Tag = Fiyat8Int
                    End If
                    If Fiyat9 = "" Or Fiyat9.ToUpper = "FİYAT 9" Then
                        view1.Columns("SATTEKHARFIYAT9").Visible = False
                    Else
                        view1.Columns("SATTEKHARFIYAT9").Visible = True
                        view1.Columns("SATTEKHARFIYAT9").Caption = Fiyat9
                        view1.Columns("SATTEKHARFIYAT9").Tag = Fiyat9Int
                    End If
                    If Fiyat10 = "" Or Fiyat10.ToUpper = "FİYAT 10" Then
                        view1.Columns("SATTEKHARFIYAT10").Visible = False
                    Else
                        view1.Columns("SATTEKHARFIYAT10").Visible = True
                        view1.Columns("SATTEKHARFIYAT10").Caption = Fiyat10
                        view1.Columns("SATTEKHARFIYAT10").Tag = Fiyat10Int
                    End If
                Else
                    ' Same per-slot rules as the banded branch. BandedGridView is tested first,
                    ' and the match is exact, so a banded view never reaches this branch.
                    If view.GetType = GetType(GridView) Then
                        Dim view1 As GridView = TryCast(view, GridView)
                        If Fiyat1 = "" Or Fiyat1.ToUpper = "FİYAT" Then
                            view1.Columns("SATTEKHARFIYAT").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT").Visible = True
                            view1.Columns("SATTEKHARFIYAT").Caption = Fiyat1
                            view1.Columns("SATTEKHARFIYAT").Tag = Fiyat1Int
                        End If
                        If Fiyat2 = "" Or Fiyat2.ToUpper = "FİYAT 2" Then
                            view1.Columns("SATTEKHARFIYAT2").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT2").Visible = True
                            view1.Columns("SATTEKHARFIYAT2").Caption = Fiyat2
                            view1.Columns("SATTEKHARFIYAT2").Tag = Fiyat2Int
                        End If
                        If Fiyat3 = "" Or Fiyat3.ToUpper = "FİYAT 3" Then
                            view1.Columns("SATTEKHARFIYAT3").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT3").Visible = True
                            view1.Columns("SATTEKHARFIYAT3").Caption = Fiyat3
                            view1.Columns("SATTEKHARFIYAT3").Tag = Fiyat3Int
                        End If
                        If Fiyat4 = "" Or Fiyat4.ToUpper = "FİYAT 4" Then
                            view1.Columns("SATTEKHARFIYAT4").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT4").Visible = True
                            view1.Columns("SATTEKHARFIYAT4").Caption = Fiyat4
                            view1.Columns("SATTEKHARFIYAT4").Tag = Fiyat4Int
                        End If
                        If Fiyat5 = "" Or Fiyat5.ToUpper = "FİYAT 5" Then
                            view1.Columns("SATTEKHARFIYAT5").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT5").Visible = True
                            view1.Columns("SATTEKHARFIYAT5").Caption = Fiyat5
                            view1.Columns("SATTEKHARFIYAT5").Tag = Fiyat5Int
                        End If
                        If Fiyat6 = "" Or Fiyat6.ToUpper = "FİYAT 6" Then
                            view1.Columns("SATTEKHARFIYAT6").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT6").Visible = True
                            view1.Columns("SATTEKHARFIYAT6").Caption = Fiyat6
                            view1.Columns("SATTEKHARFIYAT6").Tag = Fiyat6Int
                        End If
                        If Fiyat7 = "" Or Fiyat7.ToUpper = "FİYAT 7" Then
                            view1.Columns("SATTEKHARFIYAT7").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT7").Visible = True
                            view1.Columns("SATTEKHARFIYAT7").Caption = Fiyat7
                            view1.Columns("SATTEKHARFIYAT7").Tag = Fiyat7Int
                        End If
                        If Fiyat8 = "" Or Fiyat8.ToUpper = "FİYAT 8" Then
                            view1.Columns("SATTEKHARFIYAT8").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT8").Visible = True
                            view1.Columns("SATTEKHARFIYAT8").Caption = Fiyat8
                            view1.Columns("SATTEKHARFIYAT8").Tag = Fiyat8Int
                        End If
                        If Fiyat9 = "" Or Fiyat9.ToUpper = "FİYAT 9" Then
                            view1.Columns("SATTEKHARFIYAT9").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT9").Visible = True
                            view1.Columns("SATTEKHARFIYAT9").Caption = Fiyat9
                            view1.Columns("SATTEKHARFIYAT9").Tag = Fiyat9Int
                        End If
                        If Fiyat10 = "" Or Fiyat10.ToUpper = "FİYAT 10" Then
                            view1.Columns("SATTEKHARFIYAT10").Visible = False
                        Else
                            view1.Columns("SATTEKHARFIYAT10").Visible = True
                            view1.Columns("SATTEKHARFIYAT10").Caption = Fiyat10
                            view1.Columns("SATTEKHARFIYAT10").Tag = Fiyat10Int
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure (query, conversion or column access) is reported here, and the method
            ' returns with whatever column or editor changes were already made.
            Msg.Hata(ex)
        End Try
    End Sub
End Module
