''' <summary>
''' Tests the class-selection window Form9: ordering and ticking of its class list, saving header
''' texts, printing a weekly programme through Form10 to PDF, and spreadsheet export. Each test gets
''' the default Form9 from the constructor with three header texts filled, and Dispose closes it.
''' Sec resets the ticks before setting chosen rows, so every test starts from a known selection.
''' Printed files are inspected through the Pdf helper with pdfinfo and pdftotext.
''' </summary>
Public Class SinifProgramiTests
    Implements IDisposable
    Private ReadOnly secim As kasif_rapor.Form9

    Public Sub New()
        Hazirla()
        ' The My.Forms default instance; once Dispose closes it, the next test's access yields a
        ' fresh one.
        secim = kasif_rapor.My.MyProject.Forms.Form9
        Goster(secim)
        ' These three texts are what the first test expects a newly built Form9 to load back after
        ' saving.
        secim.TextBox2.Text = "Çankaya"
        secim.TextBox3.Text = "Örnek Lisesi"
        secim.TextBox4.Text = "Hasan Kaya"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        secim.Close()
    End Sub

    ''' <summary>
    ''' Ticks only the classes at these rows of the tick list: 9-A 0, 10-A 1, 11-B 2, 12-C 3.
    ''' </summary>
    Private Sub Sec(ParamArray satirlar As Integer())
        ' Label12 unticks every row (checked in the tick test), so only the listed rows end up
        ' ticked, and Sec() with no rows leaves none.
        Tetikle(secim.Label12, "Click")
        For Each satir In satirlar
            secim.DataGridView3.Rows(satir).Cells(0).Value = True
        Next
    End Sub

    <Fact>
    Public Sub ClassesComeInNumberOrderAndSavedHeaderTextsComeBack()
        ' Number order, not text order: as strings "10-A" sorts before "9-A".
        Assert.Equal({"9-A", "10-A", "11-B", "12-C"}, secim.DataGridView3.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value))
        ' Button7 saves the header texts; the window it opens must carry the success caption.
        Assert.Equal("İşlem Başarılı", AcilanPencere(Sub() secim.Button7.PerformClick()).Text)
        ' A separate instance, so the texts can only come from what was saved.
        Using yeni As New kasif_rapor.Form9()
            Goster(yeni)
            Assert.Equal({"Çankaya", "Örnek Lisesi", "Hasan Kaya"}, {yeni.TextBox2.Text, yeni.TextBox3.Text, yeni.TextBox4.Text})
        End Using
        ' An hour table without its last row gives no times, and the load still ends.
        Sorgu("CREATE TABLE yedek AS SELECT * FROM TABLO_SAAT; DELETE FROM TABLO_SAAT WHERE ""INDEX"" = (SELECT MAX(""INDEX"") FROM TABLO_SAAT)")
        ' Finally restores the table even if the assertion fails, so later tests see every hour
        ' row.
        Try
            Using yeni As New kasif_rapor.Form9()
                Goster(yeni)
                Assert.False(yeni.BeklePanel.Visible)
            End Using
        Finally
            ' INSERT OR IGNORE skips rows that clash with ones still present, re-adding the
            ' deleted row.
            Sorgu("INSERT OR IGNORE INTO TABLO_SAAT SELECT * FROM yedek; DROP TABLE yedek")
        End Try
    End Sub

    <Fact>
    Public Sub ClickOnATickFlipsItAndTickAllOrNoneSetEveryRow()
        ' The current cell is set to the row the event names.
        secim.DataGridView3.CurrentCell = secim.DataGridView3.Rows(1).Cells(0)
        Tetikle(secim.DataGridView3, "CellContentClick", New DataGridViewCellEventArgs(0, 1))
        ' With every row ticked at start, one click clears only row 1.
        Assert.Equal({True, False, True, True}, secim.DataGridView3.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CBool(r.Cells(0).Value)))
        Tetikle(secim.DataGridView3, "CellContentClick", New DataGridViewCellEventArgs(0, 1))
        Assert.True(secim.DataGridView3.Rows(1).Cells(0).Value)
        Tetikle(secim.Label12, "Click")
        Assert.All(secim.DataGridView3.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.False(r.Cells(0).Value))
        Tetikle(secim.Label1, "Click")
        Assert.All(secim.DataGridView3.Rows.Cast(Of DataGridViewRow)(), Sub(r) Assert.True(r.Cells(0).Value))
    End Sub

    <Fact>
    Public Sub NoClassTickedGivesTheWarningAndNoProgramme()
        Sec()
        ' Snapshot of Kitap*.tsv files, to prove neither button wrote a new one.
        Dim onceki As String() = Directory.GetFiles(".", "Kitap*.tsv")
        For Each dugme In {secim.Button1, secim.Button3}
            Assert.Equal("UYARI", AcilanPencere(Sub() dugme.PerformClick()).Text)
        Next
        Assert.Empty(Application.OpenForms.OfType(Of kasif_rapor.Form10)())
        Assert.Equal(onceki, Directory.GetFiles(".", "Kitap*.tsv"))
    End Sub

    <Fact>
    Public Sub ProgrammePrintsEachTickedClassWithLessonsTeachersAndTimes()
        ' Rows 0 and 3 are 9-A and 12-C.
        Sec(0, 3)
        Dim sayfalar As Integer
        ' The callback receives the opened Form10, reads its preview row count as pages, and
        ' clicks Label11 to print; Yazdir returns the printed file.
        Dim dosya As String = Yazdir(Sub() AcilanPencere(Sub() secim.Button1.PerformClick(), Sub(d)
                                                                                               Goster(d)
                                                                                               sayfalar = CType(d, kasif_rapor.Form10).PrintPreviewControl1.Rows
                                                                                               Tetikle(CType(d, kasif_rapor.Form10).Label11, "Click")
                                                                                               d.Close()
                                                                                           End Sub))
        ' One page per ticked class: two classes, two pages.
        Assert.Equal(2, sayfalar)
        Assert.Matches("Pages: +2\n", Pdf("pdfinfo", dosya))
        Dim ilk As String = Pdf("pdftotext", dosya, "-raw -f 1 -l 1")
        For Each satir In {"ÖRNEK LISESI", "Sınıf: 9-A", "Beden Eğitimi"}
            Assert.Contains(satir, ilk)
        Next
        Dim sayfa = Kelimeler(dosya, 1)
        ' Row 0 column 1 holds period 1 with two time ranges; cell (2, 5) holds two teacher codes.
        Assert.Equal({"1 08:30 09:10 09:00 09:40", "Moz Tde", "Csa Fiz", "Igu Csa Bed", "Ayl Mat", "Igu Tar"}, {Hucre(sayfa, 0, 1), Hucre(sayfa, 1, 1), Hucre(sayfa, 1, 2), Hucre(sayfa, 2, 5), Hucre(sayfa, 3, 3), Hucre(sayfa, 5, 1)})
        Assert.Contains("Sınıf: 12-C", Pdf("pdftotext", dosya, "-raw -f 2 -l 2"))
        Assert.Equal("Ayl Mat", Hucre(Kelimeler(dosya, 2), 2, 1))
        dosya = Yazdir(Sub() AcilanPencere(Sub() secim.Button1.PerformClick(), Sub(d)
                                                                               Goster(d)
                                                                               ' Label12 opens a print dialog where pages 2 to 2
                                                                               ' are chosen, so only the 12-C page is printed.
                                                                               AcilanPencere(Sub() Tetikle(CType(d, kasif_rapor.Form10).Label12, "Click"), Sub(p) SayfaSec(p, 2, 2))
                                                                               d.Close()
                                                                           End Sub))
        Assert.Matches("Pages: +1\n", Pdf("pdfinfo", dosya))
        Assert.Contains("Sınıf: 12-C", Pdf("pdftotext", dosya, "-raw"))
    End Sub

    <Fact>
    Public Sub ReopenedProgrammeShowsOnlyTheNewlyTickedClasses()
        Dim sayfalar As New List(Of Integer)
        ' First all four rows, then only row 2; Sec clears the earlier ticks, giving 4 pages then
        ' 1.
        For Each siniflar In {({0, 1, 2, 3}), ({2})}
            Sec(siniflar)
            AcilanPencere(Sub() secim.Button1.PerformClick(), Sub(d)
                                                                   Goster(d)
                                                                   sayfalar.Add(CType(d, kasif_rapor.Form10).PrintPreviewControl1.Rows)
                                                                   d.Close()
                                                               End Sub)
        Next
        Assert.Equal({4, 1}, sayfalar)
    End Sub

    <Fact>
    Public Sub ExcelHasOneBlockPerTickedClassWithGridLessonsAndTeachers()
        ' Rows 0 and 2 are 9-A and 11-B.
        Sec(0, 2)
        Dim sayfa = Aktar(Sub() secim.Button3.PerformClick())
        ' Joining with "|" and trimming trailing separators keeps expected strings independent of
        ' row width.
        Dim satirlar = sayfa.Select(Function(s) String.Join("|", s).TrimEnd("|"c)).ToList()
        Assert.Equal({"Sınıf : 9-A|||Toplam Ders Saati : 5", "Sınıf : 11-B|||Toplam Ders Saati : 5"}, satirlar.Where(Function(s) s.StartsWith("Sınıf :")))
        Dim pazartesi As Integer = satirlar.IndexOf("Pazartesi|MOZ TDE|CSA FIZ")
        Assert.True(pazartesi > 0)
        ' The row after Monday is Tuesday; two entries sharing one cell are separated by spaces.
        Assert.Equal("Salı|||||IGU        CSA BED", satirlar(pazartesi + 1))
        ' The header sits three rows above Monday, period 1's times two rows above.
        Assert.Equal({"Ders", "1", "08:30 09:10"}, {sayfa(pazartesi - 3)(0), sayfa(pazartesi - 3)(1), sayfa(pazartesi - 2)(1).Trim()})
        ' Runs of "|" are collapsed so empty columns between code, name, hours and teachers don't
        ' matter.
        Assert.Contains("BED|Beden Eğitimi|1|İbrahim Güneş - Çiğdem Şahin", satirlar.Select(Function(s) Regex.Replace(s, "\|+", "|")))
        Assert.Contains("TDE|Türk Dili ve Edebiyatı|1|Mehmet Öztürk", satirlar.Select(Function(s) Regex.Replace(s, "\|+", "|")))
    End Sub
End Class
