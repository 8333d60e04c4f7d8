''' <summary>
''' Shows the project's default MainMenu instance, pumps pending messages, checks its visibility and
''' caption, then closes it.
''' </summary>
Public Class MainMenuTests

    <Fact>
    Public Sub MainMenuOpensAsTheApplicationsMainForm()
        Dim menu As Form = AdvancedBusinessSolution.My.MyProject.Forms.MainMenu
        menu.Show()
        Application.DoEvents()
        Assert.True(menu.Visible)
        Assert.Equal("Main Menu", menu.Text)
        menu.Close()
    End Sub
End Class
