' Fills the grid with the whole milking table through conn when the form first loads, shows any
' error in a message box, and Button1 hides the form.
Namespace Milking
Public Class display_milking

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub display_milking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim cmds As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("select * from milking", conn)
            Dim dtt As New DataTable

            ' Fill opens conn itself if it is closed, and leaves it in the state it found it.
            cmds.Fill(dtt)
            DataGridView1.DataSource = dtt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub
End Class
End Namespace
