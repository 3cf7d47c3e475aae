' Stand-in for Microsoft Excel, which this machine does not have. The program makes it with
' CreateObject("Excel.Application") and calls it late-bound, so it holds only the members that the
' exports call. Cells keep the values written to them, Copy and Paste move values, Clear empties
' cells, and the formatting properties are accepted and kept. When Visible is set to True, the
' active sheet's filled area is written as tab-separated rows to KitapN.tsv in the current folder,
' N counting the workbooks shown, and the file's path goes to standard output.
Imports System.IO
Imports System.Runtime.InteropServices

<ComVisible(True), ProgId("Excel.Application")>
Public Class Application
    Private Shared gosterilen As Integer
    Private gorunur As Boolean
    Friend Kopyalanan As Range
    Friend AktifSayfa As Worksheet

    Public ReadOnly Property Workbooks As New Workbooks(Me)
    Public Property Selection As Range

    Public Function Cells(satir As Integer, sutun As Integer) As Range
        Return AktifSayfa.Cells(satir, sutun)
    End Function

    Public Function Range(ilk As Object, Optional son As Object = Nothing) As Range
        Return AktifSayfa.Range(ilk, son)
    End Function

    Public Function Columns(sutun As Object) As Range
        Return AktifSayfa.Columns(sutun)
    End Function

    Public Function Rows(satir As Object) As Range
        Return AktifSayfa.Rows(satir)
    End Function

    Public Property Visible As Boolean
        Get
            Return gorunur
        End Get
        Set(value As Boolean)
            gorunur = value
            If Not value Then Return
            gosterilen += 1
            Dim dosya As String = Path.Combine(Environment.CurrentDirectory, "Kitap" & gosterilen & ".tsv")
            File.WriteAllText(dosya, AktifSayfa.Metin())
            Console.WriteLine("Excel: " & dosya)
        End Set
    End Property
End Class

Public Class Workbooks
    Private ReadOnly uygulama As Application

    Friend Sub New(uygulama As Application)
        Me.uygulama = uygulama
    End Sub

    ''' <summary>
    ''' A new workbook with one sheet, which becomes the active sheet.
    ''' </summary>
    Public Function Add() As Workbook
        Dim kitap As New Workbook(New Worksheet(uygulama))
        uygulama.AktifSayfa = kitap.Worksheets(1)
        Return kitap
    End Function
End Class

Public Class Workbook
    Private ReadOnly sayfa As Worksheet

    Friend Sub New(sayfa As Worksheet)
        Me.sayfa = sayfa
    End Sub

    Public Function Worksheets(sira As Integer) As Worksheet
        Return sayfa
    End Function
End Class

Public Class Worksheet
    Private Const EnCokSatir As Integer = 1048576
    Private Const EnCokSutun As Integer = 16384
    Friend ReadOnly Uygulama As Application
    Friend ReadOnly Degerler As New Dictionary(Of (Integer, Integer), Object)

    Public ReadOnly Property PageSetup As New PageSetup

    Friend Sub New(uygulama As Application)
        Me.Uygulama = uygulama
    End Sub

    Public Function Cells(satir As Integer, sutun As Integer) As Range
        Return New Range(Me, satir, sutun, satir, sutun)
    End Function

    ''' <summary>
    ''' Range("A1:F3"), or the rectangle that spans two ranges such as two Cells.
    ''' </summary>
    Public Function Range(ilk As Object, Optional son As Object = Nothing) As Range
        Dim a, b As Range
        If TypeOf ilk Is String Then
            Dim uclar As String() = CStr(ilk).Split(":"c)
            a = Hucre(uclar(0))
            b = Hucre(uclar(uclar.Length - 1))
        Else
            a = ilk
            b = If(son, ilk)
        End If
        Return New Range(Me, Math.Min(a.Ust, b.Ust), Math.Min(a.Sol, b.Sol), Math.Max(a.Alt, b.Alt), Math.Max(a.Sag, b.Sag))
    End Function

    ''' <summary>
    ''' Columns("B") or Columns(2).
    ''' </summary>
    Public Function Columns(sutun As Object) As Range
        Dim sira As Integer = If(IsNumeric(sutun), CInt(sutun), Hucre(sutun & "1").Sol)
        Return New Range(Me, 1, sira, EnCokSatir, sira)
    End Function

    Public Function Rows(satir As Object) As Range
        Return New Range(Me, CInt(satir), 1, CInt(satir), EnCokSutun)
    End Function

    ''' <summary>
    ''' Puts the values of the cells last copied into the selected range, from its top left cell.
    ''' </summary>
    Public Sub Paste()
        Dim kaynak As Range = Uygulama.Kopyalanan
        Dim hedef As Range = Uygulama.Selection
        For satir As Integer = kaynak.Ust To kaynak.Alt
            For sutun As Integer = kaynak.Sol To kaynak.Sag
                Dim deger As Object = Nothing
                kaynak.Sayfa.Degerler.TryGetValue((satir, sutun), deger)
                Yaz(hedef.Ust + satir - kaynak.Ust, hedef.Sol + sutun - kaynak.Sol, deger)
            Next
        Next
    End Sub

    Friend Sub Yaz(satir As Integer, sutun As Integer, deger As Object)
        If deger Is Nothing OrElse CStr(deger) = "" Then
            Degerler.Remove((satir, sutun))
        Else
            Degerler((satir, sutun)) = deger
        End If
    End Sub

    ''' <summary>
    ''' "AV12" gives the cell at row 12, column 48.
    ''' </summary>
    Private Function Hucre(adres As String) As Range
        Dim sutun As Integer = 0
        Dim i As Integer = 0
        Do While Char.IsLetter(adres(i))
            sutun = sutun * 26 + Asc(Char.ToUpper(adres(i))) - Asc("A") + 1
            i += 1
        Loop
        Return Cells(CInt(adres.Substring(i)), sutun)
    End Function

    ''' <summary>
    ''' The filled area, from A1 to the last row and column holding a value, as tab-separated
    ''' rows.
    ''' </summary>
    Friend Function Metin() As String
        If Degerler.Count = 0 Then Return ""
        Dim sonSatir As Integer = Degerler.Keys.Max(Function(k) k.Item1)
        Dim sonSutun As Integer = Degerler.Keys.Max(Function(k) k.Item2)
        Dim satirlar As New List(Of String)
        For satir As Integer = 1 To sonSatir
            Dim hucreler As New List(Of String)
            For sutun As Integer = 1 To sonSutun
                Dim deger As Object = Nothing
                Degerler.TryGetValue((satir, sutun), deger)
                hucreler.Add(If(deger Is Nothing, "", CStr(deger)))
            Next
            satirlar.Add(String.Join(vbTab, hucreler))
        Next
        Return String.Join(vbLf, satirlar) & vbLf
    End Function
End Class

Public Class Range
    Friend ReadOnly Sayfa As Worksheet
    Friend ReadOnly Ust, Sol, Alt, Sag As Integer

    Public Property ColumnWidth As Object
    Public Property RowHeight As Object
    Public Property HorizontalAlignment As Object
    Public Property WrapText As Object
    Public Property PageBreak As Object
    Public ReadOnly Property Borders As New Bicim
    Public ReadOnly Property Font As New Bicim
    Public ReadOnly Property Interior As New Bicim

    Friend Sub New(sayfa As Worksheet, ust As Integer, sol As Integer, alt As Integer, sag As Integer)
        Me.Sayfa = sayfa
        Me.Ust = ust
        Me.Sol = sol
        Me.Alt = alt
        Me.Sag = sag
    End Sub

    ''' <summary>
    ''' The top left cell's value; a value set goes into every cell of the range.
    ''' </summary>
    Public Property Value As Object
        Get
            Dim deger As Object = Nothing
            Sayfa.Degerler.TryGetValue((Ust, Sol), deger)
            Return deger
        End Get
        Set(deger As Object)
            For satir As Integer = Ust To Alt
                For sutun As Integer = Sol To Sag
                    Sayfa.Yaz(satir, sutun, deger)
                Next
            Next
        End Set
    End Property

    Public Sub [Select]()
        Sayfa.Uygulama.Selection = Me
    End Sub

    Public Sub Copy()
        Sayfa.Uygulama.Kopyalanan = Me
    End Sub

    Public Sub Clear()
        For Each hucre In Sayfa.Degerler.Keys.Where(Function(k) k.Item1 >= Ust AndAlso k.Item1 <= Alt AndAlso k.Item2 >= Sol AndAlso k.Item2 <= Sag).ToList()
            Sayfa.Degerler.Remove(hucre)
        Next
    End Sub

    Public Sub Merge()
    End Sub

    Public Sub AutoFit()
    End Sub
End Class

''' <summary>
''' Borders, Font and Interior: their settings are kept, not drawn. A colour is a number, as
''' Excel takes it.
''' </summary>
Public Class Bicim
    Public Property Color As Double
    Public Property Size As Object
End Class

Public Class PageSetup
    Public Property Orientation As Object
    Public Property TopMargin As Object
    Public Property BottomMargin As Object
    Public Property LeftMargin As Object
    Public Property RightMargin As Object
    Public Property Zoom As Object
    Public Property FitToPagesWide As Object
    Public Property FitToPagesTall As Object
End Class
