''' <summary>
''' Sends one letter per page for each teacher row in Form5.DataGridView1. The letter is drawn twice
''' per page, ek units apart. The fields below carry the paging position between successive
''' PrintPage calls.
''' </summary>
Public Class Form7
    ''' <summary>
    ''' SiraTut is the index of the Form5.DataGridView1 row printed next and SayfaNo counts
    ''' generated pages; every entry point that starts a print or preview sets them back to 0 and 1.
    ''' ek is the vertical offset of the second copy.
    ''' </summary>
    Public SiraTut, SayfaNo, Toplam, ek As Integer

    ''' <summary>
    ''' Copied from Form5's text boxes once in Form7_Load, so later edits on Form5 do not reach the
    ''' letters until this form is loaded again.
    ''' </summary>
    Public ilce As String
    Public kurumadi As String
    Public mudur As String
    ''' <summary>
    ''' Win32 SendMessage, used by WndProc to forward scroll commands to the preview control's
    ''' window handle.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:= _
           System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage( _
            ByVal hWnd As IntPtr, _
            ByVal msg As Integer, _
            ByVal wp As IntPtr, _
            ByVal lp As IntPtr) As IntPtr
    End Function
    ''' <summary>
    ''' Standard Win32 message and scroll-bar codes; WndProc passes the literals 3, 2 and 8, which
    ''' equal SB_PAGEDOWN, SB_PAGEUP and SB_ENDSCROLL here.
    ''' </summary>
    Const WM_MOUSEWHEEL As Integer = 522
    Const WM_VSCROLL As Integer = 277
    Const SB_LINEUP As Integer = 0
    Const SB_LINEDOWN As Integer = 1
    Const SB_PAGEUP As Integer = 2
    Const SB_PAGEDOWN As Integer = 3
    Const SB_ENDSCROLL As Integer = 8

    ''' <summary>
    ''' Sets the second-copy offset to 580 and snapshots the district, school and principal texts
    ''' from Form5. This happens before the preview first renders, because PrintPage reads these
    ''' fields.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ek = 580
        ilce = Form5.TextBox2.Text
        kurumadi = Form5.TextBox3.Text
        mudur = Form5.TextBox4.Text
        SayfaNo = 1
        PrintPreviewControl1.Zoom = 1
        ' Moving each caption label into a picture box makes its Left and Top relative to that
        ' image. Its transparent background then shows the picture box image instead of the panel.
        Label9.Parent = PictureBox19
        Label9.Left = 0
        Label9.Top = 0
        Label8.Parent = PictureBox23
        Label8.Left = 0
        Label8.Top = 0
        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)

        ' The wait image is hidden at start and nothing here shows it again.
        BeklePanel.Visible = False

    End Sub

    ''' <summary>
    ''' Resets the counters, because reassigning the Document makes the preview render all pages
    ''' again from the first teacher. Without the reset, SiraTut would still point past the last
    ''' row.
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
    ''' Maps the track bar range 25 to 500 onto zoom factors 0.25 to 5.0. VB's / on two integers
    ''' yields a Double, so a value of 150 gives 1.5, not 1.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label8.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    ''' <summary>
    ''' All four button labels use the same pair of colours: light blue while the pointer is over
    ''' them, grey when it leaves.
    ''' </summary>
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

    ''' <summary>
    ''' Opens page setup on the shared PrintDocument1, so margin or paper changes feed straight into
    ''' PrintPage's MarginBounds and PageBounds. The counters are reset whether or not the dialog is
    ''' confirmed.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim yeniDiyalog As DialogResult = PageSetupDialog1.ShowDialog()
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1

        If yeniDiyalog = System.Windows.Forms.DialogResult.OK Then
            ' Reassigning the same document makes the preview regenerate with the new page
            ' settings.
            PrintPreviewControl1.Document = PrintDocument1
            PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again

        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick a printer and page range, then prints with the counters reset so the job
    ''' starts at the first teacher row.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.Click

        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        Dim yeniDiyalog As DialogResult = PrintDialog1.ShowDialog()
        If yeniDiyalog = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
            PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Prints immediately with the current printer and page settings, starting again from the first
    ''' teacher row.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.Click
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
        PrintDocument1.Print()

    End Sub
    ''' <summary>
    ''' Disposing closes the form and releases the designer components through the Dispose override.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing, by Çıkış or the close box, disposes the window, so the next opening starts afresh.
    ''' Under Mono a dialog disposed before it closes leaves the window that opened it disabled.
    ''' </summary>
    Private Sub Form7_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
    ''' <summary>
    ''' Intercepts wheel messages reaching the form and turns each wheel notch into one page scroll
    ''' of the preview. The message is still passed to the base class afterwards.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then
            ' The high word of WParam holds the signed wheel delta. The arithmetic shift keeps its
            ' sign, so a notch toward the user, for example -120, gives a negative value and
            ' scrolls a page down; a positive value scrolls a page up.
            Dim rotationDirection As Integer = CInt(m.WParam.ToInt64 << 32 >> 48)

            If rotationDirection < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, 3, IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, 2, IntPtr.Zero)
            End If

            ' SB_ENDSCROLL ends the scroll operation after the single page step.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, 8, IntPtr.Zero)

        End If

        ' Runs for every message, including wheel messages, so normal form behaviour is kept.
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Draws one teacher's letter per call, for the row at SiraTut, in two copies ek units apart.
    ''' Positions come from the margins: kisa_kenar = MarginBounds.Left - 67 is the left edge of
    ''' everything, and myerx is the right margin. Form5.DataGridView1 must hold at least one row.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A page range chosen in the print dialog is printed by AraliktaYazdir, which calls back here.
        If AraliktaYazdir(sender, e, PrintDocument1, Function() SayfaNo, AddressOf PrintDocument1_PrintPage) Then Return

        Dim sinif, ogrt, baslik_font_k, baslik_font_a As Font
        Dim AltBilgiY, myerY, myerx As Integer
        Dim brush1 As SolidBrush
        Dim YarimSayfa As Single
        Dim X, UstMargin As Single
        Dim kisa_kenar As Integer
        Dim DersYazi, SinifYazi As String

        ' With a left margin of 100, kisa_kenar is 33, and UstMargin starts 60 above the top
        ' margin. AltBilgiY lies 75 below the bottom margin, where the footer text is drawn.
        kisa_kenar = e.MarginBounds.Left - 67
        myerx = e.MarginBounds.Right
        UstMargin = e.MarginBounds.Top - 60
        AltBilgiY = (e.MarginBounds.Bottom + 75)
        ' Half the page width, used to centre the mid-page footer text above the cut line.
        YarimSayfa = Math.Round(e.PageBounds.Width / 2, 0)

        ' Fonts are created fresh on every page call; sinif at 7 pt fills the narrow timetable
        ' cells.
        baslik_font_k = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        baslik_font_a = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        sinif = New Font("Arial", 7, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        ogrt = New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        brush1 = New SolidBrush(System.Drawing.Color.Black)

        ' X is centred on the width of the district heading text, and that position is reused for
        ' the footer drawn at AltBilgiY.
        X = Convert.ToSingle(e.PageBounds.Width / 2 - e.Graphics.MeasureString(UCase(ilce) & " KAYMAKAMLIĞI", baslik_font_k).Width / 2)
        e.Graphics.DrawString("www.dersprogrami.example", ogrt, brush1, X, AltBilgiY)
        ' genislik is the width of the left label column and hucre_eni the width of each
        ' lesson-hour column; every cell position below derives from these two.
        Dim genislik As Integer = 68
        Dim hucre_eni As Integer = 44
        Dim ders_sayi As Integer = 0
        ' Cell 0 of the current teacher row is the key matched against the weekly-programme rows;
        ' cell 1 is the name printed after "Sayın".
        Dim yeni_ogretmen As String = Form5.DataGridView1.Rows(SiraTut).Cells(0).Value
        UstMargin += 15
        X = Convert.ToSingle(e.PageBounds.Width / 2 - e.Graphics.MeasureString(UCase(kurumadi), baslik_font_k).Width / 2)
        e.Graphics.DrawString(UCase(kurumadi), baslik_font_k, brush1, X, UstMargin)
        ' Each text line is drawn at UstMargin and again at UstMargin + ek, which places the lower copy 580
        ' units below the upper one.
        e.Graphics.DrawString(UCase(kurumadi), baslik_font_k, brush1, X, UstMargin + ek)
        UstMargin += 15

        ' Form5.TextBox1 supplies the reference number shown on both copies.
        e.Graphics.DrawString("Sayı: " & Form5.TextBox1.Text, baslik_font_k, brush1, kisa_kenar, UstMargin)
        e.Graphics.DrawString("Sayı: " & Form5.TextBox1.Text, baslik_font_k, brush1, kisa_kenar, UstMargin + ek)
        UstMargin += 18
        e.Graphics.DrawString("Konu: Haftalık Ders Programı", baslik_font_k, brush1, kisa_kenar, UstMargin)
        e.Graphics.DrawString("Konu: Haftalık Ders Programı", baslik_font_k, brush1, kisa_kenar, UstMargin + ek)

        UstMargin += 18
        e.Graphics.DrawString("Sayın: " & UCase(Form5.DataGridView1.Rows(SiraTut).Cells(1).Value), baslik_font_a, brush1, kisa_kenar, UstMargin)
        e.Graphics.DrawString("Sayın: " & UCase(Form5.DataGridView1.Rows(SiraTut).Cells(1).Value), baslik_font_a, brush1, kisa_kenar, UstMargin + ek)
        UstMargin += 30
        ' The start date text is parsed with CDate and concatenated back into the sentence, so its
        ' format follows the current culture.
        e.Graphics.DrawString(CDate(Form5.DateTimePicker1.Text) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir.", baslik_font_k, brush1, kisa_kenar, UstMargin)
        e.Graphics.DrawString(CDate(Form5.DateTimePicker1.Text) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir.", baslik_font_k, brush1, kisa_kenar, UstMargin + ek)
        e.Graphics.DrawString(Form1.programadi, ogrt, brush1, myerx - 30, UstMargin)
        ' The logo is loaded from logo.jpg in the current directory each time it is drawn. It is
        ' placed 100×100 beside the program name, 100 units above this line.
        If Form1.logovar = True Then
            Using logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "\logo.jpg")
                e.Graphics.DrawImage(logo, myerx - 35, UstMargin - 100, 100, 100)
            End Using
        End If
        e.Graphics.DrawString(Form1.programadi, ogrt, brush1, myerx - 30, UstMargin + ek)
        If Form1.logovar = True Then
            Using logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "\logo.jpg")
                e.Graphics.DrawImage(logo, myerx - 35, UstMargin - 100 + ek, 100, 100)
            End Using
        End If

        UstMargin += 20
        ' Header block: a 15-high hour row, then two 30-high rows showing each hour's weekday
        ' (H.İçi) and weekend (H.Sonu) start and end times.
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin, genislik, 15)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + ek, genislik, 15)

        e.Graphics.DrawString("Ders", baslik_font_k, brush1, kisa_kenar + 20, UstMargin - 1)
        e.Graphics.DrawString("Ders", baslik_font_k, brush1, kisa_kenar + 20, UstMargin - 1 + ek)

        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + 15, genislik, 30)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + 15 + ek, genislik, 30)

        e.Graphics.DrawString("H.İçi", baslik_font_k, brush1, kisa_kenar + 20, UstMargin + 23)
        e.Graphics.DrawString("H.Sonu", baslik_font_k, brush1, kisa_kenar + 12, UstMargin + 23 + 27)

        e.Graphics.DrawString("H.İçi", baslik_font_k, brush1, kisa_kenar + 20, UstMargin + 23 + ek)
        e.Graphics.DrawString("H.Sonu", baslik_font_k, brush1, kisa_kenar + 12, UstMargin + 23 + 27 + ek)

        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + 45, genislik, 30)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + 45 + ek, genislik, 30)

        ' Hour column ii starts at kisa_kenar + genislik + (ii - 1) × hucre_eni. With kisa_kenar
        ' 33, hour 3 starts at 33 + 68 + 88 = 189.
        For ii As Integer = 1 To Form5.max_saat

            Dim KO_SAAT As Integer = kisa_kenar + genislik + ((ii - 1) * hucre_eni)
            e.Graphics.DrawRectangle(Pens.Black, KO_SAAT, UstMargin, hucre_eni, 15)
            e.Graphics.DrawRectangle(Pens.Black, KO_SAAT, UstMargin + ek, hucre_eni, 15)
            e.Graphics.DrawString(ii, baslik_font_k, brush1, KO_SAAT + 12, UstMargin - 1)
            e.Graphics.DrawString(ii, baslik_font_k, brush1, KO_SAAT + 12, UstMargin - 1 + ek)

            e.Graphics.DrawRectangle(Pens.Black, KO_SAAT, UstMargin + 15, hucre_eni, 30)
            e.Graphics.DrawRectangle(Pens.Black, KO_SAAT, UstMargin + 15 + ek, hucre_eni, 30)
            e.Graphics.DrawString(Form5.hi.Rows(ii - 1).Cells(0).Value, sinif, brush1, KO_SAAT + 6, UstMargin + 20)
            e.Graphics.DrawString(Form5.hi.Rows(ii - 1).Cells(1).Value, sinif, brush1, KO_SAAT + 6, UstMargin + 20 + 14)
            e.Graphics.DrawString(Form5.hi.Rows(ii - 1).Cells(0).Value, sinif, brush1, KO_SAAT + 6, UstMargin + 20 + ek)
            e.Graphics.DrawString(Form5.hi.Rows(ii - 1).Cells(1).Value, sinif, brush1, KO_SAAT + 6, UstMargin + 20 + 14 + ek)

            e.Graphics.DrawRectangle(Pens.Black, KO_SAAT, UstMargin + 45, hucre_eni, 30)
            e.Graphics.DrawRectangle(Pens.Black, KO_SAAT, UstMargin + 45 + ek, hucre_eni, 30)
            e.Graphics.DrawString(Form5.hs.Rows(ii - 1).Cells(0).Value, sinif, brush1, KO_SAAT + 6, UstMargin + 50)
            e.Graphics.DrawString(Form5.hs.Rows(ii - 1).Cells(1).Value, sinif, brush1, KO_SAAT + 6, UstMargin + 50 + 14)
            e.Graphics.DrawString(Form5.hs.Rows(ii - 1).Cells(0).Value, sinif, brush1, KO_SAAT + 6, UstMargin + 50 + ek)
            e.Graphics.DrawString(Form5.hs.Rows(ii - 1).Cells(1).Value, sinif, brush1, KO_SAAT + 6, UstMargin + 50 + 14 + ek)
        Next

        ' grafik tablo kısmı
        UstMargin += 75
        ' pazartesi_y keeps the top of the Monday row. Each day row below is 28 high, so day d starts at
        ' pazartesi_y + (d - 1) × 28.
        Dim pazartesi_y = CInt(UstMargin)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin, hucre_eni, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + ek, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin + ek, hucre_eni, 28)
        ' Columns from hour 2 up are drawn here; hour 1 is drawn just above, together with the
        ' label cell.
        For ii As Integer = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)

        Next
        e.Graphics.DrawString("Pazartesi", sinif, brush1, kisa_kenar + 7, UstMargin + 8)
        e.Graphics.DrawString("Pazartesi", sinif, brush1, kisa_kenar + 7, UstMargin + 8 + ek)

        UstMargin += 28
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin, hucre_eni, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + ek, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin + ek, hucre_eni, 28)
        For ii As Integer = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)

        Next
        e.Graphics.DrawString("Salı", sinif, brush1, kisa_kenar + 7, UstMargin + 8)
        e.Graphics.DrawString("Salı", sinif, brush1, kisa_kenar + 7, UstMargin + 8 + ek)

        UstMargin += 28
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin, hucre_eni, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + ek, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin + ek, hucre_eni, 28)
        For ii As Integer = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)

        Next
        e.Graphics.DrawString("Çarşamba", sinif, brush1, kisa_kenar + 7, UstMargin + 8)
        e.Graphics.DrawString("Çarşamba", sinif, brush1, kisa_kenar + 7, UstMargin + 8 + ek)

        UstMargin += 28
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin, hucre_eni, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + ek, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin + ek, hucre_eni, 28)
        For ii As Integer = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)

        Next
        e.Graphics.DrawString("Perşembe", sinif, brush1, kisa_kenar + 7, UstMargin + 8)
        e.Graphics.DrawString("Perşembe", sinif, brush1, kisa_kenar + 7, UstMargin + 8 + ek)

        UstMargin += 28
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin, hucre_eni, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + ek, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin + ek, hucre_eni, 28)
        For ii As Integer = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)

        Next
        e.Graphics.DrawString("Cuma", sinif, brush1, kisa_kenar + 7, UstMargin + 8)
        e.Graphics.DrawString("Cuma", sinif, brush1, kisa_kenar + 7, UstMargin + 8 + ek)

        UstMargin += 28
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin, hucre_eni, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + ek, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin + ek, hucre_eni, 28)
        For ii As Integer = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)

        Next
        e.Graphics.DrawString("Cumartesi", sinif, brush1, kisa_kenar + 7, UstMargin + 8)
        e.Graphics.DrawString("Cumartesi", sinif, brush1, kisa_kenar + 7, UstMargin + 8 + ek)

        UstMargin += 28
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin, hucre_eni, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar, UstMargin + ek, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik, UstMargin + ek, hucre_eni, 28)
        For ii As Integer = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            e.Graphics.DrawRectangle(Pens.Black, kisa_kenar + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)

        Next
        e.Graphics.DrawString("Pazar", sinif, brush1, kisa_kenar + 7, UstMargin + 8)
        e.Graphics.DrawString("Pazar", sinif, brush1, kisa_kenar + 7, UstMargin + 8 + ek)
        UstMargin += 28
        Dim tablo_alti As Integer = CInt(UstMargin)
        UstMargin = pazartesi_y
        ' Scans every weekly-programme row and uses only those whose trimmed teacher key equals
        ' the current teacher. Several rows can match, one per day.
        For ogr_div As Integer = 0 To Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
            If Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ogr_div).Cells(0).Value) = yeni_ogretmen Then

                ' Cell 1 is the day number. Day 3 lands at pazartesi_y + 56, which is the Çarşamba row.
                myerY = UstMargin + (((Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ogr_div).Cells(1).Value) - 1) * 28)

                ' Cell 34 of each matching day row is added to the weekly lesson total printed
                ' below the grid.
                ders_sayi = ders_sayi + Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ogr_div).Cells(34).Value


                ' Cells 2 to 33 hold up to 16 hour pairs. The pair at Yu belongs to column (Yu -
                ' 2) / 2, so Yu = 6 is hour 3, offset 88 from the label column. Empty entries are
                ' skipped, leaving that cell blank.
                For Yu As Integer = 2 To 32 Step 2

                    If Len(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ogr_div).Cells(Yu).Value)) > 0 Then
                        DersYazi = StrConv(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ogr_div).Cells(Yu).Value), VbStrConv.ProperCase)
                        SinifYazi = StrConv(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(ogr_div).Cells(Yu + 1).Value), VbStrConv.ProperCase)
                        ' The Yu + 1 value goes on the upper line and the Yu value on the lower
                        ' line, both in proper case.
                        e.Graphics.DrawString(SinifYazi, sinif, brush1, kisa_kenar + genislik + (hucre_eni * (Yu - 2) / 2), myerY + 3)
                        e.Graphics.DrawString(DersYazi, sinif, brush1, kisa_kenar + genislik + (hucre_eni * (Yu - 2) / 2), myerY + 3 + 11)
                        e.Graphics.DrawString(SinifYazi, sinif, brush1, kisa_kenar + genislik + (hucre_eni * (Yu - 2) / 2), myerY + 3 + ek)
                        e.Graphics.DrawString(DersYazi, sinif, brush1, kisa_kenar + genislik + (hucre_eni * (Yu - 2) / 2), myerY + 3 + 11 + ek)

                    End If

                Next
            End If
        Next

        ' tablo_alti is the bottom of the Pazar row, so the total sits 5 units under the grid on
        ' both copies.
        e.Graphics.DrawString("Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & ders_sayi, sinif, brush1, kisa_kenar, tablo_alti + 5)
        e.Graphics.DrawString("Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & ders_sayi, sinif, brush1, kisa_kenar, tablo_alti + ek + 5)
        tablo_alti += 35
        ' Signature block: the certification text on the left and the principal's name and title
        ' at the right margin, 35 and 55 units below the grid.
        e.Graphics.DrawString("Aslını Aldım", baslik_font_k, brush1, kisa_kenar + 50, tablo_alti)
        e.Graphics.DrawString(mudur, baslik_font_k, brush1, myerx - 100, tablo_alti)
        e.Graphics.DrawString("Aslını Aldım", baslik_font_k, brush1, kisa_kenar + 50, tablo_alti + ek)
        e.Graphics.DrawString(mudur, baslik_font_k, brush1, myerx - 100, tablo_alti + ek)
        tablo_alti += 20
        e.Graphics.DrawString("..... / ..... / .....", baslik_font_k, brush1, kisa_kenar + 40, tablo_alti)
        e.Graphics.DrawString("Okul Müdürü", baslik_font_k, brush1, myerx - 100, tablo_alti)
        e.Graphics.DrawString("..... / ..... / .....", baslik_font_k, brush1, kisa_kenar + 40, tablo_alti + ek)
        e.Graphics.DrawString("Okul Müdürü", baslik_font_k, brush1, myerx - 100, tablo_alti + ek)
        ' Mid-page footer text, 17 units above the cut line.
        e.Graphics.DrawString("www.dersprogrami.example", ogrt, brush1, YarimSayfa - 40, Math.Round(e.PageBounds.Height / 2, 0) - 17)
        ' The scissors glyph and dashes mark the cut between the copies at half the page height. A
        ' page 1100 units tall puts the line at 550.
        e.Graphics.DrawString(ChrW(&H2702) & "------------------------------------------------------------------------------------------------------------------------------------------------------------", baslik_font_k, brush1, kisa_kenar + 12, Math.Round(e.PageBounds.Height / 2, 0))

        ' Advances to the next teacher row; the next PrintPage call draws that teacher.
        SiraTut = SiraTut + 1

        ' Tüm kayıtları yazdırdıysa çık.
        If SiraTut <= Form5.DataGridView1.Rows.Count - 1 Then
            ' Another page is requested while rows remain. For three teachers, pages are generated
            ' for SiraTut 0, 1 and 2, and SayfaNo ends at 3.
            e.HasMorePages = True
            UstMargin = e.MarginBounds.Top - 60
            SayfaNo = SayfaNo + 1

        Else
            ' After the last page the preview is set to show SayfaNo pages stacked vertically, so
            ' the wheel handler can scroll through all the letters.
            PrintPreviewControl1.Rows = SayfaNo

            e.HasMorePages = False

        End If
    End Sub

End Class
