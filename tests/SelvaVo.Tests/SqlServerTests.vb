Imports ObredexCommon

' The SQL Server stand-in, through Mono's SqlClient as every job reaches it.
Public Class SqlServerTests

    Public Sub New()
        TestOrtam.Baslat()
    End Sub

    <Fact>
    Public Sub TSql_ModulunKullandigiYazimlarCalisir()
        Dim kod = TestOrtam.YeniKod("SQ")
        TestOrtam.Sql("INSERT INTO CARKART (CARKOD,CARUNVAN,CARCALFLAG) VALUES (@p0,@p1,1)", kod, "İzmir Tedarik")
        ' TOP with ORDER BY, WITH(NOLOCK), db..table, ISNULL, + on strings, LIKE '%' + @Ara + '%'
        Dim dt = TestOrtam.Tablo("SELECT TOP 1 CARKOD + ' - ' + ISNULL(CARUNVAN,'') AS ADI FROM SELVA01..CARKART WITH(NOLOCK) " &
                                 "WHERE CARKOD + ' ' + CARUNVAN LIKE '%' + @p0 + '%' ORDER BY CARKOD DESC", kod)
        Assert.Equal(kod & " - İzmir Tedarik", dt.Rows(0)("ADI"))
        ' Column names come back folded; DataRow and SqlDataReader find them by the module's upper-case names, I included.
        Assert.Equal("İzmir Tedarik", TestOrtam.Tablo("SELECT CARUNVAN AS UNVANI FROM CARKART WHERE CARKOD=@p0", kod).Rows(0)("UNVANI"))
        ' A schema-only fill keeps the column types.
        Dim bos = TestOrtam.Tablo("select top 1 CAST(0 AS bit) AS CHECKED, * from SATTALEP WITH(NOLOCK) WHERE 1=0")
        Assert.Equal(GetType(Boolean), bos.Columns("CHECKED").DataType)
        Assert.Equal(GetType(Integer), bos.Columns("TALID").DataType)
        ' A number column compared with text, as T-SQL allows.
        Assert.Equal(1, TestOrtam.Sql("SELECT COUNT(*) FROM CARKART WHERE CARKOD=@p0 AND CARCALFLAG='1'", kod))
    End Sub

    <Fact>
    Public Sub Islem_GeriAlinincaYazilanlarGider_HataSqlExceptionOlur()
        Dim kod = TestOrtam.YeniKod("SQ")
        Using cn As New SqlConnection(Islemler.Command.Connection.ConnectionString)
            cn.Open()
            Dim tr = cn.BeginTransaction()
            Dim k As New SqlCommand("INSERT INTO CARKART (CARKOD,CARUNVAN) VALUES (@Kod,'x') SELECT SCOPE_IDENTITY()", cn, tr)
            k.Parameters.AddWithValue("@Kod", kod)
            k.ExecuteNonQuery()
            tr.Rollback()
            Dim yanlis As New SqlCommand("SELECT * FROM YOKTABLO", cn)
            Dim hata = Assert.Throws(Of SqlException)(Sub() yanlis.ExecuteNonQuery())
            Assert.Contains("yoktablo", hata.Errors(0).Message)
            ' The connection stays usable after the error.
            Assert.Equal(0, New SqlCommand("SELECT COUNT(*) FROM CARKART WHERE CARKOD='" & kod & "'", cn).ExecuteScalar())
        End Using
    End Sub

    <Fact>
    Public Sub ScopeIdentity_EklenenSatirinNumarasiniVerir()
        Dim id = CInt(TestOrtam.Sql("INSERT INTO SATAKT (SATAKTREFNO,SATAKTTIPI,SATAKTKULKOD) VALUES (0,0,'T') SELECT SCOPE_IDENTITY()"))
        Assert.Equal("T", TestOrtam.Sql("SELECT SATAKTKULKOD FROM SATAKT WHERE SATAKTID=@p0", id))
    End Sub

End Class
