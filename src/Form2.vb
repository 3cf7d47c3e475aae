Imports System.Drawing.Printing
''' <summary>
''' Loads the teacher rows into the grid and reads them back from the grid, not from the data table,
''' for both the print routine and the Excel export, so the grid's sort order is the row order of
''' both outputs. Paging state lives in the public fields below and carries over between PrintPage
''' calls, so every action that starts a new print or preview resets it first.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Zero-based index of the next grid row to print; PrintPage resumes from it on each new page,
    ''' so it must be 0 before a run starts.
    ''' </summary>
    Public SiraTut As Integer
    ''' <summary>
    ''' Page number drawn in the page header; only page 1 also gets the list title, so it must be 1
    ''' before a run starts.
    ''' </summary>
    Public SayfaNo As Integer
    ''' <summary>
    ''' Reset to 0 together with SiraTut and SayfaNo before each print or preview run.
    ''' </summary>
    Public Toplam As Integer
    ''' <summary>
    ''' Used by WndProc to send scroll commands straight to the preview control's window.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    ''' <summary>
    ''' Win32 message numbers; the SB_ values are the scroll-bar request codes passed as the wParam
    ''' of WM_VSCROLL.
    ''' </summary>
    Const WM_MOUSEWHEEL As Integer = &H20A
    Const WM_VSCROLL As Integer = &H115
    Const SB_LINEUP As Integer = 0
    Const SB_LINEDOWN As Integer = 1
    Const SB_PAGEUP As Integer = 2
    Const SB_PAGEDOWN As Integer = 3
    Const SB_ENDSCROLL As Integer = 8

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' SiraTut already starts at 0, so this makes the first rendered page start at row 0 with
        ' the title.
        SayfaNo = 1

        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        ' Sorts by column 0, which is bound to ADI, in ascending order; the printed and exported
        ' row numbers follow this order.
        Me.TABLO_OGRETMENDataGridView.Sort(Me.TABLO_OGRETMENDataGridView.Columns.Item(0), System.ComponentModel.ListSortDirection.Ascending)

        ' Matches the track bar's starting value of 100, because the scroll handler maps a value v
        ' to a zoom of v/100.
        PrintPreviewControl1.Zoom = 1

        ' A label with a transparent back colour shows its parent's image through it, so the
        ' caption is drawn over the picture; Left and Top now count from that picture's corner.
        Label9.Parent = PictureBox19
        Label9.Left = 0
        Label9.Top = 0

        Label8.Parent = PictureBox23
        Label8.Left = 0
        Label8.Top = 0

        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)


        ' Stays hidden until the Excel export shows it.
        BeklePanel.Visible = False
    End Sub
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' The reset must come before the Document is assigned again: that assignment makes the
        ' preview render all pages again, and without the reset PrintPage would start after the
        ' last row already drawn.
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
        PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again
    End Sub
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' The track bar ranges from 25 to 500, so the zoom runs from 0.25 to 5.0; for example, 150
        ' gives 1.5.
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label8.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    '----------------------------------------------------------------
    Private Sub Label7_MouseEnter(sender As Object, e As EventArgs) Handles Label7.MouseEnter
        ' Hover highlight for the menu labels; each MouseLeave handler restores the grey
        ' 242,242,242 set in the designer.
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label7_MouseLeave(sender As Object, e As EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label11_MouseEnter(sender As Object, e As EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label11_MouseLeave(sender As Object, e As EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(sender As Object, e As EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label12_MouseLeave(sender As Object, e As EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label13_MouseEnter(sender As Object, e As EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label13_MouseLeave(sender As Object, e As EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    '----------------------------------------------------------------

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        Dim sPrintSetDialogCevap As DialogResult
        ' The designer links this dialog to PrintDocument1, so it edits that document's default
        ' page settings.
        sPrintSetDialogCevap = PageSetupDialog1.ShowDialog
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        ' The paging state is reset whatever the result, but the preview is only rendered again
        ' with the new paper and margins on OK.
        If sPrintSetDialogCevap = DialogResult.OK Then
            PrintPreviewControl1.Document = PrintDocument1
            PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again
        End If
    End Sub
    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        Dim sPrintDialogCevap As DialogResult
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        ' Print calls PrintPage once per page, starting from the paging state reset just above.
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        sPrintDialogCevap = PrintDialog1.ShowDialog

        If sPrintDialogCevap = DialogResult.OK Then
            PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
            PrintDocument1.Print()
        End If
    End Sub
    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        ' Prints at once with the document's current printer and page settings, with no dialog.
        PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
        PrintDocument1.Print()
    End Sub
    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        ' Closes the form and releases its components.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing, by Çıkış or the close box, disposes the window, so the next opening starts afresh.
    ''' Under Mono a dialog disposed before it closes leaves the window that opened it disabled.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_MOUSEWHEEL Then
            ' The wheel delta is in the high word of WParam. The right shift keeps the sign, so a
            ' turn toward the user gives a negative value (for example -120), which scrolls the
            ' preview one page down.
            Dim i As Int32 = CInt(m.WParam.ToInt64 << 32 >> 48)    ' Wheel scrolled
            If i < 0 Then
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEDOWN), IntPtr.Zero)
            Else
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEUP), IntPtr.Zero)
            End If
            ' Ends the scroll sequence. The message then still goes on to the base handler for its
            ' default handling.
            SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_ENDSCROLL), IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Called once for each page. It draws the header band, then as many rows as fit above the
    ''' bottom margin, and sets HasMorePages. SiraTut and SayfaNo carry the position from one call
    ''' to the next.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A page range chosen in the print dialog is printed by AraliktaYazdir, which calls back here.
        If AraliktaYazdir(sender, e, PrintDocument1, Function() SayfaNo, AddressOf PrintDocument1_PrintPage) Then Return

        Dim Font13B As Font
        Dim Font11U As Font
        Dim Font10R As Font
        Dim Font10B As Font

        Dim FirCll, SecCll, ThrCll, ForCll, FifCll, SixCll As Integer
        ' The loop stops drawing rows once ust reaches this bottom-margin line. The footer line
        ' altbilgi lies 75 units below it, inside the bottom margin.
        Dim alt As Single = e.MarginBounds.Bottom
        Dim sol As Single = e.MarginBounds.Left
        Dim ust As Single = e.MarginBounds.Top
        Dim altbilgi As Single = e.MarginBounds.Bottom + 75
        Dim UnvanAdi As String
        Dim NobetGunu As String

        Font13B = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Font11U = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, CType(0, Byte))
        Font10R = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Font10B = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Dim focolor As SolidBrush = New SolidBrush(Color.Black)
        Dim RectangleBaslik As Rectangle = New Rectangle(10, 10, 100, 20)

        ' Only the first page carries the title; it pushes the header band down by 30.
        If SayfaNo = 1 Then
            e.Graphics.DrawString("ÖĞRETMEN LISTESI", Font11U, focolor, sol, ust)
            ust += 30
        End If
        ' Drawn at y=10, above the top margin, on every page.
        e.Graphics.DrawString("Sayfa : " & SayfaNo, Font10R, focolor, e.MarginBounds.Left, 10)
        e.Graphics.DrawString("www.ornekyazilim.example", Font10R, focolor, e.MarginBounds.Left, altbilgi)

        'Çizgiler
        FirCll = 40
        ' The column widths are 40, 220, 190, 80, 75 and 80, with a gap of 2 after each cell. The
        ' cells therefore start at sol, sol+42, sol+264, sol+456, sol+538 and sol+615, and the
        ' last one ends at sol+695.
        SecCll = 220
        ThrCll = 190
        ForCll = 80
        FifCll = 75
        SixCll = 80
        ' Each header cell is filled black and then gets white text, so the fills must come before
        ' the strings.
        e.Graphics.FillRectangle(Brushes.Black, sol, ust - 2, FirCll, 20)
        e.Graphics.FillRectangle(Brushes.Black, sol + FirCll + 2, ust - 2, SecCll, 20)
        e.Graphics.FillRectangle(Brushes.Black, sol + FirCll + SecCll + 4, ust - 2, ThrCll, 20)
        e.Graphics.FillRectangle(Brushes.Black, sol + FirCll + SecCll + ThrCll + 6, ust - 2, ForCll, 20)
        e.Graphics.FillRectangle(Brushes.Black, sol + FirCll + SecCll + ThrCll + ForCll + 8, ust - 2, FifCll, 20)
        e.Graphics.FillRectangle(Brushes.Black, sol + FirCll + SecCll + ThrCll + ForCll + FifCll + 10, ust - 2, SixCll, 20)

        'Yazılar
        e.Graphics.DrawString("No", Font10B, Brushes.White, sol, ust)
        e.Graphics.DrawString("Adı Soyadı", Font10B, Brushes.White, sol + FirCll + 2, ust)
        e.Graphics.DrawString("Branşı", Font10B, Brushes.White, sol + FirCll + SecCll + 4, ust)
        e.Graphics.DrawString("Ünvanı", Font10B, Brushes.White, sol + FirCll + SecCll + ThrCll + 6, ust)
        e.Graphics.DrawString("Kodu", Font10B, Brushes.White, sol + FirCll + SecCll + ThrCll + ForCll + 8, ust)
        e.Graphics.DrawString("Nöbet Günü", Font10B, Brushes.White, sol + FirCll + SecCll + ThrCll + ForCll + FifCll + 10, ust)

        'Setler
        e.Graphics.DrawRectangle(Pens.Black, sol, ust - 2, FirCll, 20)
        e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + 2, ust - 2, SecCll, 20)
        e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + SecCll + 4, ust - 2, ThrCll, 20)
        e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + SecCll + ThrCll + 6, ust - 2, ForCll, 20)
        e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + SecCll + ThrCll + ForCll + 8, ust - 2, FifCll, 20)
        e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + SecCll + ThrCll + ForCll + FifCll + 10, ust - 2, SixCll, 20)
        ' Each box is drawn from ust-2 and is 20 tall, so rows follow every 20 units after this
        ' 22-unit step past the header.
        ust += 22

        Dim UnvanDeger As String
        Dim NobetDeger As String
        ' AllowUserToAddRows is off, so Rows.Count counts only data rows. Worked example with a
        ' top margin of 100 and a bottom margin of 1000: page 1 starts its rows at 152 and fits 43
        ' of them (152 up to 992); later pages start at 122 and fit 44.
        While SiraTut <= TABLO_OGRETMENDataGridView.Rows.Count - 1 And ust < alt
            e.Graphics.DrawRectangle(Pens.Black, sol, ust - 2, FirCll, 20)
            e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + 2, ust - 2, SecCll, 20)
            e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + SecCll + 4, ust - 2, ThrCll, 20)
            e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + SecCll + ThrCll + 6, ust - 2, ForCll, 20)
            e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + SecCll + ThrCll + ForCll + 8, ust - 2, FifCll, 20)
            e.Graphics.DrawRectangle(Pens.Black, sol + FirCll + SecCll + ThrCll + ForCll + FifCll + 10, ust - 2, SixCll, 20)

            ' Cell 3 is the UNVAN_ID column in the designer's column order. Codes 0 to 4 map to
            ' titles, and any other value leaves the column blank.
            UnvanDeger = Trim(CType(TABLO_OGRETMENDataGridView.Rows(SiraTut).Cells(3).Value, String))
            UnvanAdi = ""

            If UnvanDeger = "0" Then
                UnvanAdi = "Sınıf"
            End If
            If UnvanDeger = "1" Then
                UnvanAdi = "Branş"
            End If
            If UnvanDeger = "2" Then
                UnvanAdi = "Müdür Yrd."
            End If
            If UnvanDeger = "3" Then
                UnvanAdi = "Müdür Baş Yrd."
            End If
            If UnvanDeger = "4" Then
                UnvanAdi = "Müdür"
            End If

            ' Cell 4 is NOBET_GUN_ID. Codes 1 to 7 map to day abbreviations from Monday to Sunday,
            ' and any other value leaves the column blank.
            NobetDeger = Trim(CType(TABLO_OGRETMENDataGridView.Rows(SiraTut).Cells(4).Value, String))
            NobetGunu = ""
            If NobetDeger = "1" Then
                NobetGunu = "Ptesi"
            End If
            If NobetDeger = "2" Then
                NobetGunu = "Salı"
            End If
            If NobetDeger = "3" Then
                NobetGunu = "Çarş"
            End If
            If NobetDeger = "4" Then
                NobetGunu = "Perş"
            End If
            If NobetDeger = "5" Then
                NobetGunu = "Cuma"
            End If
            If NobetDeger = "6" Then
                NobetGunu = "Ctesi"
            End If
            If NobetDeger = "7" Then
                NobetGunu = "Pazar"
            End If

            ' A one-based running number that continues across pages, because SiraTut is never
            ' reset between pages.
            e.Graphics.DrawString(SiraTut + 1, Font10R, focolor, sol, ust)
            ' The printout order differs from the grid: cell 0 (name), cell 2 (branch), the title,
            ' cell 1 (code), then the duty day.
            e.Graphics.DrawString(Trim(CType(TABLO_OGRETMENDataGridView.Rows(SiraTut).Cells(0).Value, String)), Font10R, focolor, sol + FirCll + 2, ust)
            e.Graphics.DrawString(Trim(CType(TABLO_OGRETMENDataGridView.Rows(SiraTut).Cells(2).Value, String)), Font10R, focolor, sol + FirCll + SecCll + 4, ust)
            e.Graphics.DrawString(UnvanAdi, Font10R, focolor, sol + FirCll + SecCll + ThrCll + 6, ust)
            e.Graphics.DrawString(Trim(CType(TABLO_OGRETMENDataGridView.Rows(SiraTut).Cells(1).Value, String)), Font10R, focolor, sol + FirCll + SecCll + ThrCll + ForCll + 8, ust)
            e.Graphics.DrawString(NobetGunu, Font10R, focolor, sol + FirCll + SecCll + ThrCll + ForCll + FifCll + 10, ust)

            SiraTut += 1
            ust += 20
        End While

        ' The paging state is not reset after the last page, so anyone starting a new render must
        ' reset SiraTut and SayfaNo first.
        If SiraTut <= TABLO_OGRETMENDataGridView.Rows.Count - 1 Then
            e.HasMorePages = True
            ust = e.MarginBounds.Top
            SayfaNo += 1
        Else
            ' Shows all pages stacked one per preview row; for example, a 3-page list gets 3 rows.
            ' This line also runs when printing to a printer.
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If

    End Sub


    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' With no rows, Excel is never started.
        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then Exit Sub
        Dim NobetDeger As String
        Dim UnvanDeger As String
        Dim UnvanAdi As String
        Dim NobetGunu As String
        Dim Excel As Object
        Dim Kitap As Object
        Dim Kayit As Integer
        Dim Sayfa As Object
        ' Row 1 holds the merged title, row 3 the header, and data starts at row 4. The No value
        ' is MaxSatir-3, so row 4 gets 1.
        Dim MaxSatir As Integer = 3
        BeklePanel.Visible = True
        ' Forces the wait image to paint before the blocking Excel automation calls begin.
        BeklePanel.Refresh()

        ' Late-bound COM automation; this needs Excel installed, and CreateObject raises an error
        ' if it cannot start it.
        Excel = CreateObject("Excel.Application")
        Kitap = Excel.Workbooks.Add
        Sayfa = Kitap.Worksheets(1)

        ' Excel column widths are measured in characters of the default font.
        Excel.Columns("A").columnwidth = 6
        Excel.Columns("B").columnwidth = 28
        Excel.Columns("C").columnwidth = 15
        Excel.Columns("D").columnwidth = 10
        Excel.Columns("E").columnwidth = 10
        Excel.Columns("F").columnwidth = 10

        ' Merges A1:F1 so the title spans all six columns.
        Excel.Range(Excel.Cells(1, 1), Excel.Cells(1, 6)).Select()

        Excel.Selection.Merge()

        Excel.Selection.horizontalAlignment = 3
        Excel.Cells(1, 1).Value = "ÖĞRETMEN LISTESI"
        Excel.Cells(MaxSatir, 1).Value = "No"
        Excel.Cells(MaxSatir, 2).Value = "Adı Soyadı"
        Excel.Cells(MaxSatir, 3).Value = "Branşı"
        Excel.Cells(MaxSatir, 4).Value = "Ünvanı"
        Excel.Cells(MaxSatir, 5).Value = "Kodu"
        Excel.Cells(MaxSatir, 6).Value = "Nöbet"

        ' Walks every grid row in display order, so the sheet matches the sorted print order.
        For Kayit = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
            MaxSatir += 1

            UnvanDeger = Trim(CType(TABLO_OGRETMENDataGridView.Rows(Kayit).Cells(3).Value, String))
            UnvanAdi = ""

            If UnvanDeger = "0" Then
                UnvanAdi = "Sınıf"
            End If
            If UnvanDeger = "1" Then
                UnvanAdi = "Branş"
            End If
            If UnvanDeger = "2" Then
                UnvanAdi = "Müdür Yrd."
            End If
            If UnvanDeger = "3" Then
                UnvanAdi = "Müdür Baş Yrd."
            End If
            If UnvanDeger = "4" Then
                UnvanAdi = "Müdür"
            End If

            NobetDeger = Trim(CType(TABLO_OGRETMENDataGridView.Rows(Kayit).Cells(4).Value, String))
            NobetGunu = ""

            If NobetDeger = "1" Then
                NobetGunu = "Ptesi"
            End If
            If NobetDeger = "2" Then
                NobetGunu = "Salı"
            End If
            If NobetDeger = "3" Then
                NobetGunu = "Çarş"
            End If
            If NobetDeger = "4" Then
                NobetGunu = "Perş"
            End If
            If NobetDeger = "5" Then
                NobetGunu = "Cuma"
            End If
            If NobetDeger = "6" Then
                NobetGunu = "Ctesi"
            End If
            If NobetDeger = "7" Then
                NobetGunu = "Pazar"
            End If

            Excel.Cells(MaxSatir, 1).Value = MaxSatir - 3
            Excel.Cells(MaxSatir, 2).Value = Trim(CType(TABLO_OGRETMENDataGridView.Rows(Kayit).Cells(0).Value, String))
            Excel.Cells(MaxSatir, 3).Value = Trim(CType(TABLO_OGRETMENDataGridView.Rows(Kayit).Cells(2).Value, String))
            Excel.Cells(MaxSatir, 4).Value = UnvanAdi
            Excel.Cells(MaxSatir, 5).Value = Trim(CType(TABLO_OGRETMENDataGridView.Rows(Kayit).Cells(1).Value, String))
            Excel.Cells(MaxSatir, 6).Value = NobetGunu

        Next

        ' Trim turns the row number into text; for example, 10 teachers give MaxSatir 13 and the
        ' range A3:F13, which covers the header and all data rows.
        Excel.Range("A3:F" & Trim(MaxSatir)).Select()
        Excel.selection.horizontalAlignment = 2

        Excel.Range("A3:F" & Trim(MaxSatir)).Select()
        Excel.Selection.Borders.Color = 0L
        '------------------
        Excel.Range("A3:F3").Select()
        Excel.Selection.interior.Color = ColorTranslator.ToOle(Color.Black)
        Excel.Selection.Font.Color = ColorTranslator.ToOle(Color.White)
        '-------------

        BeklePanel.Visible = False
        ' Excel becomes visible only after the sheet is filled and formatted. The unsaved workbook
        ' is left open for the user.
        Excel.Visible = True
        Excel.Range("A1:A1").Select()
        GC.Collect()
    End Sub

End Class
