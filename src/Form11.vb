Imports System.ComponentModel

''' <summary>
''' Holds the teacher schedule export. Form11_Load reads the data once and fills the per-day _max
''' fields and the time grids hi and hs. Label1_Click then uses them to lay out the Excel sheet and
''' sets the _bas fields along the way, so the load has to have run before any export.
''' </summary>
Public Class Form11

    ''' <summary>
    ''' Highest lesson slot (1 to 16) that any teacher uses on each day, for day codes 1 to 7 from
    ''' Monday to Sunday. Zero means the day has no lesson anywhere, so it gets no columns in the
    ''' sheet.
    ''' </summary>
    Dim pazartesi_max As Integer
    Dim sali_max As Integer
    Dim carsamba_max As Integer
    Dim persembe_max As Integer
    Dim cuma_max As Integer
    Dim cumartesi_max As Integer
    Dim pazar_max As Integer

    ''' <summary>
    ''' First sheet column of each day's block, set in Label1_Click while the blocks are placed left
    ''' to right. A day whose _max is zero keeps its old value, but no lesson cell is ever written
    ''' for such a day.
    ''' </summary>
    Dim pazartesi_bas As Integer
    Dim sali_bas As Integer
    Dim carsamba_bas As Integer
    Dim persembe_bas As Integer
    Dim cuma_bas As Integer
    Dim cumartesi_bas As Integer
    Dim pazar_bas As Integer


    ''' <summary>
    ''' Loads the three tables, then sorts the teacher grid. It scans the weekly program for the
    ''' last used slot of each day and copies the slot start and end times from TABLO_SAAT into hi
    ''' (weekdays) and hs (weekend).
    ''' </summary>
    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, a, s As Integer
        Dim gun, ogretmen_id As String
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI)
        Me.TABLO_SAATTableAdapter.Fill(Me.PeryodDataSet.TABLO_SAAT)
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        ' Columns(1) is the ADI column, and the export walks the teacher grid in its displayed
        ' order, so sheet rows come out sorted by teacher name.
        TABLO_OGRETMENDataGridView.Sort(TABLO_OGRETMENDataGridView.Columns(1), ListSortDirection.Ascending)

        CheckBox1.Checked = True
        pazartesi_max = 0
        sali_max = 0
        carsamba_max = 0
        persembe_max = 0
        cuma_max = 0
        cumartesi_max = 0
        pazar_max = 0
        '************************
        'HAFTALIK DURUM BULNUYOR
        '************************
        If OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count > 0 Then
            ' Even cell indices 2 to 32 are the DERS_1 to DERS_16 columns, so j/2 is the slot
            ' number. j is the outer loop and rises, so the last value stored for a day is its
            ' highest filled slot across all rows. For example, a Monday row with DERS_5 filled
            ' (cell 10) sets pazartesi_max to at least 5.
            For j = 2 To 32 Step 2
                For i = 0 To OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                    ' A slot counts only when its lesson text is non-blank; the class cell is not
                    ' checked.
                    If Len(Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(j).Value)) > 0 Then

                        ' Cell 1 is GUN_ID, compared as text. Values other than "1" to "7" are
                        ' ignored.
                        gun = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(1).Value)
                        If gun = "1" Then
                            pazartesi_max = j / 2
                        End If
                        If gun = "2" Then
                            sali_max = j / 2
                        End If
                        If gun = "3" Then
                            carsamba_max = j / 2
                        End If
                        If gun = "4" Then
                            persembe_max = j / 2
                        End If
                        If gun = "5" Then
                            cuma_max = j / 2
                        End If
                        If gun = "6" Then
                            cumartesi_max = j / 2
                        End If
                        If gun = "7" Then
                            pazar_max = j / 2
                        End If

                    End If

                Next
            Next
        End If
        '****************
        hi.Rows.Clear()
        hs.Rows.Clear()
        ' Times are copied only when TABLO_SAAT has exactly 64 rows, taken by position in loaded
        ' order. hi row m pairs SAAT_ADI of row m (start) with row m+16 (end). hs does the same
        ' with rows 32 to 47 and 48 to 63. Label1_Click reads hi and hs rows up to each day's
        ' _max, so it depends on these rows being present.
        If TABLO_SAATDataGridView.Rows.Count = 64 Then
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(0).Cells(1).Value, TABLO_SAATDataGridView.Rows(16).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(1).Cells(1).Value, TABLO_SAATDataGridView.Rows(17).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(2).Cells(1).Value, TABLO_SAATDataGridView.Rows(18).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(3).Cells(1).Value, TABLO_SAATDataGridView.Rows(19).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(4).Cells(1).Value, TABLO_SAATDataGridView.Rows(20).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(5).Cells(1).Value, TABLO_SAATDataGridView.Rows(21).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(6).Cells(1).Value, TABLO_SAATDataGridView.Rows(22).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(7).Cells(1).Value, TABLO_SAATDataGridView.Rows(23).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(8).Cells(1).Value, TABLO_SAATDataGridView.Rows(24).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(9).Cells(1).Value, TABLO_SAATDataGridView.Rows(25).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(10).Cells(1).Value, TABLO_SAATDataGridView.Rows(26).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(11).Cells(1).Value, TABLO_SAATDataGridView.Rows(27).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(12).Cells(1).Value, TABLO_SAATDataGridView.Rows(28).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(13).Cells(1).Value, TABLO_SAATDataGridView.Rows(29).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(14).Cells(1).Value, TABLO_SAATDataGridView.Rows(30).Cells(1).Value)
            hi.Rows.Add(TABLO_SAATDataGridView.Rows(15).Cells(1).Value, TABLO_SAATDataGridView.Rows(31).Cells(1).Value)

            hs.Rows.Add(TABLO_SAATDataGridView.Rows(32).Cells(1).Value, TABLO_SAATDataGridView.Rows(48).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(33).Cells(1).Value, TABLO_SAATDataGridView.Rows(49).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(34).Cells(1).Value, TABLO_SAATDataGridView.Rows(50).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(35).Cells(1).Value, TABLO_SAATDataGridView.Rows(51).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(36).Cells(1).Value, TABLO_SAATDataGridView.Rows(52).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(37).Cells(1).Value, TABLO_SAATDataGridView.Rows(53).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(38).Cells(1).Value, TABLO_SAATDataGridView.Rows(54).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(39).Cells(1).Value, TABLO_SAATDataGridView.Rows(55).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(40).Cells(1).Value, TABLO_SAATDataGridView.Rows(56).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(41).Cells(1).Value, TABLO_SAATDataGridView.Rows(57).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(42).Cells(1).Value, TABLO_SAATDataGridView.Rows(58).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(43).Cells(1).Value, TABLO_SAATDataGridView.Rows(59).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(44).Cells(1).Value, TABLO_SAATDataGridView.Rows(60).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(45).Cells(1).Value, TABLO_SAATDataGridView.Rows(61).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(46).Cells(1).Value, TABLO_SAATDataGridView.Rows(62).Cells(1).Value)
            hs.Rows.Add(TABLO_SAATDataGridView.Rows(47).Cells(1).Value, TABLO_SAATDataGridView.Rows(63).Cells(1).Value)
        End If
        ' The wait panel stays visible during the fills and scans above and is hidden once loading
        ' ends.
        BeklePanel.Visible = False


    End Sub

    ''' <summary>
    ''' Hover highlight that makes the label look like a button; MouseLeave restores the designer
    ''' colour.
    ''' </summary>
    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Shows the wait panel, starts Excel and builds the sheet. Rows 4 and 5 hold the headers, and
    ''' each teacher gets one row from row 6. Columns A to C hold the sequence number, name and
    ''' lesson total, and the day blocks start at column 4. After filling the lesson cells it
    ''' formats the sheet and hands it to the user.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim ogretmen_id As String
        Dim a, i, k As Integer
        Dim ders, sinif As String
        Dim gun As Integer

        ' Refresh forces the panel to paint now, because the Excel automation below runs on the UI
        ' thread and blocks message processing.
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        '*************************************
        'EXCELE AKTARMA KODLARI BURADA BAŞLIYOR
        '*************************************
        Dim execlUygulamasi
        Dim excelKitap
        Dim excelSayfa

        ' Late-bound COM automation; every member call below is resolved at run time against
        ' whatever Excel is registered.
        execlUygulamasi = CreateObject("Excel.Application")
        excelKitap = execlUygulamasi.Workbooks.Add
        excelSayfa = excelKitap.Worksheets(1)

        ' These calls go through the application, so they act on the active sheet, which is the
        ' sheet of the workbook just added.
        execlUygulamasi.Columns("A").columnwidth = 3.57
        execlUygulamasi.Columns("B").columnwidth = 25
        execlUygulamasi.Columns("C").columnwidth = 5

        ' Row 5 holds the slot headers (number, start and end time) and is made taller for them.
        execlUygulamasi.Rows("5").RowHeight = 45
        Dim j As Integer
        Dim n, toplam_ders As Integer
        Dim aralik As Integer

        ' Slot columns run from 4 to 3 plus the sum of the day maxima. This loop covers them plus
        ' the next column. With eight slots on each weekday, the sum is 40 and columns 4 to 44 are
        ' widened.
        aralik = 4 + pazartesi_max + sali_max + carsamba_max + persembe_max + cuma_max + cumartesi_max + pazar_max
        For j = 4 To aralik

            execlUygulamasi.Columns(j).columnwidth = 6.5

        Next
        Dim l As Integer
        If TABLO_OGRETMENDataGridView.Rows.Count > 0 Then
            ' One row per teacher from row 6, plus one more row.
            For l = 6 To 6 + TABLO_OGRETMENDataGridView.Rows.Count
                execlUygulamasi.Rows(l).RowHeight = 21
            Next
        End If


        'BİRLEŞTİRME BAŞLIĞI

        execlUygulamasi.Cells(1, 1).Value = "          ÖĞRETMEN GENEL DERS PROGRAMI"
        ' Columns A, B and C merge rows 4 and 5 so their titles span both header rows.
        execlUygulamasi.Range(execlUygulamasi.Cells(4, 1), execlUygulamasi.Cells(5, 1)).Select()
        execlUygulamasi.Selection.Merge()

        ' n is the next free column. Each day that has lessons appends a block as wide as its
        ' _max.
        n = 4
        execlUygulamasi.Cells(4, 1).Value = "Sıra           No:"
        execlUygulamasi.Range(execlUygulamasi.Cells(4, 2), execlUygulamasi.Cells(5, 2)).Select()
        execlUygulamasi.Selection.Merge()
        execlUygulamasi.Cells(4, 2).Value = "ADI SOYADI"
        execlUygulamasi.Range(execlUygulamasi.Cells(4, 3), execlUygulamasi.Cells(5, 3)).Select()
        execlUygulamasi.Selection.Merge()
        execlUygulamasi.Cells(4, 3).Value = "Top. Ders Saati:"

        ' i ends as one past the last used column; it drops to the last used column later. With no
        ' lessons at all it stays 4 and becomes 3.
        i = 4
        Dim h As Integer
        ' Teachers fill rows 6 to count+5, so h is the last teacher row. For example, 20 teachers
        ' give h = 25.
        h = 3 + TABLO_OGRETMENDataGridView.Rows.Count + 2

        ' Monday is always the first block, so it starts at column 4. Its _bas is set after the
        ' loop, while the other days set theirs before n advances.
        If pazartesi_max > 0 Then

            execlUygulamasi.Range(execlUygulamasi.Cells(4, n), execlUygulamasi.Cells(4, n + pazartesi_max - 1)).Select()
            execlUygulamasi.Selection.Merge()
            execlUygulamasi.Cells(4, n).Value = "PAZARTESİ"
            n = n + pazartesi_max
            i = n

            For p = 4 To 4 + pazartesi_max - 1

                ' p-3 is the slot number, and hi row p-4 gives that slot's start and end time.
                execlUygulamasi.Cells(5, p).Value = p - 3 & "           " & hi.Rows(p - 4).Cells(0).Value & "      " & hi.Rows(p - 4).Cells(1).Value
            Next
            pazartesi_bas = 4
        End If

        ' Each later day merges row 4 across its block and numbers its slots from 1. Slot m of any
        ' weekday takes its times from hi row m-1, so all weekdays share one time table.
        If sali_max > 0 Then
            execlUygulamasi.Range(execlUygulamasi.Cells(4, n), execlUygulamasi.Cells(4, n + sali_max - 1)).Select()
            execlUygulamasi.Selection.Merge()
            execlUygulamasi.Cells(4, n).Value = "SALI"
            For q = n To n + sali_max - 1

                execlUygulamasi.Cells(5, q).Value = q - n + 1 & "           " & hi.Rows(q - n).Cells(0).Value & "      " & hi.Rows(q - n).Cells(1).Value
            Next
            sali_bas = n
            n = n + sali_max
            i = n
        End If
        If carsamba_max > 0 Then
            execlUygulamasi.Range(execlUygulamasi.Cells(4, n), execlUygulamasi.Cells(4, n + carsamba_max - 1)).Select()
            execlUygulamasi.Selection.Merge()
            execlUygulamasi.Cells(4, n).Value = "ÇARŞAMBA"
            For r = n To n + carsamba_max - 1

                execlUygulamasi.Cells(5, r).Value = r - n + 1 & "           " & hi.Rows(r - n).Cells(0).Value & "      " & hi.Rows(r - n).Cells(1).Value
            Next
            carsamba_bas = n

            n = n + carsamba_max
            i = n
        End If
        If persembe_max > 0 Then
            execlUygulamasi.Range(execlUygulamasi.Cells(4, n), execlUygulamasi.Cells(4, n + persembe_max - 1)).Select()
            execlUygulamasi.Selection.Merge()
            execlUygulamasi.Cells(4, n).Value = "PERŞEMBE"
            For s = n To n + persembe_max - 1

                execlUygulamasi.Cells(5, s).Value = s - n + 1 & "           " & hi.Rows(s - n).Cells(0).Value & "      " & hi.Rows(s - n).Cells(1).Value
            Next
            persembe_bas = n
            n = n + persembe_max
            i = n
        End If
        If cuma_max > 0 Then
            execlUygulamasi.Range(execlUygulamasi.Cells(4, n), execlUygulamasi.Cells(4, n + cuma_max - 1)).Select()
            execlUygulamasi.Selection.Merge()
            execlUygulamasi.Cells(4, n).Value = "CUMA"
            For t = n To n + cuma_max - 1

                execlUygulamasi.Cells(5, t).Value = t - n + 1 & "           " & hi.Rows(t - n).Cells(0).Value & "      " & hi.Rows(t - n).Cells(1).Value
            Next
            cuma_bas = n
            n = n + cuma_max
            i = n
        End If
        ' Saturday and Sunday take their slot times from hs instead of hi.
        If cumartesi_max > 0 Then
            execlUygulamasi.Range(execlUygulamasi.Cells(4, n), execlUygulamasi.Cells(4, n + cumartesi_max - 1)).Select()
            execlUygulamasi.Selection.Merge()
            execlUygulamasi.Cells(4, n).Value = "CUMARTESİ"
            For u = n To n + cumartesi_max - 1

                execlUygulamasi.Cells(5, u).Value = u - n + 1 & "           " & hs.Rows(u - n).Cells(0).Value & "      " & hs.Rows(u - n).Cells(1).Value
            Next
            cumartesi_bas = n
            n = n + cumartesi_max
            i = n
        End If
        If pazar_max > 0 Then
            execlUygulamasi.Range(execlUygulamasi.Cells(4, n), execlUygulamasi.Cells(4, n + pazar_max - 1)).Select()
            execlUygulamasi.Selection.Merge()
            execlUygulamasi.Cells(4, n).Value = "PAZAR"
            For v = n To n + pazar_max - 1

                execlUygulamasi.Cells(5, v).Value = v - n + 1 & "           " & hs.Rows(v - n).Cells(0).Value & "      " & hs.Rows(v - n).Cells(1).Value
            Next
            pazar_bas = n
            n = n + pazar_max
            i = n
        End If

        ' i now holds the last occupied column, which bounds the border and font ranges below.
        i = i - 1

        ' Teacher j goes to sheet row j+6 with its 1-based sequence number and its name from cell
        ' 1 (ADI).
        For j = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1

            toplam_ders = 0
            ' The teacher INDEX is matched against OGRETMEN_ID (cell 0) of every program row, both
            ' as trimmed text, so one teacher can match several day rows.
            ogretmen_id = Trim(TABLO_OGRETMENDataGridView.Rows(j).Cells(0).Value)
            execlUygulamasi.Cells(j + 6, 1).Value = j + 1
            execlUygulamasi.Cells(j + 6, 2).Value = Trim(TABLO_OGRETMENDataGridView.Rows(j).Cells(1).Value)

            For a = 0 To OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                ' gun is an Integer here, so the comparisons with "1" to "7" below are numeric.
                gun = OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(a).Cells(1).Value
                If Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(a).Cells(0).Value) = ogretmen_id Then
                    For k = 2 To 32 Step 2
                        ' Same blank test as in the load. Cell k+1 is the SINIF column of the same
                        ' slot.
                        If Len(Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(a).Cells(k).Value)) > 0 Then

                            ders = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(a).Cells(k).Value)
                            sinif = Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(a).Cells(k + 1).Value)

                            If gun = "1" Then

                                ' Column is the day's start plus slot minus 1. Example: Monday has
                                ' 8 slots, so Tuesday starts at 12, and a Tuesday lesson in DERS_3
                                ' (k=6) lands in column 12+3-1 = 14. Each day's _max is the
                                ' highest slot used by anyone, so every filled slot fits inside
                                ' its block.
                                execlUygulamasi.Cells(j + 6, pazartesi_bas + k / 2 - 1).Value = ders & "                " & sinif
                            End If
                            If gun = "2" Then

                                execlUygulamasi.Cells(j + 6, sali_bas + k / 2 - 1).Value = ders & "                " & sinif
                            End If
                            If gun = "3" Then

                                execlUygulamasi.Cells(j + 6, carsamba_bas + k / 2 - 1).Value = ders & "                " & sinif
                            End If
                            If gun = "4" Then

                                execlUygulamasi.Cells(j + 6, persembe_bas + k / 2 - 1).Value = ders & "                " & sinif
                            End If
                            If gun = "5" Then

                                execlUygulamasi.Cells(j + 6, cuma_bas + k / 2 - 1).Value = ders & "                " & sinif
                            End If
                            If gun = "6" Then
                                execlUygulamasi.Cells(j + 6, cumartesi_bas + k / 2 - 1).Value = ders & "                " & sinif
                            End If
                            If gun = "7" Then
                                execlUygulamasi.Cells(j + 6, pazar_bas + k / 2 - 1).Value = ders & "                " & sinif
                            End If

                            ' The total counts non-blank lesson slots over all of the teacher's
                            ' day rows; the stored TOPLAM_DERS_SAATI column is not read.
                            toplam_ders = toplam_ders + 1

                        End If
                    Next
                End If

            Next
            execlUygulamasi.Cells(j + 6, 3).Value = toplam_ders
        Next

        '***************
        execlUygulamasi.Range(execlUygulamasi.Cells(4, 1), execlUygulamasi.Cells(h, i)).Select()
        execlUygulamasi.Selection.WrapText = True
        execlUygulamasi.Selection.Borders.Color = 0L       'siyah

        execlUygulamasi.Range(execlUygulamasi.Cells(6, 4), execlUygulamasi.Cells(h, i)).Select()
        execlUygulamasi.Selection.Font.Size = 7
        '******* sayfa ayarlari
        excelSayfa.PageSetup.Orientation = 2
        excelSayfa.PageSetup.TopMargin = 5
        excelSayfa.PageSetup.BottomMargin = 5
        excelSayfa.PageSetup.LeftMargin = 4
        excelSayfa.PageSetup.RightMargin = 4

        ' Zoom must be False for the FitToPages settings to apply. The sheet is fitted to one page
        ' wide, and FitToPagesTall = False lets it run to as many pages tall as needed.
        If CheckBox1.Checked = True Then
            excelSayfa.PageSetup.Zoom = False
            excelSayfa.PageSetup.FitToPagesWide = 1
            excelSayfa.PageSetup.FitToPagesTall = False
        End If

        ' AutoFit replaces the fixed width of 25 given to column B earlier, sizing it to the
        ' longest name.
        excelSayfa.Columns("B").AutoFit()
        BeklePanel.Visible = False
        ' Excel becomes visible only after the sheet is complete. The workbook is left open and
        ' unsaved for the user.
        execlUygulamasi.Visible = True
        execlUygulamasi.Range("A1:A1").Select()
        GC.Collect()

    End Sub
End Class
