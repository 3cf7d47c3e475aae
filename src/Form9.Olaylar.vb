Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives numeric cell values a numeric order instead of text order. For example, "9" and "10"
    ''' sort as 9 then 10, where a text sort would put "10" first. If the first value is not
    ''' numeric, Handled stays False and the grid sorts it its own way. If the second value cannot
    ''' be turned into a Decimal, the exception is swallowed and the grid's own comparison is also
    ''' used.
    ''' </summary>
    Private Sub DataGridView2_SortCompare(sender As Object, e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView2.SortCompare
        ' Only the first value is tested here, so the second one is checked only when CDec runs
        ' inside the Try.
        If IsNumeric(e.CellValue1) Then
            Try
                Dim sayi1, sayi2 As Decimal
                sayi1 = CDec(e.CellValue1)
                sayi2 = CDec(e.CellValue2)
                If sayi1 = sayi2 Then
                    e.SortResult = 0
                ElseIf sayi1 > sayi2 Then
                    e.SortResult = 1
                Else
                    e.SortResult = -1
                End If
                ' Without this flag the grid would ignore SortResult and compare the values as
                ' text.
                e.Handled = True
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' The steps run in a set order. The tables are filled, the class list is built and sorted, and
    ''' the saved texts are loaded. Then every class is ticked, the lesson hour rows are copied and
    ''' max_saat is worked out. The wait panel is hidden only at the end.
    ''' </summary>
    Private Sub Form9_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The loops below read from the grids bound to these tables, so all the fills must finish
        ' before anything else runs.
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        Me.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMI)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.TABLO_SAATTableAdapter.Fill(Me.PeryodDataSet.TABLO_SAAT)
        Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)

        ' DataGridView2 holds three columns: the class table's first cell, its name cell, and the
        ' digits pulled from that name, which are used as the sort key.
        DataGridView2.Rows.Clear()
        Dim sayac As Integer = 0
        For sayac = 0 To TABLO_SINIFDataGridView.Rows.Count - 1
            ' Keeps only the digit characters of the class name. For example, "10-A" gives "10"
            ' and "9/B" gives "9". A name with no digits gives an empty key, which the numeric
            ' compare above does not handle.
            Dim kelime As String = Trim(TABLO_SINIFDataGridView.Rows(sayac).Cells(1).Value)
            Dim karakterler() As Char = kelime.ToCharArray
            Dim sayiDeger As String = ""
            Dim harf As Char
            For Each harf In karakterler
                If Char.IsDigit(harf) Then sayiDeger = sayiDeger & harf  ' It's a digit.
            Next harf

            DataGridView2.Rows.Add(TABLO_SINIFDataGridView.Rows(sayac).Cells(0).Value, TABLO_SINIFDataGridView.Rows(sayac).Cells(1).Value, sayiDeger)
        Next
        ' Sorting on the digit column sends each comparison through DataGridView2_SortCompare. The
        ' classes then come out in number order, not text order.
        DataGridView2.Sort(DataGridView2.Columns(2), System.ComponentModel.ListSortDirection.Ascending)

        TABLO_OGRETMENDataGridView.Sort(TABLO_OGRETMENDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        ' GetSetting reads the three header texts saved by Button7_Click, with an empty string as
        ' the default. TextBox2, TextBox4 and TextBox3 map to Sis3, Sis4 and Sis5 in that order,
        ' and the two methods must keep the same mapping.
        TextBox2.Text = GetSetting("win_bing", "Module", "Sis3", "")
        TextBox4.Text = GetSetting("win_bing", "Module", "Sis4", "")
        TextBox3.Text = GetSetting("win_bing", "Module", "Sis5", "")

        ' DataGridView3 is the tick list. Column 0 is the tick, column 1 is the trimmed class
        ' name, and column 2 is the first cell of the class row. It copies the already sorted
        ' DataGridView2, so it shows classes in number order.
        DataGridView3.Rows.Clear()
        If DataGridView2.Rows.Count > 0 Then
            Dim sayac2 As Integer = 0
            For sayac2 = 0 To DataGridView2.Rows.Count - 1
                ' Every class starts ticked.
                DataGridView3.Rows.Add(True, Trim(DataGridView2.Rows(sayac2).Cells(1).Value), Trim(DataGridView2.Rows(sayac2).Cells(0).Value))
            Next
            Dim sayacx As Integer = 0
            For sayacx = 0 To DataGridView3.Rows.Count - 1
                ' The cell colours show the tick state; ticked rows use SecAnaRenk and SecAltRenk.
                DataGridView3.Rows(sayacx).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView3.Rows(sayacx).Cells(1).Style.BackColor = SecAltRenk
            Next

        End If


        hi.Rows.Clear()
        hs.Rows.Clear()
        ' The copy runs only when the hour grid has exactly 64 rows. Rows 0 to 15 are paired with
        ' rows 16 to 31 into hi, and rows 32 to 47 with rows 48 to 63 into hs. In each case row n
        ' goes with row n+16, and cell 1 is taken from each.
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

        ' Both counts start at the number of pairs added to each of hi and hs: 16, or none.
        Dim smax1, smax2 As Integer
        smax1 = hi.Rows.Count
        smax2 = hs.Rows.Count


        ' Walks back from the last pair and stops at the first pair where either value is set. A
        ' value counts as empty when it is "00:00" or ":". For example, if pairs 15 and 14 are
        ' empty and pair 13 holds a time, smax1 ends at 14.
        For i As Integer = smax1 - 1 To 0 Step -1
            Dim cell_sa_i As String = Trim(hi.Rows(i).Cells(0).Value)
            Dim cell_sbi As String = Trim(hi.Rows(i).Cells(1).Value)


            If (((cell_sa_i = "00:00") Or (cell_sa_i = ":")) And ((cell_sbi = "00:00") Or (cell_sbi = ":"))) Then
                smax1 = smax1 - 1
            Else
                Exit For
            End If
        Next
        ' Runs the same backward scan over hs to find smax2.
        For i As Integer = smax2 - 1 To 0 Step -1


            Dim cell_sa_s As String = Trim(hs.Rows(i).Cells(0).Value)
            Dim cell_sbs As String = Trim(hs.Rows(i).Cells(1).Value)


            If (((cell_sa_s = "00:00") Or (cell_sa_s = ":")) And ((cell_sbs = "00:00") Or (cell_sbs = ":"))) Then
                smax2 = smax2 - 1
            Else
                Exit For
            End If

        Next
        ' max_saat takes the larger of the two counts. For example, smax1 = 14 and smax2 = 12 give
        ' max_saat = 14.
        If smax1 >= smax2 Then
            max_saat = smax1
        Else
            max_saat = smax2
        End If

        ' The column is only hidden. Button1_Click still reads its value for each ticked class.
        DataGridView3.Columns(2).Visible = False
        BeklePanel.Visible = False
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        ' Any click on cell content flips the tick on the current row and recolours its first two
        ' cells to match.
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        If DataGridView3.CurrentRow.Cells(0).Value = False Then
            DataGridView3.CurrentRow.Cells(0).Value = True
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
        Else
            DataGridView3.CurrentRow.Cells(0).Value = False
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = Color.Empty
        End If

        ' The selection is also cleared in SelectionChanged, so a selection highlight never covers
        ' the tick colours.
        DataGridView3.CurrentCell.Selected = False
    End Sub

    Private Sub DataGridView3_SelectionChanged(sender As Object, e As System.EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub

    ''' <summary>
    ''' Label1 and Label12 work as buttons. These handlers give them a hover colour, and their Click
    ''' handlers tick or untick every class.
    ''' </summary>
    Private Sub Label1_MouseEnter(sender As Object, e As System.EventArgs) Handles Label1.MouseEnter
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As System.EventArgs) Handles Label1.MouseLeave
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(sender As Object, e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label12_MouseLeave(sender As Object, e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' DataGridView1 is rebuilt from only the ticked rows, as hidden column 2 and the class
        ' name, before the report dialog opens. A tick on a row changes what it receives.
        If DataGridView3.Rows.Count = 0 Then Exit Sub
        DataGridView1.Rows.Clear()
        Dim seciliSinifadet As Integer = 0
        For i As Integer = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(i).Cells(0).Value = True Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(i).Cells(2).Value), Trim(DataGridView3.Rows(i).Cells(1).Value))
                seciliSinifadet += 1
            End If
        Next
        ' With no class ticked, a warning is shown and the dialog does not open.
        If seciliSinifadet = 0 Then
            MsgBox("Hiçbir Sınıf Seçmemişsiniz.", , "UYARI")
            Exit Sub
        End If
        ' ShowDialog opens Form10 modally, so this handler waits until that window closes.
        Form10.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves the three header texts under the same keys that Form9_Load reads, so they come back
    ''' the next time the form opens.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        SaveSetting("win_bing", "Module", "Sis3", TextBox2.Text)
        SaveSetting("win_bing", "Module", "Sis4", TextBox4.Text)
        SaveSetting("win_bing", "Module", "Sis5", TextBox3.Text)

        MsgBox("Bilgileriniz Başarıyla Kaydedildi", , "İşlem Başarılı")
    End Sub

    ''' <summary>
    ''' Ticks every class and applies the ticked colours, the same state Form9_Load sets up.
    ''' </summary>
    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        If DataGridView3.Rows.Count > 0 Then
            Dim sayacx As Integer = 0
            For sayacx = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(sayacx).Cells(0).Value = True
                DataGridView3.Rows(sayacx).Cells(0).Style.BackColor = SecAnaRenk
                DataGridView3.Rows(sayacx).Cells(1).Style.BackColor = SecAltRenk
            Next
        End If
    End Sub

    ''' <summary>
    ''' Unticks every class and resets both cells to Color.Empty, the same look an untick click
    ''' gives in DataGridView3_CellContentClick.
    ''' </summary>
    Private Sub Label12_Click(sender As Object, e As System.EventArgs) Handles Label12.Click
        If DataGridView3.Rows.Count > 0 Then
            Dim sayacx As Integer = 0
            For sayacx = 0 To DataGridView3.Rows.Count - 1
                DataGridView3.Rows(sayacx).Cells(0).Value = False
                DataGridView3.Rows(sayacx).Cells(0).Style.BackColor = Color.Empty
                DataGridView3.Rows(sayacx).Cells(1).Style.BackColor = Color.Empty
            Next
        End If
    End Sub
End Class
