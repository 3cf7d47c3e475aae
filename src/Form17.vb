''' <summary>
''' Shows a lesson of Form14's lesson grid, its name and weekly hours, and takes a new
''' distribution in the form that the grid's cell 4 holds, for example "2+2+1".
''' </summary>
Public Class Form17

    ''' <summary>
    ''' Writes the new distribution into cell 4 of the lesson grid row named by Label6.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If nerden.Text = "progmatic" Then
            Form14.DataGridView2.Rows(CInt(Label6.Text)).Cells(4).Value = TextBox1.Text
        End If
        Close()
    End Sub
End Class
