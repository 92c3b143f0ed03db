Public Class JobTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartLoadsAndShowsTheCharacterNamedBySettings()
        Settings.AcsName = "mouse.acs"

        MainForm.Show()

        Assert.Same(MainForm.Agent1.Characters("rover"), MainForm.rover)
        Assert.Equal("Mouse", MainForm.rover.Name)
        Assert.True(MainForm.rover.Visible)
    End Sub
End Class
