' Stands in for the ERP library's order models (ObredexCommon.Obredex.Data.Eta.Models.ModelSiparisGrup): an order header (SIPFIS row) with its lines (SIPHAR rows).
Namespace ObredexCommon.Obredex.Data.Eta.Models

    ''' <summary>
    ''' ManageSiparis.Komut inserts each public property under its own name, so every property must
    ''' match a column of SIPFIS or SIPHAR. Adding a property adds it to the INSERT. A string set to
    ''' Nothing is written as an empty string.
    ''' </summary>
    Public Class ModelSiparisGrup

        ''' <summary>An order header; SIPFISREFNO and SIPFISEVRAKNO are given when it is saved.</summary>
        Public Class SIPFIS
            ''' <summary>
            ''' This is left out of the INSERT. After the save it is filled from SCOPE_IDENTITY()
            ''' and then copied into each line.
            ''' </summary>
            Public Property SIPFISREFNO As Integer
            ''' <summary>
            ''' When blank or whitespace, it takes the next SatinalmaSiparisNo from the series on
            ''' save.
            ''' </summary>
            Public Property SIPFISEVRAKNO As String = ""
            ''' <summary>
            ''' Each line gets this value in its SIPHARTIPI column.
            ''' </summary>
            Public Property SIPFISTIPI As Integer
            Public Property SIPFISAKFLAG As Integer
            Public Property SIPFISGCFLAG As Integer
            Public Property SIPFISCARKOD As String = ""
            Public Property SIPFISCARUNVAN As String = ""
            ''' <summary>
            ''' When left at Date.MinValue, it becomes Now on save. The lines also inherit it when
            ''' their own date is unset.
            ''' </summary>
            Public Property SIPFISTAR As Date
            ''' <summary>
            ''' Any date still at Date.MinValue is written as NULL.
            ''' </summary>
            Public Property SIPFISVADETAR As Date
            Public Property SIPFISEVRAKNO2 As String = ""
            Public Property SIPFISANADEPO As String = ""
            Public Property SIPFISODEMEKOD As String = ""
            Public Property SIPFISYETKILI As String = ""
            Public Property SIPFISOZKOD1 As String = ""
            Public Property SIPFISOZKOD2 As String = ""
            Public Property SIPFISOZKOD3 As String = ""
            Public Property SIPFISACIKLAMA1 As String = ""
            Public Property SIPFISACIKLAMA2 As String = ""
            Public Property SIPFISACIKLAMA3 As String = ""
            Public Property SIPFISDOVKOD As String = ""
            Public Property SIPFISDOVKUR As Decimal
            Public Property SIPFISMALTOP As Decimal
            Public Property SIPFISKALINDTTOP As Decimal
            Public Property SIPFISKDVTUTARI As Decimal
            Public Property SIPFISKDVMATRAHI As Decimal
            Public Property SIPFISGENTOPLAM As Decimal
            Public Property SIPFISGENDOVTOP As Decimal
            Public Property SIPFISHAZKOD As String = ""
            Public Property SIPFISKARSILAFLAG As Integer
            Public Property SIPFISKESINFLAG As Integer
            Public Property SIPFISKAYONC As Integer
            Public Property SIPFISKAYNAK As Integer
            Public Property SIPFISSEVNO As String = ""
            Public Property SIPFISVERDAIRE As String = ""
            Public Property SIPFISVERHESNO As String = ""
            Public Property SIPFISADRES1 As String = ""
            Public Property SIPFISADRES2 As String = ""
            Public Property SIPFISADRES3 As String = ""
            Public Property SIPFISIL As String = ""
            Public Property SIPFISILCE As String = ""
            ''' <summary>
            ''' This is not a column; it is skipped in the header INSERT. Its lines are saved in
            ''' list order after the header.
            ''' </summary>
            Public Property SIPHAREKET As New List(Of SIPHAR)
        End Class

        ''' <summary>An order line; SIPHARREFNO (its header) and SIPHAREVRAKNO are given when it is saved.</summary>
        Public Class SIPHAR
            ''' <summary>
            ''' On save, this is overwritten with the header's SIPFISREFNO.
            ''' </summary>
            Public Property SIPHARREFNO As Integer
            ''' <summary>
            ''' On save, this is overwritten with the header's SIPFISEVRAKNO.
            ''' </summary>
            Public Property SIPHAREVRAKNO As String = ""
            ''' <summary>
            ''' A value of 0 takes the line's 1-based position in the list. For example, lines with
            ''' 0, 7, 0 are saved as 1, 7, 3.
            ''' </summary>
            Public Property SIPHARSIRANO As Integer
            ''' <summary>
            ''' When at Date.MinValue, it takes the header's SIPFISTAR.
            ''' </summary>
            Public Property SIPHARTAR As Date
            ''' <summary>
            ''' A due or term date still at Date.MinValue is written as NULL.
            ''' </summary>
            Public Property SIPHARVADETAR As Date
            Public Property SIPHARTERMINTAR As Date
            Public Property SIPHARCARKOD As String = ""
            Public Property SIPHARDEPOKOD As String = ""
            Public Property SIPHARKODTIP As Integer
            Public Property SIPHARSTKKOD As String = ""
            Public Property SIPHARSTKCINS As String = ""
            Public Property SIPHARSTKBRM As String = ""
            ''' <summary>
            ''' The same amount is also written as SIPHARKALMIKTAR, with SIPHARTESMIKTAR as 0. An
            ''' order of 10 is saved with 10 open and 0 delivered.
            ''' </summary>
            Public Property SIPHARMIKTAR As Decimal
            Public Property SIPHARMIKTAR2 As Decimal
            Public Property SIPHARFIYTIP As String = ""
            Public Property SIPHARFIYAT As Decimal
            Public Property SIPHARTUTAR As Decimal
            Public Property SIPHARKDVYUZ As Decimal
            Public Property SIPHARKDVTUTAR As Decimal
            Public Property SIPHARKDVMATRAH As Decimal
            Public Property SIPHARTOPLAMIND As Decimal
            Public Property SIPHARTOPLAMTUT As Decimal
            Public Property SIPHARISKYUZ1 As Decimal
            Public Property SIPHARISKYUZ2 As Decimal
            Public Property SIPHARISKYUZ3 As Decimal
            Public Property SIPHARTAKIPNO As String = ""
            Public Property SIPHARDOVKOD As String = ""
            Public Property SIPHARDOVKUR As Decimal
            Public Property SIPHARDOVTUTAR As Decimal
            Public Property SIPHARDOVFIYAT As Decimal
            Public Property SIPHARACIKLAMA As String = ""
            Public Property SIPHARACIKLAMA1 As String = ""
            Public Property SIPHARACIKLAMA2 As String = ""
            Public Property SIPHARACIKLAMA3 As String = ""
            Public Property SIPHAROZKOD As String = ""
            Public Property SIPHARKARSILAFLAG As Integer
            Public Property SIPHARKAYONC As Integer
            Public Property SIPHARKAYNAK As Integer
            Public Property SIPHARAKFLAG As Integer
            Public Property SIPHARGCFLAG As Integer
            Public Property SIPHAREKINT1 As Integer
        End Class

    End Class

End Namespace
