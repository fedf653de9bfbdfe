Imports DISCo.Module1

Public Class StartTests
    <Fact>
    Public Sub FreshDatabaseStartsTrialAndConfigShowsVersion()
        Start()
        Assert.Contains(Said, Function(s) s.StartsWith("There are 30 days left"))
        Assert.Equal("Y", active)
        Assert.Equal(ver, Forms.Config.Vers.Text)
        Assert.True(Forms.Config.Start1.Visible)
    End Sub
End Class
