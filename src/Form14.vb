Imports System.IO

Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills grids from the fixed-layout binary files of an external timetable program, all read
    ''' from one fixed folder. Button1_Click checks that the lesson, teacher, common and class files
    ''' can be opened, then lists lesson names. It then starts a chain in which each function calls
    ''' the next: dersdagilimbul, siniflarigetir, sinifidbul, sinifdagilimbul, ogretmenlerigetir and
    ''' finally ogretmenidbul. Names are read record by record with FileGet, while IDs and codes are
    ''' read as raw 4-byte integers at fixed byte offsets inside each record. Later steps write into
    ''' rows that earlier steps added, matched by row index or by the ID in column 0, so the order
    ''' of the chain must be kept.
    ''' </summary>
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' DataGridView2 gets one row per lesson record: column 0 the record ID, 1 the name, 2 the
    ''' short name, 3 the integer at byte 76 of the record, 4 the joined group codes.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' DataGridView1 gets one row per teacher record, filled by ogretmenlerigetir.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' TextBox1 is used only as the pass-through that temizle writes to and reads back.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Returns its argument after passing it through TextBox1.Text; declared without a return type
    ''' it yields Object, so the Substring calls made on its result are bound late.
    ''' </summary>
    Function temizle(ByVal gelen As String)
        TextBox1.Text = gelen
        Return TextBox1.Text
    End Function

    ''' <summary>
    ''' Each of the four files is opened only to prove it can be opened; any failure shows a warning
    ''' and stops the whole load. Files 2 to 4 are closed again at once, and file 1 stays open for
    ''' the lesson loop.
    ''' A failure closes every file, so the next press can open file 1 again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ders As New Dersler
        Dim uzunluk As Integer
        Dim i As Integer
        Dim adsoyad, derskisaadi As String

        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        Try
            ' Random mode makes a missing file, so the file's absence is what raises the warning.
            If Not File.Exists("C:\alfabe\Progmatic\01\lesson.prg") Then Throw New FileNotFoundException()
            FileOpen(1, "C:\alfabe\Progmatic\01\lesson.prg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(ders))
        Catch ex As Exception
            MsgBox("          Progmatic Programı Bilgisayarınızda Bulunamadı veya 'lessons.prg' Dosyası Silinmiş. C:\alfabe\Progmatic\01\lesson.prg Dosyası Bilgisayarınızda Olmalıdır.", MsgBoxStyle.OkOnly, "UYARI")
            FileClose(1)
            Return
        End Try

        Try
            If Not File.Exists("C:\alfabe\Progmatic\01\teacher.prg") Then Throw New FileNotFoundException()
            FileOpen(2, "C:\alfabe\Progmatic\01\teacher.prg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(ders))
        Catch ex As Exception
            MsgBox("          Progmatic Programı Bilgisayarınızda Bulunamadı veya 'teacher.prg' Dosyası Silinmiş. C:\alfabe\Progmatic\01\teacher.prg Dosyası Bilgisayarınızda Olmalıdır.", MsgBoxStyle.OkOnly, "UYARI")
            FileClose()
            Return
        End Try
        Try
            If Not File.Exists("C:\alfabe\Progmatic\01\common.prg") Then Throw New FileNotFoundException()
            FileOpen(3, "C:\alfabe\Progmatic\01\common.prg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(ders))
        Catch ex As Exception
            MsgBox("          Progmatic Programı Bilgisayarınızda Bulunamadı veya 'common.prg' Dosyası Silinmiş. C:\alfabe\Progmatic\01\common.prg Dosyası Bilgisayarınızda Olmalıdır.", MsgBoxStyle.OkOnly, "UYARI")
            FileClose()
            Return
        End Try
        Try
            If Not File.Exists("C:\alfabe\Progmatic\01\clss.prg") Then Throw New FileNotFoundException()
            FileOpen(4, "C:\alfabe\Progmatic\01\clss.prg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(ders))
        Catch ex As Exception
            MsgBox("          Progmatic Programı Bilgisayarınızda Bulunamadı veya 'clss.prg' Dosyası Silinmiş. C:\alfabe\Progmatic\01\clss.prg Dosyası Bilgisayarınızda Olmalıdır.", MsgBoxStyle.OkOnly, "UYARI")
            FileClose()
            Return
        End Try

        Dim info As New FileInfo("C:\alfabe\Progmatic\01\lesson.prg")

        FileClose(2)
        FileClose(3)
        FileClose(4)
        ' The record count is the file size divided by 292 with the fraction dropped, so a
        ' 2920-byte file gives 10 records and a trailing partial record is ignored.
        uzunluk = Int(info.Length / Len(ders))
        For i = 1 To uzunluk
            FileGet(1, ders, i)
            ' Each fixed-width text field is cut to the length stored as a single character in its
            ' length field; if uzunluk_dersadi holds Chr(7), the first 7 characters are kept.
            adsoyad = temizle(ders.dersadi).Substring(0, Asc(ders.uzunluk_dersadi))
            derskisaadi = temizle(ders.kisaad).Substring(0, Asc(ders.uzunluk_derskisaad))
            ' Column 0 stays blank here and is filled with the record ID by dersdagilimbul, which
            ' relies on these rows being in file order.
            DataGridView2.Rows.Add(" ", adsoyad, derskisaadi)
        Next
        ' File 1 must be closed before dersdagilimbul reopens the same file with File.Open, which
        ' by default asks for exclusive read-write access and would fail while this handle is
        ' still open.
        FileClose(1)
        dersdagilimbul()
    End Sub
    ''' <summary>
    ''' Walks lesson.prg again as a flat run of 4-byte integers, using the byte offset basilanMiktar
    ''' to tell which field of a 292-byte record each integer belongs to, and writes the ID, the
    ''' value at offset 76 and the group codes into the matching DataGridView2 row.
    ''' </summary>
    Function dersdagilimbul()
        Dim dersgrupadi As String
        Dim tckimlik, nicebir As String
        Using sr As New BinaryReader(File.Open("C:\alfabe\Progmatic\01\lesson.prg", FileMode.Open))
            Dim basilanMiktar As Integer = 0
            Dim okunacakmiktarDers As Integer = sr.BaseStream.Length

            Dim j As Integer = 0
            dersgrupadi = ""

            Do While basilanMiktar < okunacakmiktarDers
                Dim deger As Integer = sr.ReadInt32()


                ' Offset 0 of each record, found by basilanMiktar Mod 292 being 0, holds the
                ' record ID.
                If basilanMiktar Mod 292 = 0 AndAlso deger > 0 Then
                    'SÜREKLİ OTOMATİK YAPILANLAR
                    tckimlik = deger
                End If
                If (basilanMiktar - 76) Mod 292 = 0 AndAlso deger > 0 Then
                    'SÜREKLİ OTOMATİK YAPILANLAR
                    nicebir = deger
                End If
                ' The seven integers at offsets 116 to 140 are joined with "+" in order, skipping
                ' any that are zero or less; values 3, 0, 5 followed by zeros give "3+5".
                If (basilanMiktar - 116) Mod 292 = 0 AndAlso deger > 0 Then
                    If dersgrupadi = "" Then
                        dersgrupadi = deger
                    Else
                        dersgrupadi = dersgrupadi & "+" & deger
                    End If
                End If
                If (basilanMiktar - 120) Mod 292 = 0 AndAlso deger > 0 Then
                    If dersgrupadi = "" Then
                        dersgrupadi = deger
                    Else
                        dersgrupadi = dersgrupadi & "+" & deger
                    End If
                End If
                If (basilanMiktar - 124) Mod 292 = 0 AndAlso deger > 0 Then
                    If dersgrupadi = "" Then
                        dersgrupadi = deger
                    Else
                        dersgrupadi = dersgrupadi & "+" & deger
                    End If
                End If
                If (basilanMiktar - 128) Mod 292 = 0 AndAlso deger > 0 Then
                    If dersgrupadi = "" Then
                        dersgrupadi = deger
                    Else
                        dersgrupadi = dersgrupadi & "+" & deger
                    End If
                End If
                If (basilanMiktar - 132) Mod 292 = 0 AndAlso deger > 0 Then
                    If dersgrupadi = "" Then
                        dersgrupadi = deger
                    Else
                        dersgrupadi = dersgrupadi & "+" & deger
                    End If
                End If
                If (basilanMiktar - 136) Mod 292 = 0 AndAlso deger > 0 Then
                    If dersgrupadi = "" Then
                        dersgrupadi = deger
                    Else
                        dersgrupadi = dersgrupadi & "+" & deger
                    End If
                End If
                If (basilanMiktar - 140) Mod 292 = 0 AndAlso deger > 0 Then
                    If dersgrupadi = "" Then
                        dersgrupadi = deger
                    Else
                        dersgrupadi = dersgrupadi & "+" & deger
                    End If
                End If
                ' The offset is advanced before the record-end test, so the row is written right
                ' after the last integer of each record, the one at offset 288.
                basilanMiktar += 4
                ' Both this loop and Button1_Click count only complete 292-byte records, so j
                ' stays within the rows added there.
                If basilanMiktar > 0 AndAlso basilanMiktar Mod 292 = 0 Then
                    DataGridView2.Rows(j).Cells(0).Value = tckimlik
                    DataGridView2.Rows(j).Cells(3).Value = nicebir
                    DataGridView2.Rows(j).Cells(4).Value = dersgrupadi
                    j = j + 1
                    dersgrupadi = ""
                    tckimlik = ""
                    nicebir = ""
                End If
            Loop
        End Using
        FileClose(1)
        siniflarigetir()
        Return 1
    End Function
    ''' <summary>
    ''' Adds one DataGridView3 row per 1364-byte class record, with column 0 left blank for the ID
    ''' that sinifidbul fills and the trimmed class name in column 1; columns 2 to 6 are filled
    ''' later by sinifdagilimbul.
    ''' </summary>
    Function siniflarigetir()
        Dim clss As New Siniflar
        Dim uzunluk As Integer
        Dim i As Integer
        Dim aranacaksinifgrubu As String
        Dim info As New FileInfo("C:\alfabe\Progmatic\01\clss.prg")
        uzunluk = Int(info.Length / Len(clss))

        DataGridView3.Rows.Clear()
        FileOpen(1, "C:\alfabe\Progmatic\01\clss.prg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(clss))
        For i = 1 To uzunluk
            FileGet(1, clss, i)
            aranacaksinifgrubu = temizle(clss.sinifadi).Substring(0, Asc(clss.uzunluk_sinifadi))
            DataGridView3.Rows.Add(" ", aranacaksinifgrubu)
        Next
        ' Closed before sinifidbul opens clss.prg with File.Open, for the same exclusive-access
        ' reason as before dersdagilimbul.
        FileClose(1)
        sinifidbul()
        Return 1
    End Function

    ''' <summary>
    ''' Reads clss.prg as 4-byte integers and takes the one at the start of each 1364-byte record as
    ''' the class ID.
    ''' </summary>
    Function sinifidbul()
        Dim sira As Integer = 0
        Using reader As New BinaryReader(File.Open("C:\alfabe\Progmatic\01\clss.prg", FileMode.Open))

            Dim basilanMiktar As Integer = 0
            Dim okunacakmiktar As Integer = reader.BaseStream.Length

            Do While basilanMiktar < okunacakmiktar
                Dim deger As Integer = reader.ReadInt32()
                ' Every record advances sira, so each row keeps its own record; only positive IDs
                ' are written, and a record without one leaves its row's ID blank.
                If basilanMiktar Mod 1364 = 0 Then
                    If deger > 0 Then DataGridView3.Rows(sira).Cells(0).Value = deger
                    sira += 1
                End If
                basilanMiktar += 4
            Loop
        End Using
        FileClose(1)
        sinifdagilimbul()
        Return 1
    End Function
    'COMMON DA DOLASIYOR; COMMON TAN SINIF İSİMLERİNİ ALIYOR; DATAGRID3'DEKİ SINIF ADLARINI 0. SIRADAN ALIYOR; EŞİT İSE BU DEĞERLERİ O SINIFA ATIYOR .
    Function sinifdagilimbul()
        Dim sirino As Integer = 1
        ' common.prg is read as 4-byte integers in 2764-byte records: offset 52 is a flag, offset
        ' 56 a class ID, offsets 872 to 888 five first values and offsets 900 to 916 five second
        ' values.
        Using sr As New BinaryReader(File.Open("C:\alfabe\Progmatic\01\common.prg", FileMode.Open))
            Dim basilanMiktar As Integer = 0
            Dim okunacakmiktar As Integer = sr.BaseStream.Length
            Dim dersgrupadi As String
            dersgrupadi = ""
            Dim haftalikdersadi As String
            haftalikdersadi = ""
            Dim dersadi As String
            dersadi = ""
            Dim masdersadi As String
            masdersadi = ""
            Dim yaziliadi As String
            yaziliadi = ""
            Dim bayrak As Integer = 0
            Dim clss_id As Integer = 0

            Do While basilanMiktar < okunacakmiktar
                Dim deger As Integer = sr.ReadInt32()
                ' The flag is taken whatever its value, so each record sets it afresh; only a
                ' record whose flag is 1 is applied to a class. The class ID and the five strings
                ' start empty with each record, so one record's values never reach another's.
                If (basilanMiktar - 52) Mod 2764 = 0 Then
                    bayrak = deger
                    clss_id = 0
                    dersgrupadi = ""
                    haftalikdersadi = ""
                    dersadi = ""
                    masdersadi = ""
                    yaziliadi = ""
                End If

                If (basilanMiktar - 56) Mod 2764 = 0 AndAlso deger > 0 Then
                    clss_id = deger
                End If
                If (basilanMiktar - 872) Mod 2764 = 0 AndAlso deger > 0 Then
                    dersgrupadi = deger
                End If
                If (basilanMiktar - 876) Mod 2764 = 0 AndAlso deger > 0 Then
                    haftalikdersadi = deger
                End If
                If (basilanMiktar - 880) Mod 2764 = 0 AndAlso deger > 0 Then
                    dersadi = deger
                End If
                If (basilanMiktar - 884) Mod 2764 = 0 AndAlso deger > 0 Then
                    masdersadi = deger
                End If
                If (basilanMiktar - 888) Mod 2764 = 0 AndAlso deger > 0 Then
                    yaziliadi = deger
                End If

                ' Each second value is appended after a "-"; with 4 at offset 872 and 7 at offset
                ' 900, the first cell becomes "4-7".
                If (basilanMiktar - 900) Mod 2764 = 0 AndAlso deger > 0 Then
                    dersgrupadi = dersgrupadi & "-" & deger
                End If
                If (basilanMiktar - 904) Mod 2764 = 0 AndAlso deger > 0 Then
                    haftalikdersadi = haftalikdersadi & "-" & deger
                End If
                If (basilanMiktar - 908) Mod 2764 = 0 AndAlso deger > 0 Then
                    dersadi = dersadi & "-" & deger
                End If
                If (basilanMiktar - 912) Mod 2764 = 0 AndAlso deger > 0 Then
                    masdersadi = masdersadi & "-" & deger
                End If
                If (basilanMiktar - 916) Mod 2764 = 0 AndAlso deger > 0 Then
                    yaziliadi = yaziliadi & "-" & deger
                End If
                basilanMiktar += 4
                ' The check runs right after the last integer of a record, when the offset reaches
                ' a multiple of 2764, and then scans every DataGridView3 row for the record's
                ' class ID.
                If basilanMiktar > 0 AndAlso basilanMiktar Mod 2764 = 0 AndAlso bayrak = 1 Then
                    For sirino = 0 To DataGridView3.Rows.Count - 1

                        ' Column 0 holds the ID written by sinifidbul, or stays blank; Trim turns
                        ' it into text, which is compared with clss_id as text.
                        If ((Trim(DataGridView3.Rows(sirino).Cells(0).Value)) = CStr(clss_id)) Then
                            ' If several flagged records carry the same class ID, the last one
                            ' read decides the five cells.
                            DataGridView3.Rows(sirino).Cells(2).Value = dersgrupadi
                            DataGridView3.Rows(sirino).Cells(3).Value = haftalikdersadi
                            DataGridView3.Rows(sirino).Cells(4).Value = dersadi
                            DataGridView3.Rows(sirino).Cells(5).Value = masdersadi
                            DataGridView3.Rows(sirino).Cells(6).Value = yaziliadi
                        End If
                    Next
                End If
            Loop
        End Using
        ' Teachers are loaded last, continuing the chain started by Button1_Click.
        ogretmenlerigetir()
        Return 1
    End Function
    '1364'lük veya 1385 ölçü bazında gidiyoruz; dosyamızın byte'ını 1364'e bölüyoruz. DATAGRID1'e aktarmak isim bilgilerini ve branş ile kısaadı 1 satır ilerisinde durduğu için 2 defa burada aşağı yazılmış.
    Function ogretmenlerigetir()
        Dim ogret As New Ogretmenler
        Dim adsoyad, derskisaadi, brans As String
        Dim uzunluk, i As Integer
        Dim info As New FileInfo("C:\alfabe\Progmatic\01\teacher.prg")
        ' Each teacher record is 7060 bytes, and the count drops any fraction, as with the other
        ' files.
        uzunluk = Int(info.Length / Len(ogret))
        DataGridView1.Rows.Clear()

        FileOpen(1, "C:\alfabe\Progmatic\01\teacher.prg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(ogret))
        For i = 1 To uzunluk

            FileGet(1, ogret, i)
            ' Name, short name and branch are cut to their stored lengths, while tc, mail and
            ' sosyal are shown at their full fixed width; column 0 is left blank and the last
            ' column is given "0".
            adsoyad = temizle(ogret.adsoyad).Substring(0, Asc(ogret.uzunluk_ad))
            derskisaadi = temizle(ogret.kisaad).Substring(0, Asc(ogret.uzunluk_kisaad))
            brans = temizle(ogret.brans).Substring(0, Asc(ogret.uzunluk_brans))
            DataGridView1.Rows.Add(" ", adsoyad, derskisaadi, brans, temizle(ogret.tc), temizle(ogret.mail), temizle(ogret.sosyal), "0")
        Next
        ' File number 1 is freed before ogretmenidbul runs.
        FileClose(1)
        ogretmenidbul()

        Return 1
    End Function
End Class
