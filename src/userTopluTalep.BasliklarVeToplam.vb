' Sets up the bulk purchase request grid and keeps its rows consistent while the user edits them.
' Ozellikler loads the lookup lists and calls BaslikGetir for the captions of the three
' description columns. It then sets the grid either to single-row data entry or to checkbox
' multi-select listing, depending on VeriGiris. YanTopla runs on a changed cell. It resolves a
' typed account, stock or service code through SQL LIKE searches or a list dialog, derives the
' purchase order date from the requested date, and converts between the first and second quantity.
' Cells it writes back are bracketed by setting YanBekle to True and then to False.
Imports System.Data.SqlClient
Imports ObredexCariForms
Imports ObredexCommon
Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex
Imports ObredexCommon.Obredex.Data.Eta
Imports ObredexCommon.Obredex.Data.TTech.Repository
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Params
Imports ObredexCommon.Obredex.Satinalma
Imports ObredexCommon.Obredex.Views
Imports ObredexCommon.Obredex.Word
Imports ObredexComponents
Imports ObredexForms
Imports ObredexStokForms

Partial Public Class userTopluTalep
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' lookDepartman is passed to DepartmanLook, together with Command, at the end of Ozellikler.
    ''' Because it is declared WithEvents, its events can be handled with Handles clauses in this
    ''' class.
    ''' </summary>
    Public WithEvents lookDepartman As DevExpress.XtraEditors.LookUpEdit
    Public WithEvents UserDocument1 As ObredexComponents.userDocument

#Region "TOPLU TALEP VERI OZELLIKLERI"

    ''' <summary>
    ''' Fills the unit list and binds the user, code type and source lookups. It sets the column
    ''' captions and number formats, then configures editing and selection on GridViewSatTalepTop,
    ''' so it has to run before the grid is used.
    ''' </summary>
    Public Sub Ozellikler()
        Dim cnBirim As New SqlConnection With {
            .ConnectionString = Islemler.Command.Connection.ConnectionString
        }

        ' A connection that was just created is not open yet, so this close only guards; the same
        ' pattern repeats before every Open in YanTopla.
        If cnBirim.State = ConnectionState.Open Then cnBirim.Close()
        cnBirim.Open()
        Dim Sorgu As New SqlCommand With {
            .Connection = cnBirim
        }

        ' Under TTECH the units are the distinct non-null OLCU_BR1 values of the stock cards.
        ' Otherwise every column of STKBIRIM is read, but only the first column of each row is
        ' trimmed and added to secBirim.
        If Islemler.Uygulama = Enums.Uygulama.TTECH Then
            Sorgu.CommandText = "SELECT DISTINCT OLCU_BR1 FROM TBLSTSABIT WITH(NOLOCK) WHERE OLCU_BR1 IS NOT NULL"
        Else
            Sorgu.CommandText = "select * FROM STKBIRIM WITH(NOLOCK)"
        End If

        Dim DaBirim As New SqlDataAdapter(Sorgu)
        Dim dt As New DataTable
        DaBirim.Fill(dt)
        For i As Integer = 0 To dt.Rows.Count - 1
            secBirim.Items.Add(dt.Rows(i)(0).ToString.Trim)
        Next

        If cnBirim.State = ConnectionState.Open Then cnBirim.Close()
        ' secKulKod lists all users from DtKullanicilar, while the unit manager and requester
        ' lookups below use only DtKullanicilarAktif. All three store KULKOD and show KULADI.
        secKulKod.DataSource = Islemler.DtKullanicilar
        secKulKod.ValueMember = "KULKOD"
        secKulKod.DisplayMember = "KULADI"

        'Birim Amiri
        txtBirimAmiri.Properties.DataSource = Islemler.DtKullanicilarAktif
        txtBirimAmiri.Properties.ValueMember = "KULKOD"
        txtBirimAmiri.Properties.DisplayMember = "KULADI"

        'Taleep eden
        txtTalepEden.Properties.DataSource = Islemler.DtKullanicilarAktif
        txtTalepEden.Properties.ValueMember = "KULKOD"
        txtTalepEden.Properties.DisplayMember = "KULADI"


        ' The code type and source lookups both use ID and NAME pairs; the source list is built
        ' from the values of the Moduller enum.
        kodtip.DataSource = New ISatinAlma().GetSatinalmaKodTipi
        kodtip.ValueMember = "ID"
        kodtip.DisplayMember = "NAME"

        secKaynak.DataSource = New Obredex.Convert().EnumToDatatable(GetType(Obredex.Enums.Moduller))
        secKaynak.ValueMember = "ID"
        secKaynak.DisplayMember = "NAME"

        ' BaslikGetir catches its own errors, so a failure loading the titles is reported but does
        ' not stop the rest of this setup.
        NetsisGoster()
        BaslikGetir()
        'NumberEditorReposity
        Obredex.Editors.HaneBoy.Column(colTALMIKTAR, Islemler.HaneBoy.Miktar)
        Obredex.Editors.HaneBoy.Column(colTALFIYAT, Islemler.HaneBoy.Miktar)

        ' Both helpers wrap the same GridViewSatTalepTop, so their settings accumulate on one
        ' view. gVeri also adds the row indicator after either branch.
        Dim gVeri As New ObredexCommon.Obredex.Views.Grid(GridViewSatTalepTop)
        Dim gListe As New ObredexCommon.Obredex.Views.Grid(GridViewSatTalepTop)


        ' In entry mode only one row can be selected at a time. In list mode rows are picked with
        ' checkboxes, and the view is editable but each column is locked unless its Tag text
        ' contains "Veri"; a column with no Tag is locked as well.
        If VeriGiris = True Then
            'Veri Listesi
            gVeri.EditSettings()
            gListe.VeriListeAyar()
            GridViewSatTalepTop.OptionsSelection.MultiSelect = False
            GridViewSatTalepTop.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect

        Else
            GridViewSatTalepTop.OptionsSelection.MultiSelect = True
            GridViewSatTalepTop.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect

            gListe.ListeAyar(, True)
            GridViewSatTalepTop.OptionsBehavior.Editable = True
            GridViewSatTalepTop.OptionsBehavior.ReadOnly = False

            For Each kolon As DevExpress.XtraGrid.Columns.GridColumn In GridViewSatTalepTop.Columns
                If kolon.Tag IsNot Nothing AndAlso kolon.Tag.ToString.Contains("Veri") Then
                    kolon.OptionsColumn.AllowEdit = True
                Else
                    kolon.OptionsColumn.AllowEdit = False
                End If
            Next

        End If
        gVeri.Indicator()

        ' TALTAR is hidden and also kept out of the column customization form, so users cannot
        ' show it again from there.
        colTALTAR.Visible = False
        colTALTAR.OptionsColumn.ShowInCustomizationForm = False
        'Departmanlar
        Dim sorgu1 As New Obredex.Data.TTech.Repository.DepartmanLook(Command, lookDepartman)

    End Sub

#End Region

#Region "TITLES - BASLIK"

    ''' <summary>
    ''' Reads the grid titles configured for the TopluTalep module and puts Saha1, Saha2 and Saha3
    ''' on the three TALACIKLAMA columns. On an error Msg.Hata shows it and the captions stay as
    ''' they were.
    ''' </summary>
    Public Sub BaslikGetir()
        Try
            Dim iBaslik As New Obredex.Data.Eta.Titles(Command, Obredex.Enums.Moduller.TopluTalep)
            Dim sonuc As Titles.IResult = iBaslik.Islem(Titles.Type.GridTitles)
            colTALACIKLAMA1.Caption = sonuc.Saha1
            colTALACIKLAMA2.Caption = sonuc.Saha2
            colTALACIKLAMA3.Caption = sonuc.Saha3

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

#End Region

#Region "EVENTS"

    ''' <summary>
    ''' Handles one changed cell, branching on the column's field name. The row's TALKODTIP is read
    ''' first because the stock code and date branches depend on it. One connection is created per
    ''' call, opened only by the branch that queries and closed after the Select.
    ''' </summary>
    Public Sub YanTopla(ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Try
            Dim cn As New SqlConnection(Command.Connection.ConnectionString)
            Dim CariKod As String
            Dim columnName As String = e.Column.FieldName.ToString  ' Column's field name, i.e "CustomerName"
            ' A null value becomes an empty string, which the code branches treat as a cleared
            ' cell.
            Dim cellValue As String = If(e.Value Is Nothing, "", e.Value.ToString().Trim())  ' New cell value
            Dim KodTip As String = GridViewSatTalepTop.GetRowCellValue(e.RowHandle, "TALKODTIP").ToString.Trim

            Select Case columnName
                Case "TALCARKOD"
                    ' Clearing the account code also clears the account name on the focused row.
                    If cellValue = "" Then
                        GridViewSatTalepTop.SetFocusedRowCellValue("TALCARUNVAN", "")
                    Else
                        If cn.State = ConnectionState.Open Then cn.Close()
                        cn.Open()
                        Dim Sorgu As New SqlCommand With {
                           .Connection = cn
               }
                        ' The search text has "*" turned into "%" and is wrapped in "%" on both
                        ' sides, then matched against code and name joined together; typing
                        ' "ab*12" searches "%ab%12%". Exactly one match is loaded directly with
                        ' CariGetir, while zero or several matches open the account list instead.
                        Sorgu.Parameters.AddWithValue("@ara", cellValue.Replace("*", "%"))
                        If Islemler.Uygulama = Enums.Uygulama.TTECH Then
                            Sorgu.CommandText = "select COUNT(*) from TBLCASABIT WHERE CARI_KOD + '' + CARI_ISIM LIKE '%' + @ara + '%'"
                            Dim kont As Integer = Sorgu.ExecuteScalar
                            If kont = 1 Then
                                Sorgu.CommandText = "select top 1 CARI_KOD from TBLCASABIT WHERE CARI_KOD + '' +  CARI_ISIM LIKE '%' + @ara + '%'"
                                CariKod = Sorgu.ExecuteScalar.ToString.Trim
                                CariGetir(CariKod)
                            Else
                                Dim frmCari As New FrmListNCarKart(True)
                                ' Only the first account in the dialog result is passed to
                                ' CariGetir.
                                If frmCari.ShowDialog = DialogResult.OK Then CariGetir(frmCari.Result.Item(0).CARI_KOD.ToString.Trim)
                            End If
                        Else
                            Sorgu.CommandText = "select COUNT(*) from CARKART WHERE CARKOD + '' + CARUNVAN LIKE '%' + @ara + '%'"
                            Dim kont As Integer = Sorgu.ExecuteScalar
                            If kont = 1 Then
                                Sorgu.CommandText = "select top 1 CARKOD from CARKART WHERE CARKOD + '' + CARUNVAN LIKE '%' + @ara + '%'"
                                CariKod = Sorgu.ExecuteScalar.ToString.Trim
                                CariGetir(CariKod)
                            Else
                                Dim frmCari As New FrmListCarKart(True)
                                If frmCari.ShowDialog = DialogResult.OK Then CariGetir(frmCari.Result.Item(0).CarKod.ToString.Trim)
                            End If
                        End If
                    End If

                Case "TALKODTIP"
                    ' Only the local copy of the code type changes here; the row itself is not
                    ' written.
                    KodTip = e.Value

                Case "TALTALEPTAR"
                    Dim StkKod = GridViewSatTalepTop.GetRowCellValue(e.RowHandle, "TALSTKKOD")
                    'Stk Kodu Dolu ise
                    'Sipariş Emri işlem Tarihini Stoğu girdiğinde teslim tarihini hesaplıyoruz.
                    If StkKod IsNot Nothing AndAlso Not IsDBNull(StkKod) AndAlso StkKod.ToString.Trim <> "" Then
                        ' This branch runs only when the row already has a stock code. An empty
                        ' requested date is replaced by the current time and written back into the
                        ' row.
                        Try
                            Dim txtTarih = e.Value
                            Dim TeslimTar As DateTime = If(txtTarih Is Nothing OrElse IsDBNull(txtTarih), DateTime.Now, CDate(txtTarih))
                            YanBekle = True
                            GridViewSatTalepTop.SetRowCellValue(e.RowHandle, "TALTALEPTAR", TeslimTar)
                            YanBekle = False

                            'Stok Rezerv
                            Dim IstemSure As String = "0"
                            ' The lead time in days comes from STKREZERV only when the stock check
                            ' parameter is on and the code type is not a service code; in every
                            ' other case it stays "0".
                            If Obredex.Params.ParamList.Satinalma.GTalepStokKontrolKullan = Enums.Flagler.Evet Then
                                If Not CInt(KodTip) = Obredex.Enums.StkKodTipi.HizmetKod Then
                                    Dim CnBirim As New SqlConnection With {
                                        .ConnectionString = Islemler.Command.Connection.ConnectionString
                                         }

                                    If CnBirim.State = ConnectionState.Open Then CnBirim.Close()
                                    CnBirim.Open()
                                    Dim sorgu2 As New SqlCommand With {
                                    .Connection = CnBirim
                                   }
                                    sorgu2.CommandText = "SELECT * FROM " & Islemler.SirketName & "..STKREZERV WITH(NOLOCK) WHERE STKREZSTKKOD=@stkkod"
                                    sorgu2.Parameters.AddWithValue("@stkkod", StkKod.ToString.Trim)

                                    Dim rs2 As SqlDataReader = sorgu2.ExecuteReader
                                    If rs2.Read Then
                                        ' Only the first reserve row found for the stock code is
                                        ' read.
                                        IstemSure = CDec(rs2("STKREZGIRSIPTEMGUN")).ToString
                                        rs2.Close()
                                    Else
                                        IstemSure = "0"
                                        rs2.Close()
                                    End If
                                    If CnBirim.State = ConnectionState.Open Then CnBirim.Close()
                                End If
                            End If
                            ' With no lead time the order date is now. Otherwise it is the
                            ' requested date minus the lead days, so a date ten days ahead with a
                            ' lead time of 3 gives an order date seven days ahead.
                            If IstemSure = "0" Then
                                GridViewSatTalepTop.SetRowCellValue(e.RowHandle, "TALSATONTAR", Now())
                            Else
                                GridViewSatTalepTop.SetRowCellValue(e.RowHandle, "TALSATONTAR", TeslimTar.AddDays(-IstemSure))
                            End If

                        Catch ex As Exception
                            Msg.Hata(ex)
                        End Try
                    End If
                    'Sipariş Emri işlem Tarihini Stoğu girdiğinde teslim tarihini hesaplıyoruz.

                Case "TALSTKKOD"
                    ' An empty stock code clears the code, name and unit of the focused row
                    ' together.
                    If cellValue = "" Then
                        YanBekle = True
                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKKOD", "")
                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKCINS", "")
                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKBRM", "")
                        YanBekle = False
                    Else
                        ' Service codes are looked up in HIZMET, or in TBLSTSABIT under TTECH, and
                        ' code, name and unit are written straight into the row. Stock codes go
                        ' through StokGetir instead.
                        ' An empty code type is not compared as a number; it gets the message below.
                        If KodTip <> "" AndAlso KodTip = Obredex.Enums.StkKodTipi.HizmetKod Then
                            If cn.State = ConnectionState.Open Then cn.Close()
                            cn.Open()
                            Dim sorgu As New SqlCommand With {
                               .Connection = cn
                   }
                            sorgu.Parameters.AddWithValue("@ara", cellValue.Replace("*", "%"))
                            If Islemler.Uygulama = Enums.Uygulama.TTECH Then
                                sorgu.CommandText = "select COUNT(*) from TBLSTSABIT WHERE STOK_KODU + '' + STOK_ADI LIKE '%' + @ara + '%'"
                                Dim kont As Integer = sorgu.ExecuteScalar
                                If kont = 1 Then
                                    sorgu.CommandText = "select top 1 STOK_KODU AS HIZKOD,STOK_ADI AS HIZADI, OLCU_BR1 AS HIZBIRIM from TBLSTSABIT WHERE STOK_KODU + '' + STOK_ADI LIKE '%' + @ara + '%'"
                                    Dim rs As SqlDataReader = sorgu.ExecuteReader
                                    If rs.Read Then
                                        YanBekle = True
                                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKKOD", rs("HIZKOD").ToString.Trim)
                                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKCINS", rs("HIZADI").ToString.Trim)
                                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKBRM", rs("HIZBIRIM").ToString.Trim)
                                        YanBekle = False
                                    End If
                                    rs.Close()
                                Else

                                End If
                            Else
                                sorgu.CommandText = "select COUNT(*) from HIZMET WHERE HIZKOD + '' + HIZADI LIKE '%' + @ara + '%'"
                                Dim kont As Integer = sorgu.ExecuteScalar
                                If kont = 1 Then
                                    sorgu.CommandText = "select top 1 HIZKOD,HIZADI,HIZBIRIM from HIZMET WHERE HIZKOD + '' + HIZADI LIKE '%' + @ara + '%'"
                                    Dim rs As SqlDataReader = sorgu.ExecuteReader
                                    If rs.Read Then
                                        YanBekle = True
                                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKKOD", rs("HIZKOD").ToString.Trim)
                                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKCINS", rs("HIZADI").ToString.Trim)
                                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKBRM", rs("HIZBIRIM").ToString.Trim)
                                        YanBekle = False
                                    End If
                                    rs.Close()
                                Else
                                    ' When the HIZMET search finds zero or several matches, the
                                    ' service list opens and its first selection fills in code,
                                    ' name and unit.
                                    Dim frms As New FrmListHizmet(True)
                                    If frms.ShowDialog = DialogResult.OK Then
                                        YanBekle = True
                                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKKOD", frms.Result.Item(0).HizKod.ToString.Trim)
                                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKCINS", frms.Result.Item(0).HizAdi.ToString.Trim)
                                        GridViewSatTalepTop.SetFocusedRowCellValue("TALSTKBRM", frms.Result.Item(0).HizBirim.Trim)
                                        YanBekle = False
                                    End If
                                End If
                            End If
                        Else
                            ' Stock codes need a code type. Without one a message is shown and the
                            ' handler returns before any query runs.
                            If KodTip = "" Then
                                Msg.Mesaj("Lütfen Kod Tipi Seçiniz ...", True)
                                Return
                            End If

                            If cn.State = ConnectionState.Open Then cn.Close()
                            cn.Open()
                            Dim sorgu As New SqlCommand With {
                               .Connection = cn
                   }
                            sorgu.Parameters.AddWithValue("@ara", cellValue.Replace("*", "%"))
                            sorgu.CommandText = "select COUNT(*) from STKKART WHERE STKKOD + '' + STKCINSI LIKE '%' + @ara + '%'"
                            Dim kont As Integer = sorgu.ExecuteScalar
                            ' A single STKKART match is loaded by StokGetir; otherwise the stock
                            ' list dialog opens and its first choice is used.
                            If kont = 1 Then
                                sorgu.CommandText = "select top 1 STKKOD from STKKART WHERE STKKOD + '' + STKCINSI LIKE '%' + @ara + '%'"

                                Dim StkKodu As String = sorgu.ExecuteScalar.ToString.Trim
                                StokGetir(StkKodu)
                            Else
                                Dim frms As New FrmListStk(True)
                                If frms.ShowDialog = DialogResult.OK Then StokGetir(frms.Result.Item(0).StkKod.ToString.Trim)
                            End If
                        End If
                    End If
                Case "TALMIKTAR" 'Miktar - 1.Miktar
                    If cellValue <> "" Then
                        If IsNumeric(cellValue) Then
                            Dim BRIM2CARP As Decimal = 0
                            Dim BRIM2BOLP As Decimal = 0
                            ' The conversion reads the unit-2 multiplier and divisor from the
                            ' row's stock card. Under TTECH nothing is read, so both stay zero and
                            ' the conversion is skipped.
                            Dim hdkodu As String = GridViewSatTalepTop.GetRowCellValue(e.RowHandle, "TALSTKKOD").ToString.Trim
                            If hdkodu <> "" Then
                                If cn.State = ConnectionState.Open Then cn.Close()
                                cn.Open()
                                Dim sorgu As New SqlCommand With {
                        .Connection = cn
            }
                                If Islemler.Uygulama = Enums.Uygulama.TTECH Then
                                Else
                                    sorgu.CommandText = "select STKBRM2CAR, STKBRM2BOL from " & Islemler.SirketName & "..STKKART WITH(NOLOCK) WHERE STKKOD=@stkkod"
                                    sorgu.Parameters.AddWithValue("@stkkod", hdkodu)

                                    Dim rs As SqlDataReader = sorgu.ExecuteReader
                                    If rs.Read Then
                                        If Not IsDBNull(rs("STKBRM2CAR")) Then BRIM2CARP = CDec(rs("STKBRM2CAR"))
                                        If Not IsDBNull(rs("STKBRM2BOL")) Then BRIM2BOLP = CDec(rs("STKBRM2BOL"))
                                    End If
                                    rs.Close()
                                End If
                            End If
                            'Burada Birim 2 Bölü ise 1e bölüyoruz.
                            'Burada Birim 2 Carpan ise 1 ile çarpıyoruz.
                            If (BRIM2CARP = 0 AndAlso BRIM2BOLP = 0) Then
                                ' With neither factor set there is nothing to convert, so the
                                ' Select is left and no second quantity is written.
                                Exit Select
                            End If

                            ' A missing factor counts as 1, so only the factor that is set affects
                            ' the result.
                            If BRIM2CARP = 0 Then BRIM2CARP = 1
                            If BRIM2BOLP = 0 Then BRIM2BOLP = 1

                            Dim ilkMiktar As Decimal = CDec(cellValue)
                            ' Second quantity = first × divisor ÷ multiplier. With multiplier 12
                            ' and no divisor, 24 becomes 24 × 1 ÷ 12 = 2.
                            Dim miktar2Carpan As Decimal = (ilkMiktar * BRIM2BOLP) / BRIM2CARP

                            YanBekle = True
                            GridViewSatTalepTop.SetRowCellValue(e.RowHandle, "TALMIKTAR2", miktar2Carpan)
                            YanBekle = False
                        End If
                    End If
                ' Mirrors the TALMIKTAR branch: the same factors are read, and the second quantity
                ' is turned back into the first.
                Case "TALMIKTAR2"
                    If cellValue <> "" Then
                        If IsNumeric(cellValue) Then
                            Dim BRIM2CARP As Decimal = 0
                            Dim BRIM2BOLP As Decimal = 0
                            Dim hdkodu As String = GridViewSatTalepTop.GetRowCellValue(e.RowHandle, "TALSTKKOD").ToString.Trim
                            If hdkodu <> "" Then
                                If cn.State = ConnectionState.Open Then cn.Close()
                                cn.Open()
                                Dim sorgu As New SqlCommand With {
                        .Connection = cn
            }
                                If Islemler.Uygulama = Enums.Uygulama.TTECH Then
                                Else
                                    sorgu.CommandText = "select STKBRM2CAR, STKBRM2BOL from " & Islemler.SirketName & "..STKKART WITH(NOLOCK) WHERE STKKOD=@stkkod"
                                    sorgu.Parameters.AddWithValue("@stkkod", hdkodu)

                                    Dim rs As SqlDataReader = sorgu.ExecuteReader
                                    If rs.Read Then
                                        If Not IsDBNull(rs("STKBRM2CAR")) Then BRIM2CARP = CDec(rs("STKBRM2CAR"))
                                        If Not IsDBNull(rs("STKBRM2BOL")) Then BRIM2BOLP = CDec(rs("STKBRM2BOL"))
                                    End If
                                    rs.Close()
                                End If
                            End If
                            'Burada Birim 2 Bölü ise 1e bölüyoruz.
                            'Burada Birim 2 Carpan ise 1 ile çarpıyoruz.
                            If (BRIM2CARP = 0 AndAlso BRIM2BOLP = 0) Then
                                Exit Select
                            End If
                            If BRIM2CARP = 0 Then BRIM2CARP = 1
                            If BRIM2BOLP = 0 Then BRIM2BOLP = 1

                            Dim ilkMiktar As Decimal = CDec(cellValue)
                            ' First quantity = second × multiplier ÷ divisor, the inverse of the
                            ' other branch. With multiplier 12 and no divisor, 2 becomes 24.
                            Dim miktar2Carpan As Decimal = (ilkMiktar * BRIM2CARP) / BRIM2BOLP

                            YanBekle = True
                            GridViewSatTalepTop.SetRowCellValue(e.RowHandle, "TALMIKTAR", miktar2Carpan)
                            YanBekle = False
                        End If
                    End If

            End Select
            ' Closes the connection opened by whichever branch ran; branches that did not query
            ' leave it closed.
            If cn.State = ConnectionState.Open Then cn.Close()

        Catch ex As Exception

        End Try
    End Sub

#End Region
End Class
