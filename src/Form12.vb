Imports System.ComponentModel

''' <summary>
''' Prepares the data on load and builds an Excel sheet on click. Form12_Load fills the three typed
''' tables and copies the classes into DataGridView2 with a numeric key taken from each class name,
''' then sorts them by that key. It also stores in the per-day _max fields the highest filled lesson
''' slot for each day, and splits TABLO_SAAT into the hi and hs start/end lists. Label1_Click reads
''' only that prepared state: it lays out one column block for each day whose _max is above zero,
''' records each block's first column in the _bas fields, and writes each class's lessons into its
''' row. Load must therefore run before the click.
''' </summary>
Public Class Form12

    ''' <summary>
    ''' Highest DERS slot number filled for that day across all classes, from 0 to 16. It is also
    ''' the number of Excel columns the day gets. Set in Form12_Load and read in Label1_Click.
    ''' </summary>
    Dim pazartesi_max As Integer
    Dim sali_max As Integer
    Dim carsamba_max As Integer
    Dim persembe_max As Integer
    Dim cuma_max As Integer
    Dim cumartesi_max As Integer
    Dim pazar_max As Integer
    ''' <summary>
    ''' First Excel column of the day's block. Label1_Click assigns it only when the matching _max
    ''' is above zero. A day whose _max is zero has no filled lesson in the plan, so its _bas is
    ''' never used when lesson cells are written.
    ''' </summary>
    Dim pazartesi_bas As Integer
    Dim sali_bas As Integer
    Dim carsamba_bas As Integer
    Dim persembe_bas As Integer
    Dim cuma_bas As Integer
    Dim cumartesi_bas As Integer
    Dim pazar_bas As Integer

    ''' <summary>
    ''' Sorts DataGridView2 numerically when the first value parses as a number, so the digit key
    ''' "9" comes before "10" instead of after it as in text order. If the second value cannot be
    ''' converted, CDec throws, e.Handled stays False and the grid falls back to its default
    ''' comparison.
    ''' </summary>
    Private Sub DataGridView2_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView2.SortCompare

        If IsNumeric(e.CellValue1) Then
            Try
                Dim sayi_val1 As Decimal = CDec(e.CellValue1)
                Dim sayi_val2 As Decimal = CDec(e.CellValue2)

                If sayi_val1 = sayi_val2 Then
                    e.SortResult = 0
                ElseIf sayi_val2 > sayi_val1 Then
                    ' A negative result when the first value is smaller gives ascending order.
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
                ' eğer sayıya çevrilemediyse standart karşılaştırmayı yap
            End Try
        End If

    End Sub


    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables are filled first because the bound grids read below only hold rows after
        ' these Fill calls. Each adapter clears its table before filling, so filling again does
        ' not duplicate rows.
        Me.TABLO_SAATTableAdapter.Fill(Me.PeryodDataSet.TABLO_SAAT)
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMI)


        'Sınıf Listesine göre DataGridview2

        Dim i, j As Integer
        Dim gun_id, temizle, sadece_sayi As String
        Dim karakterler() As Char
        Dim karakter As Char

        ' Each class row copies INDEX, SINIF_ADI, the digits of the name and SUBE_ID. This is the
        ' column order the click handler reads: 0 is the id, 1 the name and 3 the group id.
        DataGridView2.Rows.Clear()

        For i = 0 To TABLO_SINIFDataGridView.Rows.Count - 1
            temizle = Trim(TABLO_SINIFDataGridView.Rows(i).Cells(1).Value)
            karakterler = temizle.ToCharArray() '' karakterleri diziye aktar
            sadece_sayi = ""

            ' Keeps only the digits, wherever they appear: "10-A" gives "10", "9 Fen 2" gives
            ' "92", and a name without digits gives an empty key, which falls back to text
            ' comparison in DataGridView2_SortCompare.
            For Each karakter In karakterler
                If Char.IsDigit(karakter) Then
                    sadece_sayi = sadece_sayi & karakter '' karakterin rakam olup olmadığını kontrol et ve rakamlari birleştir
                End If
            Next
            '' sinif_id,adi,sube,grup
            DataGridView2.Rows.Add(TABLO_SINIFDataGridView.Rows(i).Cells(0).Value, TABLO_SINIFDataGridView.Rows(i).Cells(1).Value, sadece_sayi, TABLO_SINIFDataGridView.Rows(i).Cells(2).Value)
        Next

        ' Rows sort by the digit key, so the sequence numbers in the Excel sheet follow this
        ' order, not the table order.
        DataGridView2.Sort(DataGridView2.Columns(2), ListSortDirection.Ascending)


        ' Fitting to one page wide is switched on every time the form loads.
        CheckBox1.Checked = True


        ' Counts start at zero. A day with no filled lesson keeps zero and gets no column block in
        ' the sheet.
        pazartesi_max = 0
        sali_max = 0
        carsamba_max = 0
        persembe_max = 0
        cuma_max = 0
        cumartesi_max = 0
        pazar_max = 0

        If (SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count > 0) Then 'Hocası Olan dersler varsa
            ' Cell j holds DERS_(j/2) and cell j+1 its OGRETMEN column, so j from 2 to 32 covers
            ' DERS_1 to DERS_16. Because j rises, the last assignment for a day wins, and the
            ' field ends at the highest filled slot over all classes. If one class has DERS_7 on
            ' gun_id 3 (cell 14) and another has DERS_5, carsamba_max ends at 7. A gap, such as
            ' DERS_2 empty while DERS_3 is filled, still counts as 3.
            For j = 2 To 32 Step 2 '' son 2 sütunu almadı
                For i = 0 To SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                    If (Len(Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(j).Value)) > 0) Then '' 1. dersler boş değilse
                        ' gun_id values 1 to 7 map in order to pazartesi_max through pazar_max;
                        ' any other value is ignored.
                        gun_id = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(i).Cells(1).Value)
                        If gun_id = "1" Then
                            pazartesi_max = j / 2
                        End If
                        If gun_id = "2" Then
                            sali_max = j / 2
                        End If
                        If gun_id = "3" Then
                            carsamba_max = j / 2
                        End If
                        If gun_id = "4" Then
                            persembe_max = j / 2
                        End If
                        If gun_id = "5" Then
                            cuma_max = j / 2
                        End If
                        If gun_id = "6" Then
                            cumartesi_max = j / 2
                        End If
                        If gun_id = "7" Then
                            pazar_max = j / 2
                        End If
                    End If
                Next
            Next
        End If

        'Saat Listesi

        hi.Rows.Clear()
        hs.Rows.Clear()
        'ogleden once hi
        If (TABLO_SAATDataGridView.Rows.Count = 64) Then
            ' Only a 64-row TABLO_SAAT fills the lists. hi row n pairs row n (giris) with row n+16
            ' (cikis) for rows 0 to 31, and hs does the same for rows 32 to 63, so each list has
            ' 16 entries, one per DERS slot. Label1_Click indexes hi and hs by slot, so it needs
            ' these rows for every day that has lessons.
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

            'ogleden sonra hs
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
        ' Hides the wait image, which the designer leaves visible while the form loads.
        BeklePanel.Visible = False
    End Sub

    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        ' Label1 serves as the export button, and hovering changes its background.
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        ' Restores the same gray the designer gives Label1.
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Maps a SUBE_ID string from "1" to "10" to the group label written in column B. The
    ''' comparison is exact, so padded text or any other value gives an empty string; the caller
    ''' passes a trimmed value.
    ''' </summary>
    Public Function grup_bul(ByVal idno As String)
        grup_bul = ""
        If idno = "1" Then
            grup_bul = "L1"
        End If
        If idno = "2" Then
            grup_bul = "L2"
        End If
        If idno = "3" Then
            grup_bul = "L3"
        End If
        If idno = "4" Then
            grup_bul = "L4"
        End If
        If idno = "5" Then
            grup_bul = "MZ"
        End If
        If idno = "6" Then
            grup_bul = "SBS4"
        End If
        If idno = "7" Then
            grup_bul = "SBS5"
        End If
        If idno = "8" Then
            grup_bul = "SBS6"
        End If
        If idno = "9" Then
            grup_bul = "SBS7"
        End If
        If idno = "10" Then
            grup_bul = "SBS8"
        End If
    End Function

    ''' <summary>
    ''' Builds the sheet through late-bound Excel COM calls, using only the state Form12_Load
    ''' prepared. Columns A to D hold the sequence number, group, class name and total lessons. From
    ''' column E on, each day with lessons gets one column per slot. Row 1 holds the title, rows 4
    ''' and 5 the headers, and the classes take row 6 onward in DataGridView2 order.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click


        Dim gun_id, j, k, son_sutun, i As Integer
        Dim dgy_sayac, ilk_satir, son_satir, son_satir2 As Integer
        Dim sinifid, alt, ust As String
        Dim uygulama As Object


        BeklePanel.Visible = True
        ' Refresh paints the wait image now, because this handler keeps the UI thread busy until
        ' the workbook is finished.
        BeklePanel.Refresh()


        ' CreateObject starts a new Excel instance, which stays hidden until the sheet is
        ' complete.
        uygulama = CreateObject("Excel.Application")

        Dim Kitap As Object = uygulama.Workbooks.Add
        Dim Sayfa As Object = Kitap.Worksheets(1)

        ' Columns and Rows on the application object act on the active sheet, which is the new
        ' workbook's first sheet.
        uygulama.Columns("A").columnwidth = 3.57
        uygulama.Columns("B").columnwidth = 6
        uygulama.Columns("C").columnwidth = 10
        uygulama.Columns("D").columnwidth = 5

        uygulama.Rows("5").RowHeight = 45


        ''Dikeyde Boşluk
        son_sutun = 5 + pazartesi_max + sali_max + carsamba_max + persembe_max + cuma_max + cumartesi_max + pazar_max
        ' son_sutun is 5 plus the total number of day columns, which is one past the last day
        ' column. With pazartesi_max 8 and sali_max 8, columns 5 to 21 are widened while the days
        ' fill columns 5 to 20.
        For j = 5 To son_sutun 'hocası olan ders sayısına göre sütüncenin genişliğini arttır
            uygulama.Columns(j).columnwidth = 6.5
        Next

        If (DataGridView2.Rows.Count > 0) Then 'Hocası Olan dersler varsa
            ' Likewise, the row heights run from row 6 to one row past the last class row.
            For i = 6 To 6 + DataGridView2.Rows.Count 'hocası olan ders sayısına göre satır genişliğini arttır
                uygulama.Rows(i).RowHeight = 21
            Next
        End If


        uygulama.Cells(1, 1).Value = "          SINIFLAR ICIN GENEL DERS PROGRAMI"

        ' Rows 4 and 5 of each of columns A to D merge into one header cell.
        uygulama.Range(uygulama.Cells(4, 1), uygulama.Cells(5, 1)).Select()
        uygulama.Selection.Merge()
        uygulama.Cells(4, 1).Value = "Sıra           No:"

        uygulama.Range(uygulama.Cells(4, 2), uygulama.Cells(5, 2)).Select()
        uygulama.Selection.Merge()
        uygulama.Cells(4, 2).Value = "Grubu:"

        uygulama.Range(uygulama.Cells(4, 3), uygulama.Cells(5, 3)).Select()
        uygulama.Selection.Merge()
        uygulama.Cells(4, 3).Value = "Sınıf Adı:"

        uygulama.Range(uygulama.Cells(4, 4), uygulama.Cells(5, 4)).Select()
        uygulama.Selection.Merge()
        uygulama.Cells(4, 4).Value = "Top. Ders Saati:"

        ' ilk_satir and son_satir track Excel columns, not rows: ilk_satir is the next free column
        ' for a day block. son_satir2 is the last class row, since the classes start at row 6.
        ilk_satir = 5
        son_satir = 5
        son_satir2 = DataGridView2.Rows.Count + 5

        'pazar*******************************************************************

        If (pazartesi_max > 0) Then
            ' Monday's block always starts at column 5. Row 4 spreads the day name over
            ' pazartesi_max columns, and row 5 gets the slot number, start time and end time for
            ' each column.
            uygulama.Range(uygulama.Cells(4, ilk_satir), uygulama.Cells(4, ilk_satir + pazartesi_max - 1)).Select()
            uygulama.Selection.Merge()
            uygulama.Cells(4, ilk_satir).Value = "PAZARTESİ"
            ilk_satir = ilk_satir + pazartesi_max
            son_satir = ilk_satir
            For j = 5 To 5 + pazartesi_max - 1
                ' Monday to Friday headers read their times from hi, and Saturday and Sunday from
                ' hs, indexed by slot, so hi or hs needs at least as many rows as that day's _max.
                uygulama.Cells(5, j).Value = CStr(j - 4) & "           " & hi.Rows(j - 5).Cells(0).Value & "      " & (hi.Rows(j - 5).Cells(1).Value)
            Next
            pazartesi_bas = 5
        End If

        ''oluşturduğumuz alanı belirleyerek merge komutuyla birleştiriyoruz
        If (sali_max > 0) Then
            uygulama.Range(uygulama.Cells(4, ilk_satir), uygulama.Cells(4, ilk_satir + sali_max - 1)).Select()
            uygulama.Selection.Merge()
            uygulama.Cells(4, ilk_satir).Value = "SALI"
            For j = ilk_satir To ilk_satir + sali_max - 1
                uygulama.Cells(5, j).Value = CStr(j - ilk_satir + 1) & "           " & hi.Rows(j - ilk_satir).Cells(0).Value & "      " & (hi.Rows(j - ilk_satir).Cells(1).Value)
            Next
            ' The block's first column is kept in sali_bas before ilk_satir moves on, so lesson
            ' cells can be placed by slot later. For example, after an 8-slot Monday, SALI starts
            ' at column 13.
            sali_bas = ilk_satir
            ilk_satir = ilk_satir + sali_max
            son_satir = ilk_satir
        End If


        If (carsamba_max > 0) Then
            uygulama.Range(uygulama.Cells(4, ilk_satir), uygulama.Cells(4, ilk_satir + carsamba_max - 1)).Select()
            uygulama.Selection.Merge()
            uygulama.Cells(4, ilk_satir).Value = "ÇARŞAMBA"
            For j = ilk_satir To ilk_satir + carsamba_max - 1
                uygulama.Cells(5, j).Value = CStr(j - ilk_satir + 1) & "           " & hi.Rows(j - ilk_satir).Cells(0).Value & "      " & (hi.Rows(j - ilk_satir).Cells(1).Value)
            Next
            carsamba_bas = ilk_satir
            ilk_satir = ilk_satir + carsamba_max
            son_satir = ilk_satir
        End If

        If (persembe_max > 0) Then
            uygulama.Range(uygulama.Cells(4, ilk_satir), uygulama.Cells(4, ilk_satir + persembe_max - 1)).Select()
            uygulama.Selection.Merge()
            uygulama.Cells(4, ilk_satir).Value = "PERŞEMBE"
            For j = ilk_satir To ilk_satir + persembe_max - 1
                uygulama.Cells(5, j).Value = CStr(j - ilk_satir + 1) & "           " & hi.Rows(j - ilk_satir).Cells(0).Value & "      " & (hi.Rows(j - ilk_satir).Cells(1).Value)
            Next
            persembe_bas = ilk_satir
            ilk_satir = ilk_satir + persembe_max
            son_satir = ilk_satir
        End If

        If (cuma_max > 0) Then
            uygulama.Range(uygulama.Cells(4, ilk_satir), uygulama.Cells(4, ilk_satir + cuma_max - 1)).Select()
            uygulama.Selection.Merge()
            uygulama.Cells(4, ilk_satir).Value = "CUMA"
            For j = ilk_satir To ilk_satir + cuma_max - 1
                uygulama.Cells(5, j).Value = CStr(j - ilk_satir + 1) & "           " & hi.Rows(j - ilk_satir).Cells(0).Value & "      " & (hi.Rows(j - ilk_satir).Cells(1).Value)
            Next
            cuma_bas = ilk_satir
            ilk_satir = ilk_satir + cuma_max
            son_satir = ilk_satir
        End If


        If (cumartesi_max > 0) Then
            uygulama.Range(uygulama.Cells(4, ilk_satir), uygulama.Cells(4, ilk_satir + cumartesi_max - 1)).Select()
            uygulama.Selection.Merge()
            uygulama.Cells(4, ilk_satir).Value = "CUMARTESİ"
            For j = ilk_satir To ilk_satir + cumartesi_max - 1
                uygulama.Cells(5, j).Value = CStr(j - ilk_satir + 1) & "           " & hs.Rows(j - ilk_satir).Cells(0).Value & "      " & (hs.Rows(j - ilk_satir).Cells(1).Value)
            Next
            cumartesi_bas = ilk_satir
            ilk_satir = ilk_satir + cumartesi_max
            son_satir = ilk_satir
        End If

        If (pazar_max > 0) Then
            uygulama.Range(uygulama.Cells(4, ilk_satir), uygulama.Cells(4, ilk_satir + pazar_max - 1)).Select()
            uygulama.Selection.Merge()
            uygulama.Cells(4, ilk_satir).Value = "PAZAR"
            For j = ilk_satir To ilk_satir + pazar_max - 1
                uygulama.Cells(5, j).Value = CStr(j - ilk_satir + 1) & "           " & hs.Rows(j - ilk_satir).Cells(0).Value & "      " & (hs.Rows(j - ilk_satir).Cells(1).Value)
            Next
            pazar_bas = ilk_satir
            ilk_satir = ilk_satir + pazar_max
            son_satir = ilk_satir
        End If
        'pazar*******************************************************************
        ''hocasi yok olan derslere mesela Felsefe de olur, onu almasın diye Kayıt sayısını 1 düşürdük
        son_satir = son_satir - 1

        ''alt Kısım
        For i = 0 To DataGridView2.Rows.Count - 1
            ' Each class's lessons go to row i+6. By this point son_satir holds the last day
            ' column, for example 20 for two 8-slot days.
            dgy_sayac = 0
            sinifid = Trim(DataGridView2.Rows(i).Cells(0).Value)
            uygulama.Cells(i + 6, 1).Value = i + 1 'sıra noları
            uygulama.Cells(i + 6, 2).Value = grup_bul(Trim(DataGridView2.Rows(i).Cells(3).Value))
            uygulama.Cells(i + 6, 3).Value = Trim(DataGridView2.Rows(i).Cells(1).Value)

            For k = 0 To SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows.Count - 1
                ' gun_id is an Integer here, so the cell value converts on assignment and is
                ' compared numerically with 1 to 7.
                gun_id = SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(1).Value
                ''12,14,16,... 32' ye kadar.. son kısımdan  1.,2.,3... dersleri atıyoruz
                If Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(0).Value) = sinifid Then
                    ' Every plan row for this class id is scanned, so a class with several day
                    ' rows collects all of them. A filled DERS slot goes to column day_bas + slot
                    ' - 1: DERS_3 (j = 6) on gun_id 2 with sali_bas 13 lands in column 15. The
                    ' cell shows the OGRETMEN value first, then the DERS value.
                    For j = 2 To 32 Step 2 '' son 2 sütunu almadı
                        If (Len(Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(j).Value)) > 0) Then
                            alt = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(j).Value)
                            ust = Trim(SINIF_HAFTALIK_DERS_PROGRAMIDataGridView.Rows(k).Cells(j + 1).Value)
                            If gun_id = 1 Then
                                uygulama.Cells(i + 6, pazartesi_bas + j / 2 - 1).Value = ust & "         " & alt
                            End If
                            If gun_id = 2 Then
                                uygulama.Cells(i + 6, sali_bas + j / 2 - 1).Value = ust & "         " & alt
                            End If
                            If gun_id = 3 Then
                                uygulama.Cells(i + 6, carsamba_bas + j / 2 - 1).Value = ust & "         " & alt
                            End If
                            If gun_id = 4 Then
                                uygulama.Cells(i + 6, persembe_bas + j / 2 - 1).Value = ust & "         " & alt
                            End If
                            If gun_id = 5 Then
                                uygulama.Cells(i + 6, cuma_bas + j / 2 - 1).Value = ust & "         " & alt
                            End If
                            If gun_id = 6 Then
                                uygulama.Cells(i + 6, cumartesi_bas + j / 2 - 1).Value = ust & "         " & alt
                            End If
                            If gun_id = 7 Then
                                uygulama.Cells(i + 6, pazar_bas + j / 2 - 1).Value = ust & "         " & alt
                            End If
                            dgy_sayac += 1 ''ders sayaciyla toplam ders sayisini bulmak için kullaniyuyoruz
                        End If
                    Next
                End If
            Next
            ' dgy_sayac counts filled slots over all of the class's days, so column D is its
            ' weekly lesson count. A class with no plan rows gets 0 and empty day cells.
            uygulama.Cells(i + 6, 4).Value = dgy_sayac ''Toplan ders saati

        Next

        ' The bordered, wrapped area runs from header row 4 down to the last class row and across
        ' to the last day column.
        uygulama.Range(uygulama.Cells(4, 1), uygulama.Cells(son_satir2, son_satir)).Select()
        uygulama.Selection.WrapText = True
        uygulama.Selection.Borders.Color = 0L

        ' Only the lesson cells get the smaller font; the headers and columns A to D keep the
        ' default size.
        uygulama.Range(uygulama.Cells(6, 5), uygulama.Cells(son_satir2, son_satir)).Select()
        uygulama.Selection.Font.Size = 7

        ' Page setup goes through the worksheet object kept from Workbooks.Add, not through the
        ' application.
        Sayfa.PageSetup.Orientation = 2
        Sayfa.PageSetup.TopMargin = 5
        Sayfa.PageSetup.BottomMargin = 5
        Sayfa.PageSetup.LeftMargin = 4
        Sayfa.PageSetup.RightMargin = 4

        If CheckBox1.Checked Then ' Tüm Derslerin yatayda bir sayfaya sığdırmanın önemli bir koşulu sağ ve sol kenar boşluklarının ortak olması yoksa 2 sayfaya taşıyor
            ' Excel applies FitToPagesWide only while Zoom is False, and setting FitToPagesTall to
            ' False leaves the number of pages downward unlimited.
            Sayfa.PageSetup.Zoom = False
            Sayfa.PageSetup.FitToPagesWide = 1
            Sayfa.PageSetup.FitToPagesTall = False
        End If

        ' Column C is fitted last, after the class names have been written and wrapped.
        Sayfa.Columns("C").AutoFit()
        BeklePanel.Visible = False
        ' Excel is shown only once the sheet is complete, and selecting A1 leaves the selection on
        ' A1 instead of on the last formatted range.
        uygulama.Visible = True
        uygulama.Range("A1:A1").Select()

        GC.Collect()
    End Sub

End Class
