''' <summary>
''' Picks the teachers whose weekly programmes Form6, Form7 and Form8 print, and holds what those
''' letters read: the reference number, the start date, the header texts, the hour times and the
''' programme rows. It is the teacher-side twin of Form9.
''' </summary>
Public Class Form5

    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' The number of periods in use: the last one with a weekday or weekend time.
    ''' </summary>
    Public max_saat As Integer

    Private Sub Form5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.Fill(Me.PeryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMI)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.TABLO_SAATTableAdapter.Fill(Me.PeryodDataSet.TABLO_SAAT)

        TABLO_OGRETMENDataGridView.Sort(TABLO_OGRETMENDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        ' The header texts that Form9 saves, with Form9_Load's keys and mapping.
        TextBox2.Text = GetSetting("win_bing", "Module", "Sis3", "")
        TextBox4.Text = GetSetting("win_bing", "Module", "Sis4", "")
        TextBox3.Text = GetSetting("win_bing", "Module", "Sis5", "")

        ' The tick list, in name order: the tick, the name and the teacher's INDEX. Every teacher
        ' starts ticked.
        DataGridView3.Rows.Clear()
        For Each ogretmen As DataGridViewRow In TABLO_OGRETMENDataGridView.Rows
            DataGridView3.Rows.Add(True, Trim(ogretmen.Cells(1).Value), Trim(ogretmen.Cells(0).Value))
        Next
        Label1_Click(sender, e)

        ' As in Form9_Load: TABLO_SAAT row n pairs with row n+16, rows 0-31 into hi (weekdays) and
        ' 32-63 into hs (weekend); "00:00" and ":" are unused times.
        hi.Rows.Clear()
        hs.Rows.Clear()
        If TABLO_SAATDataGridView.Rows.Count = 64 Then
            For i As Integer = 0 To 15
                hi.Rows.Add(TABLO_SAATDataGridView.Rows(i).Cells(1).Value, TABLO_SAATDataGridView.Rows(i + 16).Cells(1).Value)
                hs.Rows.Add(TABLO_SAATDataGridView.Rows(i + 32).Cells(1).Value, TABLO_SAATDataGridView.Rows(i + 48).Cells(1).Value)
            Next
        End If
        max_saat = 0
        For i As Integer = 0 To hi.Rows.Count - 1
            For Each saat In {hi.Rows(i).Cells(0).Value, hi.Rows(i).Cells(1).Value, hs.Rows(i).Cells(0).Value, hs.Rows(i).Cells(1).Value}
                If Trim(saat) <> "00:00" And Trim(saat) <> ":" Then max_saat = i + 1
            Next
        Next
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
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
        DataGridView3.CurrentCell.Selected = False
    End Sub

    Private Sub DataGridView3_SelectionChanged(sender As Object, e As System.EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        For Each satir As DataGridViewRow In DataGridView3.Rows
            satir.Cells(0).Value = True
            satir.Cells(0).Style.BackColor = SecAnaRenk
            satir.Cells(1).Style.BackColor = SecAltRenk
        Next
    End Sub

    Private Sub Label12_Click(sender As Object, e As System.EventArgs) Handles Label12.Click
        For Each satir As DataGridViewRow In DataGridView3.Rows
            satir.Cells(0).Value = False
            satir.Cells(0).Style.BackColor = Color.Empty
            satir.Cells(1).Style.BackColor = Color.Empty
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds DataGridView1 from the ticked teachers, INDEX and name, which the letters read.
    ''' With none ticked the user is warned and False comes back.
    ''' </summary>
    Private Function OgretmenleriAl() As Boolean
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(i).Cells(0).Value = True Then
                DataGridView1.Rows.Add(Trim(DataGridView3.Rows(i).Cells(2).Value), Trim(DataGridView3.Rows(i).Cells(1).Value))
            End If
        Next
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Hiçbir Öğretmen Seçmemişsiniz.", , "UYARI")
            Return False
        End If
        Return True
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If OgretmenleriAl() Then Form6.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If OgretmenleriAl() Then Form7.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If OgretmenleriAl() Then Form8.ShowDialog()
    End Sub
End Class
