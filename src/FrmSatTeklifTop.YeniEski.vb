' Drives the header and grids of a supplier offer form. Yeni clears the header fields and binds an
' empty line grid, while Eski reloads a saved offer's header, supplier lines and linked request
' lines by its reference number. Two loaders fill the payment-method and supplier-group lists. A
' supplier is found from the code box, either by pressing Enter, which loads a single match
' directly, or through a picker dialog; both paths end in CariGetir, which fills the supplier
' fields. The due-day and due-date boxes keep each other in step through the shared TarihBekle
' guard, and Bekle records unsaved edits so the New button can ask before discarding them.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports ObredexCariForms.Obredex.Cari
Imports ObredexCommon
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Imports ObredexOrderForms
Imports ObredexStokForms

Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex
Imports ObredexCariForms
Imports ObredexCariForms.Obredex
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class FrmSatTeklifTop
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Fills the payment-method combo from TTANODEME. A blank entry goes first so that no method
    ''' need be chosen, and rows with a null description are skipped.
    ''' </summary>
    Sub OdemeGetir()
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim SqlCmd As New SqlClient.SqlCommand
            SqlCmd.Connection = Baglan
            ' SirketName is prefixed as the database name, so the table is read from that database
            ' whatever the connection's default database is.
            SqlCmd.CommandText = "SELECT * FROM " & SirketName & "..TTANODEME WITH(NOLOCK)"
            Dim DataTableTtnOtrLk As New DataTable
            Dim DataAdaptTtnOtrLk As New SqlClient.SqlDataAdapter(SqlCmd)
            DataAdaptTtnOtrLk.Fill(DataTableTtnOtrLk)
            comboOdemeSekli.Items.Clear()
            comboOdemeSekli.Items.Add("")
            For Each DSRow As DataRow In DataTableTtnOtrLk.Rows
                If Not IsDBNull(DSRow("ODEMEACIKLAMA")) Then comboOdemeSekli.Items.Add(DSRow("ODEMEACIKLAMA").ToString.Trim)
            Next
            If comboOdemeSekli.Items.Count > 0 Then
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch MsgEx As Exception
            Msg.Hata(MsgEx)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the supplier-group names into txtTedGrup's list, sorted; GROUP BY yields one entry per
    ''' name.
    ''' </summary>
    Sub TedarikciGrupList()
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()

            Dim SqlCmd = New SqlCommand
            SqlCmd.Connection = Baglan
            SqlCmd.CommandText = "SELECT TEDGRPADI FROM SATTEDGRP GROUP BY TEDGRPADI ORDER BY TEDGRPADI"

            Dim SqlDAdap As New SqlDataAdapter(SqlCmd)
            Dim DataTableTTedGrp As New DataTable
            SqlDAdap.Fill(DataTableTTedGrp)
            txtTedGrup.Properties.Items.Clear()
            For i = 0 To DataTableTTedGrp.Rows.Count - 1
                txtTedGrup.Properties.Items.Add(DataTableTTedGrp(i)(0).ToString)
            Next
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch MsgEx As Exception
            Msg.Hata(MsgEx)
        End Try
    End Sub
    ''' <summary>
    ''' Starts a blank offer: clears the header, binds grid 1 to an empty SATTEKFISTED table, and
    ''' marks the screen as unchanged.
    ''' </summary>
    Sub Yeni()
        Try
            txtTarih.EditValue = Now
            txtDovKuru.EditValue = 0D
            txtDovKod.Text = ""
            txtEvrakNo.Text = ""
            txtOdemeSekli.SelectedIndex = -1
            txtTedEPosta.Text = ""
            txtTedKod.Text = ""
            txtTedKodTip.Text = "Kayıtlı"
            txtTedUnvan.Text = ""
            txtTedYetkili.Text = ""
            txtTeslimatSekli.SelectedIndex = -1
            txtVadeTAr.EditValue = Nothing
            txtVadeGun.EditValue = 0
            txtNot.Text = ""
            txtOzkod1.Text = ""
            txtOzkod2.Text = ""
            txtOzkod3.Text = ""
            txtRefNo.Text = ""
            ' The connection is opened only if it is closed, and it is not closed again here.
            If Baglan.State = ConnectionState.Closed Then Baglan.Open()

            Dim SqlCmd As New SqlCommand
            SqlCmd.Connection = Baglan
            ' WHERE 1=0 returns no rows but the full SATTEKFISTED column set, so the grid gets the
            ' table's schema with nothing in it.
            SqlCmd.CommandText = "select * from SATTEKFISTED WHERE 1=0"
            Dim SqlDaApt = New SqlDataAdapter(SqlCmd)
            Dim TableTeklif = New DataTable
            SqlDaApt.Fill(TableTeklif)
            GridControl1.DataSource = TableTeklif
            ' 0 To 50 is inclusive, so 51 blank rows are appended for the user to type lines into.
            For i = 0 To 50
                GridView1.AddNewRow()
            Next
            ' This is cleared last because setting txtVadeGun and txtVadeTAr above fires their
            ' change handlers, which set Bekle to True.
            Bekle = False
            txtTarih.Focus()
        Catch MsgEx As Exception
            Msg.Hata(MsgEx)
        End Try
    End Sub
    ''' <summary>
    ''' Loads a saved offer: the header from SATTEKFISGRP, then the supplier lines and the request
    ''' lines with the same reference. If no header row exists, the screen is left as it was.
    ''' </summary>
    Sub Eski(ByVal RefNo As Integer)
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim SqlCmd As New SqlCommand
            SqlCmd.Connection = Baglan
            SqlCmd.CommandText = "SELECT * FROM SATTEKFISGRP WHERE SATTEKFISID='" & RefNo & "'"
            Dim SqlDrd As SqlDataReader = SqlCmd.ExecuteReader
            If SqlDrd.Read = True Then
                txtTarih.EditValue = CDate(SqlDrd("SATTEKFISTAR"))
                txtEvrakNo.Text = SqlDrd("SATTEKFISEVRAKNO").ToString.Trim
                txtNot.Text = SqlDrd("SATTEKFISNOT").ToString.Trim
                txtOzkod1.Text = SqlDrd("SATTEKFISOZKOD1").ToString.Trim
                txtOzkod2.Text = SqlDrd("SATTEKFISOZKOD2").ToString.Trim
                txtOzkod3.Text = SqlDrd("SATTEKFISOZKOD3").ToString.Trim
                txtTedGrup.SelectedItem = SqlDrd("SATTEKFISGRPKOD").ToString.Trim

                ' The reader is closed before the adapter runs further queries on the same
                ' connection.
                SqlDrd.Close()
                SqlCmd.CommandText = "SELECT * FROM SATTEKFISTED WHERE TEDGRPFISID='" & RefNo & "'"
                ' The adapter keeps SqlCmd as its select command, so changing CommandText below
                ' makes the second Fill on this adapter read the request lines.
                Dim SqlDaApt = New SqlDataAdapter(SqlCmd)
                Dim TableTeklif = New DataTable
                SqlDaApt.Fill(TableTeklif)
                GridControl1.DataSource = TableTeklif
                For i = 0 To 50
                    GridView1.AddNewRow()
                Next
                GridView1.FocusedRowHandle = 0
                ' Joins the offer lines to SATTALEP through TALID and adds a constant
                ' SATTEKHARKDVYUZ column holding 20 on every row.
                SqlCmd.CommandText = "select *,20 SATTEKHARKDVYUZ from SATTEKHARGRP,SATTALEP WHERE SATHARGRPFISID='" & RefNo & "' AND TALID=SATHARGRPTALID"
                Dim table1 = New DataTable
                SqlDaApt.Fill(table1)
                GridControl2.DataSource = table1

                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Bekle = False
                txtRefNo.Text = RefNo
                ' A handle of -1 leaves no row focused in the request-line view.
                BandedGridView1.FocusedRowHandle = -1
                txtTarih.Focus()
            Else
                SqlDrd.Close()
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch MsgEx As Exception
            Msg.Hata(MsgEx)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the supplier fields from the card whose code is carkod. KodTipi "Kayıtlı" reads the
    ''' registered-card table; any other value reads SATKART, whose columns are aliased to the CAR
    ''' names so the same reader code serves both. When nothing matches, a message is shown and the
    ''' fields keep their values.
    ''' </summary>
    Sub CariGetir(ByVal carkod As String, ByVal tipi As String, ByVal KodTipi As String)
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim SqlCmd As New SqlCommand
            SqlCmd.Connection = Baglan
            ' A timeout of 0 puts no time limit on the command.
            SqlCmd.CommandTimeout = 0
            SqlCmd.Parameters.AddWithValue("@CarKod", carkod)
            If Uygulama = Enums.Uygulama.Seg Then
                If KodTipi = "Kayıtlı" Then
                    SqlCmd.CommandText = "select top 1 dbo.TRK(CARI_KOD) AS CARKOD,dbo.TRK(CARI_ISIM) CARUNVAN from TBLCASABIT WITH(NOLOCK) WHERE CARI_KOD=@CarKod"
                Else
                    SqlCmd.CommandText = "select top 1 SATUYARI CARUYARI,
SATKARALISTEFLAG CARKARALISTEFLAG,SATKOD CARKOD,SATUNVAN CARUNVAN,SATYETKILI CARYETKILI,SATVERDAIRE AS CARVERDAIRE,SATVERHESNO CARVERHESNO from SATKART WITH(NOLOCK) WHERE SATKOD=@CarKod"
                End If
                Dim SqlrdrCari As SqlDataReader = SqlCmd.ExecuteReader
                If SqlrdrCari.Read() = True Then
                    ' In the Seg application only the code and title are copied; the contact field
                    ' is not touched.
                    txtTedKod.Text = SqlrdrCari("CARKOD").ToString.Trim
                    txtTedUnvan.Text = SqlrdrCari("CARUNVAN").ToString.Trim
                    txtTedEPosta.Text = ""
                    txtTedKodTip.Text = KodTipi
                    SqlrdrCari.Close()
                Else
                    SqlrdrCari.Close()
                    Msg.Mesaj("Seçmiş Olduğunuz Kart Tabloda Kayıtlı Değil", True)
                End If
            Else
                If KodTipi = "Kayıtlı" Then
                    SqlCmd.CommandText = "select top 1 * from CARKART WITH(NOLOCK) WHERE CARKOD=@CarKod"
                Else
                    SqlCmd.CommandText = "select top 1 SATUYARI CARUYARI,
SATKARALISTEFLAG CARKARALISTEFLAG,SATKOD CARKOD,SATUNVAN CARUNVAN,SATYETKILI CARYETKILI,SATVERDAIRE AS CARVERDAIRE,SATVERHESNO CARVERHESNO from SATKART WITH(NOLOCK) WHERE SATKOD=@CarKod"
                End If
                Dim SqlrdrCari As SqlDataReader = SqlCmd.ExecuteReader
                If SqlrdrCari.Read() = True Then
                    ' A non-empty CARUYARI text is shown first. A flag of "1" adds a black-list
                    ' warning, but the card is still loaded.
                    If SqlrdrCari("CARUYARI").ToString.Trim <> "" Then
                        Msg.Mesaj(SqlrdrCari("CARUYARI").ToString.Trim, False)
                    End If

                    If SqlrdrCari("CARKARALISTEFLAG").ToString.Trim = "1" Then
                        Msg.Mesaj("Dikkat Seçmiş Olduğunuz Kart Kara Liste Olarak İşaretlenmiş", True)
                    End If


                    txtTedKod.Text = SqlrdrCari("CARKOD").ToString.Trim
                    txtTedUnvan.Text = SqlrdrCari("CARUNVAN").ToString.Trim
                    txtTedYetkili.Text = SqlrdrCari("CARYETKILI").ToString
                    txtTedEPosta.Text = ""
                    txtTedKodTip.Text = KodTipi
                    SqlrdrCari.Close()
                Else
                    SqlrdrCari.Close()
                    Msg.Mesaj("Seçmiş Olduğunuz Kart Tabloda Kayıtlı Değil", True)
                End If
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch MsgEx As Exception
            ' On failure the connection is closed and only the error text is shown.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Msg.Mesaj(MsgEx.Message, True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the card picker for the current application and loads the first selected card as a
    ''' registered card. The Seg picker returns CARI_KOD, the other returns CarKod.
    ''' </summary>
    Private Sub txtTedKod_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtTedKod.ButtonClick
        Try
            If Uygulama = Enums.Uygulama.Seg Then
                Dim ListeCari As New FrmListNCarKart(True)
                If ListeCari.ShowDialog = DialogResult.OK Then
                    CariGetir(ListeCari.Result(0).CARI_KOD, "tedarikçi", "Kayıtlı")
                End If
            Else
                Dim ListeCari As New FrmListCarKart(True)
                If ListeCari.ShowDialog = DialogResult.OK Then
                    CariGetir(ListeCari.Result(0).CarKod, "tedarikçi", "Kayıtlı")
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns the day count into a due date; for example, 30 gives Now plus 30 days. Bekle is set
    ''' before the guard check, so even a programmatic change marks the screen unsaved.
    ''' </summary>
    Private Sub txtVadeGun_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVadeGun.TextChanged
        Try
            Bekle = True
            If TarihBekle = True Then Exit Sub
            ' The guard stops the date handler, fired by the assignment below, from rewriting the
            ' day count.
            TarihBekle = True
            Dim DayX As Integer = If(txtVadeGun.EditValue Is Nothing, 0, CInt(txtVadeGun.EditValue))
            txtVadeTAr.EditValue = Now.AddDays(DayX)
            TarihBekle = False
        Catch ex As Exception
            ' The guard is reset here so that a failed conversion cannot leave both handlers
            ' locked.
            TarihBekle = False
        End Try
    End Sub

    ''' <summary>
    ''' Turns a due date back into a day count. Days truncates the partial day and 1 is added; for
    ''' example, at 15:00 a date 10 days ahead at midnight is 9 days 9 hours away, giving 9 + 1 =
    ''' 10.
    ''' </summary>
    Private Sub txtVadeTAr_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVadeTAr.EditValueChanged
        Try
            Bekle = True
            If TarihBekle = True Then Exit Sub
            ' A cleared date sets the day count to 0 and keeps the date empty, with the guard held
            ' so neither change echoes back.
            If txtVadeTAr.EditValue Is Nothing Then
                TarihBekle = True
                txtVadeGun.EditValue = 0
                txtVadeTAr.EditValue = Nothing
                TarihBekle = False
            Else
                TarihBekle = True
                txtVadeGun.EditValue = (CDate(txtVadeTAr.EditValue) - Now).Days + 1
                TarihBekle = False
            End If
        Catch ex As Exception
            TarihBekle = False
        End Try
    End Sub

    ''' <summary>
    ''' When Bekle shows unsaved edits, the user is asked to confirm; any answer other than OK keeps
    ''' the current screen.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYeni.ItemClick
        Try
            If Bekle = True Then
                If Msg.Sor("Ekrandaki Bilgi Kayıt Edilmemiş." & vbCrLf & "Yinede Yeni Kayıt Açmak İstediğinizden Emin misiniz...", True) <> DialogResult.OK Then Exit Sub
            End If
            Yeni()
        Catch MSGEx As Exception
            Msg.Hata(MSGEx)
        End Try
    End Sub

    ''' <summary>
    ''' KeyDown runs before the key's character reaches the box, so the blank check sees the text as
    ''' it was before this key. Whenever the box is empty, all supplier fields are cleared.
    ''' </summary>
    Private Sub txtTedKod_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTedKod.KeyDown
        Try
            If txtTedKod.Text.Trim = "" Then
                txtTedUnvan.Text = ""
                txtTedYetkili.Text = ""
                txtTedKodTip.Text = ""
                txtTedEPosta.Text = ""
                Exit Sub
            End If
            Dim SayYuz As Integer = 0
            Dim CarKod = ""
            Dim CartTip As String = ""
            Dim CarTipi As String = ""
            ' Only Enter starts a search.
            If e.KeyCode = Keys.Enter Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim sqlcmd As New SqlCommand
                sqlcmd.Connection = Baglan
                sqlcmd.Parameters.AddWithValue("@Ara", txtTedKod.Text.Trim)
                If Uygulama = Enums.Uygulama.Seg Then
                    ' Counts the matches over registered cards tagged Kayıtlı together with
                    ' SATKART cards tagged Kayıtsız, where the text appears anywhere in the code
                    ' joined to the title. For example, "AB" matching one card of each kind gives
                    ' 2.
                    sqlcmd.CommandText = "select COUNT(*) AS SAY from (
select dbo.TRK(CARI_KOD) CARKOD,dbo.TRK(CARI_ISIM) CARUNVAN,'Kayıtlı' as 'Tipi' from TBLCASABIT
UNION ALL 
SELECT SATKOD,SATUNVAN,'Kayıtsız' FROM SATKART)a
where (CARKOD + CARUNVAN) LIKE '%' + @Ara + '%'"
                Else
                    sqlcmd.CommandText = "select COUNT(*) AS SAY from (
select CARKOD,CARUNVAN,'Kayıtlı' as 'Tipi' from CARKART
UNION ALL 
SELECT SATKOD,SATUNVAN,'Kayıtsız' FROM SATKART)a
where (CARKOD + CARUNVAN) LIKE '%' + @Ara + '%'"
                End If
                Dim SqlrdrSay As SqlDataReader = sqlcmd.ExecuteReader
                If SqlrdrSay.Read = True Then
                    ' COUNT(*) always returns one row; the string is converted to Integer on
                    ' assignment.
                    SayYuz = SqlrdrSay("SAY").ToString.Trim
                Else
                    SayYuz = 0
                End If
                SqlrdrSay.Close()
                ' Exactly one match is loaded directly, passing its own tag so that CariGetir
                ' reads the right table; zero or several matches go to the picker instead.
                If SayYuz = 1 Then
                    If Uygulama = Enums.Uygulama.Seg Then
                        sqlcmd.CommandText = "select top 1 * from (
select dbo.TRK(CARI_KOD) CARKOD,dbo.TRK(CARI_ISIM) CARUNVAN,'Kayıtlı' as 'Tipi' from TBLCASABIT
UNION ALL 
SELECT SATKOD,SATUNVAN,'Kayıtsız' FROM SATKART)a
where (CARKOD + CARUNVAN) LIKE '%' + @Ara + '%'
order by a.CARKOD,a.[Tipi]"
                    Else
                        sqlcmd.CommandText = "select top 1 * from (
select CARKOD,CARUNVAN,'Kayıtlı' as 'Tipi' from CARKART
UNION ALL 
SELECT SATKOD,SATUNVAN,'Kayıtsız' FROM SATKART)a
where (CARKOD + CARUNVAN) LIKE '%' + @Ara + '%'
order by a.CARKOD,a.[Tipi]"
                    End If
                    Dim Sqlrdr As SqlDataReader = sqlcmd.ExecuteReader
                    If Sqlrdr.Read = True Then
                        CarKod = Sqlrdr("CARKOD").ToString.Trim
                        CartTip = "tedarikçi"
                        CarTipi = Sqlrdr("Tipi").ToString
                        Sqlrdr.Close()
                        ' The connection is closed here because CariGetir closes and reopens it
                        ' itself.
                        If Baglan.State = ConnectionState.Open Then Baglan.Close()
                        CariGetir(CarKod, CartTip, CarTipi)
                        Exit Sub
                    End If
                Else
                    ' A card chosen in the picker is always loaded as a registered card, whatever
                    ' matched the search.
                    If Baglan.State = ConnectionState.Open Then Baglan.Close()
                    If Uygulama = Enums.Uygulama.Seg Then
                        Dim ListeCari As New FrmListNCarKart(True)
                        If ListeCari.ShowDialog = DialogResult.OK Then
                            CariGetir(ListeCari.Result(0).CARI_KOD, "tedarikçi", "Kayıtlı")
                        End If
                    Else
                        Dim ListeCari As New FrmListCarKart(True)
                        If ListeCari.ShowDialog = DialogResult.OK Then
                            CariGetir(ListeCari.Result(0).CarKod, "tedarikçi", "Kayıtlı")
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Msg.Mesaj(ex.Message, True)
        End Try
    End Sub
End Class
