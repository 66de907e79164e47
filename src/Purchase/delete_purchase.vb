Imports System.Data
Imports System.Data.OleDb
Namespace Purchase
Public Class delete_purchase

    ''' <summary>
    ''' Deletes the purchase whose id is typed or picked in ComboBox1, then reloads the grid and the
    ''' id list so the removed id drops out of both.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim p As String = ComboBox1.Text
        If ComboBox1.Text = "" Then
            MsgBox("kindly enter purchase id")
            ComboBox1.Focus()
        Else

            Dim cmd As New OleDbCommand
            Try

                ' The command uses the shared conn as it stands; nothing here opens or closes it.
                cmd.Connection = conn
                cmd.CommandText = "delete from purchase where purchase_id = ?"
                ' OleDb binds parameters by position, not name, so this value fills the single ?
                ' placeholder.
                cmd.Parameters.AddWithValue("?", p)
                ' ExecuteNonQuery returns the count of deleted rows, so an id with no matching row
                ' gives 0; if two rows shared an id, both go and the count is 2.
                If cmd.ExecuteNonQuery() = 0 Then
                    MsgBox("no purchase has this id")
                Else
                    MsgBox("DATA DELETED SUCCESSFULLY")
                End If
                ' A refresh error is reported on its own and does not undo the delete already
                ' done.
                Try
                    Dim da1 As New OleDbDataAdapter("select * from purchase", conn)
                    ' The grid gets every column, while the combo list gets only ids.
                    Dim da2 As New OleDbDataAdapter("select purchase_id from purchase", conn)
                    Dim dt1 As New DataTable
                    Dim dt2 As New DataTable
                    da1.Fill(dt1)
                    da2.Fill(dt2)
                    DataGridView1.DataSource = dt1
                    ComboBox1.DataSource = dt2
                    ComboBox1.DisplayMember = "purchase_id"
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Catch ex As Exception
                ' A failed delete shows its message and skips the refresh, so the grid keeps its
                ' old rows.
                MsgBox(ex.Message)
            End Try



        End If
    End Sub

    ''' <summary>
    ''' Button1 repeats these steps after a delete; keep both in step.
    ''' </summary>
    Private Sub delete_purchase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When loading fails, the message is shown and the form still opens, with an empty grid
        ' and list.
        Try
            Dim da1 As New OleDbDataAdapter("select * from purchase", conn)
            Dim da2 As New OleDbDataAdapter("select purchase_id from purchase", conn)
            Dim dt1 As New DataTable
            Dim dt2 As New DataTable
            da1.Fill(dt1)
            da2.Fill(dt2)
            DataGridView1.DataSource = dt1
            ComboBox1.DataSource = dt2
            ComboBox1.DisplayMember = "purchase_id"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes only this form.
        Me.Close()
    End Sub
End Class
End Namespace
