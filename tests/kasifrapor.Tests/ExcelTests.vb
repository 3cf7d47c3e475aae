''' <summary>
''' Runs five report exports and checks the sheets they produce. Each test builds a form and shows
''' it with Goster. It then passes Aktar an action that raises the Click of the form's Label1
''' through Tetikle, and uses what Aktar returns as rows of cell texts. Both indices start at 0, so
''' sayfa(r)(c) is sheet row r + 1, column c + 1. The asserts pin titles, headers, block order,
''' totals and the exact column of each day and hour.
''' </summary>
Public Class ExcelTests
    Public Sub New()
        ' xUnit makes a new instance for each test, so Hazirla runs before every one of them, not
        ' once for the class.
        Hazirla()
    End Sub

    <Fact>
    Public Sub TeacherListHasTitleHeaderAndTeachersInNameOrder()
        Using liste As New kasif_rapor.Form2()
            Goster(liste)
            Dim sayfa = Aktar(Sub() Tetikle(liste.Label1, "Click"))
            Assert.Equal("ÖĞRETMEN LISTESI", sayfa(0)(0))
            Assert.Equal({"No", "Adı Soyadı", "Branşı", "Ünvanı", "Kodu", "Nöbet"}, sayfa(2))
            Assert.Equal({"1", "Ayşe Yılmaz", "Matematik", "Branş", "AYL", "Ptesi"}, sayfa(3))
            Assert.Equal({"2", "Çiğdem Şahin", "Fizik", "Müdür Yrd.", "CSA", "Ctesi"}, sayfa(4))
            Assert.Equal({"3", "İbrahim Güneş", "Tarih", "Sınıf", "IGU", "Cuma"}, sayfa(5))
            Assert.Equal({"4", "Mehmet Öztürk", "Türk Dili ve Edebiyatı", "Müdür", "MOZ", "Çarş"}, sayfa(6))
            ' Seven rows means the title at 0, the header at 2 and four teachers at 3 to 6, so
            ' nothing follows the last teacher.
            Assert.Equal(7, sayfa.Length)
        End Using
    End Sub

    <Fact>
    Public Sub TeacherLessonsHaveOneBlockPerTeacherWithFullLessonNames()
        Using dersler As New kasif_rapor.Form3()
            Goster(dersler)
            Dim sayfa = Aktar(Sub() Tetikle(dersler.Label1, "Click"))
            Assert.Equal(4, sayfa.Count(Function(s) s(0) = "ÖĞRETMENLERİN VERDİĞİ DERSLER"))
            Dim satirlar = sayfa.Select(Function(s) String.Join("|", s.Take(3))).ToList()
            ' A teacher's first lesson row comes four rows below the row holding that teacher's
            ' name.
            Assert.Equal(satirlar.IndexOf("Ayşe Yılmaz||Matematik") + 4, satirlar.IndexOf("Matematik|10-A|3"))
            Assert.Contains("Beden Eğitimi|9-A|1", satirlar)
            ' Lesson cells hold the full lesson name, so the short code must not appear in the
            ' first column.
            Assert.DoesNotContain(sayfa, Function(s) s(0) = "MAT")
            Assert.Equal({"Toplam Ders Saati : 7", "Toplam Ders Saati : 5", "Toplam Ders Saati : 5", "Toplam Ders Saati : 5"}, sayfa.Select(Function(s) s(0)).Where(Function(s) s.StartsWith("Toplam")))
        End Using
    End Sub

    <Fact>
    Public Sub ClassLessonsHaveOneBlockPerClassInNumberOrder()
        Using dersler As New kasif_rapor.Form4()
            Goster(dersler)
            Dim sayfa = Aktar(Sub() Tetikle(dersler.Label1, "Click"))
            ' Number order puts 9-A before 10-A; plain text order would put 10-A first.
            Assert.Equal({"SINIF ADI : 9-A", "SINIF ADI : 10-A", "SINIF ADI : 11-B", "SINIF ADI : 12-C"}, sayfa.Select(Function(s) s(0)).Where(Function(s) s.StartsWith("SINIF ADI")))
            Dim satirlar = sayfa.Select(Function(s) String.Join("|", s)).ToList()
            Assert.Contains("Beden Eğitimi|1|IGU        CSA", satirlar)
            Assert.True(satirlar.IndexOf("Matematik|3|Ayşe Yılmaz") > satirlar.IndexOf("SINIF ADI : 10-A||"))
        End Using
    End Sub

    <Fact>
    Public Sub TeacherTimetableHasDayBlocksHourHeadersAndLessons()
        Using carsaf As New kasif_rapor.Form11()
            Goster(carsaf)
            Dim sayfa = Aktar(Sub() Tetikle(carsaf.Label1, "Click"))
            ' Pairs each non-empty header cell with its 1-based column and drops the first three.
            ' A day spans as many columns as it has hours: Thursday runs from column 16 to 29, and
            ' index 28 below is column 29, its 14th hour.
            Dim gunler = sayfa(3).Select(Function(g, i) (g, i + 1)).Where(Function(g) g.g.Length > 0).Skip(3).ToList()
            Assert.Equal({("PAZARTESİ", 4), ("SALI", 8), ("ÇARŞAMBA", 13), ("PERŞEMBE", 16), ("CUMA", 30), ("CUMARTESİ", 32)}, gunler)
            Assert.Equal("1           08:30      09:10", sayfa(4)(3))
            Assert.Equal("14           19:50      20:30", sayfa(4)(28))
            ' Index 31 is column 32, Saturday's first hour, whose times differ from Monday's at
            ' index 3.
            Assert.Equal("1           09:00      09:40", sayfa(4)(31))
            Assert.Equal({"1", "Ayşe Yılmaz", "7", "MAT                10-A"}, sayfa(5).Take(4))
            Assert.Equal("MAT                10-A", sayfa(5)(31))
            Assert.Equal("FIZ                10-A", sayfa(6)(28))
            Assert.Equal("BED                9-A", sayfa(7)(11))
        End Using
    End Sub

    <Fact>
    Public Sub ClassTimetableHasDayBlocksHourHeadersAndLessonsInNumberOrder()
        Using carsaf As New kasif_rapor.Form12()
            Goster(carsaf)
            Dim sayfa = Aktar(Sub() Tetikle(carsaf.Label1, "Click"))
            ' The class sheet's days sit one column further right than the teacher sheet's:
            ' Saturday's first hour is at index 32, not 31.
            Assert.Equal({"PAZARTESİ", "SALI", "ÇARŞAMBA", "PERŞEMBE", "CUMA", "CUMARTESİ"}, sayfa(3).Skip(4).Where(Function(g) g.Length > 0))
            Assert.Equal("1           09:00      09:40", sayfa(4)(32))
            ' One row per class from index 5 to the end, in number order, with the class name in
            ' the third cell.
            Assert.Equal({"9-A", "10-A", "11-B", "12-C"}, sayfa.Skip(5).Select(Function(s) s(2)))
            Assert.Equal("IGU        CSA         BED", sayfa(5)(12))
            Assert.Equal("CSA         FIZ", sayfa(6)(29))
        End Using
    End Sub
End Class
