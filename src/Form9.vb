<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_OGRETMENTableAdapter As kasif_rapor.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter
    Friend WithEvents TABLO_OGRETMENBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_OGRETMENDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' DataGridView1, DataGridView2 and DataGridView3 have no adapter or binding source field named
    ''' after them. Any rows they show are added or bound by code rather than by a named
    ''' BindingSource.
    ''' </summary>
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column1 is a check box column in the same block as the other unbound grid columns. Its value
    ''' follows the same Boolean or DBNull rule as the bound check box columns.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ogrtid As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level is Private in Visual Basic, so this colour is visible only inside Form9.
    ''' FromArgb with three arguments sets alpha to 255, so the colour is fully opaque. Its packed
    ''' ToArgb value is &amp;HFF1C71AA, since 28, 113 and 170 are 1C, 71 and AA in hex.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    ''' <summary>
    ''' Every channel here is higher than in SecAnaRenk (140 against 28, 198 against 113, 236
    ''' against 170), so this is the lighter of the two shades. Both initializers run before the
    ''' constructor body, so the colours are ready before InitializeComponent.
    ''' </summary>
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' Unlike the two colours, this field is Public, so other forms can set it directly. It starts
    ''' at 0, the Integer default, until something assigns it. The field itself enforces no range,
    ''' so any code that loops or sizes a grid by it sees whatever value was last written.
    ''' </summary>
    Public max_saat As Integer

    ''' <summary>
    ''' Visual Basic runs the field initializers above after the base Form constructor and before
    ''' this body. InitializeComponent then creates and wires every control, so any code that
    ''' touches a control, binding source or adapter must run after this call, for example in Load
    ''' or further down in this constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees that the base Form cleanup runs even if disposing the
        ' component container throws.
        Try
            ' The disposing parameter is False when the call comes from the finalizer. In that
            ' case, managed objects such as the container may already be collected and must not be
            ' touched. The container is Nothing when no component that needs one was created, so
            ' both checks are needed before calling Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form.Dispose releases the window handle and disposes the child controls,
            ' including the grids and panels declared above. It runs in every case, including when
            ' disposing is False.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
