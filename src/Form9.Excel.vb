Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one Excel sheet holding a block for every ticked class: title lines, a copy of the
    ''' hour grid filled with that class's lessons, a footer with signature lines, a lesson list
    ''' with teacher names and a total, then a manual page break. Everything runs on the UI thread,
    ''' so progress is shown only through explicit Refresh calls.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        ' Both checks leave without any message when either grid has no rows.
        If (DataGridView2.Rows.Count = 0) Then
            Exit Sub
        End If

        If (DataGridView3.Rows.Count = 0) Then
            Exit Sub
        End If

        ' DataGridView1 is rebuilt as the list of ticked classes: cell 0 holds the key matched
        ' against the weekly program rows and cell 1 the name printed on the sheet.
        DataGridView1.Rows.Clear()


        Dim j, i, k, tp, h, durum As Integer
        Dim ogrt_id, ders_id, ilce, kurumadi, ogrt_ids, mudur As String
        Dim buldu As Boolean
        Dim ogr_satiri As String
        Dim ogr_adi As String
        Dim parcalar() As String
        Dim program_satiri As Integer
        Dim saat, ik, baslik As Integer
        Dim sayfa_var, sayfa6_var, sayfa7_var, sayfa8_var As Boolean
        Dim saat_sayisi, satir, ders_bas As Integer

        ' Kullanıcının seçtiği sınıfların listesi çıkarılıyor.
        Dim sinif_satiri As Integer

        Dim secilen_sinif_sayisi As Integer = 0
        For sinif_satiri = 0 To DataGridView3.Rows.Count - 1
            If (DataGridView3.Rows(sinif_satiri).Cells(0).Value = True) Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(sinif_satiri).Cells(2).Value), Trim(DataGridView3.Rows(sinif_satiri).Cells(1).Value))
                secilen_sinif_sayisi = secilen_sinif_sayisi + 1
            End If
        Next

        ' With grids filled but nothing ticked, the user is warned and no Excel instance is
        ' started.
        If secilen_sinif_sayisi = 0 Then
            MsgBox("Hiçbir Sınıf Seçmemişsiniz.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        ' Refresh paints the wait panel at once, because the long loop below does not give the
        ' form a chance to repaint on its own.
        Label7.Text = "% 0"
        BeklePanel.Visible = True
        BeklePanel.Refresh()


        Dim objExcel As Object
        Dim Kitap As Object
        Dim Sayfa As Object
        Dim rowindex As Integer

        Dim ogretmen() As String

        rowindex = 1
        ReDim ogretmen(500)

        sayfa_var = False
        sayfa6_var = False
        sayfa7_var = False
        sayfa8_var = False

        ogretmen(0) = "-"
        kurumadi = Trim(TextBox3.Text)
        ilce = Trim(TextBox2.Text)
        mudur = Trim(TextBox4.Text)
        ' Excel is late-bound through CreateObject, so every member call below is resolved at run
        ' time and needs no interop reference.
        objExcel = CreateObject("Excel.Application")

        'Yeni bir calisma kitabi yarat

        Kitap = objExcel.Workbooks.Add

        'Yeni bir calisma sayfasi seç

        Sayfa = Kitap.Worksheets(1)
        Sayfa.PageSetup.TopMargin = 5
        Sayfa.PageSetup.BottomMargin = 5
        ' Orientation 1 is the Excel value for portrait.
        Sayfa.PageSetup.Orientation = 1

        With objExcel
            ' Column A is wider for the day names, and B to Q hold up to sixteen hour columns.
            .Columns("A").columnwidth = 9
            .Columns("B").columnwidth = 5
            .Columns("C").columnwidth = 5
            .Columns("D").columnwidth = 5
            .Columns("E").columnwidth = 5
            .Columns("F").columnwidth = 5
            .Columns("G").columnwidth = 5
            .Columns("H").columnwidth = 5
            .Columns("I").columnwidth = 5
            .Columns("J").columnwidth = 5
            .Columns("K").columnwidth = 5
            .Columns("L").columnwidth = 5
            .Columns("M").columnwidth = 5
            .Columns("N").columnwidth = 5
            .Columns("O").columnwidth = 5
            .Columns("P").columnwidth = 5
            .Columns("Q").columnwidth = 5

            ' Rows 1 to 10 from column 51 onward are a template grid, built once and pasted into
            ' every class block: row 1 holds the hour numbers, rows 2 and 3 the weekday and
            ' weekend times, and rows 4 to 10 the day names.
            .Cells(1, 51).Value = "Ders"


            For saat = 1 To max_saat
                .Cells(1, 51 + saat).Value = saat
            Next

            .Cells(2, 51).Value = "H.İÇİ"
            For saat = 2 To max_saat + 1
                ' Column saat+50 reads row saat-2 of hi and hs, so both grids need at least max_saat
                ' rows. The trailing Chr(13) works with WrapText to put a line break in the cell.
                .Cells(2, saat + 50).Value = hi.Rows(saat - 2).Cells(0).Value & " " & hi.Rows(saat - 2).Cells(1).Value & Chr(13)
                .Cells(3, saat + 50).Value = hs.Rows(saat - 2).Cells(0).Value & " " & hs.Rows(saat - 2).Cells(1).Value & Chr(13)
            Next

            .Cells(3, 51).Value = "H.SONU"
            .Cells(4, 51).Value = "Pazartesi"
            .Cells(5, 51).Value = "Salı"
            .Cells(6, 51).Value = "Çarşamba"
            .Cells(7, 51).Value = "Perşembe"
            .Cells(8, 51).Value = "Cuma"
            .Cells(9, 51).Value = "Cumartesi"
            .Cells(10, 51).Value = "Pazar"

        End With

        tp = DataGridView1.Rows.Count

        durum = 1
        Dim sinif_adi As String
        Dim sinif_kodu As String
        ' Tüm sınıflara dağıtım yapılarak tablonun hepsi doldurulur.

        For k = 0 To tp - 1
            ' Cesitler is filled per class through Detay_Icin_Tabloya_Dagit and is read back below
            ' as the lesson list, with the key in cell 0 and the hour count in cell 1.
            Cesitler.Rows.Clear()
            sinif_adi = Trim(DataGridView1.Rows(k).Cells(1).Value)
            sinif_kodu = Trim(DataGridView1.Rows(k).Cells(0).Value)

            ' Me.Top, the form's vertical position, serves as this class's lesson counter: it is
            ' reset here, raised once per filled slot, and read for both totals, so the form
            ' window moves while the loop runs.
            Me.Top = 0

            With objExcel
                .Cells(rowindex, 1).Value = "T.C."
                .Cells(rowindex + 1, 1).Value = UCase(ilce) & " KAYMAKAMLIĞI"

                ' The three title lines are each merged across A to N and centred.
                .Range(.Cells(rowindex, 1), .Cells(rowindex, 14)).Merge()

                .Cells(rowindex, 1).horizontalAlignment = 3


                .Range(.Cells(rowindex + 1, 1), .Cells(rowindex + 1, 14)).Merge()
                .Cells(rowindex + 1, 1).horizontalAlignment = 3

                .Cells(rowindex + 2, 1).Value = UCase(kurumadi)
                .Range(.Cells(rowindex + 2, 1), .Cells(rowindex + 2, 14)).Merge()
                .Cells(rowindex + 2, 1).horizontalAlignment = 3
                rowindex = rowindex + 3
                .Cells(rowindex, 1).Value = "Sınıf : " & sinif_adi


                rowindex = rowindex + 1
                ' baslik is the first row of the pasted grid, and baslik-1 is the class line that
                ' later receives the total.
                baslik = rowindex

                ' The 10x17 template is copied onto A:Q starting at baslik. Paste on the sheet
                ' uses the range selected just before as its target.
                .Range(.Cells(1, 51), .Cells(10, 67)).Copy()
                .Range(.Cells(rowindex, 1), .Cells(rowindex + 9, 17)).Select()
                Sayfa.Paste()

                ' rowindex now points at the Monday row (baslik+3), matching template rows 4 to
                ' 10.
                rowindex = rowindex + 3

                For program_satiri = 0 To SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                    ' Cell 0 of a program row must equal the class key, cell 1 is the day number h
                    ' (1 = Monday), and cells 2 to 33 form sixteen pairs of lesson id and a second
                    ' value.
                    If Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(program_satiri).Cells(0).Value) = sinif_kodu Then
                        h = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(program_satiri).Cells(1).Value)
                        For ik = 2 To 32 Step 2
                            ders_id = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(program_satiri).Cells(ik).Value)
                            If Len(ders_id) > 0 Then
                                ogrt_ids = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(program_satiri).Cells(ik + 1).Value)


                                ' For example, h=3 and ik=6 write to row baslik+5 (Wednesday) and
                                ' column 4 (hour 3). The second value of the pair is split into
                                ' teacher ids later on.
                                .Cells(rowindex + (h - 1), (ik / 2) + 1).Value = ogrt_ids & " " & ders_id


                                Detay_Icin_Tabloya_Dagit(ogrt_ids + "|" + ders_id)
                                Me.Top = Me.Top + 1

                                ' ik 28, 30 and 32 are hours 14, 15 and 16.
                                If ik = 28 Then
                                    sayfa6_var = True
                                End If

                                If ik = 30 Then
                                    sayfa7_var = True
                                End If

                                If ik = 32 Then
                                    sayfa8_var = True
                                End If
                            End If
                        Next
                    End If
                Next

                ' The header total counts filled slots, not the hours stored in Cesitler.
                .Cells(baslik - 1, 4).Value = "Toplam Ders Saati : " & Me.Top
                ' En alttaki yazilari yazan kismin siniri.
                rowindex = rowindex + 7

                ' rowindex is now baslik+10, the first row after the grid.
                .Cells(rowindex, 1).Value = "Kaşif ders programı"

                ' TextBox4's text sits two rows below the footer in merged K:N, directly above the
                ' "Okul Müdürü" caption.
                .Cells(rowindex + 2, 11).Value = mudur
                .Range(.Cells(rowindex + 2, 11), .Cells(rowindex + 2, 14)).Select()

                .Selection.Merge()
                .Selection.horizontalAlignment = 3

                .Cells(rowindex + 3, 11).Value = "Okul Müdürü"
                .Range(.Cells(rowindex + 3, 11), .Cells(rowindex + 3, 14)).Select()

                .Selection.Merge()
                .Selection.horizontalAlignment = 3

                ' Sinifin ders saati zaman cizelgesine yazilir.

                .Range(.Cells(baslik, 1), .Cells(rowindex - 1, max_saat + 1)).Borders.Color = 0L

                ' Day rows are set to height 27 and the two time rows to 26, only over the hour
                ' columns actually in use (up to max_saat+1).
                .Range(.Cells(baslik + 3, 2), .Cells(rowindex - 1, max_saat + 1)).rowheight = 27
                .Range(.Cells(baslik + 1, 2), .Cells(baslik + 2, max_saat + 1)).rowheight = 26

                ' Small wrapped text lets "teachers lesson" strings and the two-line time headers
                ' fit the narrow columns.
                .Range(.Cells(baslik + 1, 2), .Cells(rowindex - 1, max_saat + 1)).Select()
                .Selection.horizontalAlignment = 3
                .Selection.Font.Size = 7
                .Selection.WrapText = True

                .Range(.Cells(baslik + 1, 2), .Cells(baslik + 2, max_saat + 1)).Font.Size = 9
                ' Sinifin ders saati zaman cizelgesine yazilir.

                ' Sinif ders cizelgesine girilecek dersler verilir.

                rowindex = rowindex + 6

                ' The lesson list header starts six rows below the footer, at baslik+16.
                .Range(.Cells(rowindex, 1), .Cells(rowindex, 2)).Merge()
                .Cells(rowindex, 1).Value = "DERS"

                .Range(.Cells(rowindex, 3), .Cells(rowindex, 7)).Merge()
                .Cells(rowindex, 3).Value = "DERSİN ADI"

                .Cells(rowindex, 8).Value = "HS"

                .Range(.Cells(rowindex, 9), .Cells(rowindex, 14)).Merge()
                .Cells(rowindex, 9).Value = "DERSİN ÖĞRETMENİ"

                ' When Cesitler is empty, only the header row is written, with no lesson rows and
                ' no TOTAL row.
                If Cesitler.Rows.Count > 0 Then
                    rowindex = rowindex + 1
                    ders_bas = rowindex
                    For satir = 0 To Cesitler.Rows.Count - 1


                        saat_sayisi = Cesitler.Rows(satir).Cells(1).Value

                        ' The key "teachers|lesson" is split so that parcalar(1) is the lesson id and
                        ' parcalar(0) is the teacher id string.
                        parcalar = Split(Cesitler.Rows(satir).Cells(0).Value, "|")

                        .Range(.Cells(rowindex, 1), .Cells(rowindex, 2)).Merge()
                        .Cells(rowindex, 1).Value = parcalar(1)

                        .Range(.Cells(rowindex, 3), .Cells(rowindex, 7)).Merge()
                        .Cells(rowindex, 3).Value = Ders_Adi_Bul(Trim(parcalar(1)))

                        .Cells(rowindex, 8).Value = saat_sayisi


                        ogr_satiri = Trim(parcalar(0))

                        Array.Clear(ogretmen, 0, ogretmen.Length)
                        ' Teacher ids are separated by eight spaces. Each id is looked up in
                        ' column 2 of TABLO_OGRETMEN and replaced by the name in column 1; an id
                        ' with no match is kept as written.
                        ogretmen = Split(Trim(ogr_satiri), "        ")
                        ogr_adi = ""
                        For j = 0 To ogretmen.Length - 1
                            ogrt_id = Trim(ogretmen(j))
                            buldu = False
                            For i = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
                                If ogrt_id = TABLO_OGRETMENDataGridView.Rows(i).Cells(2).Value Then
                                    ogr_adi = ogr_adi & TABLO_OGRETMENDataGridView.Rows(i).Cells(1).Value & " - "
                                    buldu = True
                                    Exit For
                                End If
                            Next
                            If buldu = False Then
                                ' For example, ids "12" (found as A) and "7" (not found) build "A
                                ' - 7 - ", which the trim below turns into "A - 7".
                                ogr_adi = ogr_adi + ogrt_id & " - "
                            End If
                        Next


                        ' The trailing " - " is removed whenever anything stands before it, so a
                        ' single empty id stays as " - ".
                        If Len(ogr_adi) > 3 Then
                            ogr_adi = ogr_adi.Substring(0, ogr_adi.Length - 3)
                        End If


                        .Range(.Cells(rowindex, 9), .Cells(rowindex, 14)).Merge()

                        .Cells(rowindex, 9).Value = ogr_adi

                        rowindex = rowindex + 1
                    Next

                    .Range(.Cells(rowindex, 1), .Cells(rowindex, 7)).Merge()
                    .Cells(rowindex, 1).Value = "TOPLAM"

                    ' The TOTAL row repeats the slot count from Me.Top rather than adding up the
                    ' HS column.
                    .Cells(rowindex, 8).Value = Me.Top


                    .Range(.Cells(rowindex, 9), .Cells(rowindex, 14)).Merge()


                    ' Borders and size 9 apply from the first lesson row to the TOTAL row, so the
                    ' list's own header row is left out.
                    .Range(.Cells(ders_bas, 1), .Cells(rowindex, 14)).Select()

                    .Selection.Borders.Color = 0L


                    .Selection.Font.Size = 9

                End If


                rowindex = rowindex + 2
                ' -4135 is xlPageBreakManual. The break goes above this row, which is also where
                ' the next class block starts.
                Sayfa.Rows(rowindex).PageBreak = -4135


                ' For example, the second of three classes shows Int(66.67) = 66.
                Label7.Text = "% " & Int((k + 1) * 100 / tp)
                Label7.Refresh()
            End With
        Next

        ' AV1:BX10 covers the whole template (columns 51 to 67, rows 1 to 10), so the helper grid
        ' does not remain in the finished sheet.
        objExcel.Range("AV1:BX10").Clear()

        ' Yazi bitiminde Default sectirilir.
        objExcel.Range(objExcel.Cells(1, 1), objExcel.Cells(1, 1)).Select()
        ' Yazi bitiminde Default sectirilir.


        BeklePanel.Visible = False
        ' Excel is shown only once every class is written. The workbook is left unsaved and open
        ' for the user.
        objExcel.Visible = True
        GC.Collect()

    End Sub
End Class
