''' <summary>
''' Checks both display windows the same way: each must fill DataGridView1 from its own table when
''' shown, and when that table cannot be read, show one message and leave the grid unbound.
''' </summary>
Public Class DisplayTests
    <Theory>
    <InlineData(GetType(Breeding.display_breeding), "breeding")>
    <InlineData(GetType(Milking.display_milking), "milking")>
    Public Sub LoadShowsEveryRowOfItsTable(ByVal window As Type, ByVal table As String)
        Sql("delete from breeding; delete from milking; insert into " & table & " (cow_id) values (11), (12)")
        Using form = CType(Activator.CreateInstance(window), Form)
            Assert.Empty(Messages(AddressOf form.Show))
            Assert.Equal("11,12", Column(CType(form.Controls("DataGridView1"), DataGridView), "cow_id"))
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(Breeding.display_breeding), "breeding")>
    <InlineData(GetType(Milking.display_milking), "milking")>
    Public Sub UnreadableTableIsReportedAndLeavesTheGridEmpty(ByVal window As Type, ByVal table As String)
        ' Renaming keeps the rows but makes the window's query fail; the Finally restores the name
        ' so later tests find the table.
        Sql("alter table " & table & " rename to unread")
        Try
            Using form = CType(Activator.CreateInstance(window), Form)
                Assert.Single(Messages(AddressOf form.Show))
                Assert.Null(CType(form.Controls("DataGridView1"), DataGridView).DataSource)
            End Using
        Finally
            Sql("alter table unread rename to " & table)
        End Try
    End Sub
End Class
