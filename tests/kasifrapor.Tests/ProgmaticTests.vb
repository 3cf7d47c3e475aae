Imports System.Reflection

Public Class ProgmaticTests
    Implements IDisposable
    Private ReadOnly aktarim As kasif_rapor.Form14

    Public Sub New()
        Hazirla()
        Progmatic.Program.Yaz()
        aktarim = kasif_rapor.My.MyProject.Forms.Form14
        Goster(aktarim)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        aktarim.Close()
    End Sub

    ''' <summary>
    ''' Presses Button1 and returns the caption and the text of the message it shows.
    ''' </summary>
    Private Function Oku() As String()
        Dim mesaj As Form = AcilanPencere(Sub() aktarim.Button1.PerformClick())
        Return {mesaj.Text, CStr(mesaj.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(mesaj))}
    End Function

    Private Function Satirlar(tablo As DataGridView) As String()
        ' Empty cells give empty parts between the pipes, as in "22|10-B||||||...".
        Return tablo.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))).ToArray()
    End Function

    Private Function Hepsi() As String()
        Return {aktarim.DataGridView1, aktarim.DataGridView2, aktarim.DataGridView3, aktarim.DataGridView4}.SelectMany(Function(t) Satirlar(t)).ToArray()
    End Function

    <Fact>
    Public Sub ButtonFillsTheGridsFromTheFilesAndAgainTheSame()
        Assert.Equal("İŞLEM BAŞARILI", Oku()(0))
        ' In each row the last part adds up to the fourth, for example 2+2+1 = 5 for Matematik.
        Assert.Equal({"11|Matematik|MAT|5|2+2+1", "12|Fizik|FIZ|3|2+1", "13|Müzik|MÜZ|2|1+1", "14|Türkçe|TÜR|4|2+2"}, Satirlar(aktarim.DataGridView2))
        ' "~" joins several values, and the lesson names and their ids keep the same order:
        ' Matematik~Fizik with 11~12.
        Assert.Equal({"21|9-A|1-8|1-8|1-8|1-8|1-6|Matematik~Fizik|11~12", "22|10-B||||||Matematik~Türkçe|11~14", "23|11-C|2-7|2-7|2-7|2-7|2-5|Müzik~Türkçe|13~14"}, Satirlar(aktarim.DataGridView3))
        Dim ogretmen = aktarim.DataGridView1.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) Trim(c.Value)).ToArray()
        Assert.Equal({"31", "Gül Öztürk", "GÖ", "Matematik", "11111111110", "gul@okul.example", "", "7"}, ogretmen.Take(8))
        Assert.Equal(Enumerable.Repeat("1111111100000000", 5), ogretmen.Skip(8))
        Assert.Equal({"3", "6"}, {aktarim.DataGridView1.Rows(1).Cells(7).Value.ToString(), aktarim.DataGridView1.Rows(2).Cells(7).Value.ToString()})
        ' Contains is used because the row order of DataGridView4 is not asserted; the class ids
        ' 21~22 follow 9-A~10-B in the same order.
        Assert.Contains("1|11-C|Müzik|1|Gül Öztürk~Ayça Demir|23|13|31~33", Satirlar(aktarim.DataGridView4))
        Assert.Contains("1|9-A~10-B|Matematik|2|Gül Öztürk|21~22|11|31", Satirlar(aktarim.DataGridView4))
        Dim ilk As String() = Hepsi()
        Oku()
        ' A second press gives exactly the same rows, so the grids are refilled rather than added
        ' to.
        Assert.Equal(ilk, Hepsi())
    End Sub

    ''' <summary>
    ''' Writes zeros over bayt bytes of a file that the stand-in wrote, from offset yer.
    ''' </summary>
    Private Sub Sifirla(ad As String, yer As Integer, Optional bayt As Integer = 4)
        ' File.OpenWrite does not truncate, so the file keeps its length and only the chosen bytes
        ' change; New Byte(bayt - 1) holds bayt zero bytes because VB takes the upper bound.
        Using dosya As FileStream = File.OpenWrite(Progmatic.Program.Klasor & ad)
            dosya.Position = yer
            dosya.Write(New Byte(bayt - 1) {}, 0, bayt)
        End Using
    End Sub

    <Fact>
    Public Sub RecordsWithoutIdsOrValuesLeaveTheOtherRowsTheirOwn()
        Sifirla("lesson.prg", 292)
        Sifirla("lesson.prg", 292 + 76)
        Sifirla("clss.prg", 0)
        Sifirla("teacher.prg", 0)
        ' Matematik's flagged record names 9-A, which has no id now; Müzik's names 11-C with no values.
        Sifirla("common.prg", 2 * 2764 + 872, 48)
        ' The press still succeeds, and only the rows whose records were zeroed differ from the
        ' expected rows of the first test.
        Assert.Equal("İŞLEM BAŞARILI", Oku()(0))
        Assert.Equal("|Fizik|FIZ||2+1", Satirlar(aktarim.DataGridView2)(1))
        ' 9-A keeps its name but shows " " as its id and nothing else, while 11-C loses its day
        ' ranges and keeps its lessons.
        Assert.Equal({" |9-A|||||||", "22|10-B||||||Matematik~Türkçe|11~14", "23|11-C||||||Müzik~Türkçe|13~14"}, Satirlar(aktarim.DataGridView3))
        ' The first teacher loses its id and column 7 reads 0, while the other two keep 3 and 6.
        Assert.Equal({" |Gül Öztürk|0", "32|Ümit Çelik|3", "33|Ayça Demir|6"}, aktarim.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & r.Cells(7).Value))
    End Sub

    <Fact>
    Public Sub AMissingFileWarnsFillsNothingIsNotMadeAndTheNextPressWorks()
        For Each ad In {"lesson.prg", "teacher.prg", "common.prg", "clss.prg"}
            File.Delete(Progmatic.Program.Klasor & ad)
            Dim uyari As String() = Oku()
            Assert.Equal("UYARI", uyari(0))
            Assert.Contains("\" & ad & " Dosyası", uyari(1))
            Assert.Empty(Hepsi())
            ' The failed press neither fills a grid nor writes the missing file back, so Yaz must
            ' run before the next press can succeed.
            Assert.False(File.Exists(Progmatic.Program.Klasor & ad))
            Progmatic.Program.Yaz()
            Assert.Equal("İŞLEM BAŞARILI", Oku()(0))
            Assert.Equal(4, aktarim.DataGridView2.Rows.Count)
        Next
    End Sub

    <Fact>
    Public Sub DoubleClicksShowTheRowAndTamamWritesTheNewDistribution()
        Oku()
        Dim ders As String() = Nothing
        ' The event args are column 1, row 1, the Fizik row; Form17 shows its name and hours, and
        ' Button1 writes TextBox1's distribution back into cell 4.
        AcilanPencere(Sub() Tetikle(aktarim.DataGridView2, "CellDoubleClick", New DataGridViewCellEventArgs(1, 1)), Sub(d)
                                                                                                                        Dim dagilim = CType(d, kasif_rapor.Form17)
                                                                                                                        ders = {dagilim.Label8.Text, dagilim.Label2.Text}
                                                                                                                        dagilim.TextBox1.Text = "1+1+1"
                                                                                                                        dagilim.Button1.PerformClick()
                                                                                                                    End Sub)
        Assert.Equal({"Fizik", "3"}, ders)
        Assert.Equal("1+1+1", aktarim.DataGridView2.Rows(1).Cells(4).Value)
        Dim sinif As String() = Nothing
        ' Row 2 is 11-C; the visible labels hold the class and one day range per weekday, and the
        ' window is closed by hand because no button is pressed.
        AcilanPencere(Sub() Tetikle(aktarim.DataGridView3, "CellDoubleClick", New DataGridViewCellEventArgs(1, 2)), Sub(d)
                                                                                                                        sinif = Kontroller(d).OfType(Of Label)().Where(Function(l) l.Visible).Select(Function(l) l.Text).ToArray()
                                                                                                                        d.Close()
                                                                                                                    End Sub)
        ' Both sides are sorted because the order of the labels in Controls is not asserted.
        Assert.Equal({"11-C", "Pazartesi : 2-7", "Salı : 2-7", "Çarşamba : 2-7", "Perşembe : 2-7", "Cuma : 2-5"}.OrderBy(Function(s) s), sinif.OrderBy(Function(s) s))
    End Sub
End Class
