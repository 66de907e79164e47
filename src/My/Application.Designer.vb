Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            conn.Open()
            Me.MainForm = Global.My.Forms.main_menu
        End Sub
    End Class
End Namespace
