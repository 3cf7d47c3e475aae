' Stand-in for the other timetable program, which this machine does not have. It writes a small
' school into the four files that Form14 reads, in their fixed record layouts: lesson.prg (292
' bytes a record), teacher.prg (7060), common.prg (2764) and clss.prg (1364). The names are the
' ones Form14 opens, "C:\alfabe\Progmatic\01\...", which Mono takes as file names in the current
' folder. Numbers are 4-byte integers; a text is a length byte and the text padded with spaces,
' one byte a character as Mono's FileGet reads it back (Latin-1), so the sample keeps to letters
' that Latin-1 shares with the Turkish code page.
Imports System.IO
Imports System.Text

Public Module Program
    Public Const Klasor As String = "C:\alfabe\Progmatic\01\"

    Public Sub Main()
        Yaz()
        Console.WriteLine("Progmatic: " & Path.Combine(Environment.CurrentDirectory, Klasor & "*.prg"))
    End Sub

    ''' <summary>
    ''' Writes the four files into the current folder.
    ''' </summary>
    Public Sub Yaz()
        Dosya("lesson.prg", Ders(11, "Matematik", "MAT", 5, 2, 2, 1), Ders(12, "Fizik", "FIZ", 3, 2, 1),
              Ders(13, "Müzik", "MÜZ", 2, 1, 1), Ders(14, "Türkçe", "TÜR", 4, 2, 2))
        Dosya("clss.prg", Sinif(21, "9-A"), Sinif(22, "10-B"), Sinif(23, "11-C"))
        Dosya("teacher.prg", Ogretmen(31, "Gül Öztürk", "GÖ", "Matematik", "11111111110", "gul@okul.example", "1111111100000000"),
              Ogretmen(32, "Ümit Çelik", "ÜÇ", "Fizik", "22222222220", "umit@okul.example", "0011111111000000"),
              Ogretmen(33, "Ayça Demir", "AD", "Müzik", "33333333330", "ayca@okul.example", "1111000000000000"))
        ' Matematik and Müzik carry the class flag: their first class gets the five day values.
        Dosya("common.prg", Atama(11, 5, {21, 22}, {31}, {1, 1, 1, 1, 1}, {8, 8, 8, 8, 6}),
              Atama(12, 3, {21}, {32}),
              Atama(13, 2, {23}, {31, 33}, {2, 2, 2, 2, 2}, {7, 7, 7, 7, 5}),
              Atama(14, 4, {22, 23}, {33}))
    End Sub

    Private Sub Dosya(ad As String, ParamArray kayitlar As Byte()())
        File.WriteAllBytes(Klasor & ad, kayitlar.SelectMany(Function(k) k).ToArray())
    End Sub

    Private Sub Sayi(kayit As Byte(), yer As Integer, deger As Integer)
        BitConverter.GetBytes(deger).CopyTo(kayit, yer)
    End Sub

    Private Sub Alan(kayit As Byte(), yer As Integer, yazi As String, genislik As Integer)
        Encoding.GetEncoding("iso-8859-1").GetBytes(yazi.PadRight(genislik)).CopyTo(kayit, yer)
    End Sub

    ''' <summary>
    ''' A text with its length byte in front.
    ''' </summary>
    Private Sub Metin(kayit As Byte(), yer As Integer, yazi As String, genislik As Integer)
        kayit(yer) = yazi.Length
        Alan(kayit, yer + 1, yazi, genislik)
    End Sub

    ''' <summary>
    ''' Id, name, short name, weekly hours at 76 and the distribution at 116 to 140.
    ''' </summary>
    Private Function Ders(id As Integer, ad As String, kisa As String, saat As Integer, ParamArray dagilim As Integer()) As Byte()
        Dim kayit(291) As Byte
        Sayi(kayit, 0, id)
        Metin(kayit, 29, ad, 30)
        Metin(kayit, 60, kisa, 15)
        Sayi(kayit, 76, saat)
        For i As Integer = 0 To dagilim.Length - 1
            Sayi(kayit, 116 + 4 * i, dagilim(i))
        Next
        Return kayit
    End Function

    Private Function Sinif(id As Integer, ad As String) As Byte()
        Dim kayit(1363) As Byte
        Sayi(kayit, 0, id)
        Metin(kayit, 29, ad, 8)
        Return kayit
    End Function

    ''' <summary>
    ''' Id, tc, name, short name, branch, mail and an empty social field, then the same 16 free
    ''' periods as bytes 1 or 0 for each of the five days, at 336, 354, 372, 390 and 408.
    ''' </summary>
    Private Function Ogretmen(id As Integer, ad As String, kisa As String, brans As String, tc As String, posta As String, bos As String) As Byte()
        Dim kayit(7059) As Byte
        Sayi(kayit, 0, id)
        Alan(kayit, 9, tc, 20)
        Metin(kayit, 29, ad, 30)
        Metin(kayit, 60, kisa, 12)
        Metin(kayit, 73, brans, 72)
        Alan(kayit, 146, posta, 35)
        Alan(kayit, 181, "", 30)
        For gun As Integer = 0 To 4
            For saat As Integer = 0 To 15
                kayit(336 + 18 * gun + saat) = Val(bos(saat))
            Next
        Next
        Return kayit
    End Function

    ''' <summary>
    ''' A lesson given to up to five classes by up to five teachers: lesson at 8, hours at 12,
    ''' class flag at 52, classes at 56, their count at 256 and teachers at 260. A flagged record
    ''' has its first class's day values at 872 and 900.
    ''' </summary>
    Private Function Atama(ders As Integer, saat As Integer, siniflar As Integer(), ogretmenler As Integer(), Optional ilk As Integer() = Nothing, Optional son As Integer() = Nothing) As Byte()
        Dim kayit(2763) As Byte
        Sayi(kayit, 8, ders)
        Sayi(kayit, 12, saat)
        Sayi(kayit, 52, If(ilk Is Nothing, 0, 1))
        For i As Integer = 0 To siniflar.Length - 1
            Sayi(kayit, 56 + 4 * i, siniflar(i))
        Next
        Sayi(kayit, 256, siniflar.Length)
        For i As Integer = 0 To ogretmenler.Length - 1
            Sayi(kayit, 260 + 4 * i, ogretmenler(i))
        Next
        For gun As Integer = 0 To If(ilk Is Nothing, -1, 4)
            Sayi(kayit, 872 + 4 * gun, ilk(gun))
            Sayi(kayit, 900 + 4 * gun, son(gun))
        Next
        Return kayit
    End Function
End Module
