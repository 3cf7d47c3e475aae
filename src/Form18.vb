''' <summary>
''' Shows a class of Form14's class grid with its five day values, cells 2 to 6 of the row named
''' by satirno.
''' </summary>
Public Class Form18

    Private Sub Form18_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Or nerden.Text <> "progmatic" Then Return
        Dim gunler As String() = {"Pazartesi", "Salı", "Çarşamba", "Perşembe", "Cuma"}
        For gun As Integer = 0 To 4
            Controls("Gun" & gun).Text = gunler(gun) & " : " & CStr(Form14.DataGridView3.Rows(CInt(satirno.Text)).Cells(gun + 2).Value)
        Next
    End Sub
End Class
