' Stands in for the ERP library's stock detail screen (ObredexStokForms.FrmDetayStk): a stock's card data, its balance in each depot and its latest movements.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace ObredexStokForms

    ''' <summary>
    ''' Everything is loaded once in the constructor, and nothing refreshes it afterwards.
    ''' </summary>
    Public Class FrmDetayStk
        Inherits XtraForm

        Public ReadOnly UserStokBakiye1 As New ObredexComponents.userStokBakiye With {.Dock = DockStyle.Fill}
        Public ReadOnly GridControl1 As New GridControl With {.Dock = DockStyle.Fill}
        Public ReadOnly GridView1 As New GridView(GridControl1)

        Public Sub New(stkKod As String)
            ' The code is trimmed once so the card, balance and movement lookups all use the same
            ' value, and Nothing becomes an empty code.
            stkKod = If(stkKod, "").Trim
            Size = New Size(900, 600)
            StartPosition = FormStartPosition.CenterParent
            KeyPreview = True
            GridControl1.MainView = GridView1
            GridView1.OptionsBehavior.Editable = False
            GridView1.Columns.AddVisible("STKHARTAR", "Tarih")
            GridView1.Columns.AddVisible("STKHARGCFLAG", "Giriş(1) / Çıkış(2)")
            GridView1.Columns.AddVisible("STKHARMIKTAR", "Miktar")
            Dim kart = ObredexForms.Veri.Tablo("SELECT TOP 1 STKKOD, STKCINSI, STKBIRIM FROM STKKART WITH(NOLOCK) WHERE STKKOD=@Kod", "@Kod", stkKod)
            ' Without a card row the title shows only the code. The balance and movement panels
            ' still load.
            Text = "Stok Detay - " & stkKod & If(kart.Rows.Count > 0, " " & kart.Rows(0)("STKCINSI").ToString.Trim & " (" & kart.Rows(0)("STKBIRIM").ToString.Trim & ")", "")
            Dim bolme As New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Horizontal}
            Dim grpBakiye As New GroupBox With {.Text = "Depo Bakiyeleri", .Dock = DockStyle.Fill}
            Dim grpHareket As New GroupBox With {.Text = "Son Hareketler", .Dock = DockStyle.Fill}
            grpBakiye.Controls.Add(UserStokBakiye1)
            grpHareket.Controls.Add(GridControl1)
            bolme.Panel1.Controls.Add(grpBakiye)
            bolme.Panel2.Controls.Add(grpHareket)
            Controls.Add(bolme)
            ' The top panel, which holds the depot balances, starts 220 pixels high and the
            ' movements take the rest.
            bolme.SplitterDistance = 220
            UserStokBakiye1.Getir(stkKod)
            ' Only the 100 latest movements are shown, newest first, in a grid that cannot be
            ' edited.
            GridControl1.DataSource = ObredexForms.Veri.Tablo("SELECT TOP 100 STKHARTAR, STKHARGCFLAG, STKHARMIKTAR FROM STKHAR WITH(NOLOCK) WHERE STKHARSTKKOD=@Kod ORDER BY STKHARTAR DESC", "@Kod", stkKod)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            ' With KeyPreview on, Escape closes the form whichever control has focus.
            If e.KeyCode = Keys.Escape Then Close()
        End Sub

    End Class

End Namespace
