' Stands in for the ERP library's order-slip type pick list (ObredexOrderForms.FrmSipFisTipList): approved order types of a general type, Result(0).FisTipNo.
Namespace ObredexOrderForms

    ''' <summary>
    ''' Lets the user pick an order slip type: approved SIPFISTIP rows of the order module, matched
    ''' by number to the master database's SIPGENFISTIP and filtered by the general type and open or
    ''' closed value given. Each chosen row becomes a FisTipModel.
    ''' </summary>
    Public Class FrmSipFisTipList
        Inherits ObredexForms.FrmListBase(Of FrmSipFisTipList.FisTipModel)

        Public Class FisTipModel
            Public Property FisTipNo As Integer
            Public Property FisTipAdi As String
        End Class

        Private ReadOnly _GenelTip As Integer
        Private ReadOnly _AcKapa As Integer

        ''' <param name="genelTip">SIPGENFTTIP of the general type (1 = purchase order).</param>
        ''' <param name="acKapa">SIPGENFTACKAPA (1 = open).</param>
        Public Sub New(genelTip As Integer, acKapa As Integer)
            MyBase.New("Sipariş Fiş Tipleri", False)
            _GenelTip = genelTip
            _AcKapa = acKapa
            Kolonlar("SIPFTNO", "Fiş Tipi", "SIPFTACIKLAMA", "Açıklama")
        End Sub

        Protected Overrides Function Sorgu(ara As String) As DataTable
            ' The type number is cast to text so it can join the description in one searchable
            ' string. Desen's wildcards match the search anywhere in it.
            Return ObredexForms.Veri.Tablo("SELECT SIPFTNO, SIPFTACIKLAMA FROM SIPFISTIP, " & ObredexForms.Veri.Master("SIPGENFISTIP") & " GENEL " &
                "WHERE SIPFTONAY=1 AND GENEL.SIPGENFTNO=SIPFISTIP.SIPFTNO AND SIPGENFTTIP=@Tip AND SIPGENFTACKAPA=@AcKapa AND SIPFTMODUL=@Modul " &
                "AND CAST(SIPFTNO AS VARCHAR(10)) + ' ' + ISNULL(SIPFTACIKLAMA,'') LIKE @Ara ORDER BY SIPFTNO",
                "@Tip", _GenelTip, "@AcKapa", _AcKapa, "@Modul", CInt(ObredexCommon.Obredex.Enums.Moduller.Siparisler), "@Ara", ObredexForms.Veri.Desen(ara))
        End Function

        Protected Overrides Function Model(r As DataRow) As FisTipModel
            ' The number is read as an Integer and the description is trimmed.
            Return New FisTipModel With {.FisTipNo = CInt(r("SIPFTNO")), .FisTipAdi = r("SIPFTACIKLAMA").ToString.Trim}
        End Function

    End Class

End Namespace
