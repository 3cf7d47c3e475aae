''' <summary>
''' Builds a report of each class's lessons, weekly hours and teachers from a typed DataSet. The
''' data is mirrored into data-bound grids, and the code reads those grids by cell index. On load,
''' the class list is copied into DataGridView2 together with the digits of each class name, then
''' sorted numerically. Both PrintDocument1_PrintPage and Label1_Click walk that sorted list. For
''' each class they tally lesson/teacher pairs into DataGridView1 through yerlestir, then expand the
''' short codes with dersadi and ogretmenadi. Printing keeps its position in SiraTut and SayfaNo
''' between PrintPage calls, so every handler that starts a new preview or print resets them first.
''' </summary>
Public Class Form4
#Region "Yazdirma degiskenleri"
    ''' <summary>
    ''' Index into DataGridView2 of the next class to print; PrintPage advances it by one per page,
    ''' and it must be zero before a new preview or print begins.
    ''' </summary>
    Public SiraTut As Integer
    ''' <summary>
    ''' Count of pages produced in the current run; the last page uses it to size the preview's page
    ''' rows.
    ''' </summary>
    Public SayfaNo As Integer
    Public Toplam As Integer
#End Region
#Region "Mouse Scrool buton Kilitleme API"
    Private Declare Auto Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hWnd As System.IntPtr, ByVal msg As Integer, ByVal wp As System.IntPtr, ByVal lp As System.IntPtr) As System.IntPtr

    Const WM_MOUSEWHEEL As Integer = &H20A&
    Const WM_VSCROLL As Integer = &H115
    Const SB_LINEUP As Integer = 0
    Const SB_LINEDOWN As Integer = 1
    Const SB_PAGEUP As Integer = 2
    Const SB_PAGEDOWN As Integer = 3
    Const SB_ENDSCROLL As Integer = 8
#End Region
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All four tables are filled before the loop below, because the loop reads the bound
        ' TABLO_SINIFDataGridView rows rather than the DataSet.
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMI)
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)
        DataGridView2.Rows.Clear()
        For i = 0 To TABLO_SINIFDataGridView.Rows.Count - 1
            ' Cell 1 is SINIF_ADI and cell 0 is INDEX, following the designer's column order;
            ' reordering those columns would change what is read here.
            Dim kelime As String = Trim(TABLO_SINIFDataGridView.Rows(i).Cells(1).Value)
            Dim karakterler As Char() = kelime.ToCharArray
            Dim sayiDeger As String = ""
            ' Keeps only the digits of the class name, so "10-A" yields "10" and "9/B" yields "9";
            ' a name without digits yields an empty string.
            For Each harf As Char In karakterler
                If Char.IsDigit(harf) Then
                    sayiDeger &= harf
                End If
            Next
            DataGridView2.Rows.Add(TABLO_SINIFDataGridView.Rows(i).Cells(0).Value, TABLO_SINIFDataGridView.Rows(i).Cells(1).Value, sayiDeger)
        Next
        ' Sorts on the digit column, which DataGridView2_SortCompare compares as numbers, so class
        ' 9 comes before class 10 instead of after it as text.
        DataGridView2.Sort(DataGridView2.Columns(2), ComponentModel.ListSortDirection.Ascending)
        SayfaNo = 1
        PrintPreviewControl1.Zoom = 1.0
        ' Re-parenting the labels onto the picture boxes at 0,0 lets their transparent background
        ' show the box image instead of the panel behind it.
        Label9.Parent = PictureBox19
        Label9.Left = 0
        Label9.Top = 0
        Label8.Parent = PictureBox23
        Label8.Left = 0
        Label8.Top = 0
        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)
        ' The wait panel stays hidden until the spreadsheet export shows it.
        BeklePanel.Visible = False
    End Sub
#Region "DataGridView siralama ayari"
    Private Sub DataGridView2_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView2.SortCompare
        ' Only pairs whose first value is numeric are compared as decimals. Empty digit strings,
        ' or a failed conversion of the second value, leave Handled false, so the grid uses its
        ' own text comparison for that pair.
        If IsNumeric(e.CellValue1) Then
            Try

                ' İki sayısal değeri çarpışma olmadan karşılaştırır.
                Dim sayi1 As Decimal = CDec(e.CellValue1)
                Dim sayi2 As Decimal = CDec(e.CellValue2)

                If sayi1 = sayi2 Then
                    e.SortResult = 0
                ElseIf sayi1 < sayi2 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
                ' Herhangi bir dönüşüm hatası meydana geldi.
            End Try
        End If
    End Sub

#End Region
#Region "Bazi Diger Fonksiyonlar"

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Resets the print position so the regenerated preview starts again from the first class.
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked

        ' Re-assigning the document makes the preview re-render, which calls PrintPage again from
        ' the reset position.
        PrintPreviewControl1.Document = PrintDocument1
        PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again
    End Sub


    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The track bar runs from 25 to 500, so the zoom ranges from 0.25 to 5.0; a value of 150
        ' gives 1.5 and the label "Zoom : %150".
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label8.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim DialogSonucu As System.Windows.Forms.DialogResult

        DialogSonucu = PageSetupDialog1.ShowDialog()
        ' The counters are reset even when the dialog is cancelled; the preview is regenerated
        ' only on OK.
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        If DialogSonucu = Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = PrintDocument1
            PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again
        End If
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim DialogSonucu As System.Windows.Forms.DialogResult
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        DialogSonucu = PrintDialog1.ShowDialog()
        If DialogSonucu = Windows.Forms.DialogResult.OK Then
            ' Prints through the same PrintPage handler as the preview, so the printed pages match
            ' the preview pages.
            PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
            PrintDocument1.Print()
        End If
    End Sub
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        ' Prints straight to the document's current printer without showing a dialog.
        PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
        PrintDocument1.Print()
    End Sub

    Private Sub Label7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing, by Çıkış or the close box, disposes the window, so the next opening starts afresh.
    ''' Under Mono a dialog disposed before it closes leaves the window that opened it disabled.
    ''' </summary>
    Private Sub Form4_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

#End Region

#Region "Mouse Scrool buton Kilitleme WNPROC"
    Protected Overrides Sub WndProc(ByRef m As Message)

        If m.Msg = WM_MOUSEWHEEL Then
            ' The wheel delta sits in the high word of WParam; the arithmetic shift keeps its
            ' sign, so a negative value means the wheel was turned toward the user.
            Dim delta As Integer = CInt(m.WParam.ToInt64 << 32 >> 48)

            If delta < 0 Then
                'scroll down
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEDOWN, IntPtr.Zero)
            Else
                'scroll up
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEUP, IntPtr.Zero)
            End If

            'send end scroll
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_ENDSCROLL, IntPtr.Zero)

        End If

        ' The wheel message is still passed on after paging the preview, so the form's default
        ' handling also runs.
        MyBase.WndProc(m)

    End Sub
#End Region
#Region "Yazicidan Dokuman verme Fonksiyonlar"
    ''' <summary>
    ''' Counts how often a lesson/teacher pair appears. Each filled timetable slot is one hour, so
    ''' the count is the pair's weekly hours. For example, the same lesson with the same teacher in
    ''' three slots gives one row with 3. The same lesson with two different teachers gives two
    ''' rows.
    ''' </summary>
    Public Function yerlestir(ByVal bakders As String, ByVal bakogretmen As String)
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Rows.Add(bakders, bakogretmen, "1")
        Else
            Dim bulundumu As Boolean = False
            For i = 0 To DataGridView1.Rows.Count - 1
                If bakogretmen = Trim(DataGridView1.Rows(i).Cells(1).Value) And bakders = Trim(DataGridView1.Rows(i).Cells(0).Value) Then
                    ' New rows store "1" as text; the first increment converts it, so later values
                    ' in this cell are integers.
                    Dim x As Integer = DataGridView1.Rows(i).Cells(2).Value
                    x = x + 1
                    DataGridView1.Rows(i).Cells(2).Value = x
                    bulundumu = True
                    Exit For
                End If
            Next
            If Not bulundumu Then
                DataGridView1.Rows.Add(bakders, bakogretmen, "1")
            End If

        End If
        ' The return value is the same for every input, so callers ignore it.
        Return (1)
    End Function
    ''' <summary>
    ''' Maps a teacher code (cell 1, KODU) to the name in cell 0 (ADI), using the first match. An
    ''' unknown code is returned unchanged, so the report shows the code instead of failing.
    ''' </summary>
    Public Function ogretmenadi(ByVal kisa As String) As Object
        Dim uzunadi As String = kisa
        For i1 = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
            If Trim(TABLO_OGRETMENDataGridView.Rows(i1).Cells(1).Value) = kisa Then
                uzunadi = Trim(TABLO_OGRETMENDataGridView.Rows(i1).Cells(0).Value)
                Exit For
            End If
        Next
        Return (uzunadi)
    End Function

    ''' <summary>
    ''' Same lookup for lessons, from DERS_KISA_ADI in cell 1 to DERS_ADI in cell 0; an unknown code
    ''' is returned unchanged.
    ''' </summary>
    Public Function dersadi(ByVal kisa As String) As Object
        Dim uzunadi As String = kisa
        For i1 = 0 To TABLO_DERSDataGridView.Rows.Count - 1
            If Trim(TABLO_DERSDataGridView.Rows(i1).Cells(1).Value) = kisa Then
                uzunadi = Trim(TABLO_DERSDataGridView.Rows(i1).Cells(0).Value)
                Exit For
            End If
        Next
        Return (uzunadi)
    End Function
    ''' <summary>
    ''' Draws one class per call. The position comes from SiraTut, not from the event arguments, so
    ''' the page order always follows DataGridView2's sorted order.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A page range chosen in the print dialog is printed by AraliktaYazdir, which calls back here.
        If AraliktaYazdir(sender, e, PrintDocument1, Function() SayfaNo, AddressOf PrintDocument1_PrintPage) Then Return

        Dim dersgir, ogretmengir As Integer

        Dim Kelime As String
        Dim KalinKarakter As Font
        Dim NormalKarakter As Font
        Dim sinif_id As String
        Dim BaslikSol As Single
        Dim X As Single = e.MarginBounds.Left
        Dim i As Integer
        Dim j As Integer
        Dim Firca As SolidBrush
        ' The title starts 20 units above the top margin, and the footer text is drawn 75 units
        ' below the bottom margin.
        Dim Yukari As Single = e.MarginBounds.Top - 20
        Dim Asagi As Single = e.MarginBounds.Bottom + 75
        Dim toplamders As Integer

        ' Standart Font ayarlama sekilleri
        NormalKarakter = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        KalinKarakter = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        Firca = New SolidBrush(Color.Black)

        ' The footer is drawn before the end check, so even the empty page produced when no
        ' classes remain carries it.
        e.Graphics.DrawString("www.evrivex.com", NormalKarakter, Firca, e.MarginBounds.Left, Asagi)
        ' Column offsets from the left margin: hours are drawn at X+320 and teacher names at
        ' X+420.
        dersgir = 320
        ogretmengir = 100
        ' Stops with an empty page when there are no classes or when the counters were not reset
        ' before this run.
        If SiraTut >= DataGridView2.Rows.Count Then
            e.HasMorePages = False
            Return
        End If
        '''''''''''''''''''''''''
        '   UST BILGILERI ÇEK   *
        '''''''''''''''''''''''''    
        sinif_id = Trim(DataGridView2.Rows(SiraTut).Cells(0).Value)

        BaslikSol = e.PageBounds.Width / 2 - e.Graphics.MeasureString("SINIFLARIN ALDIĞI DERSLER", KalinKarakter).Width / 2
        e.Graphics.DrawString("SINIFLARIN ALDIĞI DERSLER", KalinKarakter, Firca, BaslikSol, Yukari)
        Yukari += 45
        e.Graphics.DrawString("SINIF ADI : " & Trim(DataGridView2.Rows(SiraTut).Cells(1).Value), KalinKarakter, Firca, X, Yukari)
        Yukari += 20

        e.Graphics.DrawString("Dersler", NormalKarakter, Firca, X, Yukari)

        e.Graphics.DrawString("Saat", NormalKarakter, Firca, X + dersgir, Yukari)
        e.Graphics.DrawString("Öğretmen", NormalKarakter, Firca, X + dersgir + ogretmengir, Yukari)
        Yukari += 20
        toplamders = 0

        ' DataGridView1 is scratch space cleared for every class, so the tallies never mix between
        ' pages.
        DataGridView1.Rows.Clear()
        For i = 0 To SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
            ' Each matching program row holds one day's slots. Cells 2, 4 … 32 are DERS_1 to
            ' DERS_16, and the following odd cell is the teacher for that slot.
            If Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(0).Value) = sinif_id Then
                j = 2
                Do
                    Kelime = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(j).Value)
                    ' Empty slots are skipped, so only lessons that are actually scheduled count
                    ' toward the hours.
                    If Len(Kelime) > 0 Then
                        yerlestir(Kelime, Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(j + 1).Value))
                    End If
                    j += 2
                Loop While j <= 32
            End If
        Next
        If DataGridView1.Rows.Count > 0 Then
            ' Sorting is by lesson code, not by the expanded name, so the printed order can differ
            ' from alphabetical order of the names.
            DataGridView1.Sort(DataGridView1.Columns(0), ComponentModel.ListSortDirection.Ascending)
            For j = 0 To DataGridView1.Rows.Count - 1
                Yukari += 20
                e.Graphics.DrawString(dersadi(Trim(DataGridView1.Rows(j).Cells(0).Value)), NormalKarakter, Firca, X, Yukari)
                e.Graphics.DrawString(DataGridView1.Rows(j).Cells(2).Value, NormalKarakter, Firca, X + dersgir, Yukari)
                e.Graphics.DrawString(ogretmenadi(Trim(DataGridView1.Rows(j).Cells(1).Value)), NormalKarakter, Firca, X + dersgir + ogretmengir, Yukari)
                ' The total is the sum of the pair counts, which equals the number of filled slots
                ' for the class in the week.
                toplamders += DataGridView1.Rows(j).Cells(2).Value
            Next
        End If

        Yukari += 25
        e.Graphics.DrawString("Toplam Ders Saati : " & toplamders, KalinKarakter, Firca, X, Yukari)
        SiraTut += 1
        Yukari += 20

        ' More pages are requested while classes remain; each page also increments SayfaNo.
        If SiraTut <= DataGridView2.Rows.Count - 1 Then
            e.HasMorePages = True
            Yukari = e.MarginBounds.Top
            SayfaNo += 1
            Return
        Else
            ' On the last page the preview is given one row per page, so all pages stack
            ' vertically; twelve classes give twelve rows, which the wheel handler then pages
            ' through.
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If
        Return

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Nothing is exported when there are no classes, so the spreadsheet application is never
        ' started.
        If DataGridView2.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim toplamders, satir, i, j, k As Integer
        Dim Kelime, sinif_id As String
        Dim excelsayfa1, NewExcelapp, NewExcelBook As Object
        satir = 1
        BeklePanel.Visible = True
        ' Refresh paints the wait panel before the blocking COM calls start, since no messages are
        ' processed until the export ends.
        BeklePanel.Refresh()
        ' Late binding through CreateObject means Excel must be installed; otherwise this line
        ' throws.
        NewExcelapp = CreateObject("Excel.Application")
        NewExcelBook = NewExcelapp.Workbooks.Add
        excelsayfa1 = NewExcelBook.Worksheets(1)
        NewExcelapp.Columns("A").columnwidth = 32
        NewExcelapp.Columns("B").columnwidth = 5
        NewExcelapp.Columns("C").columnwidth = 16
        For i = 0 To DataGridView2.Rows.Count - 1
            sinif_id = Trim(DataGridView2.Rows(i).Cells(0).Value)
            toplamders = 0
            DataGridView1.Rows.Clear()
            ' Each class block starts with a title merged across columns A to C on the current
            ' row.
            NewExcelapp.Range(NewExcelapp.Cells(satir, 1), NewExcelapp.Cells(satir, 3)).Select()
            NewExcelapp.Selection.Merge()
            NewExcelapp.Selection.horizontalAlignment = 3
            NewExcelapp.Cells(satir, 1).Value = "SINIFLARIN ALDIĞI DERSLER"
            satir = satir + 2
            NewExcelapp.Cells(satir, 1).Value = "SINIF ADI : " & Trim(DataGridView2.Rows(i).Cells(1).Value)
            satir = satir + 2
            NewExcelapp.Cells(satir, 1).Value = "DERSLER"
            NewExcelapp.Cells(satir, 2).Value = "SAAT"
            NewExcelapp.Cells(satir, 3).Value = "ÖĞRETMEN"
            ' With the block starting at row 1, the title is on row 1, the class name on row 3 and
            ' the headers on row 5. Lessons begin at row 7, because each lesson increments the row
            ' before writing.
            satir = satir + 1

            For j = 0 To SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                If Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(j).Cells(0).Value) = sinif_id Then
                    k = 2
                    Do
                        Kelime = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(j).Cells(k).Value)
                        If Len(Kelime) > 0 Then
                            yerlestir(Kelime, Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(j).Cells(k + 1).Value))
                        End If
                        k += 2
                    Loop While k <= 32
                End If
            Next
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Sort(DataGridView1.Columns(0), ComponentModel.ListSortDirection.Ascending)
                For k = 0 To DataGridView1.Rows.Count - 1
                    satir = satir + 1
                    NewExcelapp.Cells(satir, 1).Value = dersadi(Trim(DataGridView1.Rows(k).Cells(0).Value))
                    NewExcelapp.Cells(satir, 2).Value = DataGridView1.Rows(k).Cells(2).Value
                    NewExcelapp.Cells(satir, 3).Value = ogretmenadi(Trim(DataGridView1.Rows(k).Cells(1).Value))
                    ' Uses the same tally and lookups as the printed page, so each block in the
                    ' export matches the corresponding preview page.
                    toplamders += DataGridView1.Rows(k).Cells(2).Value
                Next
            End If


            ' Continuing the example, two lessons on rows 7 and 8 put the total on row 9.
            satir = satir + 1
            If toplamders > 0 Then
                NewExcelapp.Cells(satir, 1).Value = "Toplam Ders Saati : " & toplamders
            Else
                ' A class with no scheduled lessons still gets a total line, left without a
                ' number.
                NewExcelapp.Cells(satir, 1).Value = "Toplam Ders Saati : "
            End If
            satir = satir + 1
            ' The break is set on the row after the total (row 10 in the example), which is also
            ' where the next class's title is written.
            excelsayfa1.Rows(satir).PageBreak = -4135
        Next


        BeklePanel.Visible = False
        ' The workbook is only shown, never saved, so the user decides whether to keep it.
        NewExcelapp.Visible = True
        NewExcelapp.Range("A1:A1").Select()
        GC.Collect()
    End Sub


#End Region
End Class
