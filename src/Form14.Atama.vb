Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Running number for rows added to tabloatamatut; Form14_Load sets it to 1, and it keeps
    ''' counting across calls to tablo_atama_isle, so numbering carries on from one course to the
    ''' next.
    ''' </summary>
    Public atamaindex As Integer

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabloatamatut As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' VBFixedString lengths are honored by the VB file functions, so changing any length shifts
    ''' every later field of the record.
    ''' </summary>
    Public Structure Siniflar
        <VBFixedString(29)> Public Enbas As String
        <VBFixedString(1)> Public uzunluk_sinifadi As String
        <VBFixedString(8)> Public sinifadi As String
        <VBFixedString(1326)> Public kalan As String

    End Structure
    Public Structure Dersler
        <VBFixedString(29)> Public Enbas As String
        <VBFixedString(1)> Public uzunluk_dersadi As String
        <VBFixedString(30)> Public dersadi As String
        <VBFixedString(1)> Public uzunluk_derskisaad As String
        <VBFixedString(231)> Public kisaad As String

    End Structure
    Public Structure Ogretmenler
        <VBFixedString(9)> Public Enbas As String
        <VBFixedString(20)> Public tc As String
        <VBFixedString(1)> Public uzunluk_ad As String
        <VBFixedString(30)> Public adsoyad As String
        <VBFixedString(1)> Public uzunluk_kisaad As String
        <VBFixedString(12)> Public kisaad As String
        <VBFixedString(1)> Public uzunluk_brans As String
        <VBFixedString(72)> Public brans As String
        <VBFixedString(35)> Public mail As String
        <VBFixedString(30)> Public sosyal As String
        <VBFixedString(6849)> Public kalan As String

    End Structure

    ''' <summary>
    ''' Takes column 4 of the DataGridView2 row whose trimmed column 0 equals dersid (the last match
    ''' wins) and adds one tabloatamatut row per "+"-separated piece; for example, "A+B+C" with
    ''' atamaindex 5 adds rows 5, 6 and 7 and leaves atamaindex at 8.
    ''' </summary>
    Public Function tablo_atama_isle(ByVal sodid As String, ByVal dersid As String) As Object
        Dim kacar As Integer
        ' Split replaces this array, so the bound of 40 does not limit how many pieces are
        ' handled.
        Dim diz(40) As String
        Dim dizgi As String
        dizgi = ""
        If DataGridView2.Rows.Count > 0 Then
            For i As Integer = 0 To DataGridView2.Rows.Count - 1

                If Trim(CStr(DataGridView2.Rows(i).Cells(0).Value)) = dersid Then

                    dizgi = Trim(CStr(DataGridView2.Rows(i).Cells(4).Value))

                End If
            Next
        End If


        ' With no matching row or an empty cell, no rows are added; the function returns 1 in
        ' every case.
        If Len(dizgi) > 0 Then
            diz = Split(dizgi, "+")
            ' The loop depends on this count equaling the last index of diz, which holds for Split
            ' on a single separator.
            kacar = CountCharacter(dizgi, "+"c)

            For i As Integer = 0 To kacar
                tabloatamatut.Rows.Add(atamaindex, sodid, diz(i))
                atamaindex = atamaindex + 1
            Next
        End If
        Return (1)

    End Function

    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        atamaindex = 1


    End Sub

    ''' <summary>
    ''' RowIndex is -1 for a header double-click, so only real rows open Form17; ShowDialog blocks
    ''' until that dialog closes.
    ''' </summary>
    Private Sub DataGridView2_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick

        Dim sira As Integer
        sira = e.RowIndex
        If sira > -1 Then
            Form17.Label2.Text = CStr(DataGridView2.Rows(sira).Cells(3).Value)
            Form17.Label8.Text = CStr(DataGridView2.Rows(sira).Cells(1).Value)
            Form17.TextBox1.Text = ""
            ' The row index goes to Form17 as text, which lets that dialog refer back to this
            ' DataGridView2 row.
            Form17.Label6.Text = CStr(sira)
            Form17.nerden.Text = "progmatic"
            Form17.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the course grid: column 1 and the row index go to Form18 before it opens
    ''' modally.
    ''' </summary>
    Private Sub DataGridView3_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellDoubleClick
        Dim sira As Integer
        sira = e.RowIndex
        If sira > -1 Then
            Form18.Label9.Text = CStr(DataGridView3.Rows(sira).Cells(1).Value)
            Form18.satirno.Text = CStr(sira)
            Form18.nerden.Text = "progmatic"
            Form18.ShowDialog()


        End If

    End Sub
End Class
