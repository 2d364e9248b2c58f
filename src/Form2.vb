''' <summary>
''' Hides this form on button click and shows Form3's default instance.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Visible = False
        My.Forms.Form3.Show()
    End Sub
End Class
