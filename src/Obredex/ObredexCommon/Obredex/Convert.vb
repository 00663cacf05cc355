' Stands in for the ERP library's conversion helpers (ObredexCommon.Obredex.Convert).
Imports System.Globalization

Namespace ObredexCommon.Obredex

    Public Class Convert

        ''' <summary>One row per distinct value of the enum: ID (Integer) and NAME (the member name).</summary>
        Public Function EnumToDatatable(enumTipi As Type) As DataTable
            Dim dt As New DataTable
            dt.Columns.Add("ID", GetType(Integer))
            dt.Columns.Add("NAME", GetType(String))
            Dim goruldu As New HashSet(Of Integer)
            For Each ad In [Enum].GetNames(enumTipi)
                Dim deger = System.Convert.ToInt32([Enum].Parse(enumTipi, ad))
                If goruldu.Add(deger) Then dt.Rows.Add(deger, ad)
            Next
            Return dt
        End Function

        ''' <summary>Grid text to a number: empty or unreadable text gives 0.</summary>
        Public Function StringToDecimal(metin As String) As Decimal
            Dim d As Decimal
            If String.IsNullOrWhiteSpace(metin) Then Return 0D
            If Decimal.TryParse(metin, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
            If Decimal.TryParse(metin, NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d
            Return 0D
        End Function

        ''' <summary>A date text (as CStr gives it) to a literal SQL Server reads the same in every language: yyyyMMdd HH:mm:ss.</summary>
        Public Function DateToSting(tarih As String) As String
            Return CDate(tarih).ToString("yyyyMMdd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

    End Class

End Namespace
