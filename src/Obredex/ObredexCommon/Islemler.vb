' Stands in for the ERP library's shared session state (ObredexCommon.Islemler): the open command, the signed-in user and the settings the start fills in.
Imports ObredexCommon.Obredex.Data.Eta.Models.ModelYardimciAraclarGrup

Namespace ObredexCommon

    Public Module Islemler

        ''' <summary>The shared command; its connection (open or closed) names the company database.</summary>
        Public Property Command As SqlCommand
        ''' <summary>The application title shown on message boxes.</summary>
        Public Property ApplicationName As String = "SelvaVo"
        ''' <summary>Database names: shared master tables and the company's own tables.</summary>
        Public Property MasterName As String = "SELVAMASTER"
        Public Property SirketName As String = "SELVA01"
        ''' <summary>Which ERP flavour the screens follow.</summary>
        Public Property Uygulama As Obredex.Enums.Uygulama = Obredex.Enums.Uygulama.Obredex

        Public Property KulKod As String = ""
        Public Property KulAdi As String = ""
        Public Property KulSevNo As String = ""
        Public Property KulInfo As New KullaniciModel
        ''' <summary>Every user (KULKOD, KULADI, ...) and the active ones only.</summary>
        Public Property DtKullanicilar As New DataTable
        Public Property DtKullanicilarAktif As New DataTable

        ''' <summary>Folder (ending with a separator) where each user's grid layouts are kept.</summary>
        Public Property LayoutPath As String = ""
        ''' <summary>Module switches; the screens read Config(0).</summary>
        Public Property Config As New List(Of ConfigBilgi) From {New ConfigBilgi}

        Public Class ConfigBilgi
            Public Property MdlHizmet As Boolean
            Public Property MdlUrun As Boolean
            Public Property MdlCari As Boolean
            Public Property MdlCrm As Boolean
            Public Property MdlSiparis As Boolean
            Public Property MdlBildirim As Boolean
            Public Property MdlUretim As Boolean
        End Class

        ''' <summary>Folders of the purchasing documents; each ends with a separator.</summary>
        Public Class Path
            Public Shared Property SatinalmaPath As String = ""
        End Class

        ''' <summary>Number of decimals shown for quantities.</summary>
        Public Class HaneBoy
            Public Shared Property Miktar As Integer = 2
        End Class

        ''' <summary>Restriction of the accounts the user may see, as a SQL fragment starting with " AND".</summary>
        Public Class CariKisit
            Public Shared Property Kosul As String = ""
            Public Shared Function Sorgu() As String
                Return If(Kosul, "")
            End Function
        End Class

    End Module

End Namespace
