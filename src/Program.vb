' The start: reads the settings, signs the user in and runs the form that the first argument names.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Reflection
Imports ObredexCommon
Imports ObredexCommon.Obredex.Data
Imports ObredexCommon.Obredex.Data.TTech.Repository
Imports ObredexCommon.Obredex.Enums

Public Module Program

    <STAThread>
    Public Sub Main(args As String())
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        ' Any exception from sign-in or form creation is written to standard error and sets exit
        ' code 1. No window is opened.
        Try
            GirisYap(Ayarlar())
            Dim form = FormOlustur(args)
            ' a form that found nothing to show has closed itself after its message
            If Not form.IsDisposed Then Application.Run(form)
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Environment.ExitCode = 1
        End Try
    End Sub

    ''' <summary>The program's own settings (SelvaVo.exe.config), also when another program loads this one.</summary>
    Public Function Ayarlar() As KeyValueConfigurationCollection
        Return ConfigurationManager.OpenExeConfiguration(GetType(Program).Assembly.Location).AppSettings.Settings
    End Function

    ''' <summary>Opens the connection and fills Islemler for the user that the settings name.</summary>
    Public Sub GirisYap(ayar As KeyValueConfigurationCollection)
        ' The connection stays open for the whole run inside Islemler.Command, which other code
        ' shares. A missing setting key makes .Value fail, and Main's catch ends the program.
        Dim baglanti As New SqlConnection(ayar("ConnectionString").Value)
        baglanti.Open()
        Islemler.Command = New SqlCommand("", baglanti)
        Islemler.MasterName = ayar("MasterName").Value
        Islemler.SirketName = ayar("SirketName").Value
        ' The enum name is matched without regard to case, and an unknown name throws.
        Islemler.Uygulama = CType([Enum].Parse(GetType(Uygulama), ayar("Uygulama").Value, True), Uygulama)
        Dim klasor = AppDomain.CurrentDomain.BaseDirectory
        ' Paths are relative to the program's folder unless the setting is absolute, in which case
        ' Path.Combine keeps it as it is. Both folders are created when missing.
        Islemler.Path.SatinalmaPath = IO.Path.Combine(klasor, ayar("SatinalmaPath").Value)
        Islemler.LayoutPath = IO.Path.Combine(klasor, ayar("LayoutPath").Value)
        IO.Directory.CreateDirectory(Islemler.Path.SatinalmaPath)
        IO.Directory.CreateDirectory(Islemler.LayoutPath)
        ObredexCrmForms.FrmTopluMail.SmtpSunucu = ayar("SmtpServer").Value
        ObredexCrmForms.FrmTopluMail.SmtpPort = CInt(ayar("SmtpPort").Value)

        Dim kullanici = KullaniciBilgileriniDoldur(ayar("KulKod").Value, Islemler.Command)
        ' Sign-in needs the user to exist and be active; otherwise the exception ends the program.
        If kullanici.Count = 0 OrElse Not kullanici(0).KULAKTIF Then
            Throw New ApplicationException("Kullanıcı bulunamadı: " & ayar("KulKod").Value)
        End If
        Islemler.KulInfo = kullanici(0)
        Islemler.KulKod = kullanici(0).KULKOD
        Islemler.KulAdi = kullanici(0).KULADI
        Islemler.KulSevNo = kullanici(0).KULSEVNO

        ' MasterName is placed into the SQL as the database that holds the user and config tables.
        Islemler.Command.CommandText = "SELECT KULKOD,KULADI,KULAKTIF FROM " & Islemler.MasterName & "..KULLANICI ORDER BY KULKOD"
        Islemler.DtKullanicilar = DataFill.Datatable(Islemler.Command)
        ' Clone copies only the columns, and ImportRow then adds the active users.
        Islemler.DtKullanicilarAktif = Islemler.DtKullanicilar.Clone()
        For Each r As DataRow In Islemler.DtKullanicilar.Rows
            If System.Convert.ToBoolean(r("KULAKTIF")) Then Islemler.DtKullanicilarAktif.ImportRow(r)
        Next

        ' TOP 1 means the loop runs at most once. With an empty KONFIG, Config(0) is not set here.
        Islemler.Command.CommandText = "SELECT TOP 1 * FROM " & Islemler.MasterName & "..KONFIG"
        For Each r As DataRow In DataFill.Datatable(Islemler.Command).Rows
            Islemler.Config(0) = New Islemler.ConfigBilgi With {
                .MdlHizmet = System.Convert.ToBoolean(r("MDLHIZMET")), .MdlUrun = System.Convert.ToBoolean(r("MDLURUN")),
                .MdlCari = System.Convert.ToBoolean(r("MDLCARI")), .MdlCrm = System.Convert.ToBoolean(r("MDLCRM")),
                .MdlSiparis = System.Convert.ToBoolean(r("MDLSIPARIS")), .MdlBildirim = System.Convert.ToBoolean(r("MDLBILDIRIM")),
                .MdlUretim = System.Convert.ToBoolean(r("MDLURETIM"))}
        Next
        ' The shared command is left with empty text for the next code that uses it.
        Islemler.Command.CommandText = ""
    End Sub

    ''' <summary>The form the first argument names (default: the request list), built with the further arguments.</summary>
    Public Function FormOlustur(args As String()) As Form
        If args.Length = 0 Then args = {"FrmSatMlzTalepList", "Tumu", "False"}
        ' The name is looked up without regard to case in the SelvaVo namespace, and the type
        ' found must be a Form.
        Dim tip = GetType(Program).Assembly.GetType("SelvaVo." & args(0), False, True)
        If tip Is Nothing OrElse Not GetType(Form).IsAssignableFrom(tip) Then
            Throw New ApplicationException("Form bulunamadı: " & args(0))
        End If
        Dim degerler = args.Skip(1).ToArray()
        ' Constructors are tried from fewest parameters up. The first one with at least as many
        ' parameters as values, where all extra parameters are optional, is used. With values
        ' {"Tumu", "False"}, a constructor (a, b, Optional c) is chosen and c gets its default.
        For Each kurucu In tip.GetConstructors().OrderBy(Function(k) k.GetParameters().Length)
            Dim p = kurucu.GetParameters()
            If p.Length >= degerler.Length AndAlso p.Skip(degerler.Length).All(Function(x) x.IsOptional) Then
                ' Cevir converts each given value to its parameter's type.
                Return CType(kurucu.Invoke(p.Select(Function(x, i) If(i < degerler.Length, Cevir(degerler(i), x.ParameterType), x.DefaultValue)).ToArray()), Form)
            End If
        Next
        Throw New ApplicationException(args(0) & " için " & degerler.Length & " bağımsız değişkenli kurucu yok.")
    End Function

    ''' <summary>A command-line text as the constructor's parameter type: enum names or numbers, comma-separated integer lists.</summary>
    Private Function Cevir(deger As String, tip As Type) As Object
        ' Enum.Parse takes names in any case, or numeric text.
        If tip.IsEnum Then Return [Enum].Parse(tip, deger, True)
        If tip Is GetType(List(Of Integer)) Then
            ' Empty pieces are skipped, so "3,5,,8" gives 3, 5 and 8.
            Return deger.Split(","c).Where(Function(s) s.Trim <> "").Select(Function(s) CInt(s)).ToList()
        End If
        If tip Is GetType(List(Of FrmSatTeklifOny.TalepList)) Then
            Return deger.Split(","c).Where(Function(s) s.Trim <> "").Select(Function(s) New FrmSatTeklifOny.TalepList With {.TalepNo = s.Trim}).ToList()
        End If
        ' Other types use the invariant culture, so "False" becomes a Boolean and "1.5" is read
        ' with a point as the decimal separator.
        Return System.Convert.ChangeType(deger, tip, Globalization.CultureInfo.InvariantCulture)
    End Function

End Module
