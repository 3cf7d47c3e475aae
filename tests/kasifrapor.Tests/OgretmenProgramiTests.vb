''' <summary>
''' Exercises the window Form5 and the letter windows its three buttons open (Form6, Form7 and
''' Form8), printing through the PDF printer and reading the output back. Each test gets a fresh
''' class instance, so the constructor prepares the sample school with Hazirla, shows the default
''' Form5 and fills its number, school, headmaster and date fields before any test step runs, and
''' Dispose closes it. Sec resets the tick column and ticks chosen rows, and Ac opens a letter
''' window, renders it, runs a callback and closes it. Print tests wrap Ac in Yazdir, then check
''' pdfinfo and pdftotext output and, through Kelimeler and Hucre, the words at grid positions.
''' </summary>
Public Class OgretmenProgramiTests
    Implements IDisposable
    Private ReadOnly secim As kasif_rapor.Form5
    ''' <summary>
    ''' Formatted with CStr under the running culture, so it matches however the letter writes its
    ''' start date in the sentence checked for "Tarihinde Başlayan".
    ''' </summary>
    Private ReadOnly tarih As String = CStr(New Date(2026, 9, 14))

    Public Sub New()
        Hazirla()
        ' The default instance is used, and once Dispose closes it the next access through
        ' My.Forms builds a new one, so no test sees another test's ticks or texts.
        secim = kasif_rapor.My.MyProject.Forms.Form5
        ' Goster lets Load run first, so the values set below replace anything Load filled in from
        ' the saved settings instead of being overwritten by it.
        Goster(secim)
        secim.TextBox1.Text = "2026/45"
        secim.TextBox3.Text = "Örnek Lisesi"
        secim.TextBox4.Text = "Hasan Kaya"
        secim.DateTimePicker1.Value = New Date(2026, 9, 14)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        secim.Close()
    End Sub

    ''' <summary>
    ''' Ticks only the teachers at these rows of the tick list, which is in name order: Ayşe 0,
    ''' Çiğdem 1, İbrahim 2, Mehmet 3.
    ''' </summary>
    Private Sub Sec(ParamArray satirlar As Integer())
        ' Label12 clears every tick first, as TickAllAndNoneAndNoTeacherWarning checks, so earlier
        ' ticks never add to the new selection; for example, Sec(3) after Sec(0, 1, 2, 3) leaves
        ' one row ticked.
        Tetikle(secim.Label12, "Click")
        For Each satir In satirlar
            secim.DataGridView3.Rows(satir).Cells(0).Value = True
        Next
    End Sub

    ''' <summary>
    ''' Opens a letter window with its button, lets its preview render, runs islem on it and
    ''' closes it with the window's close box.
    ''' </summary>
    Private Function Ac(dugme As Button, Optional islem As Action(Of Form) = Nothing) As Form
        ' The click runs inside AcilanPencere so its timer can find the visible window the button
        ' adds to Application.OpenForms; the Form returned is that window, already closed, or
        ' Nothing when none appeared.
        Return AcilanPencere(Sub() dugme.PerformClick(), Sub(d)
                                                              Goster(d)
                                                              If islem IsNot Nothing Then islem(d)
                                                              d.Close()
                                                          End Sub)
    End Function

    <Fact>
    Public Sub LoadTakesTheSavedHeaderTextsAndTheHourTimes()
        ' Sis3 ends up in TextBox2, Sis5 in TextBox3 and Sis4 in TextBox4, as the assertion below
        ' pairs them, so the key order does not follow the box order.
        SaveSetting("win_bing", "Module", "Sis3", "Çankaya")
        SaveSetting("win_bing", "Module", "Sis4", "Hasan Kaya")
        SaveSetting("win_bing", "Module", "Sis5", "Örnek Lisesi")
        ' A new Form5 rather than the default one, so its Load runs after these settings are
        ' saved.
        Using yeni As New kasif_rapor.Form5()
            Goster(yeni)
            Assert.Equal({"Çankaya", "Örnek Lisesi", "Hasan Kaya"}, {yeni.TextBox2.Text, yeni.TextBox3.Text, yeni.TextBox4.Text})
            Assert.Equal(14, yeni.max_saat)
            Assert.Equal({"19:50", "20:30", "11:30", "12:10"}, {yeni.hi.Rows(13).Cells(0).Value, yeni.hi.Rows(13).Cells(1).Value, yeni.hs.Rows(3).Cells(0).Value, yeni.hs.Rows(3).Cells(1).Value})
            ' The expected order puts Ç after A and İ before M, and Sec's row numbers depend on
            ' it.
            Assert.Equal({"Ayşe Yılmaz", "Çiğdem Şahin", "İbrahim Güneş", "Mehmet Öztürk"}, yeni.DataGridView3.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value))
        End Using
    End Sub

    ''' <summary>
    ''' Mono's printed PDF puts text at page units taken as points, so it shows the letters' text
    ''' only up to 595 across and 841 down in portrait: the first copy's left periods, and of a
    ''' second copy its Monday row.
    ''' </summary>
    <Fact>
    Public Sub TwoTeachersAPagePutEachLessonInItsDayAndPeriod()
        Sec(0, 1)
        Dim mudur As String = Nothing
        ' mudur is read while the window is still open, and Label11's click sends the letter
        ' straight to the printer with no dialog.
        Dim dosya As String = Yazdir(Sub() Ac(secim.Button1, Sub(d)
                                                                  mudur = CType(d, kasif_rapor.Form6).mudur
                                                                  Tetikle(CType(d, kasif_rapor.Form6).Label11, "Click")
                                                              End Sub))
        Assert.Equal("Hasan Kaya", mudur)
        Assert.Matches("Pages: +1\n", Pdf("pdfinfo", dosya))
        Dim metin As String = Pdf("pdftotext", dosya, "-raw")
        For Each satir In {"ÖRNEK LISESI", "Sayı: 2026/45", "Sayın: " & UCase("Ayşe Yılmaz"), "Sayın: " & UCase("Çiğdem Şahin"), tarih & " Tarihinde Başlayan"}
            Assert.Contains(satir, metin)
        Next
        Dim sayfa = Kelimeler(dosya, 1)
        ' For day 0, Hucre starts 83 above Pazartesi's top (8 + 28 + 47) and stops 8 above it,
        ' ordering words top to bottom: the period number, then both time pairs.
        Assert.Equal("1 08:30 09:10 09:00 09:40", Hucre(sayfa, 0, 1))
        ' Day 1 is Monday; Thursday's first period (4, 1) holds no words, so Hucre joins nothing
        ' into an empty string.
        Assert.Equal({"10-A Mat", "10-A Mat", "11-B Mat", "12-C Mat", "9-A Mat", "12-C Mat", "10-A Mat", ""}, {Hucre(sayfa, 1, 1), Hucre(sayfa, 1, 2), Hucre(sayfa, 1, 3), Hucre(sayfa, 2, 1), Hucre(sayfa, 3, 3), Hucre(sayfa, 5, 2), Hucre(sayfa, 6, 1), Hucre(sayfa, 4, 1)})
        Assert.Equal("9-A Fiz", Hucre(sayfa, 1, 2, 1))
    End Sub

    <Fact>
    Public Sub OneTeacherAPageComesInTwoCopies()
        Sec(1)
        Dim dosya As String = Yazdir(Sub() Ac(secim.Button2, Sub(d) Tetikle(CType(d, kasif_rapor.Form7).Label11, "Click")))
        Assert.Matches("Pages: +1\n", Pdf("pdfinfo", dosya))
        Assert.Equal(2, Regex.Matches(Pdf("pdftotext", dosya, "-raw"), "Sayın: " & UCase("Çiğdem Şahin")).Count)
        Dim sayfa = Kelimeler(dosya, 1)
        Assert.Equal({"9-A Fiz", "9-A Fiz"}, {Hucre(sayfa, 1, 2), Hucre(sayfa, 1, 2, 1)})
        dosya = Yazdir(Sub() Ac(secim.Button2, Sub(d)
                                                  ' Landscape is set on the window's PrintDocument1
                                                  ' before printing, which lets the page reach period
                                                  ' 14, read below as Hucre(sayfa, 0, 14).
                                                  CType(d, kasif_rapor.Form7).PrintDocument1.DefaultPageSettings.Landscape = True
                                                  Tetikle(CType(d, kasif_rapor.Form7).Label11, "Click")
                                              End Sub))
        sayfa = Kelimeler(dosya, 1)
        Assert.Equal({"14 19:50 20:30 00:00 00:00", "9-A Bed", "12-C Fiz", "11-B Fiz", "10-A Fiz"}, {Hucre(sayfa, 0, 14), Hucre(sayfa, 2, 5), Hucre(sayfa, 2, 2), Hucre(sayfa, 4, 1), Hucre(sayfa, 4, 14)})
        Sec(0, 1, 2)
        ' Label12 opens the print dialog, caught by a nested AcilanPencere inside Ac's callback;
        ' with one teacher per page, pages 2 to 3 are the second and third ticked rows.
        dosya = Yazdir(Sub() Ac(secim.Button2, Sub(d) AcilanPencere(Sub() Tetikle(CType(d, kasif_rapor.Form7).Label12, "Click"), Sub(p) SayfaSec(p, 2, 3))))
        Assert.Matches("Pages: +2\n", Pdf("pdfinfo", dosya))
        ' Distinct folds each page's two copies into one name, leaving one per printed page.
        Assert.Equal({"Sayın: " & UCase("Çiğdem Şahin"), "Sayın: " & UCase("İbrahim Güneş")}, Regex.Matches(Pdf("pdftotext", dosya, "-raw"), "Sayın: .*").Cast(Of Match)().Select(Function(m) m.Value).Distinct())
    End Sub

    <Fact>
    Public Sub LessonSummaryCountsEachLessonForEachWeekday()
        Sec(0)
        Dim ozet As String() = Nothing
        Dim dosya As String = Yazdir(Sub() Ac(secim.Button3, Sub(d)
                                                                  Tetikle(CType(d, kasif_rapor.Form8).Label11, "Click")
                                                                  ozet = CType(d, kasif_rapor.Form8).Cesitler.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToArray()
                                                              End Sub))
        ' Sorted because the grid's row order is not asserted; 10-A's 2 on Monday and 1 on the
        ' sixth day match the three 10-A Mat cells that the two-teachers test reads.
        Assert.Equal({"MAT|10-A 2 0 0 0 0 1 0", "MAT|11-B 1 0 0 0 0 0 0", "MAT|12-C 0 1 0 0 1 0 0", "MAT|9-A 0 0 1 0 0 0 0"}, ozet.OrderBy(Function(s) s))
        Dim metin As String = Pdf("pdftotext", dosya, "-raw")
        ' Each total adds a day's column: Monday 2 + 1 + 0 + 0 = 3, Tuesday 1, Wednesday 1,
        ' Thursday 0.
        For Each satir In {"10-A Mat Matematik 2", "11-B Mat Matematik 1", "TOPLAM 3 1 1 0"}
            Assert.Contains(satir, metin)
        Next
        Assert.Equal("10-A Mat", Hucre(Kelimeler(dosya, 1), 6, 1))
        Sec(0, 1, 2)
        dosya = Yazdir(Sub() Ac(secim.Button3, Sub(d) AcilanPencere(Sub() Tetikle(CType(d, kasif_rapor.Form8).Label12, "Click"), Sub(p) SayfaSec(p, 3, 3))))
        Assert.Matches("Pages: +1\n", Pdf("pdfinfo", dosya))
        Assert.Contains("Sayın: " & UCase("İbrahim Güneş"), Pdf("pdftotext", dosya, "-raw"))
    End Sub

    <Fact>
    Public Sub TickAllAndNoneAndNoTeacherWarning()
        Tetikle(secim.Label12, "Click")
        Assert.All(secim.DataGridView3.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.False(r.Cells(0).Value))
        For Each dugme In {secim.Button1, secim.Button2, secim.Button3}
            ' With nothing ticked, each button shows a window captioned UYARI instead of a letter,
            ' and AcilanPencere closes it because no yanit is given.
            Dim uyari As Form = AcilanPencere(Sub() dugme.PerformClick())
            Assert.Equal("UYARI", uyari.Text)
            Assert.Empty(Application.OpenForms.OfType(Of kasif_rapor.Form6)())
        Next
        Tetikle(secim.Label1, "Click")
        Assert.All(secim.DataGridView3.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.True(r.Cells(0).Value))
    End Sub

    <Fact>
    Public Sub ReopenedLetterShowsOnlyTheNewlyTickedTeachers()
        Sec(0, 1, 2, 3)
        Dim ilk As kasif_rapor.Form6 = Ac(secim.Button1)
        Assert.Equal(2, ilk.PrintPreviewControl1.Rows)
        Sec(3)
        Dim ikinci As kasif_rapor.Form6 = Ac(secim.Button1)
        ' One row shows that the reopened letter is rebuilt from the current ticks instead of
        ' keeping the first run's teachers.
        Assert.Equal(1, ikinci.PrintPreviewControl1.Rows)
    End Sub
End Class
