' A picker form that lists the suggested suppliers for one stock code and returns the supplier the
' user picks. The constructor stores the stock code and name, sets the caption, restores the saved
' grid layout and makes one column editable. On load, the grid is filled from a stored procedure.
' The button on the selection editor reads CARI_KODU and CARI_UNVANI from the focused row, and
' only when the code is non-empty does it set DialogResult OK and close. Callers should therefore
' read SeciliCariKodu and SeciliCariUnvani only after an OK result; Escape closes the form without
' setting OK.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon.Islemler
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Views
Public Class FrmOnerlienTedarikciler
    Dim Baglan As New SqlClient.SqlConnection(Command.Connection.ConnectionString)
    Dim Msg As New Messages(ApplicationName, Me)

    Dim StkKod As String = ""
    Dim StkAdi As String = ""

    ''' <summary>
    ''' These stay empty until a row with a non-empty code is chosen.
    ''' </summary>
    Private _SeciliCariKodu As String = ""
    Private _SeciliCariUnvani As String = ""

    Public ReadOnly Property SeciliCariKodu As String
        Get
            Return _SeciliCariKodu
        End Get
    End Property

    Public ReadOnly Property SeciliCariUnvani As String
        Get
            Return _SeciliCariUnvani
        End Get
    End Property

    Sub New(ByVal _StkKod As String, Optional _StkAdi As String = "")
        ' Bu çağrı, tasarımcı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra herhangi bir başlatma kodunu ekleyin.
        StkKod = _StkKod
        StkAdi = _StkAdi

        ' For example, StkKod "A1" with no name gives the caption "A1 | Önerilen Tedarikçiler".
        If StkAdi = "" Then
            Me.Text = StkKod & " | Önerilen Tedarikçiler"
        Else
            Me.Text = StkKod & " - " & StkAdi & " | Önerilen Tedarikçiler"
        End If

        Dim sr As New SaveRestore(LayoutPath, KulKod)
        sr.EventObject(GridViewOnerilenTedarikci, Me.Name)

        Dim grdview As New Grid(GridViewOnerilenTedarikci)
        grdview.ListeAyar(50, False)
        GridViewOnerilenTedarikci.OptionsBehavior.Editable = True
        GridColumn22.OptionsColumn.ReadOnly = False
        GridColumn22.OptionsColumn.AllowEdit = True
    End Sub

    ''' <summary>
    ''' Handling Escape here catches it before the focused control sees it; returning True marks the
    ''' key as consumed.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If keyData = Keys.Escape Then
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub secTedarikci_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles secTedarikci.ButtonClick
        Try
            ' A negative handle means no data row is focused, such as on an empty grid.
            If GridViewOnerilenTedarikci.FocusedRowHandle < 0 Then
                Msg.BildirimAlert(Msg.BaslikHata, "Lütfen tedarikçi seçiniz ...", Messages.BildirimTipi.Error, "0", 0, 0, 0, 0, 0, "", "", "", "")
                Exit Sub
            End If

            ' Seçili satırdan cari kodu ve ünvanı al
            _SeciliCariKodu = GridViewOnerilenTedarikci.GetFocusedRowCellValue("CARI_KODU").ToString().Trim()
            _SeciliCariUnvani = GridViewOnerilenTedarikci.GetFocusedRowCellValue("CARI_UNVANI").ToString().Trim()

            ' Cari kodunun boş olmadığını kontrol et
            If _SeciliCariKodu = "" Then
                Msg.BildirimAlert(Msg.BaslikHata, "Seçilen satırda cari kodu bulunamadı ...", Messages.BildirimTipi.Error, "0", 0, 0, 0, 0, 0, "", "", "", "")
                Exit Sub
            End If

            ' Formu kapat ve başarılı sonuç döndür
            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub FrmOngorulenTedarikciler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The function reports its own errors and returns an empty table, so the grid shows no
            ' rows on failure.
            GridControl1.DataSource = OngorulenTedarikciGetir(StkKod)

        Catch ex As Exception

        End Try
    End Sub

    Function OngorulenTedarikciGetir(ByVal stokKodu As String) As DataTable
        Try

            ' State 1 is ConnectionState.Open; closing first lets the form-level connection be
            ' reopened cleanly.
            If Baglan.State = 1 Then Baglan.Close()
            Baglan.Open()

            Dim Comm As New SqlClient.SqlCommand
            Comm.Connection = Baglan
            Comm.CommandText = "EXEC SATINALMA_ONERILENTEDARIKCI @StokKodu"
            ' A Nothing stock code is sent as an empty string.
            Comm.Parameters.AddWithValue("@StokKodu", If(stokKodu, ""))

            Dim Dt As New DataTable
            Dim Da As New SqlClient.SqlDataAdapter(Comm)
            Da.Fill(Dt)

            Return Dt
        Catch ex As Exception
            Msg.Hata(ex)
            Return New DataTable
        Finally
            ' This runs on success and failure alike; by this point Fill has already copied the
            ' rows into Dt.
            If Baglan.State = 1 Then Baglan.Close()
        End Try
    End Function

End Class
