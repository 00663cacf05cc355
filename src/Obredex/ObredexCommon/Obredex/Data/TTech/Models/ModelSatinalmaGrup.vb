' Stands in for the ERP library's purchasing models (ObredexCommon.Obredex.Data.TTech.Models.ModelSatinalmaGrup): one purchase request, a SATTALEP row.
Namespace ObredexCommon.Obredex.Data.TTech.Models

    ''' <summary>
    ''' Only a container for the TALEP model used by the purchasing writer.
    ''' </summary>
    Public Class ModelSatinalmaGrup

        ''' <summary>One purchase request. TALID 0 means a new one.</summary>
        Public Class TALEP
            ''' <summary>
            ''' Zero until the insert; Ekle then sets it from SCOPE_IDENTITY.
            ''' </summary>
            Public Property TALID As Integer
            Public Property TALNO As String = ""
            ''' <summary>
            ''' When left at Date.MinValue, it is replaced with the current time on insert or
            ''' update.
            ''' </summary>
            Public Property TALTAR As Date
            ''' <summary>
            ''' An unset value (Date.MinValue) is written to the database as NULL.
            ''' </summary>
            Public Property TALTALEPTAR As Date
            ''' <summary>
            ''' Same as TALTALEPTAR: an unset value is stored as NULL.
            ''' </summary>
            Public Property TALSATONTAR As Date
            Public Property TALTALEPEDEN As String = ""
            Public Property TALBIRIMAMIRI As String = ""
            Public Property TALDEPARTMAN As String = ""
            Public Property TALKODTIP As Integer
            Public Property TALSTKKOD As String = ""
            Public Property TALSTKCINS As String = ""
            Public Property TALSTKBRM As String = ""
            Public Property TALSTKBRM2 As String = ""
            ''' <summary>
            ''' CopyTalep replaces this with the absolute value of the remaining quantity.
            ''' </summary>
            Public Property TALMIKTAR As Decimal
            ''' <summary>
            ''' CopyTalep scales this in proportion to TALMIKTAR, and sets it to 0 when TALMIKTAR is
            ''' 0.
            ''' </summary>
            Public Property TALMIKTAR2 As Decimal
            Public Property TALFIYAT As Decimal
            Public Property TALDOVTUR As String = ""
            Public Property TALDEPO As String = ""
            Public Property TALCARKOD As String = ""
            Public Property TALCARUNVAN As String = ""
            Public Property TALACIKLAMA As String = ""
            Public Property TALACIKLAMA1 As String = ""
            Public Property TALACIKLAMA2 As String = ""
            Public Property TALACIKLAMA3 As String = ""
            Public Property TALMLZMARKA As Integer
            Public Property TALMLZKALITE As Integer
            Public Property TALMLZMEKANIK As String = ""
            Public Property TALMLZMATERYAL As String = ""
            Public Property TALMLZOZKUTLE As Decimal
            Public Property TALMLZSEKLI As String = ""
            Public Property TALEBT0 As Decimal
            Public Property TALEBT1 As Decimal
            Public Property TALEBT2 As Decimal
            Public Property TALEBT3 As Decimal
            Public Property TALTOPBRMAGR As Decimal
            Public Property TALTOPAGR As Decimal
            Public Property TALSIRKET As Integer
            Public Property TALKAYNAK As Integer
            Public Property TALKAYNAKID As Integer
            Public Property TALONCARKOD As String = ""
            Public Property TALONCARUNVAN As String = ""
            Public Property TALONCARTIP As String = ""
            Public Property TALOZKOD1 As String = ""
            ''' <summary>
            ''' On insert, an empty value is drawn from the tracking series. On update, an empty
            ''' value keeps the stored one.
            ''' </summary>
            Public Property TALTAKIPNO As String = ""
            ''' <summary>
            ''' CopyTalep sets this to the TALID of the request that was copied; otherwise it stays
            ''' 0.
            ''' </summary>
            Public Property TALESKIID As Integer
            ''' <summary>Screen-only flag; not stored.</summary>
            Public Property TALDURUM As Integer
        End Class

    End Class

End Namespace
