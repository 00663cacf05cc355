' Builds a pivot report that compares quote prices recorded against SATTALEP rows. The constructor
' stores an optional comma-separated ID filter. The Load handler registers the pivot grid with
' SaveRestore and then calls Liste. Liste runs a single query, fills a DataTable, binds it to the
' grid and applies number formats and view options. The toolbar buttons open an export window for
' the same grid or close the form.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex.Editors
Imports ObredexForms
Public Class FrmSatFiyatTespitRaporu
    Dim Baglan As New SqlConnection(Command.Connection.ConnectionString)
    Dim Msg As New Messages(ApplicationName, Me)
    ''' <summary>
    ''' An empty string means every request is listed; otherwise it holds TALID values separated by
    ''' commas.
    ''' </summary>
    Dim TalepIdList As String = ""
    Sub New(Optional _TalepIdList As String = "")
        MyBase.New()
        InitializeComponent()
        TalepIdList = _TalepIdList
    End Sub
    Private Sub FrmSatFiyatTespitRaporu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim SrR As New SaveRestore(LayoutPath, KulKod)
        SrR.EventObject(PivotGridControl1, Name)
        Liste()
    End Sub
    Sub Liste()
        Try
            ' Opening a SqlConnection that is already open throws, so any connection left open is
            ' closed first.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim cmd As New SqlCommand() With {
                .Connection = Baglan,
                .CommandType = CommandType.Text
            }

            ' CROSS APPLY turns each SATTEKHAR line into ten rows, one per price column, numbered
            ' 1 to 10. The WHERE clause keeps only rows with a positive price, and its IS NOT NULL
            ' test drops requests that have no quote line. Price numbers with no BASLIKTANIM entry
            ' show as 'Tanımsız (n)'. When one request has several SATTEKFIS documents from the
            ' same supplier, the CASE appends the document ID, so two quotes with IDs 5 and 8
            ' appear as 'Name (5)' and 'Name (8)'. FIYATTL treats a zero or NULL rate as 1: a
            ' price of 10 at rate 30 gives 300, and at rate 0 it gives 10.
            Dim sql As String = "WITH FiyatTipleri AS (" &
            "    SELECT BASTANITEMNO, BASTANSTR" &
            "    FROM BASLIKTANIM WITH(NOLOCK)" &
            "    WHERE BASTANMODUL = 106 AND BASTANKONU = 1 AND BASTANKULKOD = '' " &
            ") " &
            "SELECT" &
            "    T.TALID, T.TALNO, T.TALTALEPTAR," &
            "    T.TALSTKKOD, T.TALSTKCINS," &
            "    T.TALMIKTAR, T.TALSTKBRM," &
            "    T.TALMIKTAR2, T.TALACIKLAMA1, T.TALFIYAT," &
            "    T.TALTALEPEDEN, T.TALBIRIMAMIRI," &
            "    CASE WHEN MIN(F.SATTEKFISID) OVER (PARTITION BY T.TALID, F.SATTEKFISCARUNVAN) <> MAX(F.SATTEKFISID) OVER (PARTITION BY T.TALID, F.SATTEKFISCARUNVAN) THEN F.SATTEKFISCARUNVAN + ' (' + CAST(F.SATTEKFISID AS VARCHAR) + ')' ELSE F.SATTEKFISCARUNVAN END AS SATTEKFISCARUNVAN," &
            "    F.SATTEKFISID," &
            "    ISNULL(FT.BASTANSTR, 'Tanımsız (' + CAST(Prices.FiyatTipNo AS VARCHAR) + ')') AS ODEMETIPI," &
            "    Prices.Fiyat AS SATTEKHARFIYAT," &
            "    F.SATTEKFISDOVKOD," &
            "    H.SATTEKHARDOVKUR," &
            "    (Prices.Fiyat * ISNULL(NULLIF(H.SATTEKHARDOVKUR, 0), 1)) AS FIYATTL " &
            "FROM SATTALEP T WITH(NOLOCK) " &
            "LEFT JOIN SATTEKHAR H WITH(NOLOCK) ON T.TALID = H.SATTEKHARTALID " &
            "LEFT JOIN SATTEKFIS F WITH(NOLOCK) ON H.SATTEKHARFISID = F.SATTEKFISID " &
            "CROSS APPLY (" &
            "    VALUES" &
            "    (1, H.SATTEKHARFIYAT)," &
            "    (2, H.SATTEKHARFIYAT2)," &
            "    (3, H.SATTEKHARFIYAT3)," &
            "    (4, H.SATTEKHARFIYAT4)," &
            "    (5, H.SATTEKHARFIYAT5)," &
            "    (6, H.SATTEKHARFIYAT6)," &
            "    (7, H.SATTEKHARFIYAT7)," &
            "    (8, H.SATTEKHARFIYAT8)," &
            "    (9, H.SATTEKHARFIYAT9)," &
            "    (10, H.SATTEKHARFIYAT10) " &
            ") AS Prices(FiyatTipNo, Fiyat) " &
            "LEFT JOIN FiyatTipleri FT ON Prices.FiyatTipNo = FT.BASTANITEMNO " &
            "WHERE H.SATTEKHARID IS NOT NULL AND Prices.Fiyat > 0 "

            If Not String.IsNullOrEmpty(TalepIdList) Then
                Dim Parametreler As New List(Of String)
                ' Each ID gets its own parameter, so input "3, 7" binds @TalepId0='3' and
                ' @TalepId1='7' and adds "IN (@TalepId0, @TalepId1)".
                Dim Idler() As String = TalepIdList.Split(","c)
                For i As Integer = 0 To Idler.Length - 1
                    Parametreler.Add("@TalepId" & i)
                    cmd.Parameters.AddWithValue("@TalepId" & i, Idler(i).Trim())
                Next
                sql += " AND T.TALID IN (" & String.Join(", ", Parametreler) & ")"
            End If
            ' ORDER BY is appended after the optional filter because it must come last in the
            ' statement.
            sql += " ORDER BY T.TALID, F.SATTEKFISCARUNVAN"

            cmd.CommandText = sql
            Dim Da As New SqlDataAdapter(cmd)
            Dim Dtb As New DataTable
            Da.Fill(Dtb)
            PivotGridControl1.DataSource = Dtb

            ' Quantity and price fields are shown with three decimal places.
            Me.fieldMiktar.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.fieldMiktar.CellFormat.FormatString = "n3"
            Me.fieldFiyat.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.fieldFiyat.CellFormat.FormatString = "n3"
            Me.fieldFiyatTL.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.fieldFiyatTL.CellFormat.FormatString = "n3"
            Me.fieldTalepMiktar2.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.fieldTalepMiktar2.CellFormat.FormatString = "n3"
            Me.fieldTalepFiyat.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            Me.fieldTalepFiyat.CellFormat.FormatString = "n3"

            ' Grand totals and column totals are hidden. Grid lines show on screen but are not
            ' printed.
            PivotGridControl1.OptionsView.ShowColumnGrandTotals = False
            PivotGridControl1.OptionsView.ShowRowGrandTotals = False
            PivotGridControl1.OptionsView.ShowColumnTotals = False
            PivotGridControl1.OptionsView.ShowVertLines = True
            PivotGridControl1.OptionsView.ShowHorzLines = True
            PivotGridControl1.OptionsPrint.PrintHorzLines = False
            PivotGridControl1.OptionsPrint.PrintVertLines = False

            ' The connection is closed once the data is in the DataTable. The Finally block
            ' repeats this so that a failure also releases the connection.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            ' The full exception text is shown in the error notification.
            Msg.BildirimAlert(Msg.BaslikHata, ex.ToString, Messages.BildirimTipi.Hata, "0", 0, 0, 0, 0, 0, "", "", "", "")
        Finally
            If Baglan.State <> ConnectionState.Closed Then Baglan.Close()
        End Try
    End Sub

    Private Sub btnDisaVer_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDisaVer.ItemClick
        Try
            ' The export window receives the live grid under the title "Kıyas Tablosu" and opens
            ' without blocking this form.
            Dim F As New FrmExport(PivotGridControl1, "Kıyas Tablosu")
            F.Show()
        Catch ex As Exception
            Msg.BildirimAlert(Msg.BaslikHata, ex.ToString, Messages.BildirimTipi.Hata, "0", 0, 0, 0, 0, 0, "", "", "", "")
        End Try
    End Sub

    Private Sub btnKapat_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            ' Any exception raised while the form closes is ignored.
            Close()
        Catch ex As Exception
        End Try
    End Sub


End Class
