''' <summary>
''' The six tables of the timetable database that the reports read. Each table has its columns
''' from construction, in the order the designers bind them, because the grids bound in
''' InitializeComponent take their columns from it and the code reads cells by index.
''' </summary>
Public Class peryodDataSet
    Inherits DataSet

    ''' <summary>
    ''' Each property is set once in New to the table that Tablo adds, so the property and Tables
    ''' with the same name return the same DataTable.
    ''' </summary>
    Public ReadOnly Property TABLO_OGRETMEN As DataTable
    Public ReadOnly Property TABLO_DERS As DataTable
    Public ReadOnly Property TABLO_SAAT As DataTable
    Public ReadOnly Property TABLO_SINIF As DataTable
    Public ReadOnly Property OGRETMEN_HAFTALIK_DERS_PROGRAMI As DataTable
    Public ReadOnly Property SINIF_HAFTALIK_DERS_PROGRAMI As DataTable

    Public Sub New()
        ' 16 text columns: the eight named first, KAPALI_SAAT_TABLOSU_1 to _6 at indices 8 to 13,
        ' then NOBET_YERI at 14 and SAGP at 15.
        TABLO_OGRETMEN = Tablo("TABLO_OGRETMEN", "INDEX ADI KODU BRANSI UNVAN_ID NOBET_GUN_ID MAX_SAAT_ADEDI MAX_KARNIYARIK_ADEDI " & Sirali("KAPALI_SAAT_TABLOSU_", 6) & " NOBET_YERI SAGP")
        ' 15 columns: DAGILIM_1 to _7 at indices 4 to 10, Boolean BOLUNEBILIR at 11 and
        ' BIRLESEBILIR at 12, then RENK and DERS_SAAT_TABLOSU as text.
        TABLO_DERS = Tablo("TABLO_DERS", "INDEX DERS_ADI DERS_KISA_ADI HDS " & Sirali("DAGILIM_", 7) & " BOLUNEBILIR BIRLESEBILIR RENK DERS_SAAT_TABLOSU")
        TABLO_SAAT = Tablo("TABLO_SAAT", "INDEX SAAT_ADI HAFTA_ICI")
        ' Eight columns, of which YEMEK_UYGULANIYOR at index 6 is the only Boolean.
        TABLO_SINIF = Tablo("TABLO_SINIF", "INDEX SINIF_ADI SUBE_ID ALAN_ID KAPALI_SAAT_TABLOSU SINIF_TIP_ID YEMEK_UYGULANIYOR YEMEK_SAATI")
        ' 36 columns. Slot pair n has DERS_n at index 2n and SINIF_n at 2n + 1, so DERS_16 is at
        ' 32 and SINIF_16 at 33, followed by TOPLAM_DERS_SAATI at 34 and OGRETMEN_GUN_ID at 35.
        OGRETMEN_HAFTALIK_DERS_PROGRAMI = Tablo("OGRETMEN_HAFTALIK_DERS_PROGRAMI", "OGRETMEN_ID GUN_ID " & Ciftler("SINIF_") & " TOPLAM_DERS_SAATI OGRETMEN_GUN_ID")
        ' The same layout with OGRETMEN_n in place of SINIF_n but no trailing day id, so 35
        ' columns ending with TOPLAM_DERS_SAATI at 34.
        SINIF_HAFTALIK_DERS_PROGRAMI = Tablo("SINIF_HAFTALIK_DERS_PROGRAMI", "SINIF_ID GUN_ID " & Ciftler("OGRETMEN_") & " TOPLAM_DERS_SAATI")
    End Sub

    ''' <summary>
    ''' Adds a table with the given columns. The check-box columns are Boolean; the rest are text.
    ''' </summary>
    Private Function Tablo(ad As String, sutunlar As String) As DataTable
        ' Tables.Add creates the table and registers it under ad; a second table with the same
        ' name would make it throw, so New uses each name once.
        Dim t As DataTable = Tables.Add(ad)
        ' Columns are added in the order their names appear in sutunlar, which fixes the indices
        ' that readers rely on.
        For Each sutun As String In sutunlar.Split(" "c)
            ' Only these four exact names become Boolean; every other column, ids and counts
            ' included, is typed String.
            Select Case sutun
                Case "BOLUNEBILIR", "BIRLESEBILIR", "HAFTA_ICI", "YEMEK_UYGULANIYOR"
                    t.Columns.Add(sutun, GetType(Boolean))
                Case Else
                    t.Columns.Add(sutun, GetType(String))
            End Select
        Next
        Return t
    End Function

    ''' <summary>
    ''' "DAGILIM_", 3 gives "DAGILIM_1 DAGILIM_2 DAGILIM_3".
    ''' </summary>
    Private Function Sirali(onek As String, adet As Integer) As String
        ' adet must be at least 1: with 0 the range is empty and the result is an empty string.
        Return String.Join(" ", Enumerable.Range(1, adet).Select(Function(n) onek & n))
    End Function

    ''' <summary>
    ''' The 16 slot pairs of a weekly programme row: DERS_1, ikinci & 1, … DERS_16, ikinci & 16.
    ''' </summary>
    Private Function Ciftler(ikinci As String) As String
        ' With "SINIF_" this gives "DERS_1 SINIF_1 DERS_2 SINIF_2 … DERS_16 SINIF_16", 32 names in
        ' all, each lesson column directly before its partner.
        Return String.Join(" ", Enumerable.Range(1, 16).Select(Function(n) "DERS_" & n & " " & ikinci & n))
    End Function
End Class

Namespace peryodDataSetTableAdapters

    ''' <summary>
    ''' Reads one table of the SQLite database named by the peryodConnectionString setting.
    ''' </summary>
    Public MustInherit Class TabloAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' True by default, so each Fill replaces the table's rows; with False, a second Fill adds
        ''' the rows again on top of the first.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True
        Private ReadOnly sorgu As String

        Protected Sub New(sorgu As String)
            Me.sorgu = sorgu
        End Sub

        ''' <summary>
        ''' Fills the table from the database and returns the number of rows read.
        ''' </summary>
        Public Function Fill(tablo As DataTable) As Integer
            ' Clear drops rows only, so the columns made by peryodDataSet stay, and their order
            ' with them.
            If ClearBeforeFill Then tablo.Clear()
            ' The connection string is read from the settings on every call, and the connection
            ' lives only for this Fill; the data adapter opens it and closes it again.
            Using baglanti As New Mono.Data.Sqlite.SqliteConnection(My.Settings.peryodConnectionString)
                ' Result columns are matched to the table's columns by name. Under the adapter's
                ' default schema action, a result column that the table lacks is appended after
                ' the predefined ones, so the indices set at construction keep their meaning.
                ' Returns the number of rows added.
                Return New Mono.Data.Sqlite.SqliteDataAdapter(sorgu, baglanti).Fill(tablo)
            End Using
        End Function
    End Class

    Public Class TABLO_OGRETMENTableAdapter
        Inherits TabloAdapter
        Public Sub New()
            ' INDEX is an SQL keyword, so it is double-quoted to be read as a column name.
            MyBase.New("SELECT * FROM TABLO_OGRETMEN ORDER BY ""INDEX""")
        End Sub
    End Class

    Public Class TABLO_DERSTableAdapter
        Inherits TabloAdapter
        Public Sub New()
            MyBase.New("SELECT * FROM TABLO_DERS ORDER BY ""INDEX""")
        End Sub
    End Class

    Public Class TABLO_SAATTableAdapter
        Inherits TabloAdapter
        Public Sub New()
            MyBase.New("SELECT * FROM TABLO_SAAT ORDER BY ""INDEX""")
        End Sub
    End Class

    Public Class TABLO_SINIFTableAdapter
        Inherits TabloAdapter
        Public Sub New()
            MyBase.New("SELECT * FROM TABLO_SINIF ORDER BY ""INDEX""")
        End Sub
    End Class

    Public Class OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Inherits TabloAdapter
        Public Sub New()
            ' Ordering by teacher, then day, keeps each teacher's day rows together and in day
            ' order.
            MyBase.New("SELECT * FROM OGRETMEN_HAFTALIK_DERS_PROGRAMI ORDER BY OGRETMEN_ID, GUN_ID")
        End Sub
    End Class

    Public Class SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        Inherits TabloAdapter
        Public Sub New()
            MyBase.New("SELECT * FROM SINIF_HAFTALIK_DERS_PROGRAMI ORDER BY SINIF_ID, GUN_ID")
        End Sub
    End Class

    ''' <summary>
    ''' Adapters of tables that no report reads; the designers only name them in
    ''' TableAdapterManager.
    ''' </summary>
    Public Class CARSAF_SAATTableAdapter
    End Class
    Public Class GUN_OGRETMENTableAdapter
    End Class
    Public Class GUN_SINIFTableAdapter
    End Class
    Public Class OGRETMEN_CARSAFTableAdapter
    End Class
    Public Class RSODTableAdapter
    End Class
    Public Class SINIF_CARSAFTableAdapter
    End Class
    Public Class TABLO_ATAMATableAdapter
    End Class
    Public Class TABLO_DERS_SAATI_KISITLAMATableAdapter
    End Class
    Public Class TABLO_DERS_VS_DERS_KISITLAMATableAdapter
    End Class
    Public Class TABLO_GUNTableAdapter
    End Class
    Public Class TABLO_OGRETMEN_UNVANTableAdapter
    End Class
    Public Class TABLO_SINIF_GIRIS_CIKISTableAdapter
    End Class
    Public Class TABLO_SINIF_KADROTableAdapter
    End Class
    Public Class TABLO_SODTableAdapter
    End Class

    ''' <summary>
    ''' Holds the adapters of a form, as the designers set them.
    ''' </summary>
    Public Class TableAdapterManager
        ''' <summary>
        ''' Its only member has the value 0, so UpdateOrder starts out as InsertUpdateDelete.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete
        End Enum

        ''' <summary>
        ''' Plain properties: setting one only stores the value or reference, and the manager itself
        ''' creates, fills and updates nothing.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property UpdateOrder As UpdateOrderOption
        Public Property CARSAF_SAATTableAdapter As CARSAF_SAATTableAdapter
        Public Property GUN_OGRETMENTableAdapter As GUN_OGRETMENTableAdapter
        Public Property GUN_SINIFTableAdapter As GUN_SINIFTableAdapter
        Public Property OGRETMEN_CARSAFTableAdapter As OGRETMEN_CARSAFTableAdapter
        ''' <summary>
        ''' Six of these adapter types derive from TabloAdapter and can read data: this one,
        ''' SINIF_HAFTALIK_DERS_PROGRAMI and the four TABLO_DERS, TABLO_OGRETMEN, TABLO_SAAT and
        ''' TABLO_SINIF ones. The rest are empty classes.
        ''' </summary>
        Public Property OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter As OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Public Property RSODTableAdapter As RSODTableAdapter
        Public Property SINIF_CARSAFTableAdapter As SINIF_CARSAFTableAdapter
        Public Property SINIF_HAFTALIK_DERS_PROGRAMITableAdapter As SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        Public Property TABLO_ATAMATableAdapter As TABLO_ATAMATableAdapter
        Public Property TABLO_DERS_SAATI_KISITLAMATableAdapter As TABLO_DERS_SAATI_KISITLAMATableAdapter
        Public Property TABLO_DERS_VS_DERS_KISITLAMATableAdapter As TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        Public Property TABLO_DERSTableAdapter As TABLO_DERSTableAdapter
        Public Property TABLO_GUNTableAdapter As TABLO_GUNTableAdapter
        Public Property TABLO_OGRETMEN_UNVANTableAdapter As TABLO_OGRETMEN_UNVANTableAdapter
        Public Property TABLO_OGRETMENTableAdapter As TABLO_OGRETMENTableAdapter
        Public Property TABLO_SAATTableAdapter As TABLO_SAATTableAdapter
        Public Property TABLO_SINIF_GIRIS_CIKISTableAdapter As TABLO_SINIF_GIRIS_CIKISTableAdapter
        Public Property TABLO_SINIF_KADROTableAdapter As TABLO_SINIF_KADROTableAdapter
        Public Property TABLO_SINIFTableAdapter As TABLO_SINIFTableAdapter
        Public Property TABLO_SODTableAdapter As TABLO_SODTableAdapter
    End Class
End Namespace
