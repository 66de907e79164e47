' Fills the grid with the whole breeding table through conn when the form first loads, and Button1
' hides the form.
Imports System.Data.OleDb
Namespace Breeding
Public Class display_breeding


    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub display_breeding_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim cmds As OleDbDataAdapter = New OleDbDataAdapter("select * from breeding", conn)
            Dim dtt As New DataTable

            cmds.Fill(dtt)
            DataGridView1.DataSource = dtt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Load fires only on the first show, so showing this hidden instance again keeps the rows
        ' from the first fill.
        Me.Hide()
    End Sub
End Class
End Namespace
