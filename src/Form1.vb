''' <summary>
''' The main menu: one button per report window, each opening its window modally.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The program's name, printed on every letter.
    ''' </summary>
    Public programadi As String = My.Application.Info.ProductName
    ''' <summary>
    ''' True when logo.jpg stands at the path the printing code opens.
    ''' </summary>
    Public logovar As Boolean = My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\logo.jpg")

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form3.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form4.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form5.ShowDialog()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Form9.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Form11.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Form12.ShowDialog()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Form14.ShowDialog()
    End Sub
End Class
