<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AboutBox1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.LabelTitel = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LabelBeschreibung = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        'LabelTitel
        Me.LabelTitel.AutoSize = True
        Me.LabelTitel.Location = New System.Drawing.Point(20, 20)
        'LabelVersion
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Location = New System.Drawing.Point(20, 45)
        'LabelBeschreibung
        Me.LabelBeschreibung.Location = New System.Drawing.Point(20, 70)
        Me.LabelBeschreibung.Size = New System.Drawing.Size(340, 60)
        'OKButton
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(285, 140)
        Me.OKButton.Size = New System.Drawing.Size(75, 25)
        Me.OKButton.Text = "OK"
        'AboutBox1
        Me.AcceptButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(380, 180)
        Me.Controls.Add(Me.LabelTitel)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.LabelBeschreibung)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents LabelTitel As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelBeschreibung As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
End Class
