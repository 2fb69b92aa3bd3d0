<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_E11 = New System.Windows.Forms.Button()
        Me.Button_E4 = New System.Windows.Forms.Button()
        Me.Button_E = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Text = "Bitte das Gerät auswählen:"
        'Button_E11
        Me.Button_E11.Location = New System.Drawing.Point(20, 55)
        Me.Button_E11.Size = New System.Drawing.Size(200, 30)
        Me.Button_E11.Text = "Multi-E11-MU"
        'Button_E4
        Me.Button_E4.Location = New System.Drawing.Point(20, 95)
        Me.Button_E4.Size = New System.Drawing.Size(200, 30)
        Me.Button_E4.Text = "Multi-E4-MU"
        'Button_E
        Me.Button_E.Location = New System.Drawing.Point(20, 135)
        Me.Button_E.Size = New System.Drawing.Size(200, 30)
        Me.Button_E.Text = "Multi-E-MU"
        'Form3
        Me.ClientSize = New System.Drawing.Size(240, 185)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_E11)
        Me.Controls.Add(Me.Button_E4)
        Me.Controls.Add(Me.Button_E)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi-E/E4/E11 Tool"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_E11 As System.Windows.Forms.Button
    Friend WithEvents Button_E4 As System.Windows.Forms.Button
    Friend WithEvents Button_E As System.Windows.Forms.Button
End Class
