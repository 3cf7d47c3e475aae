''' <summary>
''' Checks that starting the app through Main shows Form1, and that each Panel4 button opens its
''' numbered form.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ProgramStartsOnForm1()
        Dim shown As Form = AcilanPencere(Sub() kasif_rapor.My.MyApplication.Main(New String() {}))
        Assert.IsType(Of kasif_rapor.Form1)(shown)
    End Sub
End Class

Public Class MenuTests
    Public Sub New()
        Hazirla()
    End Sub

    <Fact>
    Public Sub EachButtonOpensItsWindow()
        Dim menu As kasif_rapor.Form1 = kasif_rapor.My.MyProject.Forms.Form1
        Goster(menu)
        For Each dugme As Button In menu.Panel4.Controls
            Dim acilan As Form = AcilanPencere(Sub() dugme.PerformClick())
            ' "Button" is six characters, so Button9 maps to "Form9".
            Assert.Equal("Form" & dugme.Name.Substring(6), acilan.Name)
            acilan.Dispose()
        Next
        menu.Close()
    End Sub
End Class
