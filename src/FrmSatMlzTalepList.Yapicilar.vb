' Two constructors set up a purchase material request list form, either for one purchasing state
' or for a list of state codes. Both build a per-user pivot layout path and hide the tab headers
' when the form is opened as a dialog. The single-state constructor picks the caption from the
' state. The list constructor instead stores the codes as comma-separated text in States.
Imports System.Data.SqlClient
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Yetki

Partial Public Class FrmSatMlzTalepList
    Inherits DevExpress.XtraEditors.XtraForm

    Dim Baglan As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
    Dim Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)
    Dim MasterName As String = ObredexCommon.Islemler.MasterName
    Dim Con As New ObredexCommon.Obredex.Convert
    ''' <summary>
    ''' Only the list constructor fills this, so it stays empty when the single-state constructor is
    ''' used.
    ''' </summary>
    Dim States As String = ""
    Public IResult As New List(Of Integer)
    Dim DtSecim As New DataTable
    Dim Yetki As New Controls(ObredexCommon.Islemler.KulInfo.KULYETKIKOD, ObredexCommon.Islemler.Command)
    Public Sub New(_State As SatinAlmaDurum, _formdialog As Boolean)
        ' This call is required by the designer.
        InitializeComponent()
        State = _State
        formdialog = _formdialog
        ' A state outside these four cases keeps the designer's caption.
        Select Case State
            Case SatinAlmaDurum.Onay_Bekliyor
                Text = "Onay Bekleyen Talepler"
            Case SatinAlmaDurum.Fiyat_Bekliyor
                Text = "Fiyat Bekleyen Talepler"
            Case SatinAlmaDurum.Teklif_Hazırlanacak
                Text = "Teklif Hazırlanacak Talepler"
            Case SatinAlmaDurum.Teklif_Onay_Bekleyen
                Text = "Teklif Onay Bekleyen Talepler"
        End Select
        ' The layout path, user code, "_" and the grid name are joined, so each user gets their
        ' own pivot layout.
        PivotLayoutPath = ObredexCommon.Islemler.LayoutPath + ObredexCommon.Islemler.KulKod + "_" + PivotGridControl1.Name

        If formdialog Then XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False

        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Public Sub New(_States As List(Of Integer), _formdialog As Boolean)
        ' This call is required by the designer.
        InitializeComponent()
        ' For states {1, 3, 5} this builds "1,3,5,", and the next step trims it to "1,3,5".
        For Each s In _States
            States = States + s.ToString + ","
        Next
        ' With an empty list nothing was appended, so States stays "".
        If States.EndsWith(",") Then States = States.Substring(0, States.Length - 1)
        formdialog = _formdialog

        Text = "Satınalma Malzeme Talep Listesi"
        PivotLayoutPath = ObredexCommon.Islemler.LayoutPath + ObredexCommon.Islemler.KulKod + "_" + PivotGridControl1.Name

        If formdialog Then XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False

        ' Add any initialization after the InitializeComponent() call.
    End Sub
End Class
