<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form17
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nerden = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Text = "Ders"
        Me.Label8.Location = New System.Drawing.Point(130, 12)
        Me.Label8.Size = New System.Drawing.Size(200, 20)
        Me.Label3.Location = New System.Drawing.Point(12, 40)
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.Text = "Haftalık Saat"
        Me.Label2.Location = New System.Drawing.Point(130, 40)
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label4.Location = New System.Drawing.Point(12, 68)
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.Text = "Dağılım (2+2+1)"
        Me.TextBox1.Location = New System.Drawing.Point(130, 66)
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.Button1.Location = New System.Drawing.Point(130, 96)
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.Text = "Tamam"
        Me.Label6.Visible = False
        Me.nerden.Visible = False
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 136)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label8, Me.Label3, Me.Label2, Me.Label4, Me.TextBox1, Me.Button1, Me.Label6, Me.nerden})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form17"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ders Dağılımı"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The lesson grid row, and the caller's name.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nerden As System.Windows.Forms.Label
End Class
