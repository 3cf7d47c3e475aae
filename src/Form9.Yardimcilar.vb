Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts one occurrence of Sinif_Ders in Cesitler by raising a matching row's count by one or
    ''' adding a new row at 1. Calls with "9A", "9A", "10B" leave rows ("9A", 2) and ("10B", 1).
    ''' </summary>
    Public Function Detay_Icin_Tabloya_Dagit(ByVal Sinif_Ders As String)
        Dim i As Integer
        Dim adet As Integer

        ' An empty grid gets its first row directly.
        If Cesitler.Rows.Count = 0 Then
            Cesitler.Rows.Add(Sinif_Ders, 1)
        Else
            Dim Varmi As Boolean = False
            ' The scan does not stop at a match, and the key is compared as given, without
            ' trimming.
            For i = 0 To Cesitler.Rows.Count - 1
                If Sinif_Ders = Cesitler.Rows(i).Cells(0).Value Then
                    Varmi = True
                    ' The stored count is read back as an Integer before one is added.
                    adet = Cesitler.Rows(i).Cells(1).Value
                    adet = adet + 1
                    Cesitler.Rows(i).Cells(1).Value = adet
                End If
            Next
            ' No row matched, so the entry is new and its count starts at 1.
            If Varmi = False Then
                Cesitler.Rows.Add(Sinif_Ders, 1)
            End If
        End If

        ' The result is 1 on every path, so it tells the caller nothing about what was done.
        Return 1
    End Function
    ''' <summary>
    ''' Returns the full course name for a short code by scanning the course grid from the top. The
    ''' first row whose trimmed cell 2 equals Kisa wins.
    ''' </summary>
    Public Function Ders_Adi_Bul(ByVal Kisa As String) As String
        Dim i As Integer
        Dim tamlar As String
        ' Default result: when no row matches or the grid is empty, the short code is returned
        ' unchanged.
        tamlar = Kisa ' bulamazsa kısalt.. yazacak
        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            For i = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                ' Only the cell is trimmed. Kisa "MAT" matches a cell "MAT ", but Kisa " MAT"
                ' never matches it.
                If Kisa = Trim(TABLO_DERSDataGridView.Rows(i).Cells(2).Value) Then
                    tamlar = TABLO_DERSDataGridView.Rows(i).Cells(1).Value
                    ' Stopping here means later rows with the same code are ignored.
                    Exit For
                End If
            Next
        End If
        Return tamlar
    End Function

End Class
