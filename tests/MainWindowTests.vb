Public Class MainWindowTests
    <Fact>
    Public Sub ButtonsOpenTheThreeWindowsAndClosedDisplaysShowAgain()
        Dim menu As New main_menu()
        menu.Show()
        Messages(Sub()
                     menu.Button1.PerformClick()
                     menu.Button2.PerformClick()
                     menu.Button3.PerformClick()
                 End Sub)
        Dim breeding = Shown(Of Kn6.display_breeding)()
        Assert.NotNull(breeding)
        Assert.NotNull(Shown(Of b8T.display_milking)())
        Assert.NotNull(Shown(Of Ni51.delete_purchase)())

        breeding.Button1.PerformClick()
        Assert.Null(Shown(Of Kn6.display_breeding)())
        menu.Button1.PerformClick()
        Assert.Same(breeding, Shown(Of Kn6.display_breeding)())
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
