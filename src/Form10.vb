Imports System.Drawing
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D

''' <summary>
''' Draws one printed page per class row in Form9.DataGridView1 and shows the pages in the embedded
''' preview, where they can also be zoomed, reconfigured and sent to the printer. PrintPage is
''' driven by SiraTut, which indexes the class to draw next and only ever grows inside the handler,
''' so every action that renders or prints again must first reset SiraTut to 0 and SayfaNo to 1.
''' Each page reads period times from Form9.hi and Form9.hs, slots from
''' Form9.SINIF_HAFTALIK_DERS_PROGRAMIDataGridView, and lesson names from
''' Form9.TABLO_DERSDataGridView. Teacher names come from the teacher grid that Load fills. The
''' hidden Cesitler grid holds per-page tallies of lesson and teacher pairs, which the summary table
''' is built from.
''' </summary>
Public Class Form10

    ''' <summary>
    ''' SiraTut is the zero-based row in Form9.DataGridView1 that the next PrintPage call draws.
    ''' SayfaNo counts the pages produced so far and becomes the preview's row count after the last
    ''' page.
    ''' </summary>
    Public SiraTut, SayfaNo, Toplam, ek As Integer
    Public ciz As Boolean

    ''' <summary>
    ''' Filled from Form5's text boxes on load. The page header itself reads Form9's text boxes.
    ''' </summary>
    Public ilce, kurumadi, mudur As String
    ''' <summary>
    ''' Fills and sorts the teacher table before the form is shown, so teacher codes resolve to
    ''' names once the preview renders PrintDocument1.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ek = 500
        ciz = True
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        ' Column 1 is bound to ADI, so rows are sorted by teacher name. The code lookup in
        ' PrintPage takes the first match, so this order decides which name wins when two rows
        ' share a code.
        Me.TABLO_OGRETMENDataGridView.Sort(Me.TABLO_OGRETMENDataGridView.Columns.Item(1), System.ComponentModel.ListSortDirection.Ascending)

        ilce = Form5.TextBox2.Text
        kurumadi = Form5.TextBox3.Text
        mudur = Form5.TextBox4.Text

        SayfaNo = 1
        PrintPreviewControl1.Zoom = 1

        ' Reparenting the labels onto the header images lets their transparent backgrounds show
        ' the image, and Left/Top 0 become relative to the picture box.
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
    ''' Reassigning Document makes the preview regenerate every page. The counters are reset first
    ''' because PrintPage resumes from SiraTut.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
        PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again

    End Sub

    ''' <summary>
    ''' The track bar runs from 25 to 500, giving zoom factors 0.25 to 5.0. For example, a value of
    ''' 150 sets Zoom to 1.5 and the label to "Zoom : %150".
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label8.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    ''' <summary>
    ''' The Label7, Label11, Label12 and Label13 enter/leave handlers act as flat buttons, switching
    ''' to a highlight colour on hover and back to the panel grey on leave.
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

    ''' <summary>
    ''' The counters are reset whatever the dialog returns. Only OK reassigns the document, which
    ''' regenerates the preview with the new page settings.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim sonuc As DialogResult = Me.PageSetupDialog1.ShowDialog
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        If (sonuc = DialogResult.OK) Then
            Me.PrintPreviewControl1.Document = Me.PrintDocument1
            Me.PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again
        End If
    End Sub
    ''' <summary>
    ''' Counters are reset before the dialog because Print raises PrintPage starting from the
    ''' current SiraTut, which a finished preview leaves past the last class.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.ShowHelp = True
        Dim sonuc As DialogResult = Me.PrintDialog1.ShowDialog
        If (sonuc = DialogResult.OK) Then
            Me.PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
            Me.PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Prints straight away with the current printer and page settings, after the same counter
    ''' reset as the other print paths.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        Me.PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
        Me.PrintDocument1.Print()

    End Sub


    ''' <summary>
    ''' Disposing closes the form and releases the designer's component container.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing, by Çıkış or the close box, disposes the window, so the next opening starts afresh.
    ''' Under Mono a dialog disposed before it closes leaves the window that opened it disabled.
    ''' </summary>
    Private Sub Form10_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub


    ''' <summary>
    ''' Win32 message and scroll-bar codes sent to the preview control through SendMessage.
    ''' </summary>
    Private Const WM_MOUSEWHEEL As Integer = &H20A
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_LINEUP As Integer = &H0
    Private Const SB_LINEDOWN As Integer = &H1
    Private Const SB_PAGEUP As Integer = &H2
    Private Const SB_PAGEDOWN As Integer = &H3
    Private Const SB_ENDSCROLL As Integer = &H8
    <DllImport("user32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage(ByVal hWnd As System.IntPtr, ByVal msg As Integer, ByVal wp As System.IntPtr, ByVal lp As System.IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' Turns each mouse-wheel message into a whole-page vertical scroll of the preview. The wheel
    ''' delta sits in the high word of WParam, and the arithmetic right shift keeps its sign, so
    ''' -120 (wheel toward the user) gives a negative value and SB_PAGEDOWN. SB_ENDSCROLL closes the
    ''' scroll action, and the message still goes on to the base handler.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        ' WM_MOUSEWHEEL properties eventini yakalıyoruz
        If m.Msg = WM_MOUSEWHEEL Then

            ' mouse düğmesinin hangi yöne kaydırıldığını bulalım
            Dim hi As Int32 = CInt(m.WParam.ToInt64 << 32 >> 48)

            If hi < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_PAGEDOWN, IntPtr), IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_PAGEUP, IntPtr), IntPtr.Zero)
            End If

            ' Kaydırmayı bitirdiğimi işaretle
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_ENDSCROLL, IntPtr), IntPtr.Zero)
        End If

        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Counts how often a "teachers|lesson" key occurs on the current page, in Cesitler column 0
    ''' (key) and column 1 (count). A new key starts at 1 and an existing key is incremented, so a
    ''' key seen three times leaves one row with 3. Keys stay unique because a row is only added
    ''' when no match was found. The return value is always 1, and the caller ignores it.
    ''' </summary>
    Function Detay_Icin_Tabloya_Dagit(ByVal Sinif_Ders As String)
        Dim i, adet As Integer
        Dim bulundu As Boolean

        If Cesitler.Rows.Count = 0 Then
            Cesitler.Rows.Add(Sinif_Ders, 1)
        Else
            bulundu = False
            For i = 0 To Cesitler.Rows.Count - 1
                If Sinif_Ders = Cesitler.Rows(i).Cells.Item(0).Value Then
                    bulundu = True
                    adet = Cesitler.Rows(i).Cells.Item(1).Value
                    adet = adet + 1
                    Cesitler.Rows(i).Cells.Item(1).Value = adet
                End If
            Next

            If bulundu = False Then
                Cesitler.Rows.Add(Sinif_Ders, 1)
            End If
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Maps a lesson code to its full name by matching the trimmed column 2 of Form9's lesson grid
    ''' and taking column 1 from the first match. Kisa is compared untrimmed, so callers trim it.
    ''' With no match the code itself is returned in proper case, so "mat" becomes "Mat".
    ''' </summary>
    Function Ders_Adi_Bul(ByVal Kisa As String) As String

        Dim i As Integer
        Dim gelen As String = Kisa
        If Form9.TABLO_DERSDataGridView.Rows.Count > 0 Then
            For i = 0 To Form9.TABLO_DERSDataGridView.Rows.Count - 1
                If Kisa = Trim(Form9.TABLO_DERSDataGridView.Rows(i).Cells.Item(2).Value) Then
                    gelen = Form9.TABLO_DERSDataGridView.Rows(i).Cells.Item(1).Value
                    Exit For
                End If
            Next
        End If

        Return StrConv(gelen, VbStrConv.ProperCase)

    End Function


    ''' <summary>
    ''' Draws one class per call: header, period/time strip, the seven-day grid, the lessons placed
    ''' into it, the principal's signature, and the lesson summary. It then advances SiraTut and
    ''' decides whether another page follows.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage( _
        ByVal sender As System.Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
        Handles PrintDocument1.PrintPage
        ' A page range chosen in the print dialog is printed by AraliktaYazdir, which calls back here.
        If AraliktaYazdir(sender, e, PrintDocument1, Function() SayfaNo, AddressOf PrintDocument1_PrintPage) Then Return

        Dim YarimSayfa As Single

        Dim tablo_alti, sutun, bitis_y, px, yp As Integer
        ' Left and top are pulled 67 and 60 units outside the margins and the footer sits 75 below
        ' the bottom margin, so the layout uses more of the paper than MarginBounds allows.
        Dim marginRect As Rectangle = e.MarginBounds
        Dim leftMargin As Single = marginRect.Left - 67
        Dim rightMargin As Single = marginRect.Right
        Dim UstMargin As Single = marginRect.Top - 60

        Dim AltBilgiY As Single = marginRect.Bottom + 75
        ' YarimSayfa is half the page width, used to centre the footer. A width of 827 gives 413.5,
        ' and Math.Round's round-half-to-even turns it into 414.
        YarimSayfa = Math.Round(e.PageBounds.Width / 2, 0) ' x yatay koordinatı olarak sayfanın tam ortası

        ' Font Atamalarının Yapılması..
        Dim font As Font = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim fontbold As Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim fonttiny As Font = New Font("Arial", 7, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim fontmll As Font = New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim blackBrush As New SolidBrush(Color.Black) ' Renk atama

        Dim pazartesi_y As Integer
        Dim dizi(500) As String

        Dim ogretmenler, ogretmen_kodu, text, kurum, mud, DersYazi As String
        dizi(0) = "-"

        ' Institution title, text and principal name come from Form9's text boxes. text is
        ' overwritten later by teacher fields.
        kurum = Trim(Form9.TextBox3.Text) ' Başlık
        text = Trim(Form9.TextBox2.Text)
        mud = Trim(Form9.TextBox4.Text)

        e.Graphics.DrawString("www.okulprogrami.example", fontmll, blackBrush, YarimSayfa - 40, AltBilgiY)
        Dim genislik As Integer
        ' genislik is the width of the day-name column and hucre_eni the width of one period
        ' column. Period 3 therefore starts at leftMargin + 68 + 2 * 44 = leftMargin + 156.
        genislik = 68
        Dim hucre_eni As Integer
        hucre_eni = 44
        Dim toplam_ctes As Integer
        ' toplam_ctes adds up column 34 of every schedule row for this class and is printed in the
        ' TOPLAM row.
        toplam_ctes = 0
        Dim sinifadi As String


        Dim bulundu As Boolean

        ' Column 0 of the current class row is the key matched against column 0 of the schedule
        ' rows. Column 1 is the name printed after "Sınıf:".
        sinifadi = Form9.DataGridView1.Rows(SiraTut).Cells.Item(0).Value

        ' Cleared per page so the summary counts only this class's lessons.
        Cesitler.Rows.Clear()
        UstMargin = UstMargin + 15


        ' Centres the title by subtracting half its measured width from the page midpoint.
        Dim BaslikSol As Single = e.PageBounds.Width / 2 - e.Graphics.MeasureString(UCase(kurum), font).Width / 2

        e.Graphics.DrawString(UCase(kurum), font, blackBrush, BaslikSol, UstMargin)
        UstMargin = UstMargin + 18
        e.Graphics.DrawString("Sınıf: " & UCase(Form9.DataGridView1.Rows(SiraTut).Cells.Item(1).Value), fontbold, blackBrush, leftMargin, UstMargin)
        e.Graphics.DrawString(Form1.programadi, fontmll, blackBrush, rightMargin - 30, UstMargin)
        Dim my_pictr As Image


        ' When Form1.logovar is set, logo.jpg is read from the current directory on every page and
        ' drawn 70x70, with its top 70 units above the class line.
        If Form1.logovar = True Then
            my_pictr = Image.FromFile(My.Computer.FileSystem.CurrentDirectory + "\logo.jpg")
            e.Graphics.DrawImage(my_pictr, rightMargin - 15, UstMargin - 70, 70, 70)
            my_pictr.Dispose()
        End If


        ' The header block is 75 high: period numbers (15), then the two cells of Form9.hi row k-1
        ' for weekdays (30), then Form9.hs row k-1 for weekends (30). Form9.max_saat sets the
        ' number of period columns.
        UstMargin = UstMargin + 20

        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin, genislik, 15)
        e.Graphics.DrawString("Ders", font, blackBrush, leftMargin + 20, UstMargin - 1)

        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin + 15, genislik, 30)
        e.Graphics.DrawString("H.İçi", font, blackBrush, leftMargin + 20, UstMargin + 23)
        e.Graphics.DrawString("H.Sonu", font, blackBrush, leftMargin + 12, UstMargin + 50)

        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin + 45, genislik, 30)
        For k As Integer = 1 To Form9.max_saat

            px = leftMargin + genislik + ((k - 1) * hucre_eni)

            e.Graphics.DrawRectangle(Pens.Black, px, UstMargin, hucre_eni, 15)
            e.Graphics.DrawString(k, font, blackBrush, px + 12, UstMargin - 1)

            e.Graphics.DrawRectangle(Pens.Black, px, UstMargin + 15, hucre_eni, 30)
            e.Graphics.DrawString(Form9.hi.Rows(k - 1).Cells.Item(0).Value, fonttiny, blackBrush, px + 6, UstMargin + 20)
            e.Graphics.DrawString(Form9.hi.Rows(k - 1).Cells.Item(1).Value, fonttiny, blackBrush, px + 6, UstMargin + 34)

            e.Graphics.DrawRectangle(Pens.Black, px, UstMargin + 45, hucre_eni, 30)
            e.Graphics.DrawString(Form9.hs.Rows(k - 1).Cells.Item(0).Value, fonttiny, blackBrush, px + 6, UstMargin + 50)
            e.Graphics.DrawString(Form9.hs.Rows(k - 1).Cells.Item(1).Value, fonttiny, blackBrush, px + 6, UstMargin + 64)

        Next

        UstMargin = UstMargin + 75
        ' Remembers the y of the first day row, so lessons can be placed by day number after the
        ' grid is drawn.
        pazartesi_y = CLng(Math.Round(UstMargin, 0))

        'Yeni Sıra ---------------------------------
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin, genislik, 28)
        ' Each of the seven day rows is 28 high, drawn as the name cell, period 1, then periods 2
        ' to max_saat at genislik + hucre_eni*(k-1).
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik, UstMargin, hucre_eni, 28)
        For k As Integer = 2 To Form9.max_saat
            e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik + ((hucre_eni * (k - 1))), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Pazartesi", fonttiny, blackBrush, leftMargin + 7, UstMargin + 8)


        'Yeni Sıra -------------------------------
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik, UstMargin, hucre_eni, 28)
        For k As Integer = 2 To Form9.max_saat
            e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik + ((hucre_eni * (k - 1))), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Salı", fonttiny, blackBrush, leftMargin + 7, UstMargin + 8)


        'Yeni Sıra -------------------------------
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik, UstMargin, hucre_eni, 28)
        For k As Integer = 2 To Form9.max_saat
            e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik + ((hucre_eni * (k - 1))), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Çarşamba", fonttiny, blackBrush, leftMargin + 7, UstMargin + 8)


        'Yeni Sıra ---------------------------------
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik, UstMargin, hucre_eni, 28)
        For k As Integer = 2 To Form9.max_saat
            e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik + ((hucre_eni * (k - 1))), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Perşembe", fonttiny, blackBrush, leftMargin + 7, UstMargin + 8)


        'Yeni Sıra --------------------------------
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik, UstMargin, hucre_eni, 28)
        For k As Integer = 2 To Form9.max_saat
            e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik + ((hucre_eni * (k - 1))), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Cuma", fonttiny, blackBrush, leftMargin + 7, UstMargin + 8)

        'Yeni Sıra ---------------------------------------

        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik, UstMargin, hucre_eni, 28)
        For k As Integer = 2 To Form9.max_saat
            e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik + ((hucre_eni * (k - 1))), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Cumartesi", fonttiny, blackBrush, leftMargin + 7, UstMargin + 8)

        'Yeni Sıra -----------------------------------
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik, UstMargin, hucre_eni, 28)
        For k As Integer = 2 To Form9.max_saat
            e.Graphics.DrawRectangle(Pens.Black, leftMargin + genislik + ((hucre_eni * (k - 1))), UstMargin, hucre_eni, 28)
        Next

        e.Graphics.DrawString("Pazar", fonttiny, blackBrush, leftMargin + 7, UstMargin + 8)


        UstMargin = UstMargin + 28

        ' The bottom of the grid is the first day row plus 7 * 28 = 196. The signature and summary
        ' are placed relative to it.
        tablo_alti = CLng(Math.Round(UstMargin, 0))

        UstMargin = pazartesi_y


        For k As Integer = 0 To Form9.SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1

            If Trim(Form9.SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells.Item(0).Value) = sinifadi Then
                ' Column 1 is the 1-based day, so day 3 (Çarşamba) draws at the first day row +
                ' 56.
                yp = UstMargin + ((Form9.SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells.Item(1).Value - 1) * 28)
                ' Column 34 is added once per matching schedule row, whether or not that row has
                ' any lessons.
                toplam_ctes = toplam_ctes + Form9.SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells.Item(34).Value
                sutun = 2
                ' Cells 2 to 33 hold 16 period pairs: the lesson code at even index sutun and the
                ' teacher field at sutun+1. The period column is (sutun-2)/2, so sutun = 6 is period 3
                ' at x offset 88. Empty lesson cells are skipped.
                Do While sutun <= 32
                    If Len(Trim(Form9.SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells.Item(sutun).Value)) > 0 Then
                        DersYazi = (Trim(Form9.SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells.Item(sutun).Value))
                        text = Trim(Form9.SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells.Item(sutun + 1).Value)
                        e.Graphics.DrawString(StrConv(text, VbStrConv.ProperCase), fonttiny, blackBrush, leftMargin + genislik + (hucre_eni * (sutun - 2) / 2), CInt(yp + 3))
                        e.Graphics.DrawString(StrConv(DersYazi, VbStrConv.ProperCase), fonttiny, blackBrush, leftMargin + genislik + (hucre_eni * (sutun - 2) / 2), CInt(yp + 14))
                        ' Keyed as teachers|lesson so the summary can split the key back into its
                        ' two parts.
                        Detay_Icin_Tabloya_Dagit(text + "|" + DersYazi)
                    End If
                    sutun = sutun + 2
                Loop
            End If
        Next
        ' The principal's name is 35 below the grid and the title 20 below that. The summary
        ' header is another 40 down.
        bitis_y = tablo_alti + 35

        '1 Satır Açıklama==================================================
        e.Graphics.DrawString(mud, font, blackBrush, rightMargin - 80, bitis_y)
        '2. Satır Açıklama
        bitis_y = bitis_y + 20
        e.Graphics.DrawString("Okul Müdürü", font, blackBrush, rightMargin - 80, bitis_y)

        bitis_y = bitis_y + 40

        ' Summary columns: code (100 wide), full name (250), weekly hours (50), teachers (260), at
        ' offsets 0, 100, 350 and 400.
        e.Graphics.DrawRectangle(Pens.Black, leftMargin, bitis_y, 100, 15)
        e.Graphics.DrawString("DERS", font, blackBrush, leftMargin + 25, bitis_y)

        e.Graphics.DrawRectangle(Pens.Black, leftMargin + 100, bitis_y, 250, 15)
        e.Graphics.DrawString("DERS ADI", font, blackBrush, leftMargin + 190, bitis_y)


        e.Graphics.DrawRectangle(Pens.Black, leftMargin + 350, bitis_y, 50, 15)
        e.Graphics.DrawString("HS", font, blackBrush, leftMargin + 365, bitis_y)


        e.Graphics.DrawRectangle(Pens.Black, leftMargin + 400, bitis_y, 260, 15)
        e.Graphics.DrawString("DERSİN ÖĞRETMENİ", font, blackBrush, leftMargin + 460, bitis_y)

        If Cesitler.Rows.Count > 0 Then
            bitis_y = bitis_y + 15
            For dd As Integer = 0 To Cesitler.Rows.Count - 1
                Dim j, adet As Integer
                Dim parcalar() As String

                ' The count is the number of period cells this teacher/lesson pair fills in the
                ' week, shown as HS.
                adet = Cesitler.Rows(dd).Cells.Item(1).Value
                parcalar = Split(Cesitler.Rows(dd).Cells.Item(0).Value, "|")

                e.Graphics.DrawRectangle(Pens.Black, leftMargin, bitis_y, 100, 15)
                e.Graphics.DrawString(StrConv(parcalar(1), VbStrConv.ProperCase), font, blackBrush, leftMargin, bitis_y)


                e.Graphics.DrawRectangle(Pens.Black, leftMargin + 100, bitis_y, 250, 15)
                e.Graphics.DrawString(Ders_Adi_Bul(Trim(parcalar(1))), font, blackBrush, leftMargin + 100, bitis_y)

                e.Graphics.DrawRectangle(Pens.Black, leftMargin + 350, bitis_y, 50, 15)
                e.Graphics.DrawString(adet, font, blackBrush, leftMargin + 350, bitis_y)

                Array.Clear(dizi, 0, dizi.Length)
                ' Several teacher codes in one cell are separated by a run of eight spaces. Each
                ' code is matched against KODU (column 2) and replaced by ADI (column 1), and
                ' unknown codes are kept as they are. "AB        CD" becomes "NameAB - NameCD - ".
                dizi = Split(Trim(parcalar(0)), "        ")
                ogretmenler = ""

                For j = 0 To dizi.Length - 1
                    ogretmen_kodu = Trim(dizi(j))
                    bulundu = False
                    For i As Integer = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
                        If ogretmen_kodu = TABLO_OGRETMENDataGridView.Rows(i).Cells.Item(2).Value Then
                            ogretmenler = ogretmenler & TABLO_OGRETMENDataGridView.Rows(i).Cells.Item(1).Value & " - "
                            bulundu = True
                            Exit For
                        End If
                    Next
                    If bulundu = False Then
                        ogretmenler = ogretmenler + ogretmen_kodu + " - "
                    End If
                Next

                ' Drops the trailing " - ". It only runs when the trimmed text is longer than 3,
                ' so a single one-letter code, "X - ", trims to length 3 and is left as is.
                If Len(Trim(ogretmenler)) > 3 Then
                    ogretmenler = ogretmenler.Substring(0, ogretmenler.Length - 3)
                End If

                e.Graphics.DrawRectangle(Pens.Black, leftMargin + 400, bitis_y, 260, 15)
                e.Graphics.DrawString(StrConv(ogretmenler, VbStrConv.ProperCase), font, blackBrush, leftMargin + 400, bitis_y)

                bitis_y = bitis_y + 15

            Next

            ' The total row spans the code and name columns (350 wide) and shows the summed
            ' column-34 value under HS.
            e.Graphics.DrawRectangle(Pens.Black, leftMargin, bitis_y, 350, 15)
            e.Graphics.DrawString("TOPLAM", font, blackBrush, leftMargin, bitis_y)

            e.Graphics.DrawRectangle(Pens.Black, leftMargin + 350, bitis_y, 50, 15)
            e.Graphics.DrawString(toplam_ctes, font, blackBrush, leftMargin + 350, bitis_y)

        End If

        ' HasMorePages stays True while class rows remain. After the last one, the preview shows
        ' SayfaNo pages stacked vertically, for example 12 rows for 12 classes. SiraTut is not
        ' reset here, which is why every caller resets it before rendering again.
        SiraTut = SiraTut + 1
        If SiraTut <= Form9.DataGridView1.Rows.Count - 1 Then
            e.HasMorePages = True
            marginRect = e.MarginBounds
            UstMargin = marginRect.Top - 60
            SayfaNo = SayfaNo + 1
        Else
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False

        End If

    End Sub

End Class
