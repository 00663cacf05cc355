' Stands in for the ERP library's second name for the same purchasing classes (ObredexCommon.Obredex.Data.PrileZo.Models / .Manage): thin subclasses of the TTech ones.
Namespace ObredexCommon.Obredex.Data.PrileZo.Models
    ''' <summary>The same models as TTech.Models.ModelSatinalmaGrup (TALEP is the inherited nested class).</summary>
    Public Class ModelSatinalmaGrup
        Inherits TTech.Models.ModelSatinalmaGrup
    End Class
End Namespace

Namespace ObredexCommon.Obredex.Data.PrileZo.Manage
    Public Class ManegeSatinalma
        Inherits TTech.Manage.ManegeSatinalma
        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String, satinAlma As Satinalma.ISatinAlma)
            MyBase.New(cmd, masterName, kulKod, satinAlma)
        End Sub
    End Class

    Public Class ManageBildirim
        Inherits TTech.Manage.ManageBildirim
        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String, kulAdi As String, sirketName As String)
            MyBase.New(cmd, masterName, kulKod, kulAdi, sirketName)
        End Sub
    End Class
End Namespace
