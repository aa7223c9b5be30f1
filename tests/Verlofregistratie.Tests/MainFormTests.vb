Public Class MainFormTests
    <Fact>
    Public Sub MainFormShowsItsNavigationGroupsAndItems()
        Using form As New MainForm()
            form.Show()
            Assert.Equal(4, form.NavigatieBarControl.Groups.Count)
            Assert.Equal(15, form.NavigatieBarControl.Items.Count)
            Assert.Equal(15, form.NavigatieBarControl.Groups.Sum(Function(g) g.ItemLinks.Count))
        End Using
    End Sub
End Class
