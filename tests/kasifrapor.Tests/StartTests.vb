Public Class StartTests
    <Fact>
    Public Sub ProgramStartsOnForm1()
        Dim shown As Form = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   shown = Application.OpenForms(0)
                                   shown.Close()
                               End Sub
        timer.Start()
        kasif_rapor.My.MyApplication.Main(New String() {})
        Assert.IsType(Of kasif_rapor.Form1)(shown)
    End Sub
End Class
