Imports System.IO
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DataGridView1 from teacher.prg in two full passes, then calls ogretmendersbul, whose
    ''' teacher lookups depend on the ids written here.
    ''' </summary>
    Public Function ogretmenidbul()
        Dim irow As Integer = 0
        ' The file is split into 7060-byte records. Since 7060 is a multiple of 4, reading one
        ' Int32 per step lands exactly on each record start, where pos Mod 7060 is 0.
        Using readf = New BinaryReader(File.Open("C:\alfabe\Progmatic\01\teacher.prg", FileMode.Open))
            Dim pos As Integer = 0
            Dim length As Integer = CType(readf.BaseStream.Length, Integer)
            Dim sino As Integer = 0
            Dim degers As Integer
            While (pos < length)
                degers = readf.ReadInt32()
                ' Only the first Int32 of a record is taken as its id. Every record uses its own
                ' row, as in the second pass; a record whose id is 0 or less leaves the row's id
                ' blank. Rows are indexed, not added, so each row must already exist.
                If pos Mod 7060 = 0 Then
                    If degers > 0 Then DataGridView1.Rows(irow).Cells(0).Value = degers
                    irow = irow + 1
                End If
                ' pos tracks the byte offset by hand and must grow by exactly the number of bytes
                ' just read, or every Mod test drifts off the record layout.
                pos = pos + 4
            End While
        End Using
        irow = 0
        FileClose(1)
        Dim pazartesi As String = ""
        Dim sali As String = ""
        Dim carsamba As String = ""
        Dim persembe As String = ""
        Dim cuma As String = ""
        ' The second pass reopens the file from the start and reads one byte per step, so that
        ' single-byte offsets inside each record can be picked out.
        Using readf = New BinaryReader(File.Open("C:\alfabe\Progmatic\01\teacher.prg", FileMode.Open))
            Dim pos As Integer = 0
            Dim length As Integer = CType(readf.BaseStream.Length, Integer)
            Dim degers As Integer
            Dim hds As Integer = 0
            pazartesi = ""
            sali = ""
            carsamba = ""
            persembe = ""
            cuma = ""
            While (pos < length)
                hds = readf.ReadByte()
                ' Offsets 336 to 351 of each record go into pazartesi. The other four strings take
                ' 354–369, 372–387, 390–405 and 408–423, so each block is 16 bytes with a two-byte
                ' gap skipped before the next.
                If (pos - 336) Mod 7060 = 0 Then
                    ' A byte is appended as its decimal number, not as a character. For example,
                    ' bytes 1, 0 and 12 give "1012", so a string grows past 16 characters whenever
                    ' a byte is above 9.
                    pazartesi = pazartesi & hds
                End If
                If (pos - 337) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 338) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 339) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 340) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 341) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 342) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 343) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 344) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 345) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 346) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 347) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 348) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 349) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 350) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 351) Mod 7060 = 0 Then
                    pazartesi = pazartesi & hds
                End If
                If (pos - 354) Mod 7060 = 0 Then
                    sali = sali & hds
                End If

                If (pos - 355) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 356) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 357) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 358) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 359) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 360) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 361) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 362) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 363) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 364) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 365) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 366) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 367) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 368) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 369) Mod 7060 = 0 Then
                    sali = sali & hds
                End If
                If (pos - 372) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 373) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 374) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 375) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 376) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 377) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 378) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 379) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 380) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 381) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 382) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 383) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 384) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 385) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 386) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 387) Mod 7060 = 0 Then
                    carsamba = carsamba & hds
                End If
                If (pos - 390) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 391) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 392) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 393) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 394) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 395) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 396) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 397) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 398) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 399) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 400) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 401) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 402) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 403) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 404) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 405) Mod 7060 = 0 Then
                    persembe = persembe & hds
                End If
                If (pos - 408) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 409) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 410) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 411) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 412) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 413) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 414) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 415) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 416) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 417) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 418) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 419) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 420) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 421) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                If (pos - 422) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If

                If (pos - 423) Mod 7060 = 0 Then
                    cuma = cuma & hds
                End If
                ' pos is advanced before the boundary test, so the test fires right after a
                ' record's last byte, once all five blocks of that record are complete.
                pos = pos + 1
                If pos Mod 7060 = 0 Then
                    If Len(pazartesi) < 16 Then
                        pazartesi = "1111111111111111"
                    End If
                    If Len(sali) < 16 Then
                        sali = "1111111111111111"
                    End If
                    If Len(carsamba) < 16 Then
                        carsamba = "1111111111111111"
                    End If
                    If Len(persembe) < 16 Then
                        persembe = "1111111111111111"
                    End If
                    If Len(cuma) < 16 Then
                        cuma = "1111111111111111"
                    End If
                    ' Each complete 7060-byte record writes its five strings into row irow and
                    ' moves on to the next row; as in the first pass, that row must already exist.
                    DataGridView1.Rows(irow).Cells(8).Value = pazartesi
                    DataGridView1.Rows(irow).Cells(9).Value = sali
                    DataGridView1.Rows(irow).Cells(10).Value = carsamba
                    DataGridView1.Rows(irow).Cells(11).Value = persembe
                    DataGridView1.Rows(irow).Cells(12).Value = cuma
                    ' Clearing the strings here keeps one record's bytes from running into the
                    ' strings of the next record.
                    pazartesi = ""
                    sali = ""
                    carsamba = ""
                    persembe = ""
                    cuma = ""
                    irow = irow + 1
                End If
            End While
        End Using

        FileClose(1)
        ' The lesson pass runs only after both teacher passes, because its name lookups and hour
        ' totals search DataGridView1 by the ids written above.
        ogretmendersbul()
        Return 1
    End Function
    ''' <summary>
    ''' Reads common.prg as 2764-byte records of Int32 values and turns each record into one
    ''' DataGridView4 row, updating the class and teacher grids as it goes.
    ''' </summary>
    Public Function ogretmendersbul()


        Dim hucreverisi As Integer
        Dim pos As Integer
        Dim length As Integer
        Dim dersid As String = ""
        Dim dersadi As String = ""
        Dim sinifid As String = ""
        Dim sinifadi As String = ""
        Dim adi As String = ""
        Dim otid As String = ""
        Dim sayaç As Integer = 0
        Dim says As Integer = 0
        Dim hds As Integer = 0
        ' 2764 is a multiple of 4, so every record start falls on an Int32 boundary. Each field
        ' offset below is matched as (pos - offset) Mod 2764 = 0.
        Using readf = New BinaryReader(File.Open("C:\alfabe\Progmatic\01\common.prg", FileMode.Open))
            pos = 0
            length = CType(readf.BaseStream.Length, Integer)
            dersadi = ""
            dersid = ""
            sinifadi = ""
            sinifid = ""
            otid = ""
            adi = ""
            sayaç = 0
            says = 0
            hds = 0
            While (pos < length)
                hucreverisi = readf.ReadInt32()
                ' Every field test also requires a value above 0, so a 0 or negative value marks
                ' an empty field and leaves the variable at its reset value.
                If (pos - 8) Mod 2764 = 0 And hucreverisi > 0 Then
                    ' Offset 8 comes before the class offsets 56 to 72, so dersid and dersadi are
                    ' already set for this record when sinifadersver is called.
                    dersid = hucreverisi
                    dersadi = dersadibul(hucreverisi)
                End If
                If (pos - 12) Mod 2764 = 0 And hucreverisi > 0 Then
                    ' The value at offset 12 is kept in hds. It is read before offsets 260 to
                    ' 276 in the same record, and ogretmenhdsisle adds it to each teacher listed
                    ' there.
                    hds = hucreverisi
                End If
                If (pos - 52) Mod 2764 = 0 And hucreverisi > 0 Then
                    says = hucreverisi
                End If
                ' Offsets 56, 60, 64, 68 and 72 hold up to five class ids. Each id is recorded
                ' against the lesson in DataGridView3, and its id and name are joined with '~'
                ' into sinifid and sinifadi, so ids 3 and 7 give "3~7". An empty slot adds no
                ' separator.
                If (pos - 56) Mod 2764 = 0 And hucreverisi > 0 Then
                    sinifadersver(hucreverisi, dersid, dersadi)
                    If sinifid = "" Then
                        ' Assigning the Integer to the String variable stores its decimal text, so
                        ' the first id starts the list without a separator.
                        sinifid = hucreverisi
                        sinifadi = sinifadibul(hucreverisi)
                    Else
                        sinifid = sinifid & "~" & hucreverisi
                        sinifadi = sinifadi & "~" & sinifadibul(hucreverisi)
                    End If

                End If
                If (pos - 60) Mod 2764 = 0 And hucreverisi > 0 Then
                    sinifadersver(hucreverisi, dersid, dersadi)
                    If sinifid = "" Then
                        sinifid = hucreverisi
                        sinifadi = sinifadibul(hucreverisi)
                    Else
                        sinifid = sinifid & "~" & hucreverisi
                        sinifadi = sinifadi & "~" & sinifadibul(hucreverisi)
                    End If

                End If
                If (pos - 64) Mod 2764 = 0 And hucreverisi > 0 Then
                    sinifadersver(hucreverisi, dersid, dersadi)
                    If sinifid = "" Then
                        sinifid = hucreverisi
                        sinifadi = sinifadibul(hucreverisi)
                    Else
                        sinifid = sinifid & "~" & hucreverisi
                        sinifadi = sinifadi & "~" & sinifadibul(hucreverisi)
                    End If

                End If
                If (pos - 68) Mod 2764 = 0 And hucreverisi > 0 Then
                    sinifadersver(hucreverisi, dersid, dersadi)
                    If sinifid = "" Then
                        sinifid = hucreverisi
                        sinifadi = sinifadibul(hucreverisi)
                    Else
                        sinifid = sinifid & "~" & hucreverisi
                        sinifadi = sinifadi & "~" & sinifadibul(hucreverisi)
                    End If

                End If
                If (pos - 72) Mod 2764 = 0 And hucreverisi > 0 Then
                    sinifadersver(hucreverisi, dersid, dersadi)
                    If sinifid = "" Then
                        sinifid = hucreverisi
                        sinifadi = sinifadibul(hucreverisi)
                    Else
                        sinifid = sinifid & "~" & hucreverisi
                        sinifadi = sinifadi & "~" & sinifadibul(hucreverisi)
                    End If

                End If
                If (pos - 256) Mod 2764 = 0 And hucreverisi > 0 Then
                    sayaç = hucreverisi
                End If
                ' Offsets 260 to 276 hold up to five teacher ids, handled like the class slots.
                ' The teacher id goes to ogretmenhdsisle as ogretmenid, together with hds,
                ' then the id and name are joined with '~' into otid and adi.
                If (pos - 260) Mod 2764 = 0 And hucreverisi > 0 Then
                    ogretmenhdsisle(hucreverisi, hds)
                    If otid = "" Then
                        otid = hucreverisi
                        adi = ogretmenadibul(hucreverisi)
                    Else
                        otid = otid & "~" & hucreverisi
                        adi = adi & "~" & ogretmenadibul(hucreverisi)
                    End If

                End If
                If (pos - 264) Mod 2764 = 0 And hucreverisi > 0 Then
                    ogretmenhdsisle(hucreverisi, hds)
                    If otid = "" Then
                        otid = hucreverisi
                        adi = ogretmenadibul(hucreverisi)
                    Else
                        otid = otid & "~" & hucreverisi
                        adi = adi & "~" & ogretmenadibul(hucreverisi)
                    End If

                End If
                If (pos - 268) Mod 2764 = 0 And hucreverisi > 0 Then
                    ogretmenhdsisle(hucreverisi, hds)
                    If otid = "" Then
                        otid = hucreverisi
                        adi = ogretmenadibul(hucreverisi)
                    Else
                        otid = otid & "~" & hucreverisi
                        adi = adi & "~" & ogretmenadibul(hucreverisi)
                    End If

                End If
                If (pos - 272) Mod 2764 = 0 And hucreverisi > 0 Then
                    ogretmenhdsisle(hucreverisi, hds)
                    If otid = "" Then
                        otid = hucreverisi
                        adi = ogretmenadibul(hucreverisi)
                    Else
                        otid = otid & "~" & hucreverisi
                        adi = adi & "~" & ogretmenadibul(hucreverisi)
                    End If

                End If
                If (pos - 276) Mod 2764 = 0 And hucreverisi > 0 Then
                    ogretmenhdsisle(hucreverisi, hds)
                    If otid = "" Then
                        otid = hucreverisi
                        adi = ogretmenadibul(hucreverisi)
                    Else
                        otid = otid & "~" & hucreverisi
                        adi = adi & "~" & ogretmenadibul(hucreverisi)
                    End If

                End If
                pos = pos + 4
                ' A row is added at every record end even when all fields were 0, so DataGridView4
                ' gets exactly one row per complete record. The locals are then reset so that
                ' nothing carries over.
                If pos Mod 2764 = 0 Then
                    DataGridView4.Rows.Add(New Object() {says, sinifadi, dersadi, sayaç, adi, sinifid, dersid, otid})

                    dersadi = ""
                    dersid = ""
                    sinifadi = ""
                    sinifid = ""
                    adi = ""
                    otid = ""
                    sayaç = 0
                    hds = 0
                    says = 0

                End If
            End While
        End Using
        FileClose(1)
        ' Column 1 holds the joined class names, so rows sort as text on that whole string, and a
        ' row with several classes is placed by its first class name.
        DataGridView4.Sort(DataGridView4.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        ' The message tells the user the data was read successfully and asks them to check the
        ' lists before pressing the transfer button. It is reached only if both files were read
        ' without an exception.
        MsgBox("          VERİLERİNİZ PROGMATIC PROGRAMINDAN BAŞARIYLA ALINDI. LÜTFEN LİSTELERİ KONTROL EDİN VE 'BİLGİLERİ KAŞİFE AKTAR' BUTONUNA BASARAK TÜM VERİLERİ KAŞİF PROGRAMINIZA AKTARIN.", , "İŞLEM BAŞARILI")
        Return 1

    End Function
    ''' <summary>
    ''' Appends one lesson to every DataGridView3 row whose cell 0 equals the class id, with ids in
    ''' cell 8 and names in cell 7. The loop does not stop at the first match, and nothing checks
    ''' whether the lesson is already listed.
    ''' </summary>
    Public Function sinifadersver(ByVal sinifid As String, ByVal dersid As String, ByVal dersadi As String)
        Dim icrow As Integer
        Dim derskoduyaz As String
        Dim dersadiyaz As String
        For icrow = 0 To DataGridView3.Rows.Count - 1
            If sinifid = DataGridView3.Rows(icrow).Cells(0).Value Then
                derskoduyaz = DataGridView3.Rows(icrow).Cells(8).Value
                ' An unset or empty cell 8 has length 0, so the first lesson is written bare and
                ' later ones get a '~' first. For example, "12" followed by lesson 15 gives
                ' "12~15".
                If Len(derskoduyaz) = 0 Then
                    DataGridView3.Rows(icrow).Cells(8).Value = dersid
                    DataGridView3.Rows(icrow).Cells(7).Value = dersadi
                Else
                    ' Cell 7 is extended in step with cell 8 and both are written back together,
                    ' so the n-th name always belongs to the n-th id.
                    dersadiyaz = DataGridView3.Rows(icrow).Cells(7).Value
                    derskoduyaz = derskoduyaz + "~" + dersid
                    dersadiyaz = dersadiyaz + "~" + dersadi
                    DataGridView3.Rows(icrow).Cells(8).Value = derskoduyaz
                    DataGridView3.Rows(icrow).Cells(7).Value = dersadiyaz
                End If
            End If
        Next
        Return 1
    End Function
    ''' <summary>
    ''' Searches DataGridView1 for the first row whose trimmed cell 0 equals the id and returns its
    ''' trimmed name from cell 1. If no row matches, it returns an empty string, so an unknown
    ''' teacher leaves an empty part such as "A~" in the joined list.
    ''' </summary>
    Public Function ogretmenadibul(ByVal ogretmenid)
        Dim icrow As Integer
        Dim adi As String = ""
        For icrow = 0 To DataGridView1.Rows.Count - 1
            If Trim(DataGridView1.Rows(icrow).Cells(0).Value) = CStr(ogretmenid) Then
                adi = Trim(DataGridView1.Rows(icrow).Cells(1).Value)
                Exit For
            End If
        Next
        Return adi
    End Function
    ''' <summary>
    ''' Performs the same lookup over DataGridView2 for lesson names: the first matching row wins,
    ''' and an unknown id gives an empty name.
    ''' </summary>
    Public Function dersadibul(ByVal dersid)
        Dim icrow As Integer
        Dim dersadi As String = ""
        For icrow = 0 To DataGridView2.Rows.Count - 1
            If Trim(DataGridView2.Rows(icrow).Cells(0).Value) = CStr(dersid) Then
                dersadi = Trim(DataGridView2.Rows(icrow).Cells(1).Value)
                Exit For
            End If
        Next
        Return dersadi
    End Function
    ''' <summary>
    ''' Performs the same lookup over DataGridView3 for class names. It uses the first match, while
    ''' sinifadersver updates every matching row.
    ''' </summary>
    Public Function sinifadibul(ByVal sinifid)
        Dim icrow As Integer
        Dim sinifadi As String = ""
        For icrow = 0 To DataGridView3.Rows.Count - 1
            If Trim(DataGridView3.Rows(icrow).Cells(0).Value) = CStr(sinifid) Then
                sinifadi = Trim(DataGridView3.Rows(icrow).Cells(1).Value)
                Exit For
            End If
        Next
        Return sinifadi
    End Function
    ''' <summary>
    ''' Adds hds to the total in cell 7 of the first teacher row whose id matches; an unset cell
    ''' converts to 0. For example, an unset cell followed by additions of 4 and 3 holds 7. An id
    ''' with no matching row changes nothing.
    ''' </summary>
    Public Function ogretmenhdsisle(ByVal ogretmenid, ByVal hds)
        Dim icrow As Integer
        Dim topahds As Integer
        For icrow = 0 To DataGridView1.Rows.Count - 1
            If Trim(DataGridView1.Rows(icrow).Cells(0).Value) = CStr(ogretmenid) Then
                topahds = DataGridView1.Rows(icrow).Cells(7).Value
                topahds = topahds + hds
                DataGridView1.Rows(icrow).Cells(7).Value = topahds
                Exit For
            End If
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Counts how often ch occurs in value. For a '~'-joined list such as "3~7~9" it gives 2, one
    ''' less than the number of items.
    ''' </summary>
    Public Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then
                cnt += 1
            End If
        Next
        Return cnt
    End Function
End Class
