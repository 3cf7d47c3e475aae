Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

''' <summary>
''' Prints one page per row of Form5.DataGridView1 through the PrintPage handler of PrintDocument1,
''' and shows the result in PrintPreviewControl1. SiraTut is the shared cursor into that grid:
''' PrintPage reads it and advances it, and every handler that starts a new print or preview pass
''' resets it with SayfaNo and Toplam first. The hidden Cesitler grid is scratch space.
''' Detay_Icin_Tabloya_Dagit fills it with per-weekday counts for each lesson and class pair, and
''' PrintPage reads it back to draw the summary table. All schedule data, hour times and header
''' fields are read from Form5, so Form5 must already hold its data. WndProc turns mouse-wheel input
''' into page scrolling of the preview.
''' </summary>
Public Class Form8
    ''' <summary>
    ''' Zero-based index of the row in Form5.DataGridView1 being printed. It must be 0 when a pass
    ''' starts, or output begins mid-list or reads past the last row.
    ''' </summary>
    Public SiraTut As Integer
    ''' <summary>
    ''' Counts the pages rendered in the current pass. On the last page PrintPage copies it into
    ''' PrintPreviewControl1.Rows.
    ''' </summary>
    Public SayfaNo As Integer
    ''' <summary>
    ''' Handlers reset this field, but PrintPage declares its own local Toplam for the grand total,
    ''' so the field is not what gets printed.
    ''' </summary>
    Public Toplam As Integer
    ''' <summary>
    ''' These values are copied from Form5 once, at Load, so later edits in Form5 are not seen until
    ''' the form loads again.
    ''' </summary>
    Public ilce, kurumadi, mudur As String
    ''' <summary>
    ''' Win32 SendMessage, used by WndProc to send scroll commands straight to the preview control's
    ''' window handle.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    ''' <summary>
    ''' Standard Win32 message and scroll-bar codes; WndProc uses the wheel message, WM_VSCROLL,
    ''' page up/down and end-scroll.
    ''' </summary>
    Const WM_MOUSEWHEEL As Integer = &H20A
    Const WM_VSCROLL As Integer = &H115
    Const SB_LINEUP As Integer = 0
    Const SB_LINEDOWN As Integer = 1
    Const SB_PAGEUP As Integer = 2
    Const SB_PAGEDOWN As Integer = 3
    Const SB_ENDSCROLL As Integer = 8

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' kurumadi is drawn centred in upper case and mudur in the signature block of every page.
        ilce = Form5.TextBox2.Text
        kurumadi = Form5.TextBox3.Text
        mudur = Form5.TextBox4.Text
        SayfaNo = 1
        ' Zoom 1 matches the TrackBar default of 100, so the slider and the "%100" label agree at
        ' start.
        PrintPreviewControl1.Zoom = 1

        ' Reparenting the transparent labels onto the picture boxes lets the bar image show behind
        ' the text; Left and Top become offsets inside the picture box.
        Label9.Parent = PictureBox19
        Label9.Left = 0
        Label9.Top = 0
        Label8.Parent = PictureBox23
        Label8.Left = 0
        Label8.Top = 0

        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)
        BeklePanel.Visible = False

    End Sub

    ''' <summary>
    ''' The counters are reset before the document is reassigned, so any new rendering pass starts
    ''' with the first teacher and page 1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = Me.PrintDocument1
        PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' VB's / returns a Double, so slider values in 25..500 become zooms of 0.25..5.0; for
        ' example 125 gives 1.25, not 1.
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label8.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    ''' <summary>
    ''' The label buttons highlight on MouseEnter and go back to the designer's 242 grey on
    ''' MouseLeave; keep both colours in step with the designer.
    ''' </summary>
    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        ' The counters are reset whatever the dialog returns; the document is reassigned only on
        ' OK, so the preview is rebuilt with the new page settings.
        Dim Sonuc As DialogResult = PageSetupDialog1.ShowDialog()
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        If Sonuc = System.Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = Me.PrintDocument1
            PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again
        End If
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        ' The reset must come before Print, because an earlier preview pass leaves SiraTut past
        ' the last row. The dialog is bound to PrintDocument1, so the chosen printer applies to
        ' this Print call.
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        Dim Sonuc As DialogResult

        Sonuc = PrintDialog1.ShowDialog

        If Sonuc = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        ' Prints at once with the current settings; the reset makes printing start again from the
        ' first teacher.
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
        PrintDocument1.Print()

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing, by Çıkış or the close box, disposes the window, so the next opening starts afresh.
    ''' Under Mono a dialog disposed before it closes leaves the window that opened it disabled.
    ''' </summary>
    Private Sub Form8_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    ''' <summary>
    ''' A wheel notch scrolls the preview a whole page rather than a line. The message is still
    ''' passed to the base WndProc afterwards.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then
            ' The high word of WParam is the signed wheel delta, and >> on the Int64 keeps the
            ' sign. For example, a high word of -120 (wheel turned toward the user) gives iDelta
            ' -120 and a page down.
            Dim iDelta As Integer = CInt(m.WParam.ToInt64 << 32 >> 48)
            If iDelta < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEDOWN, IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEUP, IntPtr.Zero)
            End If
            ' End-scroll closes the scroll sequence that the page command began.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_ENDSCROLL, IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Tallies one lesson in Cesitler: it finds the row whose column 0 equals Sinif_Ders and adds 1
    ''' to column Gunu. Gunu 1..7 indexes the Monday..Sunday columns, because column 0 holds the
    ''' key. A new key gets a row of seven zeros before the increment. For example, "MAT|9A" counted
    ''' twice on day 3 gives the row [MAT|9A,0,0,2,0,0,0,0]. It always returns 1, and the caller
    ''' ignores the result.
    ''' </summary>
    Function Detay_Icin_Tabloya_Dagit(ByVal Sinif_Ders As String, ByVal Gunu As Integer)

        Dim i, Gosterimsay As Integer
        Dim Var As Boolean


        ' AllowUserToAddRows is False, so Rows.Count - 1 is the row just added and not an empty
        ' new-row placeholder.
        If Cesitler.Rows.Count = 0 Then
            Cesitler.Rows.Add(Sinif_Ders, 0, 0, 0, 0, 0, 0, 0)
            Gosterimsay = Cesitler.Rows(Cesitler.Rows.Count - 1).Cells(Gunu).Value
            Gosterimsay = Gosterimsay + 1
            Cesitler.Rows(Cesitler.Rows.Count - 1).Cells(Gunu).Value = Gosterimsay
        Else

            Var = False

            ' The loop does not stop at a match. Keys stay unique because a row is added only when
            ' none matched. The stored key is trimmed but Sinif_Ders is not, so the caller passes
            ' trimmed parts.
            For i = 0 To Me.Cesitler.Rows.Count - 1
                If Sinif_Ders = Trim(Me.Cesitler.Rows(i).Cells(0).Value) Then
                    Var = True
                    ' The cell value is converted implicitly to Integer; new rows are seeded with
                    ' Integer zeros.
                    Gosterimsay = Cesitler.Rows(i).Cells(Gunu).Value
                    Gosterimsay = Gosterimsay + 1
                    Cesitler.Rows(i).Cells(Gunu).Value = Gosterimsay
                End If
            Next

            If Var = False Then
                Cesitler.Rows.Add(Sinif_Ders, 0, 0, 0, 0, 0, 0, 0)
                Gosterimsay = Cesitler.Rows(Cesitler.Rows.Count - 1).Cells(Gunu).Value
                Gosterimsay = Gosterimsay + 1
                Cesitler.Rows(Cesitler.Rows.Count - 1).Cells(Gunu).Value = Gosterimsay
            End If
        End If
        Detay_Icin_Tabloya_Dagit = 1

    End Function

    ''' <summary>
    ''' Returns the full lesson name for a short code. It takes column 0 of the first row in
    ''' Form5.TABLO_DERSDataGridView whose trimmed column 1 equals kisa. When nothing matches, the
    ''' code itself comes back. Either way the result is proper-cased, so "MATEMATIK" becomes
    ''' "Matematik".
    ''' </summary>
    Function dersadi(ByVal kisa As String)
        Dim i As Integer
        Dim Adi As String = kisa

        For i = 0 To Form5.TABLO_DERSDataGridView.Rows.Count - 1
            If Trim(Form5.TABLO_DERSDataGridView.Rows(i).Cells(1).Value) = kisa Then

                Adi = Trim(Form5.TABLO_DERSDataGridView.Rows(i).Cells(0).Value)
                Exit For

            End If

        Next

        dersadi = StrConv(Adi, VbStrConv.ProperCase)

    End Function

    ''' <summary>
    ''' Runs once per page and draws the teacher at row SiraTut. The page holds a header, a grid of
    ''' hour times, one row per weekday, the lessons placed into that grid, a signature block, and a
    ''' summary of counts per lesson and class. It then advances SiraTut and decides whether another
    ''' page follows. Form5.DataGridView1 must have at least one row.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A page range chosen in the print dialog is printed by AraliktaYazdir, which calls back here.
        If AraliktaYazdir(sender, e, PrintDocument1, Function() SayfaNo, AddressOf PrintDocument1_PrintPage) Then Return

        Dim ogr, DersYazi, SinifYazi As String

        Dim Genislik, hucre_eni As Integer

        Dim px As Integer
        Dim YarimSayfa As Single
        Dim tablo_alti As Integer

        Dim BaslikSol As Single

        Dim str() As String

        Dim yp As Integer

        Dim PT, SL, CRS, PRS, CM, CTS, PZ, SaatiToplami, HS As Integer
        Dim PTYazi, SLYazi, CRSYazi, PRSYazi, CMYazi, CTSYazi, PZYazi As String

        Dim i As Integer

        Dim SatirBasiY As Integer

        Dim Myfont, Myfont1, Myfont2, Myfont3 As Font
        Dim Brush As SolidBrush

        Dim PL As Single
        Dim PR As Single
        Dim UstMargin As Single
        Dim AltBilgiY As Single


        PL = e.MarginBounds.Left - 67
        PR = e.MarginBounds.Right
        UstMargin = e.MarginBounds.Top - 60
        AltBilgiY = e.MarginBounds.Bottom + 75


        YarimSayfa = Math.Round(e.PageBounds.Width / 2, 0)

        Myfont = New System.Drawing.Font("Arial", 10, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Myfont1 = New System.Drawing.Font("Arial", 10, FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Myfont2 = New System.Drawing.Font("Arial", 7, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Myfont3 = New System.Drawing.Font("Arial", 8, FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        Brush = New SolidBrush(Color.Black)

        ' A fixed footer line in the small font, starting 40 units left of the page centre.
        e.Graphics.DrawString("www.evrivex.com", Myfont3, Brush, YarimSayfa - 40, AltBilgiY)

        ' Genislik is the width of the day-label column and hucre_eni the width of each hour
        ' column; every day row is 28 high. With max_saat 10 the grid is 68 + 440 = 508 wide.
        Genislik = 68 'gun kutuları için
        hucre_eni = 44 'saat kısmı için

        SaatiToplami = 0


        ' ogr, the key in column 0 of the current row, selects this teacher's rows in the schedule
        ' grid; column 1 is printed as the addressee.
        ogr = Form5.DataGridView1.Rows(SiraTut).Cells(0).Value



        ' The tally grid and the per-day counters are cleared for each page, so every summary
        ' covers only one teacher.
        Cesitler.Rows.Clear()

        PT = 0
        SL = 0
        CRS = 0
        PRS = 0
        CM = 0
        CTS = 0
        PZ = 0

        'BAŞLIKLAR TASARLANIR.
        UstMargin = UstMargin + 15

        ' Centres the institution name: half the page width minus half the measured text width.
        BaslikSol = (e.PageBounds.Width / 2) - (e.Graphics.MeasureString(UCase(kurumadi), Myfont).Width / 2)

        e.Graphics.DrawString(UCase(kurumadi), Myfont, Brush, BaslikSol, UstMargin)

        UstMargin = UstMargin + 15
        e.Graphics.DrawString("Sayı: " + Form5.TextBox1.Text, Myfont, Brush, PL, UstMargin)

        UstMargin = UstMargin + 18
        e.Graphics.DrawString("Konu: Haftalık Ders Programı", Myfont, Brush, PL, UstMargin)

        UstMargin = UstMargin + 18

        e.Graphics.DrawString("Sayın: " & UCase(Form5.DataGridView1.Rows(SiraTut).Cells(1).Value), Myfont1, Brush, PL, UstMargin)

        UstMargin = UstMargin + 30
        ' The picker text is parsed to a Date and turned back into text in the current culture's
        ' short date format.
        e.Graphics.DrawString(CType(Form5.DateTimePicker1.Text, Date) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir.", MyFont, Brush, PL, UstMargin)
        e.Graphics.DrawString(Form1.programadi, Myfont3, Brush, PR - 30, UstMargin)

        ' The logo is read from logo.jpg in the current working directory. It is drawn 100 by 100
        ' and ends at the top of the sentence line, so it sits above it. Image.FromFile throws if
        ' the file is missing.
        If Form1.logovar = True Then

            Using logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory() _
           & "\logo.jpg")
                e.Graphics.DrawImage(logo, PR - 35, UstMargin - 100, 100, 100)
            End Using

        End If

        UstMargin = UstMargin + 20


        ' The column header has three bands: hour numbers (15 high), weekday times (30) and
        ' weekend times (30). Together they are 75, which is why UstMargin later moves down by 75.
        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin, Genislik, 15)
        e.Graphics.DrawString("Ders", MyFont, Brush, PL + 20, UstMargin - 1)

        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin + 15, Genislik, 30)
        e.Graphics.DrawString("H.İçi", MyFont, Brush, PL + 20, UstMargin + 23)

        e.Graphics.DrawString("H.Sonu", MyFont, Brush, PL + 12, UstMargin + 50)
        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin + 45, Genislik, 30)

        For i = 1 To Form5.max_saat

            ' x of hour column i is PL + 68 + (i - 1) * 44; for example, i = 3 with PL = 33 gives
            ' 189. Form5.hi and Form5.hs each need at least max_saat rows, holding start and end
            ' times in cells 0 and 1.
            px = PL + Genislik + ((i - 1) * hucre_eni)

            e.Graphics.DrawRectangle(Pens.Black, px, UstMargin, hucre_eni, 15)
            e.Graphics.DrawString(i, MyFont, Brush, px + 12, UstMargin - 1)

            e.Graphics.DrawRectangle(Pens.Black, px, UstMargin + 15, hucre_eni, 30)
            e.Graphics.DrawString(Form5.hi.Rows(i - 1).Cells(0).Value, Myfont2, Brush, px + 6, UstMargin + 20)
            e.Graphics.DrawString(Form5.hi.Rows(i - 1).Cells(1).Value, Myfont2, Brush, px + 6, UstMargin + 34)
            e.Graphics.DrawRectangle(Pens.Black, px, UstMargin + 45, hucre_eni, 30)
            e.Graphics.DrawString(Form5.hs.Rows(i - 1).Cells(0).Value, Myfont2, Brush, px + 6, UstMargin + 50)
            e.Graphics.DrawString(Form5.hs.Rows(i - 1).Cells(1).Value, Myfont2, Brush, px + 6, UstMargin + 64)

        Next

        UstMargin = UstMargin + 75

        ' The top of the Monday row is kept so lesson rows can be placed from it later.
        SatirBasiY = UstMargin

        ' The first hour cell is drawn outside the loop, and the loop from 2 adds the rest. So
        ' even a max_saat below 1 still gives each day one hour cell.
        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin, Genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, PL + Genislik, UstMargin, hucre_eni, 28)

        For i = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, PL + Genislik + (hucre_eni * (i - 1)), UstMargin, hucre_eni, 28)
        Next

        ' Days are drawn Monday to Sunday. This order matches the day numbers 1..7 in the schedule
        ' grid, which place each lesson at SatirBasiY + (day - 1) * 28.
        e.Graphics.DrawString("Pazartesi", MyFont2, Brush, PL + 7, UstMargin + 8)

        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin, Genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, PL + Genislik, UstMargin, hucre_eni, 28)

        For i = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, PL + Genislik + (hucre_eni * (i - 1)), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Salı", MyFont2, Brush, PL + 7, UstMargin + 8)

        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin, Genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, PL + Genislik, UstMargin, hucre_eni, 28)

        For i = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, PL + Genislik + (hucre_eni * (i - 1)), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Çarşamba", MyFont2, Brush, PL + 7, UstMargin + 8)

        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin, Genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, PL + Genislik, UstMargin, hucre_eni, 28)

        For i = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, PL + Genislik + (hucre_eni * (i - 1)), UstMargin, hucre_eni, 28)
        Next
        e.Graphics.DrawString("Perşembe", MyFont2, Brush, PL + 7, UstMargin + 8)

        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin, Genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, PL + Genislik, UstMargin, hucre_eni, 28)

        For i = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, PL + Genislik + (hucre_eni * (i - 1)), UstMargin, hucre_eni, 28)
        Next
        e.Graphics.DrawString("Cuma", MyFont2, Brush, PL + 7, UstMargin + 8)

        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin, Genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, PL + Genislik, UstMargin, hucre_eni, 28)

        For i = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, PL + Genislik + (hucre_eni * (i - 1)), UstMargin, hucre_eni, 28)
        Next
        e.Graphics.DrawString("Cumartesi", MyFont2, Brush, PL + 7, UstMargin + 8)

        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, PL, UstMargin, Genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, PL + Genislik, UstMargin, hucre_eni, 28)

        For i = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, PL + Genislik + (hucre_eni * (i - 1)), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Pazar", MyFont2, Brush, PL + 7, UstMargin + 8)
        UstMargin = UstMargin + 28

        ' tablo_alti marks the bottom of the seven day rows (SatirBasiY + 196). UstMargin goes back
        ' to the Monday row so lessons can be placed.
        tablo_alti = UstMargin
        UstMargin = SatirBasiY




        'YUKARIYA GIRILEN VERILER CAGIRILARAK YAZDIRILIR
        For i = 0 To Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1

            ' Only rows whose trimmed column 0 equals ogr belong to this teacher. Cell 1 is the day
            ' number; for example, day 3 gives Monday top + 56, the Wednesday row. Cell 34 adds to
            ' the weekly hour total.
            If Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(0).Value) = ogr Then


                yp = UstMargin + ((Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(1).Value - 1) * 28)
                SaatiToplami = SaatiToplami + Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(34).Value
                Dim gun As Integer = Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(1).Value)


                ' Cells 2..33 hold 16 hour slots as pairs: an even cell holds the lesson code (DersYazi)
                ' and the next cell the class (SinifYazi). Pair j is hour (j - 2) / 2 + 1, at x offset 68
                ' + 44 * (j - 2) / 2; j = 6 is hour 3, at 68 + 88. Empty slots are skipped.
                For j As Integer = 2 To 32 Step 2

                    If Len(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(j).Value)) > 0 Then

                        DersYazi = Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(j).Value)
                        SinifYazi = Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(j + 1).Value)

                        ' The class goes on the upper line of the cell and the lesson code 11
                        ' units below it.
                        e.Graphics.DrawString(StrConv(SinifYazi, VbStrConv.ProperCase), MyFont2, Brush, PL + Genislik + ((hucre_eni * (j - 2)) / 2), yp + 3)
                        e.Graphics.DrawString(StrConv(DersYazi, VbStrConv.ProperCase), MyFont2, Brush, PL + Genislik + ((hucre_eni * (j - 2)) / 2), yp + 14)

                        ' The tally key is "lesson|class", and the summary splits it on "|", so
                        ' neither part may contain that character.
                        Detay_Icin_Tabloya_Dagit(DersYazi & "|" & SinifYazi, gun)


                        ' Every tallied slot also raises its day counter, so these counters equal
                        ' the column sums of Cesitler and fill the TOTAL row.
                        If gun = 1 Then PT = PT + 1
                        If gun = 2 Then SL = SL + 1
                        If gun = 3 Then CRS = CRS + 1
                        If gun = 4 Then PRS = PRS + 1
                        If gun = 5 Then CM = CM + 1
                        If gun = 6 Then CTS = CTS + 1
                        If gun = 7 Then PZ = PZ + 1

                    End If

                Next j

            End If

        Next



        ' The printed weekly total comes from cell 34, not from counting filled slots, so it can
        ' differ from the summary grand total.
        e.Graphics.DrawString("Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " + CStr(SaatiToplami), Myfont2, Brush, PL, tablo_alti + 5)

        tablo_alti = tablo_alti + 35

        e.Graphics.DrawString("Aslını Aldım", MyFont, Brush, PL + 50, tablo_alti)
        e.Graphics.DrawString(mudur, MyFont, Brush, PR - 100, tablo_alti)

        tablo_alti = tablo_alti + 20
        e.Graphics.DrawString("..... / ..... / .....", MyFont, Brush, PL + 40, tablo_alti)
        e.Graphics.DrawString("Okul Müdürü", MyFont, Brush, PR - 100, tablo_alti)

        tablo_alti = tablo_alti + 50
        ' The summary columns are class 90, code 80, name 200, then seven day columns and a total
        ' column of 50 each, 770 in all. Header text positions are tuned by hand inside these
        ' boxes.
        e.Graphics.DrawRectangle(Pens.Black, PL, tablo_alti, 90, 15)
        e.Graphics.DrawString("SINIF", MyFont, Brush, PL + 25, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90, tablo_alti, 80, 15)
        e.Graphics.DrawString("DERS", MyFont, Brush, PL + 105, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80, tablo_alti, 200, 15)
        e.Graphics.DrawString("DERS ADI", MyFont, Brush, PL + 230, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200, tablo_alti, 50, 15)
        e.Graphics.DrawString("PTS", MyFont, Brush, PL + 380, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50, tablo_alti, 50, 15)
        e.Graphics.DrawString("SALI", MyFont, Brush, PL + 426, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50, tablo_alti, 50, 15)
        e.Graphics.DrawString("ÇRŞ", MyFont, Brush, PL + 478, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50, tablo_alti, 50, 15)
        e.Graphics.DrawString("PRŞ", MyFont, Brush, PL + 528, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
        e.Graphics.DrawString("CUM", MyFont, Brush, PL + 578, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
        e.Graphics.DrawString("CTS", MyFont, Brush, PL + 628, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
        e.Graphics.DrawString("PZR", MyFont, Brush, PL + 678, tablo_alti)

        e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
        e.Graphics.DrawString("HS", MyFont, Brush, PL + 732, tablo_alti)


        ' With no lessons tallied, only the summary header row is printed.
        If Cesitler.Rows.Count > 0 Then

            tablo_alti = tablo_alti + 15

            ' This local hides the Toplam field and sums HS over all rows. Since each tally also
            ' raised one day counter, it equals PT + SL + CRS + PRS + CM + CTS + PZ.
            Dim Toplam As Integer
            Toplam = 0


            For i = 0 To Cesitler.Rows.Count - 1


                PTYazi = Cesitler.Rows(i).Cells(1).Value
                SLYazi = Cesitler.Rows(i).Cells(2).Value
                CRSYazi = Cesitler.Rows(i).Cells(3).Value
                PRSYazi = Cesitler.Rows(i).Cells(4).Value
                CMYazi = Cesitler.Rows(i).Cells(5).Value
                CTSYazi = Cesitler.Rows(i).Cells(6).Value
                PZYazi = Cesitler.Rows(i).Cells(7).Value
                ' HS is the row total and is computed before zeros are blanked. For example,
                ' Monday 2 and Wednesday 1 give HS 3 and leave the other day cells empty.
                HS = Val(PTYazi) + Val(SLYazi) + Val(CRSYazi) + Val(PRSYazi) + Val(CMYazi) + Val(CTSYazi) + Val(PZYazi)
                Toplam = Toplam + HS


                If Val(PTYazi) = 0 Then PTYazi = ""
                If Val(SLYazi) = 0 Then SLYazi = ""
                If Val(CRSYazi) = 0 Then CRSYazi = ""
                If Val(PRSYazi) = 0 Then PRSYazi = ""
                If Val(CMYazi) = 0 Then CMYazi = ""
                If Val(CTSYazi) = 0 Then CTSYazi = ""
                If Val(PZYazi) = 0 Then PZYazi = ""

                ' str(0) is the lesson code and str(1) the class. The row shows the class, the
                ' proper-cased code and the full name from dersadi.
                str = Split(Trim(Cesitler.Rows(i).Cells(0).Value), "|")

                e.Graphics.DrawRectangle(Pens.Black, PL, tablo_alti, 90, 15)
                e.Graphics.DrawString(str(1), MyFont, Brush, PL, tablo_alti)
                e.Graphics.DrawRectangle(Pens.Black, PL + 90, tablo_alti, 80, 15)
                e.Graphics.DrawString(StrConv(str(0), VbStrConv.ProperCase), MyFont, Brush, PL + 90, tablo_alti)
                e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80, tablo_alti, 200, 15)
                e.Graphics.DrawString(dersadi(Trim(str(0))), MyFont, Brush, PL + 90 + 80, tablo_alti)
                e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200, tablo_alti, 50, 15)
                e.Graphics.DrawString(PTYazi, MyFont, Brush, PL + 90 + 80 + 200, tablo_alti)
                e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50, tablo_alti, 50, 15)
                e.Graphics.DrawString(SLYazi, MyFont, Brush, PL + 90 + 80 + 200 + 50, tablo_alti)
                e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50, tablo_alti, 50, 15)
                e.Graphics.DrawString(CRSYazi, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50, tablo_alti)
                e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50, tablo_alti, 50, 15)
                e.Graphics.DrawString(PRSYazi, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50, tablo_alti)
                e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
                e.Graphics.DrawString(CMYazi, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50, tablo_alti)
                e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
                e.Graphics.DrawString(CTSYazi, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50, tablo_alti)
                e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
                e.Graphics.DrawString(PZYazi, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti)

                e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
                e.Graphics.DrawString(HS, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti)
                tablo_alti = tablo_alti + 15

            Next

            ' The label box spans 370 (90 + 80 + 200), covering the class, code and name columns.
            e.Graphics.DrawRectangle(Pens.Black, PL, tablo_alti, 370, 15)
            e.Graphics.DrawString("TOPLAM", MyFont, Brush, PL, tablo_alti)

            e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200, tablo_alti, 50, 15)
            e.Graphics.DrawString(PT, MyFont, Brush, PL + 90 + 80 + 200, tablo_alti)

            e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50, tablo_alti, 50, 15)
            e.Graphics.DrawString(SL, MyFont, Brush, PL + 90 + 80 + 200 + 50, tablo_alti)

            e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50, tablo_alti, 50, 15)
            e.Graphics.DrawString(CRS, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50, tablo_alti)

            e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50, tablo_alti, 50, 15)
            e.Graphics.DrawString(PRS, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50, tablo_alti)

            e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
            e.Graphics.DrawString(CM, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50, tablo_alti)

            e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
            e.Graphics.DrawString(CTS, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50, tablo_alti)

            e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
            e.Graphics.DrawString(PZ, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti)

            e.Graphics.DrawRectangle(Pens.Black, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti, 50, 15)
            e.Graphics.DrawString(Toplam, MyFont, Brush, PL + 90 + 80 + 200 + 50 + 50 + 50 + 50 + 50 + 50 + 50, tablo_alti)


        End If

        ' Moves to the next teacher. While rows remain, another page is requested. On the last
        ' page the preview's Rows is set to the page count, so all pages appear in one column;
        ' with 3 teachers SayfaNo reaches 3. Preview and printing share this cursor, which is why
        ' every pass must start from a reset.
        SiraTut = SiraTut + 1


        If SiraTut <= Form5.DataGridView1.Rows.Count - 1 Then
            e.HasMorePages = True
            UstMargin = e.MarginBounds.Top - 60
            SayfaNo = SayfaNo + 1

        Else
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False

        End If

    End Sub

End Class
