''' <summary>
''' Four test classes check report windows built from the sample school that each constructor
''' prepares with Hazirla: Form2, Form3, Form4 (also opened from the Form1 menu), and Form11 with
''' Form12. Each test makes its own window inside Using and shows it with Goster so the preview is
''' built. It then prints through the window's labels: Label11 prints at once, Label12 opens the
''' print dialog and Label13 the page setup. Yazdir catches the PDF that the printer writes, and
''' pdfinfo and pdftotext give the page counts, sizes and text to check.
''' </summary>
Public Class OgretmenListesiTests
    Public Sub New()
        Hazirla()
    End Sub

    <Fact>
    Public Sub QuickPrintListsEveryTeacherSortedByName()
        Using liste As New kasif_rapor.Form2()
            Goster(liste)
            ' All four teachers fit on one preview page.
            Assert.Equal(1, liste.PrintPreviewControl1.Rows)
            Dim metin As String = Pdf("pdftotext", Yazdir(Sub() Tetikle(liste.Label11, "Click")), "-raw")
            ' IndexOf gives each line's position; none is -1 and the positions rise, so every line
            ' is present and in name order.
            Dim yerler = {"1 Ayşe Yılmaz Matematik Branş", "2 Çiğdem Şahin Fizik Müdür", "3 İbrahim Güneş Tarih Sınıf", "4 Mehmet Öztürk Türk Dili ve Edebiyatı Müdür"}.Select(Function(s) metin.IndexOf(s)).ToList()
            Assert.DoesNotContain(-1, yerler)
            Assert.Equal(yerler.OrderBy(Function(i) i), yerler)
        End Using
    End Sub

    <Fact>
    Public Sub LandscapePageSetupPrintsCodesTitlesAndDutyDays()
        Using liste As New kasif_rapor.Form2()
            Goster(liste)
            ' The page setup dialog is answered with Landscape and OK, which changes the page that
            ' the next Label11 print uses.
            AcilanPencere(Sub() Tetikle(liste.Label13, "Click"), Sub(d)
                                                                     Kontroller(d).OfType(Of RadioButton)().First(Function(r) r.Text.Replace("&", "") = "Landscape").Checked = True
                                                                     Bas(d, "OK")
                                                                 End Sub)
            Dim dosya As String = Yazdir(Sub() Tetikle(liste.Label11, "Click"))
            ' A width larger than the height shows that the landscape page reached the PDF.
            Assert.Contains("841 x 594", Pdf("pdfinfo", dosya))
            Dim metin As String = Pdf("pdftotext", dosya, "-raw")
            ' The wider page carries each teacher's code and a day after the title.
            For Each satir In {"Ayşe Yılmaz Matematik Branş AYL Ptesi", "Çiğdem Şahin Fizik Müdür Yrd. CSA Ctesi", "İbrahim Güneş Tarih Sınıf IGU Cuma", "Mehmet Öztürk Türk Dili ve Edebiyatı Müdür MOZ Çarş"}
                Assert.Contains(satir, metin)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PrintDialogPrintsOnOkAndNothingOnCancel()
        Using liste As New kasif_rapor.Form2()
            Goster(liste)
            ' Cancel prints nothing, so Yazdir waits its full time; 8 seconds instead of the
            ' default 60 keeps that wait short.
            Dim iptal As String = Yazdir(Sub() AcilanPencere(Sub() Tetikle(liste.Label12, "Click"), Sub(d) Bas(d, "Cancel")), 8)
            Assert.Null(iptal)
            Dim tamam As String = Yazdir(Sub() AcilanPencere(Sub() Tetikle(liste.Label12, "Click"), Sub(d) Bas(d, "OK")))
            Assert.Contains("Mehmet Öztürk", Pdf("pdftotext", tamam))
        End Using
    End Sub
End Class

Public Class OgretmenDersleriTests
    Public Sub New()
        Hazirla()
    End Sub

    <Fact>
    Public Sub PrintGivesOnePagePerTeacherWithFullLessonNamesClassesAndHours()
        Using dersler As New kasif_rapor.Form3()
            Goster(dersler)
            ' Four preview rows, one page per teacher.
            Assert.Equal(4, dersler.PrintPreviewControl1.Rows)
            ' Landscape is set straight on PrintDocument1, without the page setup dialog.
            dersler.PrintDocument1.DefaultPageSettings.Landscape = True
            Dim dosya As String = Yazdir(Sub() Tetikle(dersler.Label11, "Click"))
            Assert.Matches("Pages: +4\n", Pdf("pdfinfo", dosya))
            Dim ilk As String = Pdf("pdftotext", dosya, "-raw -f 1 -l 1")
            Assert.Contains("Ayşe Yılmaz Matematik Branş AYL", ilk)
            ' The total is the sum of the hours above: 3 + 1 + 2 + 1 = 7.
            For Each satir In {"Matematik 10-A 3", "Matematik 11-B 1", "Matematik 12-C 2", "Matematik 9-A 1", "Toplam Ders Saati 7"}
                Assert.Contains(satir, ilk)
            Next
            Dim ikinci As String = Pdf("pdftotext", dosya, "-raw -f 2 -l 2")
            Assert.Contains("Çiğdem Şahin", ikinci)
            ' Mono prints the later pages of a landscape run within the portrait width, without the hours.
            For Each satir In {"Fizik 10-A", "Fizik 11-B", "Fizik 12-C", "Fizik 9-A", "Beden Eğitimi 9-A"}
                Assert.Contains(satir, ikinci)
            Next
        End Using
    End Sub
End Class

Public Class SinifDersleriTests
    Public Sub New()
        Hazirla()
    End Sub

    <Fact>
    Public Sub PrintGivesOnePagePerClassInNumberOrderWithHoursAndTeachers()
        Using dersler As New kasif_rapor.Form4()
            Goster(dersler)
            Assert.Equal(4, dersler.PrintPreviewControl1.Rows)
            dersler.PrintDocument1.DefaultPageSettings.Landscape = True
            Dim dosya As String = Yazdir(Sub() Tetikle(dersler.Label11, "Click"))
            Assert.Matches("Pages: +4\n", Pdf("pdfinfo", dosya))
            Dim siniflar = Enumerable.Range(1, 4).Select(Function(s) Pdf("pdftotext", dosya, "-raw -f " & s & " -l " & s)).ToList()
            ' The name is the text after "SINIF ADI : " up to the line end; 9-A coming before 10-A
            ' shows that pages follow class number, since string order would put 10-A first.
            Assert.Equal({"9-A", "10-A", "11-B", "12-C"}, siniflar.Select(Function(s) s.Split({"SINIF ADI : "}, StringSplitOptions.None)(1).Split(ChrW(10))(0).Trim()))
            ' With one hour for each of the five lessons the class total is 5; Beden Eğitimi shows
            ' two teacher codes.
            For Each satir In {"Beden Eğitimi 1 IGU CSA", "Fizik 1 Çiğdem Şahin", "Matematik 1 Ayşe Yılmaz", "Tarih 1 İbrahim Güneş", "Türk Dili ve Edebiyatı 1 Mehmet Öztürk", "Toplam Ders Saati : 5"}
                Assert.Contains(satir, siniflar(0))
            Next
            Assert.Contains("Matematik 3 Ayşe Yılmaz", siniflar(1))
            ' Pages 2 to 3 of the class pages are 10-A and 11-B.
            dosya = Yazdir(Sub() AcilanPencere(Sub() Tetikle(dersler.Label12, "Click"), Sub(d) SayfaSec(d, 2, 3)))
            Assert.Matches("Pages: +2\n", Pdf("pdfinfo", dosya))
            Assert.Equal({"10-A", "11-B"}, Enumerable.Range(1, 2).Select(Function(s) Pdf("pdftotext", dosya, "-raw -f " & s & " -l " & s).Split({"SINIF ADI : "}, StringSplitOptions.None)(1).Split(ChrW(10))(0).Trim()))
        End Using
    End Sub

    <Fact>
    Public Sub ZoomAntiAliasAndExitWork()
        ' Form1's default instance; its Button4 opens the Form4 that AcilanPencere catches.
        Dim menu As kasif_rapor.Form1 = kasif_rapor.My.MyProject.Forms.Form1
        Goster(menu)
        Dim zoom As Double, yazi As String = Nothing, yumusak As Boolean, sayfalar As Integer
        Dim dersler As kasif_rapor.Form4 = AcilanPencere(Sub() menu.Button4.PerformClick(), Sub(d)
                                                                                                 Dim pencere = CType(d, kasif_rapor.Form4)
                                                                                                 Goster(pencere)
                                                                                                 ' Setting Value does not raise Scroll, so Tetikle
                                                                                                 ' raises it to apply the zoom, which then reads 1.5
                                                                                                 ' for 150.
                                                                                                 pencere.TrackBar1.Value = 150
                                                                                                 Tetikle(pencere.TrackBar1, "Scroll")
                                                                                                 zoom = pencere.PrintPreviewControl1.Zoom
                                                                                                 yazi = pencere.Label8.Text
                                                                                                 ' Rows is zeroed first, so the 4 read after
                                                                                                 ' CheckBox1 and Goster can only come from the window
                                                                                                 ' setting it again.
                                                                                                 pencere.PrintPreviewControl1.Rows = 0
                                                                                                 pencere.CheckBox1.Checked = True
                                                                                                 Goster(pencere)
                                                                                                 yumusak = pencere.PrintPreviewControl1.UseAntiAlias
                                                                                                 sayfalar = pencere.PrintPreviewControl1.Rows
                                                                                                 ' Label7 exits: the assertions below check that the
                                                                                                 ' window is disposed and that the menu is enabled
                                                                                                 ' afterwards.
                                                                                                 Tetikle(pencere.Label7, "Click")
                                                                                             End Sub)
        Assert.Equal(1.5, zoom)
        Assert.Equal("Zoom : %150", yazi)
        Assert.True(yumusak)
        Assert.Equal(4, sayfalar)
        Assert.True(dersler.IsDisposed)
        Assert.True(menu.Enabled)
        ' The default menu instance is closed by hand because no Using owns it.
        menu.Close()
    End Sub
End Class

Public Class CarsafTests
    Public Sub New()
        Hazirla()
    End Sub

    <Fact>
    Public Sub TeacherAndClassTimetableWindowsOpenWithTheSchoolLoaded()
        Using ogretmen As New kasif_rapor.Form11(), sinif As New kasif_rapor.Form12()
            Goster(ogretmen)
            Goster(sinif)
            ' Both windows load the four teachers and four classes of the sample school.
            Assert.Equal(4, ogretmen.TABLO_OGRETMENDataGridView.Rows.Count)
            Assert.Equal(4, sinif.DataGridView2.Rows.Count)
            Assert.Equal("08:30", ogretmen.hi.Rows(0).Cells(0).Value)
            Assert.Equal("12:10", sinif.hs.Rows(3).Cells(1).Value)
        End Using
    End Sub
End Class
