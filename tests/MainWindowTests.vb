''' <summary>
''' Opens all three windows from the menu, then checks that a display window hidden by its own
''' Button1 comes back as the same object.
''' </summary>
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
        Dim breedingWindow = Shown(Of Breeding.display_breeding)()
        Assert.NotNull(breedingWindow)
        Assert.NotNull(Shown(Of Milking.display_milking)())
        Assert.NotNull(Shown(Of Purchase.delete_purchase)())

        breedingWindow.Button1.PerformClick()
        Assert.Null(Shown(Of Breeding.display_breeding)())
        menu.Button1.PerformClick()
        Assert.Same(breedingWindow, Shown(Of Breeding.display_breeding)())
        ' Each open form, the menu included, is disposed so none stays open into later tests.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
