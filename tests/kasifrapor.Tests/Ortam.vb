Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a working folder with the sample school's database, clicks on the
''' windows' controls, answers to the windows they open, and the PDF printer's output.
''' </summary>
Public Module Ortam
    Private hazir As Boolean

    ''' <summary>
    ''' The repository's root, found from the test assembly's folder.
    ''' </summary>
    Public ReadOnly Property Kok As String
        Get
            Dim klasor As String = AppDomain.CurrentDomain.BaseDirectory
            Do Until File.Exists(Path.Combine(klasor, "src", "peryod.sql"))
                klasor = Path.GetDirectoryName(klasor.TrimEnd("/"c))
            Loop
            Return klasor
        End Get
    End Property

    ''' <summary>
    ''' Makes the current folder a fresh working folder holding peryod.db with the sample school,
    ''' as run.sh does next to the exe. Runs once per test run.
    ''' </summary>
    Public Sub Hazirla()
        If hazir Then Return
        Dim klasor As String = Path.Combine(Path.GetTempPath(), "kasifrapor-testleri")
        If Directory.Exists(klasor) Then Directory.Delete(klasor, True)
        Directory.CreateDirectory(klasor)
        Environment.CurrentDirectory = klasor
        Using baglanti As New SqliteConnection("Data Source=peryod.db")
            baglanti.Open()
            For Each dosya In {"src/peryod.sql", "stubs/okul.sql"}
                Using komut As New SqliteCommand(File.ReadAllText(Path.Combine(Kok, dosya)), baglanti)
                    komut.ExecuteNonQuery()
                End Using
            Next
        End Using
        hazir = True
    End Sub

    ''' <summary>
    ''' Runs SQL on the working folder's peryod.db.
    ''' </summary>
    Public Sub Sorgu(metin As String)
        Using baglanti As New SqliteConnection("Data Source=peryod.db"), komut As New SqliteCommand(metin, baglanti)
            baglanti.Open()
            komut.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Raises a control's event as the user's action would, for example "Click" or "Scroll".
    ''' </summary>
    Public Sub Tetikle(kontrol As Control, olay As String, Optional bilgi As EventArgs = Nothing)
        kontrol.GetType().GetMethod("On" & olay, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(kontrol, {If(bilgi, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs islem. When it opens a window, yanit gets it (and should close it); without yanit the
    ''' window is closed. Returns the window, or Nothing when none opened.
    ''' </summary>
    Public Function AcilanPencere(islem As Action, Optional yanit As Action(Of Form) = Nothing) As Form
        Dim onceki As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim acilan As Form = Nothing
        Dim zaman As New Timer With {.Interval = 200}
        AddHandler zaman.Tick, Sub()
                                   Dim yeni As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not onceki.Contains(f))
                                   If yeni Is Nothing Then Return
                                   zaman.Stop()
                                   acilan = yeni
                                   If yanit Is Nothing Then yeni.Close() Else yanit(yeni)
                               End Sub
        zaman.Start()
        islem()
        zaman.Stop()
        Return acilan
    End Function

    ''' <summary>
    ''' Presses the button with this text in a window opened by AcilanPencere.
    ''' </summary>
    Public Sub Bas(pencere As Form, yazi As String)
        Kontroller(pencere).OfType(Of Button)().First(Function(c) c.Text.Replace("&", "") = yazi).PerformClick()
    End Sub

    ''' <summary>
    ''' Chooses pages ilk to son in a print dialog opened by AcilanPencere and presses OK.
    ''' </summary>
    Public Sub SayfaSec(diyalog As Form, ilk As Integer, son As Integer)
        Dim aralik As Control = Kontroller(diyalog).OfType(Of GroupBox)().First(Function(g) g.Text = "Print range")
        Kontroller(aralik).OfType(Of RadioButton)().First(Function(r) r.Text.Replace("&", "") = "Pages").Checked = True
        Dim kutular As List(Of TextBox) = Kontroller(aralik).OfType(Of TextBox)().ToList()
        kutular(0).Text = CStr(ilk)
        kutular(1).Text = CStr(son)
        Bas(diyalog, "OK")
    End Sub

    ''' <summary>
    ''' Every control inside a control, at any depth.
    ''' </summary>
    Public Function Kontroller(kap As Control) As IEnumerable(Of Control)
        Return kap.Controls.Cast(Of Control)().SelectMany(Function(c) Kontroller(c).Concat({c}))
    End Function

    ''' <summary>
    ''' Runs islem, waits for the file that the PDF printer writes for it and returns that file,
    ''' or Nothing when none comes within the given seconds.
    ''' </summary>
    Public Function Yazdir(islem As Action, Optional saniye As Integer = 60) As String
        Dim klasor As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Directory.CreateDirectory(klasor)
        Dim onceki As String() = Directory.GetFiles(klasor)
        islem()
        For deneme As Integer = 1 To saniye * 2
            Dim yeni As String = Directory.GetFiles(klasor).Except(onceki).FirstOrDefault()
            If yeni IsNot Nothing AndAlso New FileInfo(yeni).Length > 0 Then
                Threading.Thread.Sleep(1000)
                Return yeni
            End If
            Threading.Thread.Sleep(500)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The output of a poppler tool (pdftotext, pdfinfo) for a PDF file.
    ''' </summary>
    Public Function Pdf(arac As String, dosya As String, Optional secenek As String = "") As String
        Dim bilgi As New ProcessStartInfo(arac, secenek & " """ & dosya & """" & If(arac = "pdftotext", " -", "")) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using islem As Process = Process.Start(bilgi)
            Return islem.StandardOutput.ReadToEnd()
        End Using
    End Function

    ''' <summary>
    ''' The words on a page of a PDF, each with the top left corner of its box.
    ''' </summary>
    Public Function Kelimeler(dosya As String, sayfa As Integer) As List(Of (Yazi As String, X As Double, Y As Double))
        Dim kutular = Text.RegularExpressions.Regex.Matches(Pdf("pdftotext", dosya, "-bbox -f " & sayfa & " -l " & sayfa), "<word xMin=""([\d.]+)"" yMin=""([\d.]+)""[^>]*>([^<]*)</word>")
        Return kutular.Cast(Of Text.RegularExpressions.Match)().Select(Function(m) (Net.WebUtility.HtmlDecode(m.Groups(3).Value), Val(m.Groups(1).Value), Val(m.Groups(2).Value))).ToList()
    End Function

    ''' <summary>
    ''' The words in a cell of a weekly programme letter: gun 1-7 is a day's row and 0 the band of
    ''' period numbers and times, saat the period's column. The grid is found from the kopya'th
    ''' "Pazartesi" on the page: the letters draw it 7 right and 8 down from its row's corner, with
    ''' a 68 wide label column, 44 wide periods and 28 high rows.
    ''' </summary>
    Public Function Hucre(kelimeler As List(Of (Yazi As String, X As Double, Y As Double)), gun As Integer, saat As Integer, Optional kopya As Integer = 0) As String
        Dim pazartesi = kelimeler.Where(Function(k) k.Yazi = "Pazartesi").OrderBy(Function(k) k.Y).ElementAt(kopya)
        Dim sol As Double = pazartesi.X - 7 + 68 + (saat - 1) * 44
        Dim ust As Double = pazartesi.Y - 8 + (gun - 1) * 28 - If(gun = 0, 47, 0)
        Dim alt As Double = ust + If(gun = 0, 75, 20)
        Return String.Join(" ", kelimeler.Where(Function(k) k.X > sol - 2 AndAlso k.X < sol + 40 AndAlso k.Y >= ust - 4 AndAlso k.Y < alt).OrderBy(Function(k) k.Y).Select(Function(k) k.Yazi))
    End Function

    ''' <summary>
    ''' Shows a window and lets it load and paint its preview.
    ''' </summary>
    Public Sub Goster(pencere As Form)
        pencere.Show()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(25)
        Next
    End Sub

    ''' <summary>
    ''' Runs an export twice, checks that both files of the Excel stand-in are the same and returns the
    ''' sheet's rows, each split into its cells.
    ''' </summary>
    Public Function Aktar(islem As Action) As String()()
        Dim dosyalar As New List(Of String)
        For i As Integer = 1 To 2
            Dim onceki As String() = Directory.GetFiles(".", "Kitap*.tsv")
            islem()
            dosyalar.Add(Directory.GetFiles(".", "Kitap*.tsv").Except(onceki).Single())
        Next
        Dim metin As String = File.ReadAllText(dosyalar(0))
        Assert.Equal(metin, File.ReadAllText(dosyalar(1)))
        Return metin.TrimEnd(ChrW(10)).Split(ChrW(10)).Select(Function(s) s.Split(ChrW(9))).ToArray()
    End Function
End Module
