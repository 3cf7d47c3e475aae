Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Public Class Form6
    ''' <summary>
    ''' SiraTut is the row in Form5.DataGridView1 of the teacher whose letter goes in the top half
    ''' of the current page; each page uses that row and the next. SayfaNo counts pages as they are
    ''' produced, and its final value sets how many preview pages are stacked. All three are reset
    ''' before every new print or preview run, because PrintPage picks up where SiraTut was left.
    ''' </summary>
    Public SiraTut, SayfaNo, Toplam As Integer

    ''' <summary>
    ''' ek is the vertical distance in page units between the top letter and its copy for the second
    ''' teacher; every lower-half drawing call adds it to the top-half y coordinate. ciz is set per
    ''' page and is False when no second teacher is left for the lower half.
    ''' </summary>
    Public ek As Integer
    Public ciz As Boolean

    ''' <summary>
    ''' These are copied from Form5's text boxes once, at load, so later edits on Form5 are not seen
    ''' by this form's printing.
    ''' </summary>
    Public ilce, kurumadi, mudur As String

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' SayfaNo starts at 1 so that a one-page run sets the preview to one row.
        ek = 580
        ciz = True
        ilce = Form5.TextBox2.Text
        kurumadi = Form5.TextBox3.Text
        mudur = Form5.TextBox4.Text
        SayfaNo = 1
        PrintPreviewControl1.Zoom = 1
        ' Moving the captions onto the picture boxes lets their Transparent background show the
        ' box image instead of the panel behind it.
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
    ''' Reassigning Document makes the preview lay out its pages again through PrintPage, so the
    ''' counters must be back at the first teacher first, or row lookups would start past the last
    ''' run's end.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
        PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again

    End Sub

    ''' <summary>
    ''' The track bar runs from 25 to 500, so zoom goes from 0.25 to 5.0; for example, Value 150
    ''' gives Zoom 1.5 and the caption "Zoom : %150".
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label8.Text = "Zoom : %" & TrackBar1.Value

    End Sub

    ''' <summary>
    ''' Each clickable label gets the blue hover colour on enter and goes back to the 242 grey set
    ''' in the designer on leave.
    ''' </summary>
    Private Sub Label7_MouseEnter(sender As Object, e As EventArgs) Handles Label7.MouseEnter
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
    ''' <summary>
    ''' The counters are reset whatever the dialog result, but the preview is only laid out again
    ''' when the user confirms, so a cancelled dialog leaves the preview as it was.
    ''' </summary>
    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        Dim result As DialogResult
        result = PageSetupDialog1.ShowDialog()
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1

        If result = Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = PrintDocument1
            PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again

        End If


    End Sub

    ''' <summary>
    ''' Counters are reset before the dialog because Print runs PrintPage from SiraTut, and an
    ''' earlier preview pass leaves SiraTut past the last row.
    ''' </summary>
    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        Dim result As DialogResult

        result = PrintDialog1.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then

            PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
            PrintDocument1.Print()

        End If
    End Sub

    ''' <summary>
    ''' Prints straight away with the current printer and page settings, with no dialog; the reset
    ''' is needed for the same reason as above.
    ''' </summary>
    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        Toplam = 0
        SiraTut = 0
        SayfaNo = 1
        PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Disposing the form also disposes its components container, which holds the binding source.
    ''' </summary>
    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing, by Çıkış or the close box, disposes the window, so the next opening starts afresh.
    ''' Under Mono a dialog disposed before it closes leaves the window that opened it disabled.
    ''' </summary>
    Private Sub Form6_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    ''' <summary>
    ''' Win32 message and scroll-bar codes used to turn mouse-wheel turns into page scrolls of the
    ''' preview.
    ''' </summary>
    Const WM_MOUSEWHEEL As Integer = &H20A
    Const WM_VSCROLL As Integer = &H115
    Const SB_LINEUP As Integer = 0
    Const SB_LINEDOWN As Integer = 1
    Const SB_PAGEUP As Integer = 2
    Const SB_PAGEDOWN As Integer = 3
    Const SB_ENDSCROLL As Integer = 8
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Each wheel notch on the form scrolls the preview one page. The high 16 bits of WParam hold
    ''' the signed wheel delta, and the arithmetic shift keeps its sign, so a negative value means
    ''' the wheel turned toward the user and scrolls down. SB_ENDSCROLL closes the scroll action,
    ''' and the message still goes on to the base handler.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_MOUSEWHEEL Then
            Dim n As Integer = CInt(m.WParam.ToInt64 << 32 >> 48)


            If n < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_PAGEDOWN, IntPtr), IntPtr.Zero) '(^^^ DOWN) 
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_PAGEUP, IntPtr), IntPtr.Zero) '(^^^ UP) 
            End If
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_ENDSCROLL, IntPtr), IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub


    ''' <summary>
    ''' Draws one sheet holding two copies of the letter: the top half for row SiraTut and, when
    ''' that row exists, the lower half for row SiraTut+1, shifted down by ek. Every element is
    ''' drawn once at its top-half y and again, under ciz, at y + ek. The timetable grid has a
    ''' header band of lesson times, then seven day rows, and each lesson is placed by its day
    ''' number and slot pair. At the end SiraTut moves on by two, and HasMorePages decides whether
    ''' another sheet follows.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A page range chosen in the print dialog is printed by AraliktaYazdir, which calls back here.
        If AraliktaYazdir(sender, e, PrintDocument1, Function() SayfaNo, AddressOf PrintDocument1_PrintPage) Then Return
        Dim ogr, ograd, fontstr As String
        Dim ogrs, ogrsad As String
        Dim font, fontk, fonty, font6 As Font
        Dim ii As Integer
        Dim px, tablo_alti As Integer
        Dim yp As Integer

        Dim SBrush As SolidBrush = New SolidBrush(Color.Black)

        'sayfadaki yazılmayacak alan sınırları. dış kısımlar.
        ' With the default margins of 100 (hundredths of an inch) on each side, LeftMargin comes
        ' to 33 and UstMargin to 40 before the first step below, so the letter starts well outside
        ' the printer margins.

        Dim LeftMargin As Single

        LeftMargin = e.MarginBounds.Left - 67


        Dim RightMargin As Single
        RightMargin = e.MarginBounds.Right

        Dim UstMargin, AltMargin As Single
        UstMargin = e.MarginBounds.Top - 60
        AltMargin = e.MarginBounds.Bottom + 75

        Dim PageMargin As Single
        ' For example, a page 827 units wide gives 413.5, which Math.Round rounds to 414, the even
        ' neighbour; footer text is drawn at about this centre minus 40.
        PageMargin = Math.Round(e.PageBounds.Width / 2, 0)


        fontstr = "Arial"

        font = New Font(fontstr, 10, FontStyle.Regular, GraphicsUnit.Point, (CType(0, Byte)))
        fontk = New Font(fontstr, 10, FontStyle.Bold, GraphicsUnit.Point, (CType(0, Byte)))
        fonty = New Font(fontstr, 7, FontStyle.Regular, GraphicsUnit.Point, (CType(0, Byte)))
        font6 = New Font(fontstr, 8, FontStyle.Regular, GraphicsUnit.Point, (CType(0, Byte)))


        'e.PageBounds.Width'de kağıdın yatayda ayrılması gerekir. 2 ile bölüp yazacağımız ana alanı ortalıyoruz. sonuc:559

        e.Graphics.DrawString("www.ornekyazilim.example", font6, SBrush, PageMargin - 40, AltMargin)

        Dim genislik As Integer
        ' genislik is the width of the first column, which holds the day names and row captions;
        ' hucre_eni is the width of each lesson-slot column after it. Slot n starts at LeftMargin +
        ' 68 + (n-1)*44.
        genislik = 68

        Dim hucre_eni As Integer
        hucre_eni = 44
        Dim ToplamSaat As Integer = 0
        ToplamSaat = 0
        Dim ToplamSaat2 As Integer
        ToplamSaat2 = 0
        ' This throws if SiraTut is not a valid row, so the grid must have at least one row and
        ' SiraTut must be reset before each run.
        ogr = Form5.DataGridView1.Rows(SiraTut).Cells(0).Value
        ograd = UCase(Form5.DataGridView1.Rows(SiraTut).Cells(1).Value)

        ' A second teacher exists only when row SiraTut+1 exists. For example, with 5 rows the
        ' sheets hold rows 0 and 1, 2 and 3, then row 4 alone: 4+2 is 6, which is more than 5, so
        ' ciz is False and the lower half stays blank.
        If SiraTut + 2 <= Form5.DataGridView1.Rows.Count Then
            ogrs = Form5.DataGridView1.Rows(SiraTut + 1).Cells(0).Value
            ogrsad = UCase(Form5.DataGridView1.Rows(SiraTut + 1).Cells(1).Value)
            ciz = True

        Else
            ogrs = "-----"
            ogrsad = ""
            ciz = False

        End If


        Dim BaslikSol As Single
        UstMargin = UstMargin + 15
        ' Centres the upper-cased school name on the page: half the page width minus half the
        ' measured text width.
        BaslikSol = (e.PageBounds.Width / 2) - e.Graphics.MeasureString(UCase(kurumadi), font).Width / 2

        e.Graphics.DrawString(UCase(kurumadi), font, SBrush, BaslikSol, UstMargin)
        If ciz Then
            e.Graphics.DrawString(UCase(kurumadi), font, SBrush, BaslikSol, UstMargin + ek)
        End If

        UstMargin = UstMargin + 15


        e.Graphics.DrawString("Sayı: " & Form5.TextBox1.Text, font, SBrush, LeftMargin, UstMargin)
        If ciz Then
            e.Graphics.DrawString("Sayı: " & Form5.TextBox1.Text, font, SBrush, LeftMargin, UstMargin + ek)
        End If


        UstMargin = UstMargin + 18
        e.Graphics.DrawString("Konu: Haftalık Ders Programı", font, SBrush, LeftMargin, UstMargin)
        If ciz Then
            e.Graphics.DrawString("Konu: Haftalık Ders Programı", font, SBrush, LeftMargin, UstMargin + ek)
        End If
        UstMargin = UstMargin + 18
        e.Graphics.DrawString("Sayın: " & ograd, fontk, SBrush, LeftMargin, UstMargin)

        If ciz Then
            e.Graphics.DrawString("Sayın: " & ogrsad, fontk, SBrush, LeftMargin, UstMargin + ek)
        End If


        UstMargin = UstMargin + 30

        ' The date picker's displayed text is parsed back to a Date and then turned into a string
        ' again through the current culture.
        e.Graphics.DrawString(CDate(Form5.DateTimePicker1.Text) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir.", font, SBrush, LeftMargin, UstMargin)
        If ciz Then
            e.Graphics.DrawString(CDate(Form5.DateTimePicker1.Text) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir.", font, SBrush, LeftMargin, UstMargin + ek)

        End If

        e.Graphics.DrawString(Form1.programadi, font6, SBrush, RightMargin - 30, UstMargin)
        ' The logo is loaded from logo.jpg in the current working directory for each copy,
        ' drawn 100 units above the current line, next to the header text, and released.
        If Form1.logovar Then
            Using logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "\logo.jpg")
                e.Graphics.DrawImage(logo, RightMargin - 35, UstMargin - 100, 100, 100)
            End Using

        End If
        If ciz Then

            e.Graphics.DrawString(Form1.programadi, font6, SBrush, RightMargin - 30, UstMargin + ek)
            If Form1.logovar Then
                Using logo As Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "\logo.jpg")
                    e.Graphics.DrawImage(logo, RightMargin - 35, UstMargin - 100 + ek, 100, 100)
                End Using
            End If
        End If


        'buunun altından asıl çizgiler başlıyor.

        UstMargin = UstMargin + 20
        ' Header band: a 15-high row of slot numbers, then two 30-high rows with the weekday
        ' (H.İçi) and weekend (H.Sonu) lesson times of each slot.
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin, genislik, 15)
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + ek, genislik, 15)
        End If
        e.Graphics.DrawString("Ders", font, SBrush, LeftMargin + 20, UstMargin - 1)
        If ciz Then
            e.Graphics.DrawString("Ders", font, SBrush, LeftMargin + 20, UstMargin - 1 + ek)
        End If
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + 15, genislik, 30)
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + 15 + ek, genislik, 30)
        End If
        e.Graphics.DrawString("H.İçi", font, SBrush, LeftMargin + 20, UstMargin + 23)
        e.Graphics.DrawString("H.Sonu", font, SBrush, LeftMargin + 12, UstMargin + 50)
        If ciz Then
            e.Graphics.DrawString("H.İçi", font, SBrush, LeftMargin + 20, UstMargin + 23 + ek)
        End If
        If ciz Then
            e.Graphics.DrawString("H.Sonu", font, SBrush, LeftMargin + 12, UstMargin + 50 + ek)

        End If
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + 45, genislik, 30)
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + 45 + ek, genislik, 30)
        End If
        ' Form5.max_saat sets how many slot columns are drawn. For each slot, two values from row
        ' ii-1 of Form5.hi (weekday) and Form5.hs (weekend) are stacked 14 units apart inside the
        ' time cell.
        For ii = 1 To Form5.max_saat
            px = LeftMargin + genislik + (ii - 1) * hucre_eni
            e.Graphics.DrawRectangle(Pens.Black, px, UstMargin, hucre_eni, 15)
            If ciz Then
                e.Graphics.DrawRectangle(Pens.Black, px, UstMargin + ek, hucre_eni, 15)
            End If
            e.Graphics.DrawString(ii, font, SBrush, px + 12, UstMargin - 1)
            If ciz Then

                e.Graphics.DrawString(ii, font, SBrush, px + 12, UstMargin - 1 + ek)
            End If

            e.Graphics.DrawRectangle(Pens.Black, px, UstMargin + 15, hucre_eni, 30)
            If ciz Then
                e.Graphics.DrawRectangle(Pens.Black, px, UstMargin + 15 + ek, hucre_eni, 30)
            End If

            e.Graphics.DrawString(Form5.hi.Rows(ii - 1).Cells(0).Value, fonty, SBrush, px + 6, UstMargin + 20)
            e.Graphics.DrawString(Form5.hi.Rows(ii - 1).Cells(1).Value, fonty, SBrush, px + 6, UstMargin + 34)
            If ciz Then
                e.Graphics.DrawString(Form5.hi.Rows(ii - 1).Cells(0).Value, fonty, SBrush, px + 6, UstMargin + 20 + ek)
            End If
            If ciz Then
                e.Graphics.DrawString(Form5.hi.Rows(ii - 1).Cells(1).Value, fonty, SBrush, px + 6, UstMargin + 34 + ek)

            End If
            e.Graphics.DrawRectangle(Pens.Black, px, UstMargin + 45, hucre_eni, 30)
            If ciz Then


                e.Graphics.DrawRectangle(Pens.Black, px, UstMargin + 45 + ek, hucre_eni, 30)
            End If

            e.Graphics.DrawString(Form5.hs.Rows(ii - 1).Cells(0).Value, fonty, SBrush, px + 6, UstMargin + 50)
            e.Graphics.DrawString(Form5.hs.Rows(ii - 1).Cells(1).Value, fonty, SBrush, px + 6, UstMargin + 64)
            If ciz Then
                e.Graphics.DrawString(Form5.hs.Rows(ii - 1).Cells(0).Value, fonty, SBrush, px + 6, UstMargin + 50 + ek)
            End If
            If ciz Then
                e.Graphics.DrawString(Form5.hs.Rows(ii - 1).Cells(1).Value, fonty, SBrush, px + 6, UstMargin + 64 + ek)

            End If
        Next

        UstMargin = UstMargin + 75


        ' pazartesi_y keeps the top of the Monday row, so lessons can later be placed by day
        ' number; each day row is 28 high.
        Dim pazartesi_y As Integer
        pazartesi_y = UstMargin
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin, hucre_eni, 28)
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + ek, genislik, 28)
        End If
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin + ek, hucre_eni, 28)
        End If
        ' The first slot column is drawn before the loop, so the loop starts at 2 and places
        ' column ii at LeftMargin + genislik + hucre_eni*(ii-1).
        For ii = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            If ciz Then
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)
            End If
        Next
        e.Graphics.DrawString("Pazartesi", fonty, SBrush, LeftMargin + 7, UstMargin + 8)
        If ciz Then
            e.Graphics.DrawString("Pazartesi", fonty, SBrush, LeftMargin + 7, UstMargin + 8 + ek)
        End If
        UstMargin = UstMargin + 28

        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin, hucre_eni, 28)
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + ek, genislik, 28)
        End If
        If ciz Then

            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin + ek, hucre_eni, 28)
        End If
        For ii = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            If ciz Then


                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)
            End If
        Next
        e.Graphics.DrawString("Salı", fonty, SBrush, LeftMargin + 7, UstMargin + 8)
        If ciz Then
            e.Graphics.DrawString("Salı", fonty, SBrush, LeftMargin + 7, UstMargin + 8 + ek)
        End If
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin, hucre_eni, 28)
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + ek, genislik, 28)
        End If
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin + ek, hucre_eni, 28)
        End If
        For ii = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            If ciz Then

                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)
            End If
        Next
        e.Graphics.DrawString("Çarşamba", fonty, SBrush, LeftMargin + 7, UstMargin + 8)
        If ciz Then
            e.Graphics.DrawString("Çarşamba", fonty, SBrush, LeftMargin + 7, UstMargin + 8 + ek)
        End If
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin, hucre_eni, 28)

        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + ek, genislik, 28)
        End If
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin + ek, hucre_eni, 28)
        End If
        For ii = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            If ciz Then
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)
            End If
        Next
        e.Graphics.DrawString("Perşembe", fonty, SBrush, LeftMargin + 7, UstMargin + 8)

        If ciz Then
            e.Graphics.DrawString("Perşembe", fonty, SBrush, LeftMargin + 7, UstMargin + 8 + ek)
        End If
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin, hucre_eni, 28)

        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + ek, genislik, 28)
        End If
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin + ek, hucre_eni, 28)
        End If
        For ii = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            If ciz Then
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)
            End If
        Next
        e.Graphics.DrawString("Cuma", fonty, SBrush, LeftMargin + 7, UstMargin + 8)
        If ciz Then
            e.Graphics.DrawString("Cuma", fonty, SBrush, LeftMargin + 7, UstMargin + 8 + ek)
        End If
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin, hucre_eni, 28)
        If ciz Then

            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + ek, genislik, 28)
        End If
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin + ek, hucre_eni, 28)
        End If
        For ii = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            If ciz Then
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)
            End If
        Next
        e.Graphics.DrawString("Cumartesi", fonty, SBrush, LeftMargin + 7, UstMargin + 8)
        If ciz Then

            e.Graphics.DrawString("Cumartesi", fonty, SBrush, LeftMargin + 7, UstMargin + 8 + ek)
        End If
        UstMargin = UstMargin + 28
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin, genislik, 28)
        e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin, hucre_eni, 28)
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin, UstMargin + ek, genislik, 28)
        End If
        If ciz Then
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik, UstMargin + ek, hucre_eni, 28)
        End If
        For ii = 2 To Form5.max_saat
            e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin, hucre_eni, 28)
            If ciz Then
                e.Graphics.DrawRectangle(Pens.Black, LeftMargin + genislik + hucre_eni * (ii - 1), UstMargin + ek, hucre_eni, 28)
            End If
        Next

        e.Graphics.DrawString("Pazar", fonty, SBrush, LeftMargin + 7, UstMargin + 8)
        If ciz Then
            e.Graphics.DrawString("Pazar", fonty, SBrush, LeftMargin + 7, UstMargin + 8 + ek)
        End If
        'tabloyu eslemek icin UstMargin = UstMargin + 28 gerekiyor.

        UstMargin = UstMargin + 28
        ' tablo_alti is the bottom of the Sunday row, where the hour totals and signature lines
        ' are drawn; UstMargin goes back to the Monday row top for placing lessons.
        tablo_alti = UstMargin

        UstMargin = pazartesi_y

        Dim r As Integer
        Dim DersYazi, SinifYazi As String
        Dim l As Integer

        ' Each schedule row holds one teacher and one day. Cells(0) is compared after trimming
        ' with the teacher key, Cells(1) is the day number from 1 to 7, and Cells(34) is added to
        ' that teacher's weekly total. Every row is checked against both teachers on the sheet.
        For r = 0 To Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1

            If Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(0).Value) = ogr Then

                ' The day number picks the grid row; for example, day 3 gives pazartesi_y + 56, which
                ' is the Çarşamba row.
                yp = UstMargin + (Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(1).Value - 1) * 28
                ToplamSaat = ToplamSaat + Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(34).Value
                ' Cells 2 to 33 form 16 pairs; pair l goes into slot column (l-2)/2, so l=2 is
                ' column 0 and l=6 is column 2. Cell l+1 is drawn on the upper line and cell l
                ' below it, both in proper case. A slot is skipped when cell l is blank, even if
                ' l+1 has text.
                For l = 2 To 32 Step 2
                    If Len(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(l).Value)) > 0 Then
                        DersYazi = StrConv(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(l).Value), VbStrConv.ProperCase)
                        SinifYazi = StrConv(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(l + 1).Value), VbStrConv.ProperCase)
                        e.Graphics.DrawString(SinifYazi, fonty, SBrush, LeftMargin + genislik + hucre_eni * (l - 2) / 2, yp + 3)
                        e.Graphics.DrawString(DersYazi, fonty, SBrush, LeftMargin + genislik + hucre_eni * (l - 2) / 2, yp + 14)
                    End If
                Next
            End If

            ' When ciz is False the lower teacher key is the dash placeholder, and this guard
            ' stops any lookups for it.
            If ciz Then


                If Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(0).Value) = ogrs Then

                    yp = UstMargin + (Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(1).Value - 1) * 28

                    ToplamSaat2 = ToplamSaat2 + Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(34).Value

                    For l = 2 To 32 Step 2
                        If Len(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(l).Value)) > 0 Then

                            DersYazi = StrConv(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(l).Value), VbStrConv.ProperCase)
                            SinifYazi = StrConv(Trim(Form5.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(r).Cells(l + 1).Value), VbStrConv.ProperCase)
                            e.Graphics.DrawString(SinifYazi, fonty, SBrush, LeftMargin + genislik + hucre_eni * (l - 2) / 2, yp + 3 + ek)
                            e.Graphics.DrawString(DersYazi, fonty, SBrush, LeftMargin + genislik + hucre_eni * (l - 2) / 2, yp + 14 + ek)

                        End If
                    Next
                End If
            End If
        Next

        ' Each teacher's total is the sum of Cells(34) over that teacher's matching rows, printed
        ' just under the grid.
        e.Graphics.DrawString("Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & ToplamSaat, fonty, SBrush, LeftMargin, tablo_alti + 5)
        If ciz Then
            e.Graphics.DrawString("Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & ToplamSaat2, fonty, SBrush, LeftMargin, tablo_alti + ek + 5)
        End If
        ' Signature block 35 below the grid: an "original received" line with a blank date on the
        ' left, and the principal's name and title on the right.
        tablo_alti = tablo_alti + 35
        e.Graphics.DrawString("Aslını Aldım", font, SBrush, LeftMargin + 50, tablo_alti)
        e.Graphics.DrawString(mudur, font, SBrush, RightMargin - 100, tablo_alti)
        If ciz Then
            e.Graphics.DrawString("Aslını Aldım", font, SBrush, LeftMargin + 50, tablo_alti + ek)
        End If
        If ciz Then
            e.Graphics.DrawString(mudur, font, SBrush, RightMargin - 100, tablo_alti + ek)
        End If
        tablo_alti = tablo_alti + 20

        e.Graphics.DrawString("..... / ..... / .....", font, SBrush, LeftMargin + 40, tablo_alti)
        e.Graphics.DrawString("Okul Müdürü", font, SBrush, RightMargin - 100, tablo_alti)

        If ciz Then
            e.Graphics.DrawString("..... / ..... / .....", font, SBrush, LeftMargin + 40, tablo_alti + ek)
        End If
        If ciz Then
            e.Graphics.DrawString("Okul Müdürü", font, SBrush, RightMargin - 100, tablo_alti + ek)
        End If

        ' The cut line and the footer text above it sit at half the page height, between the two
        ' copies of the letter.
        e.Graphics.DrawString("www.ornekyazilim.example", font6, SBrush, PageMargin - 40, Math.Round(e.PageBounds.Height / 2, 0) - 17)

        e.Graphics.DrawString("✂------------------------------------------------------------------------------------------------------------------------------------------------------------", font, SBrush, LeftMargin + 12, Math.Round(e.PageBounds.Height / 2, 0))

        ' Two teachers are used per sheet, so the next sheet starts two rows further on. For
        ' example, with 5 rows SiraTut goes 0, 2, 4, then 6, which is more than 4, so the third
        ' sheet is the last.
        SiraTut = SiraTut + 2

        If SiraTut <= Form5.DataGridView1.Rows.Count - 1 Then
            e.HasMorePages = True
            UstMargin = e.MarginBounds.Top - 60
            SayfaNo = SayfaNo + 1
        Else

            ' On the last sheet the preview gets one row per sheet produced, so all sheets are
            ' stacked vertically and the wheel handler can page through them.
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If
    End Sub
End Class
