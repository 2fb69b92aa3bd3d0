''' <summary>
''' Start window: the device chosen here sets Gerätetyp and opens its window, which hides this one.
''' </summary>
Public Class Form3

    Private Sub Button_E11_Click(sender As Object, e As EventArgs) Handles Button_E11.Click
        Gerätetyp = 1
        Form1.Show()
    End Sub

    Private Sub Button_E4_Click(sender As Object, e As EventArgs) Handles Button_E4.Click
        Gerätetyp = 2
        Multi41.Show()
    End Sub

    Private Sub Button_E_Click(sender As Object, e As EventArgs) Handles Button_E.Click
        Gerätetyp = 3
        Multi41.Show()
    End Sub

End Class
