''' <summary>
''' A page range chosen in a report's print dialog. PrintDocument leaves it to the page handler,
''' so each report's handler hands its run to AraliktaYazdir first.
''' </summary>
Module SayfaAraligi
    ''' <summary>
    ''' Prints one page of a run whose range was chosen in the print dialog: the pages before the
    ''' range are laid out by ciz on a scratch page and dropped, and the run stops after the range's
    ''' last page. sayfa gives the handler's page number, which rises as ciz draws. Returns False,
    ''' doing nothing, for the preview, for a run of all pages and for its own calls to ciz, whose
    ''' sender is Nothing.
    ''' </summary>
    Function AraliktaYazdir(sender As Object, e As Printing.PrintPageEventArgs, belge As Printing.PrintDocument, sayfa As Func(Of Integer), ciz As Action(Of Object, Printing.PrintPageEventArgs)) As Boolean
        If sender Is Nothing OrElse belge.PrinterSettings.PrintRange <> Printing.PrintRange.SomePages OrElse belge.PrintController.IsPreview Then Return False
        Using resim As New Bitmap(1, 1), bos As Graphics = Graphics.FromImage(resim)
            Dim atla As New Printing.PrintPageEventArgs(bos, e.MarginBounds, e.PageBounds, e.PageSettings) With {.HasMorePages = True}
            Do While sayfa() < belge.PrinterSettings.FromPage AndAlso atla.HasMorePages
                ciz(Nothing, atla)
            Loop
            If atla.HasMorePages Then ciz(Nothing, e)
        End Using
        If sayfa() > belge.PrinterSettings.ToPage Then e.HasMorePages = False
        Return True
    End Function
End Module
