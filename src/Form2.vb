''' <summary>
''' Hides itself and shows Form4 from Button1 or Form3 from Button2, using the default form
''' instances.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Form4.Show()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        Form3.Show()
    End Sub
End Class
