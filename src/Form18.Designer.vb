<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form18
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.satirno = New System.Windows.Forms.Label()
        Me.nerden = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 12)
        Me.Label9.Size = New System.Drawing.Size(220, 20)
        For gun As Integer = 0 To 4
            Me.Controls.Add(New System.Windows.Forms.Label() With {.Name = "Gun" & gun, .Location = New System.Drawing.Point(12, 40 + 24 * gun), .Size = New System.Drawing.Size(220, 20)})
        Next
        Me.satirno.Visible = False
        Me.nerden.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 168)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.satirno, Me.nerden})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form18"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sınıf Günleri"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' The class grid row, and the caller's name.
    ''' </summary>
    Friend WithEvents satirno As System.Windows.Forms.Label
    Friend WithEvents nerden As System.Windows.Forms.Label
End Class
