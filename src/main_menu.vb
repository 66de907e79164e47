''' <summary>
''' Each button shows one window through its My.Forms default instance, so a later click shows that
''' same object again until it is disposed.
''' </summary>
Public Class main_menu

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        My.Forms.display_breeding.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        My.Forms.display_milking.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        My.Forms.delete_purchase.Show()
    End Sub
End Class
