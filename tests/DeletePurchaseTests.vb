''' <summary>
''' Tests the purchase-deletion window against three purchases, ids 1 to 3 on cows 11 to 13. Each
''' test sets the combo box text, clicks delete, then checks the messages and what remains.
''' </summary>
Public Class DeletePurchaseTests
    Implements IDisposable

    Private ReadOnly window As New Purchase.delete_purchase()

    Public Sub New()
        ' xUnit builds a new instance for each test, so this reset runs before every one.
        Sql("delete from purchase; insert into purchase (purchase_id, cow_id) values (1, 11), (2, 12), (3, 13)")
        ' Showing the window must raise no message box, so a setup failure shows up here.
        Assert.Empty(Messages(AddressOf window.Show))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    <Fact>
    Public Sub DeleteRemovesThePurchaseWithTheGivenIdAndListsAgain()
        window.ComboBox1.Text = "2"
        Assert.Equal({"DATA DELETED SUCCESSFULLY"}, Messages(AddressOf window.Button1.PerformClick))
        Assert.Equal("1,3", Sql("select group_concat(purchase_id) from purchase"))
        Assert.Equal("1,3", Column(window.DataGridView1, "purchase_id"))
        Assert.Equal("1,3", String.Join(",", window.ComboBox1.Items.Cast(Of Object)().Select(AddressOf window.ComboBox1.GetItemText)))
    End Sub

    <Theory>
    <InlineData("", "kindly enter purchase id")>
    <InlineData("9", "no purchase has this id")>
    Public Sub DeleteOfAnEmptyOrUnknownIdDeletesNothingAndSaysSo(ByVal id As String, ByVal message As String)
        window.ComboBox1.Text = id
        Assert.Equal({message}, Messages(AddressOf window.Button1.PerformClick))
        Assert.Equal("1,2,3", Sql("select group_concat(purchase_id) from purchase"))
    End Sub
End Class
