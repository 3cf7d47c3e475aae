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

End Class
