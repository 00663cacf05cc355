Imports ObredexCommon.Obredex.Editors
Imports SelvaVo

' Purchase orders from approved quote lines (FrmSatinalmaSiparis), opened by name from the start.
Public Class FrmSatinalmaSiparisTests

    ''' <summary>A registered supplier with one quote of two lines to order (price type 1); returns the supplier code.</summary>
    Private Shared Function TeklifYap(ByRef talNo As String, Optional dovKod As String = "", Optional dovKur As Decimal = 0) As String
        ' Creates a supplier card and one quote header. Two requests share the same TALNO, and
        ' each gets a line with price type 1, price 2.5, order quantity 4, 20% tax, 30 days and
        ' the given currency. The defaults (an empty code and 0) leave the currency unset.
        Dim kod = YeniKod("C")
        talNo = YeniKod("TLP")
        Sql("INSERT INTO CARKART (CARKOD,CARUNVAN) VALUES (@p0,@p1)", kod, "Sip " & kod)
        Dim fis = CInt(Sql("INSERT INTO SATTEKFIS (SATTEKFISTAR,SATTEKFISKODTIP,SATTEKFISCARKOD,SATTEKFISCARUNVAN,SATTEKFISVADETAR) " &
                           "VALUES (GETDATE(),'Cari',@p0,@p1,'19000101') SELECT SCOPE_IDENTITY()", kod, "Sip " & kod))
        For Each stk In {"STKA", "STKB"}
            Dim tal = CInt(Sql("INSERT INTO SATTALEP (TALNO,TALKODTIP,TALSTKKOD,TALSTKCINS,TALSTKBRM,TALMIKTAR,TALDEPO,TALTALEPTAR) " &
                               "VALUES (@p0,2,@p1,N'Cins',N'Adet',8,'D1',GETDATE()) SELECT SCOPE_IDENTITY()", talNo, stk))
            Sql("INSERT INTO SATTEKHAR (SATTEKHARFISID,SATTEKHARTALID,SATTEKHARFIYTIP,SATTEKHARFIYAT,SATTEKHARSIPMIKTAR,SATTEKHARTEDBIRIM,SATTEKHARKDVYUZ," &
                "SATTEKHARDOVKOD,SATTEKHARDOVKUR,SATTEKHARVADEGUN) VALUES (@p0,@p1,1,2.5,4,N'Adet',20,@p2,@p3,30)", fis, tal, dovKod, dovKur)
        Next
        ' A line with nothing to order is not listed.
        Sql("INSERT INTO SATTEKHAR (SATTEKHARFISID,SATTEKHARTALID,SATTEKHARFIYTIP,SATTEKHARSIPMIKTAR) VALUES (@p0,0,1,0)", fis)
        Return kod
    End Function

    ''' <summary>
    ''' Scans the supplier list in GridView2 and focuses the first row with the code. Returns False
    ''' when no row matches. Focusing fills the header fields and the line grid (GridView1), as the
    ''' tests check after a True result.
    ''' </summary>
    Private Shared Function Odakla(frm As FrmSatinalmaSiparis, kod As String) As Boolean
        For i = 0 To frm.GridView2.DataRowCount - 1
            If frm.GridView2.GetRowCellValue(i, "SATTEKFISCARKOD").ToString = kod Then
                frm.GridView2.FocusedRowHandle = i
                Return True
            End If
        Next
        Return False
    End Function

    <Fact>
    Public Sub Liste_VeDetay_SiparisEdilecekSatirlar()
        Baslat()
        Dim talNo = ""
        Dim kod = TeklifYap(talNo)
        Using frm As New FrmSatinalmaSiparis
            ' Odakla succeeds here without Show, so the supplier list already has rows after the
            ' constructor.
            Assert.True(Odakla(frm, kod))
            Assert.Equal(kod, frm.txtTedKod.Text)
            Assert.Equal("Cari", frm.txtTedTip.Text)
            Assert.Equal(2, frm.GridView1.DataRowCount)
            ' TUTAR 10 = price 2.5 × order quantity 4.
            Assert.Equal(10D, CDec(frm.GridView1.GetRowCellValue(0, "TUTAR")))
            ' Each follow-up number starts with the request number and a slash.
            Assert.StartsWith(talNo & "/", frm.GridView1.GetRowCellValue(0, "TAKIPNO").ToString)

            ' select every line, then none.
            frm.BarButtonItem1.PerformClick()
            Assert.Equal(2, frm.GridView1.SelectedRowsCount)
            frm.BarButtonItem2.PerformClick()
            Assert.Equal(0, frm.GridView1.SelectedRowsCount)

            ' Nothing selected: the order is refused with a message.
            frm.BarButtonItem3.PerformClick()
            Assert.Contains("Lütfen Seçim Yapınız ...", Messages.Gecmis)
        End Using
    End Sub

    <Fact>
    Public Sub Siparislestir_SecilenSatirlardanSiparisYazar()
        Baslat()
        Dim talNo = ""
        Dim kod = TeklifYap(talNo, "USD", 30)
        Using frm As New FrmSatinalmaSiparis
            frm.Show()
            Assert.True(Odakla(frm, kod))
            ' The STKB line is selected whichever of the two rows it sits on.
            frm.GridView1.SelectRow(If(frm.GridView1.GetRowCellValue(0, "TALSTKKOD").ToString = "STKB", 0, 1))
            ' Both handlers are registered before the click. The first picks an order type; the
            ' second checks that the order form shows its line, then saves it and records the
            ' result.
            Diyalogda(Of ObredexOrderForms.FrmSipFisTipList)(Sub(f) f.Sec())
            Dim kaydedildi = False, gorundu = False
            Diyalogda(Of ObredexOrderForms.FrmSiparis)(Sub(f)
                                                              ' The order shows the line it will save.
                                                              gorundu = Gorunur(f.FrmSipFisGridView1, 0)
                                                              kaydedildi = f.Kaydet()
                                                              f.Close()
                                                          End Sub)
            frm.BarButtonItem3.PerformClick()
            Assert.True(gorundu)
            Assert.True(kaydedildi)
        End Using
        Dim sip = Tablo("SELECT * FROM SIPHAR WHERE SIPHARCARKOD=@p0", kod)
        Assert.Equal(1, sip.Rows.Count)
        ' Only the selected line is ordered, so the supplier has exactly one SIPHAR row.
        Assert.Equal("STKB", sip.Rows(0)("SIPHARSTKKOD").ToString)
        ' The foreign price (2.5 USD at 30) is converted to the local price.
        Assert.Equal(75D, CDec(sip.Rows(0)("SIPHARFIYAT")))
        Assert.Equal(2.5D, CDec(sip.Rows(0)("SIPHARDOVFIYAT")))
        Assert.StartsWith(talNo & "/", sip.Rows(0)("SIPHARTAKIPNO").ToString)
    End Sub

    <Fact>
    Public Sub Siparislestir_FiyatTipiOlmayanSatirSifirFiyatlaGelir()
        Baslat()
        Dim talNo = ""
        Dim kod = TeklifYap(talNo)
        ' Price type 0 is set on both lines of this request number.
        Sql("UPDATE SATTEKHAR SET SATTEKHARFIYTIP=0 WHERE SATTEKHARTALID IN (SELECT TALID FROM SATTALEP WHERE TALNO=@p0)", talNo)
        Dim kaydedildi = False
        ' The handlers are declared in the Using, so they are disposed once the block ends. They
        ' exist before the order click.
        Using frm As New FrmSatinalmaSiparis, tip = Diyalogda(Of ObredexOrderForms.FrmSipFisTipList)(Sub(f) f.Sec()),
              sipFormu = Diyalogda(Of ObredexOrderForms.FrmSiparis)(Sub(f)
                                                                         kaydedildi = f.Kaydet()
                                                                         f.Close()
                                                                     End Sub)
            frm.Show()
            Assert.True(Odakla(frm, kod))
            frm.GridView1.SelectRow(0)
            frm.BarButtonItem3.PerformClick()
        End Using
        Assert.True(kaydedildi)
        ' With price type 0, the ordered line is saved with a price of 0.
        Assert.Equal(0D, CDec(Sql("SELECT SIPHARFIYAT FROM SIPHAR WHERE SIPHARCARKOD=@p0", kod)))
    End Sub

End Class
