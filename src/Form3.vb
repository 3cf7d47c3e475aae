Imports System.Runtime.InteropServices

''' <summary>
''' Builds a per-teacher report of lessons taught from three tables that are loaded into
''' hidden-style grids at form load. For each teacher row, it scans the weekly program rows whose
''' first cell matches the teacher's first cell and reads their 16 lesson/class slot pairs.
''' yerlestir tallies these pairs into DataGridView1, which then holds one row per class and lesson
''' with a count. The tally is drawn one teacher per page by PrintPage, or written to an Excel
''' workbook by Label1_Click. Every action that starts a print or re-renders the preview first
''' resets SiraTut and SayfaNo, because PrintPage advances SiraTut across calls and a new run must
''' begin at the first teacher.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' SiraTut is the row index in TABLO_OGRETMENDataGridView1 of the teacher the next PrintPage
    ''' call draws, and rises by one per page; SayfaNo counts the pages of the current run and
    ''' finally becomes the preview's row count.
    ''' </summary>
    Public SiraTut, SayfaNo, Toplam As Integer

    ''' <summary>
    ''' Win32 message ids: WndProc catches the wheel message and sends vertical scroll commands to
    ''' the preview control.
    ''' </summary>
    Private Const WM_MOUSEWHEEL As Integer = &H20A
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_LINEUP As Integer = &H0
    Private Const SB_LINEDOWN As Integer = &H1
    Private Const SB_PAGEUP As Integer = &H2
    Private Const SB_PAGEDOWN As Integer = &H3
    Private Const SB_ENDSCROLL As Integer = &H8

    ''' <summary>
    ''' Plain SendMessage import; WndProc passes the scroll command as wp and a zero lp.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' The three Fill calls populate the dataset tables behind the binding sources, so the bound
    ''' grids have rows before any page is drawn or exported.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI)

        ' Sorting by column 1 (ADI) fixes the teacher order for both printing and Excel, since
        ' both walk this grid by row index.
        TABLO_OGRETMENDataGridView1.Sort(TABLO_OGRETMENDataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        SayfaNo = 1
        ' Zoom 1 matches the track bar's starting value of 100.
        PrintPreviewControl1.Zoom = 1
        ' Reparenting the transparent labels onto the picture boxes, at 0,0, lets the header
        ' images show behind their text.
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
    ''' Reassigning Document makes the preview render its pages again, which calls PrintPage from
    ''' SiraTut onward; that is why the counters are reset first.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Toplam = 0 'EĞER BU OLMAZSA 2.SAYFANIN ÇIKTISI HATALI OLUYOR.
        SiraTut = 0
        SayfaNo = 1

        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
        PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' The track bar runs 25 to 500 in steps of 25, so zoom spans 0.25 to 5.0; for example,
        ' value 150 gives zoom 1.5 and the text "Zoom : %150".
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label8.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    ''' <summary>
    ''' Hover highlight for the clickable labels; leaving restores 242,242,242, the back colour set
    ''' in the designer.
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


    ''' <summary>
    ''' PageSetupDialog1 edits PrintDocument1's page settings because the designer links them. The
    ''' counters are reset whatever the result, but the preview is rebuilt only on OK.
    ''' </summary>
    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        Dim SonucPrinter As DialogResult

        SonucPrinter = PageSetupDialog1.ShowDialog
        Toplam = 0 'EĞER BU OLMAZSA 2.SAYFANIN ÇIKTISI HATALI OLUYOR.
        SiraTut = 0
        SayfaNo = 1

        If SonucPrinter = Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = PrintDocument1
            PrintPreviewControl1.InvalidatePreview() ' Mono's Document setter does not render the pages again
        End If
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        Dim SonucPrinter As DialogResult

        Toplam = 0 'EĞER BU OLMAZSA 2.SAYFANIN ÇIKTISI HATALI OLUYOR.
        SiraTut = 0
        SayfaNo = 1
        ' PrintDialog1 is also linked to PrintDocument1, so the printer and options chosen here
        ' apply to the Print call below.
        PrintDialog1.AllowSomePages = True 'SAYFA SEÇİLSİN İSTİYORSAK
        PrintDialog1.ShowHelp = True
        SonucPrinter = PrintDialog1.ShowDialog

        If SonucPrinter = Windows.Forms.DialogResult.OK Then
            ' Printing runs PrintPage once per teacher, starting from SiraTut 0, which was set
            ' above.
            PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        Toplam = 0 'EĞER BU OLMAZSA 2.SAYFANIN ÇIKTISI HATALI OLUYOR.
        SiraTut = 0
        SayfaNo = 1
        ' Prints at once with the current printer settings and shows no dialog; the counters must
        ' be reset first for the same reason as in the preview.
        PrintDocument1.PrintController = New Printing.StandardPrintController() ' Mono's preview keeps its own controller on the document
        PrintDocument1.Print()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing, by Çıkış or the close box, disposes the window, so the next opening starts afresh.
    ''' Under Mono a dialog disposed before it closes leaves the window that opened it disabled.
    ''' </summary>
    Private Sub Form3_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    ''' <summary>
    ''' The wheel delta sits in the high word of WParam; an arithmetic right shift of the Int64
    ''' keeps its sign. For example, a delta of -120 gives a negative i, and the preview scrolls one
    ''' page down.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If (m.Msg = WM_MOUSEWHEEL) Then
            Dim i As Integer = CInt(m.WParam.ToInt64 << 32 >> 48)
            If (i < 0) Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEDOWN, IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEUP, IntPtr.Zero)
            End If
            ' ENDSCROLL closes the scroll command. The message is still passed to the base class
            ' afterward.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_ENDSCROLL, IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Adds one occurrence of a class/lesson pair to DataGridView1 (column 0 class, 1 lesson, 2
    ''' count). It searches rows linearly on trimmed cells 0 and 1 and increments the first match;
    ''' otherwise it appends a new row with count "1". For example, three calls with lesson
    ''' "Matematik" and class "5A" leave one row "5A | Matematik | 3". It always returns 1, and
    ''' callers ignore the result.
    ''' </summary>
    Public Function yerlestir(bakders As String, baksinif As String)
        Dim sutdeger As Integer
        Dim sayac1 As Integer
        Dim kayitli As Boolean

        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Rows.Add(baksinif, bakders, "1")
        Else 'SINIF ADI VE DERS KONTROL EDILECEK
            kayitli = False

            For sayac1 = 0 To DataGridView1.Rows.Count - 1
                If baksinif = Trim(DataGridView1.Rows(sayac1).Cells(0).Value) And bakders = Trim(DataGridView1.Rows(sayac1).Cells(1).Value) Then
                    ' The count cell may hold the string "1" from Rows.Add or an integer from an
                    ' earlier increment; implicit conversion to Integer handles both.
                    sutdeger = DataGridView1.Rows(sayac1).Cells(2).Value 'KAYITLI ISE SATIRIN ADET SUTUNUNDAKI SAYIYI AL
                    sutdeger = sutdeger + 1 ' 1 (BIR) ARTTIR
                    DataGridView1.Rows(sayac1).Cells(2).Value = sutdeger 'YENI DEGERI SATIRIN ADET SUTUNUNA YERLESDIR
                    kayitli = True
                    Exit For
                End If
            Next

            If kayitli = False Then 'DATAGRIDDE KAYITLI DEGILSE YENI SATIR OLUSTUR
                DataGridView1.Rows.Add(baksinif, bakders, "1")
            End If
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Looks up a short lesson name in TABLO_DERSDataGridView column 2 (DERS_KISA_ADI) and returns
    ''' column 1 (DERS_ADI) of the first match. If nothing matches, the input comes back unchanged,
    ''' so an empty slot stays empty unless some lesson row has a blank short name.
    ''' </summary>
    Public Function uzun_ad_bul(kisa As String)
        Dim donenuzunad As String

        donenuzunad = kisa

        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            For i = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                If kisa = Trim(TABLO_DERSDataGridView.Rows(i).Cells(2).Value) Then
                    donenuzunad = TABLO_DERSDataGridView.Rows(i).Cells(1).Value
                    Exit For
                End If
            Next

        End If

        Return donenuzunad
    End Function

    ''' <summary>
    ''' Draws one teacher, the row at SiraTut, per call. With no teachers it produces no further
    ''' page.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A page range chosen in the print dialog is printed by AraliktaYazdir, which calls back here.
        If AraliktaYazdir(sender, e, PrintDocument1, Function() SayfaNo, AddressOf PrintDocument1_PrintPage) Then Return
        'KAYITLI ÖĞRETMEN YOKSA YAZDIRILACAK SAYFA YOK
        If TABLO_OGRETMENDataGridView1.Rows.Count = 0 Then
            e.HasMorePages = False
            Exit Sub
        End If

        Dim DersUzunAdi As String
        ' Fonts and brush are created again on every page call.
        Dim IcBas As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Dim KalinYazi As New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

        Dim Brush As New System.Drawing.SolidBrush(Color.Black)

        Dim SatirNumarasi As Integer, SatirDizisi As Integer, ToplamDersSaati As Integer
        Dim OgretmenNo As String

        ' The layout starts 20 units above the top margin; the footer line sits 75 units below the
        ' bottom margin.
        Dim sayfasol As Single = e.MarginBounds.Left
        Dim sayfaust As Single = e.MarginBounds.Top - 20  'ÜSTTEN BOSLUK BIRAKILDI
        Dim sayfaalt As Single = e.MarginBounds.Bottom + 75 'ALTTAN BOSLUK BIRAKILDI

        Dim BaslikSol As Single

        Dim CizgiBaslangic, CizgiBitis As Integer
        Dim UnvanKodu, UnvanAdi As String

        e.Graphics.DrawString("www.ornekyazilim.example", IcBas, Brush, e.MarginBounds.Left, sayfaalt)

        ' Column offsets from the left margin: Ders at 0, Sınıf at 320, Saat at 320+270=590.
        CizgiBaslangic = 320
        CizgiBitis = 270

        ' Cell 4 is UNVAN_ID, read as text. Codes 0 to 4 map to a title; any other value leaves
        ' the title empty.
        UnvanKodu = Trim(TABLO_OGRETMENDataGridView1.Rows(SiraTut).Cells(4).Value)

        UnvanAdi = ""

        If UnvanKodu = "0" Then
            UnvanAdi = "Sınıf"
        End If

        If UnvanKodu = "1" Then
            UnvanAdi = "Branş"
        End If

        If UnvanKodu = "2" Then
            UnvanAdi = "Müdür Yrd."
        End If

        If UnvanKodu = "3" Then
            UnvanAdi = "Müdür Baş Yrd."
        End If

        If UnvanKodu = "4" Then
            UnvanAdi = "Müdür"
        End If

        '###################################
        BaslikSol = Convert.ToSingle((e.PageBounds.Width / 2) - (e.Graphics.MeasureString("ÖĞRETMENLERİN VERDİĞİ DERSLER", IcBas).Width / 2))
        ' Centres the heading: x is half the page width minus half the heading's width. The width
        ' is measured in IcBas, while the heading is drawn in the bold KalinYazi.
        e.Graphics.DrawString("ÖĞRETMENLERİN VERDİĞİ DERSLER", KalinYazi, Brush, BaslikSol, sayfaust)

        sayfaust = sayfaust + 45
        e.Graphics.DrawString("Adı Soyadı", IcBas, Brush, sayfasol, sayfaust)
        e.Graphics.DrawString("Branşı", IcBas, Brush, sayfasol + 220, sayfaust)
        e.Graphics.DrawString("Ünvanı", IcBas, Brush, sayfasol + 420, sayfaust)
        e.Graphics.DrawString("Kodu", IcBas, Brush, sayfasol + 500, sayfaust)
        sayfaust = sayfaust + 20

        ' Cells 1, 3 and 2 are ADI, BRANSI and KODU, following the column order in the designer.
        e.Graphics.DrawString(Trim(TABLO_OGRETMENDataGridView1.Rows(SiraTut).Cells(1).Value), IcBas, Brush, sayfasol, sayfaust)
        e.Graphics.DrawString(Trim(TABLO_OGRETMENDataGridView1.Rows(SiraTut).Cells(3).Value), IcBas, Brush, sayfasol + 220, sayfaust)
        e.Graphics.DrawString(UnvanAdi, IcBas, Brush, sayfasol + 420, sayfaust)
        e.Graphics.DrawString(Trim(TABLO_OGRETMENDataGridView1.Rows(SiraTut).Cells(2).Value), IcBas, Brush, sayfasol + 500, sayfaust)

        '###################################
        sayfaust = sayfaust + 25

        e.Graphics.DrawString("Ders", IcBas, Brush, sayfasol, sayfaust)
        e.Graphics.DrawString("Sınıf", IcBas, Brush, sayfasol + CizgiBaslangic, sayfaust)
        e.Graphics.DrawString("Saat", IcBas, Brush, sayfasol + CizgiBaslangic + CizgiBitis, sayfaust)

        ' The teacher key is cell 0 (INDEX), compared below with cell 0 (OGRETMEN_ID) of each
        ' program row.
        OgretmenNo = Trim(TABLO_OGRETMENDataGridView1.Rows(SiraTut).Cells(0).Value)

        ToplamDersSaati = 0
        'ÖĞRETMENİN DERS PROGRAMINI(SAAT) BURADA YERLEŞTİRİYORUM
        DataGridView1.Rows.Clear()

        ' Each matching program row holds 16 slots: cells 2, 4 … 32 are DERS_1 … DERS_16, and each
        ' is followed by its SINIF_n at +1. Every non-empty slot adds one hour. For example,
        ' "MAT"/"5A" in two Monday slots and one Wednesday slot gives a count of 3. DataGridView1
        ' was cleared above, so the tally covers this teacher only.
        For SatirDizisi = 0 To OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
            If Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(SatirDizisi).Cells(0).Value) = OgretmenNo Then
                For SatirNumarasi = 2 To 32 Step 2
                    'DataGridView1 ÖĞRETMENİN SINIF VE DERS LİSTESİNİ OLUŞTURUR
                    DersUzunAdi = uzun_ad_bul(Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(SatirDizisi).Cells(SatirNumarasi).Value))
                    ' Empty slots are skipped, so free periods add no rows.
                    If Len(DersUzunAdi) > 0 Then 'BOŞ DERSLERİ YAZDIRMIYORUM
                        yerlestir(DersUzunAdi, Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(SatirDizisi).Cells(SatirNumarasi + 1).Value))
                    End If
                Next
            End If
        Next

        'DataGridView1 DEKİ ÖĞRETMENİN DERS LİSTESİNİ YAZDIR
        If DataGridView1.Rows.Count > 0 Then
            ' Rows are sorted by the class column as text, ascending.
            DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For SatirNumarasi = 0 To DataGridView1.Rows.Count - 1
                sayfaust = sayfaust + 20
                e.Graphics.DrawString(DataGridView1.Rows(SatirNumarasi).Cells(1).Value, IcBas, Brush, sayfasol, sayfaust)
                e.Graphics.DrawString(DataGridView1.Rows(SatirNumarasi).Cells(0).Value, IcBas, Brush, sayfasol + CizgiBaslangic, sayfaust)
                e.Graphics.DrawString(DataGridView1.Rows(SatirNumarasi).Cells(2).Value, IcBas, Brush, sayfasol + CizgiBaslangic + CizgiBitis, sayfaust)
                ' The total is the sum of the count cells; for example, counts 3, 2 and 1 give 6.
                ToplamDersSaati = ToplamDersSaati + DataGridView1.Rows(SatirNumarasi).Cells(2).Value 'Her dersin saati toplam ders saatine ekleniyor
            Next
        End If

        sayfaust = sayfaust + 25
        e.Graphics.DrawString("Toplam Ders Saati", IcBas, Brush, sayfasol, sayfaust)
        ' When the total is zero, the label is printed with a blank value.
        If ToplamDersSaati > 0 Then
            e.Graphics.DrawString(ToplamDersSaati, IcBas, Brush, sayfasol + CizgiBaslangic + CizgiBitis, sayfaust)
        Else
            e.Graphics.DrawString("", IcBas, Brush, sayfasol + CizgiBaslangic + CizgiBitis, sayfaust)
        End If

        '###################################
        SiraTut = SiraTut + 1
        sayfaust = sayfaust + 20

        '===========================================

        ' Sırada yazdırılacak öğretmen varsa bir sonraki sayfaya geç
        If SiraTut <= (TABLO_OGRETMENDataGridView1.Rows.Count - 1) Then
            ' Setting HasMorePages to True makes PrintDocument call PrintPage again, now for the
            ' next teacher at the raised SiraTut.
            e.HasMorePages = True
            sayfaust = e.MarginBounds.Top
            ' Bir sonraki sayfanın numarası
            SayfaNo = SayfaNo + 1

        Else
            ' Öğretmenler bitti; önizlemedeki sayfa sayısı ayarlanıyor
            PrintPreviewControl1.Rows = SayfaNo
            ' Boş sayfa oluşmaması için başka sayfa yok
            e.HasMorePages = False
        End If

    End Sub

    ''' <summary>
    ''' Exports every teacher to Excel through late-bound COM, one block per teacher with a page
    ''' break between blocks. OgretmenSirasi is the teacher row index, so print state is untouched.
    ''' With no teachers, Excel is never started.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        'TABLO BOS ISE AKTARMA YAPMA
        If TABLO_OGRETMENDataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim UnvanAdi, UnvanKodu As String
        Dim OgretmenSirasi As Integer
        ' ExcelSatiri is the running worksheet row number, starting at row 1.
        Dim ExcelSatiri As Integer
        Dim OgretmenNo, DersUzunAdi As String
        Dim Kitap, Sayfa, Excel As Object
        Dim SatirDizisi, SatirNumarasi, ToplamDersSaati As Integer

        ExcelSatiri = 1

        ' Refresh paints the wait panel at once, because the export loop below runs on the UI
        ' thread.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        ' Excel holds the Excel Application. Its Columns, Cells, Range and Selection act on the
        ' active sheet, which right after Workbooks.Add is the new workbook's sheet; Sayfa
        ' refers to that same first sheet.
        Excel = CreateObject("Excel.Application")
        Kitap = Excel.Workbooks.Add

        ' SÜTUN GENİŞLİKLERİNİN AYARLANMASI
        Sayfa = Kitap.Worksheets(1)
        With Excel
            .Columns("A").columnwidth = 16
            .Columns("B").columnwidth = 13
            .Columns("C").columnwidth = 6
            .Columns("D").columnwidth = 6
            .Columns("E").columnwidth = 6
            .Columns("F").columnwidth = 6
            .Columns("G").columnwidth = 6
            .Columns("H").columnwidth = 6
            .Columns("I").columnwidth = 9
        End With

        '###################################################################
        ' TABLO_OGRETMENDataGridView1'DEKİ KAYITLI TÜM ÖĞRETMENLER SIRAYLA AKTARILIR

        For OgretmenSirasi = 0 To TABLO_OGRETMENDataGridView1.Rows.Count - 1

            'SIRADAKİ ÖĞRETMENİN ADI, UNVANI VE ALANI
            '*******************************************
            OgretmenNo = Trim(TABLO_OGRETMENDataGridView1.Rows(OgretmenSirasi).Cells(0).Value)

            ' Uses the same title-code mapping as PrintPage, from cell 4.
            UnvanKodu = Trim(TABLO_OGRETMENDataGridView1.Rows(OgretmenSirasi).Cells(4).Value)
            UnvanAdi = ""
            ToplamDersSaati = 0
            'ÖĞRETMENİN DERS PROGRAMINI(SAAT) BURADA YERLEŞTİRİYORUM
            DataGridView1.Rows.Clear()
            If UnvanKodu = "0" Then
                UnvanAdi = "Sınıf"
            End If

            If UnvanKodu = "1" Then
                UnvanAdi = "Branş"
            End If

            If UnvanKodu = "2" Then
                UnvanAdi = "Müdür Yrd."
            End If

            If UnvanKodu = "3" Then
                UnvanAdi = "Müdür Baş Yrd."
            End If

            If UnvanKodu = "4" Then
                UnvanAdi = "Müdür"
            End If

            ' ÖĞRETMEN ADI UNVANI VE BRANŞININ OLACAĞI ÜST KISIM
            '*************************************************

            ' BAŞLIK KISMI
            Excel.Range(Excel.Cells(ExcelSatiri, 1), Excel.Cells(ExcelSatiri, 9)).Select()

            Excel.Selection.Merge()

            Excel.Selection.horizontalAlignment = 3

            Excel.Cells(ExcelSatiri, 1).Value = "ÖĞRETMENLERİN VERDİĞİ DERSLER"

            ' Block layout for a teacher starting at row r: title at r, headers at r+2, values at
            ' r+3, list header at r+5, lessons from r+7. For example, with r=1 and two lessons,
            ' the lessons go to rows 8 and 9 and the total to row 10, and the next block starts at
            ' row 11.
            ExcelSatiri = ExcelSatiri + 2
            Excel.Cells(ExcelSatiri, 1).Value = "ADI SOYADI"

            Excel.Cells(ExcelSatiri, 3).Value = "BRANŞI"

            Excel.Cells(ExcelSatiri, 5).Value = "ÜNVANI"

            Excel.Cells(ExcelSatiri, 7).Value = "KODU"
            ExcelSatiri = ExcelSatiri + 1

            ' ADI, BRANŞI, ÜNVANI VE KODU YAZILIYOR
            '********************************
            Excel.Cells(ExcelSatiri, 1).Value = Trim(TABLO_OGRETMENDataGridView1.Rows(OgretmenSirasi).Cells(1).Value)

            Excel.Cells(ExcelSatiri, 3).Value = Trim(TABLO_OGRETMENDataGridView1.Rows(OgretmenSirasi).Cells(3).Value)

            Excel.Cells(ExcelSatiri, 5).Value = UnvanAdi

            Excel.Cells(ExcelSatiri, 7).Value = Trim(TABLO_OGRETMENDataGridView1.Rows(OgretmenSirasi).Cells(2).Value)

            ExcelSatiri = ExcelSatiri + 2
            Excel.Cells(ExcelSatiri, 1).Value = "DERS"

            Excel.Cells(ExcelSatiri, 2).Value = "SINIF"

            Excel.Cells(ExcelSatiri, 3).Value = "SAAT"
            ExcelSatiri = ExcelSatiri + 1

            ' ÖĞRETMEN DERS SAATLERİNİN LİSTELENECEĞİ KISIM
            '***********************************************
            For SatirDizisi = 0 To OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                If Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(SatirDizisi).Cells(0).Value) = OgretmenNo Then
                    For SatirNumarasi = 2 To 32 Step 2
                        'DataGridView1 ÖĞRETMENİN SINIF VE DERS LİSTESİNİ OLUŞTURUR
                        DersUzunAdi = uzun_ad_bul(Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(SatirDizisi).Cells(SatirNumarasi).Value))
                        If Len(DersUzunAdi) > 0 Then 'BOŞ DERSLERİ YAZDIRMIYORUM
                            yerlestir(DersUzunAdi, Trim(OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(SatirDizisi).Cells(SatirNumarasi + 1).Value))
                        End If
                    Next
                End If
            Next

            'DataGridView1 DEKİ ÖĞRETMENİN DERS LİSTESİNİ AKTAR
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                For SatirNumarasi = 0 To DataGridView1.Rows.Count - 1
                    ExcelSatiri = ExcelSatiri + 1
                    ' Column A takes the lesson, B the class and C the count.
                    Excel.Cells(ExcelSatiri, 1).Value = DataGridView1.Rows(SatirNumarasi).Cells(1).Value

                    Excel.Cells(ExcelSatiri, 2).Value = DataGridView1.Rows(SatirNumarasi).Cells(0).Value

                    Excel.Cells(ExcelSatiri, 3).Value = DataGridView1.Rows(SatirNumarasi).Cells(2).Value
                    ToplamDersSaati = ToplamDersSaati + DataGridView1.Rows(SatirNumarasi).Cells(2).Value 'Her dersin saati toplam ders saatine ekleniyor
                Next
            End If

            'TOPLAM SAAT
            ExcelSatiri = ExcelSatiri + 1
            If ToplamDersSaati > 0 Then
                ' The total is written as text into column A of the row after the last lesson.
                Excel.Cells(ExcelSatiri, 1).Value = "Toplam Ders Saati : " & ToplamDersSaati

            Else
                Excel.Cells(ExcelSatiri, 1).Value = "Toplam Ders Saati : "
            End If

            ExcelSatiri = ExcelSatiri + 1

            ' The page break goes on the row where the next teacher's title will be written, so
            ' each teacher starts a new printed page.
            Sayfa.Rows(ExcelSatiri).PageBreak = -4135 ' SONRAKİ ÖĞRETMEN YENİ SAYFADAN BAŞLASIN
        Next

        '###################################################################

        BeklePanel.Visible = False
        ' The workbook is shown only after all teachers are written; Excel stays open with the
        ' unsaved workbook.
        Excel.Visible = True
        Excel.Range("A1:A1").Select()

        ' Runs a full garbage collection after the export. The COM objects in Excel, Kitap
        ' and Sayfa are not released explicitly.
        GC.Collect()
    End Sub

End Class
