Imports AgentObjects

''' <summary>
''' Drives the program's forms directly against the stub Agent, using the .acs files that
''' ProgramTest copies into each test's working folder.
''' </summary>
Public Class RoverSearchTests
    Inherits ProgramTest

    ''' <summary>
    ''' Showing MainForm first runs Form1_Load, so rover is already loaded when the dialog opens.
    ''' Show is used instead of ShowDialog so the test thread stays free to drive the dialog.
    ''' </summary>
    Private Function OpenCharSelect() As CharSelect
        MainForm.Show()
        Dim dialog As New CharSelect(MainForm.Agent1)
        dialog.Show()
        Return dialog
    End Function

    Private Shared Sub AssertPreviewRemoved()
        ' The preview lives under the ID PreviewChar, and the stub indexer throws for any ID that
        ' is not loaded.
        Assert.ThrowsAny(Of Exception)(Function() MainForm.Agent1.Characters("PreviewChar"))
    End Sub

    <Fact>
    Public Sub StartLoadsAndShowsTheCharacterNamedBySettings()
        ' This is set before Show because Form1_Load reads AcsName when it loads the character.
        Settings.AcsName = "mouse.acs"

        MainForm.Show()

        ' Same proves that rover holds the very object stored under the ID "rover".
        Assert.Same(MainForm.Agent1.Characters("rover"), MainForm.rover)
        Assert.Equal("Mouse", MainForm.rover.Name)
        Assert.True(MainForm.rover.Visible)
    End Sub

    <Fact>
    Public Sub RuntimeCheckerReportsEachRuntimeInBold()
        Dim checkRuntimes = Function() As String()
                                Dim checker As RuntimeCheck = ProgramForms.RuntimeCheck
                                checker.Show()
                                Dim labels As Label() = {checker.AgentDetectLabel, checker.MASHDetectLabel, checker.SamDetectLabel, checker.RoverCheckLabel}
                                Assert.All(labels, Sub(label) Assert.True(label.Font.Bold))
                                checker.Close()
                                Return labels.Select(Function(label) label.Text).ToArray()
                            End Function

        ' From an empty working folder, all four checks must report NOT installed. The second run
        ' below, from WorkFolder with MASH and sam.vce created, must report each one installed.
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(WorkFolder, "empty")).FullName
        Assert.Equal({"Microsoft Agent 2.0 is NOT installed.", "MASH is NOT installed.", "The Sam TTS Engine is NOT installed.", "rover.acs is NOT installed."}, checkRuntimes())

        Environment.CurrentDirectory = WorkFolder
        IO.Directory.CreateDirectory("C:\Program Files (x86)\BellCraft.com\MASH")
        IO.File.WriteAllText("C:\Program Files\Common Files\Microsoft Shared\SpeechEngines\TTS\sam.vce", "")
        Assert.Equal({"Microsoft Agent 2.0 is installed.", "MASH is installed.", "The Sam TTS Engine is installed.", "rover.acs is installed."}, checkRuntimes())
    End Sub

    <Fact>
    Public Sub CharacterSelectListsTheCharactersAndShowsTheRunningOne()
        Dim dialog As CharSelect = OpenCharSelect()

        ' The list is sorted so its order does not matter. Entries are file names without .acs,
        ' while the label below shows the Name read from the file itself.
        Assert.Equal({"giraffe", "mouse", "rover"}, dialog.lstChars.Items.Cast(Of String)().OrderBy(Function(name) name))
        Assert.Equal("Rover", dialog.AgentNameLabel.Text)
        Assert.Equal(MainForm.rover.Description, dialog.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub PreviewShrinksLargeCharactersOnlyAndShowsThemOnThePanel()
        Dim dialog As CharSelect = OpenCharSelect()

        dialog.lstChars.SelectedItem = "giraffe"
        Dim preview As IAgentCtlCharacterEx = MainForm.Agent1.Characters("PreviewChar")
        ' Giraffe must come out at 167 by 250, while mouse further down stays at 64 by 80.
        Assert.Equal({167S, 250S}, {preview.Width, preview.Height})
        ' The preview must stand at the panel's top-left corner in screen coordinates, which the
        ' stub records through MoveTo.
        Assert.Equal(dialog.AgentPreviewPanel.PointToScreen(Point.Empty), New Point(preview.Left, preview.Top))
        Assert.True(preview.Visible)
        Assert.Equal("Giraffe", dialog.AgentNameLabel.Text)
        Assert.Equal(preview.Description, dialog.TextBox1.Text)

        dialog.lstChars.SelectedItem = "mouse"
        preview = MainForm.Agent1.Characters("PreviewChar")
        Assert.Equal({64S, 80S}, {preview.Width, preview.Height})
        Assert.Equal("Mouse", dialog.AgentNameLabel.Text)
    End Sub

    <Fact>
    Public Sub ApplySavesTheChoiceAndFormOneReloadsIt()
        Dim dialog As CharSelect = OpenCharSelect()
        dialog.lstChars.SelectedItem = "mouse"

        dialog.Button1.PerformClick()

        Assert.True(dialog.IsDisposed)
        Assert.Equal("mouse.acs", Settings.AcsName)
        AssertPreviewRemoved()
        ' The reload happens on Form1's timer tick, which stops the timer and calls LoadCharacter.
        WaitForTick(MainForm.ACSTimer)
        Assert.Equal("Mouse", MainForm.rover.Name)
        Assert.True(MainForm.rover.Visible)
    End Sub

    <Fact>
    Public Sub ApplyInXPModeUnloadsAtOnceAndXPWindowReloads()
        Settings.XPMode = True
        Dim dialog As CharSelect = OpenCharSelect()
        ' The old character is kept here because LoadCharacter replaces MainForm.rover with the
        ' newly loaded one.
        Dim running As IAgentCtlCharacterEx = MainForm.rover
        dialog.lstChars.SelectedItem = "mouse"

        dialog.Button1.PerformClick()

        Assert.Equal("mouse.acs", Settings.AcsName)
        AssertPreviewRemoved()
        ' In XP mode, Apply hides and unloads rover at once and leaves Form1's timer off. When
        ' XPWindow's tick then calls LoadCharacter, its Unload of the missing ID throws and is
        ' swallowed.
        Assert.False(running.Visible)
        Assert.ThrowsAny(Of Exception)(Function() MainForm.Agent1.Characters("rover"))
        Assert.False(MainForm.ACSTimer.Enabled)
        WaitForTick(ProgramForms.XPWindow.ACSTimer)
        Assert.Equal("Mouse", MainForm.rover.Name)
        Assert.True(MainForm.rover.Visible)
    End Sub

    <Fact>
    Public Sub ApplyWithNothingPickedOnlyCloses()
        Dim dialog As CharSelect = OpenCharSelect()

        dialog.Button1.PerformClick()

        Assert.True(dialog.IsDisposed)
        Assert.Equal("rover.acs", Settings.AcsName)
        ' With nothing selected, the timer stays off, so no reload follows.
        Assert.False(MainForm.ACSTimer.Enabled)
    End Sub

    <Fact>
    Public Sub CancelOrClosingRemovesThePreview()
        ' Covers both the Cancel button and a plain Close, each on a fresh dialog over the same
        ' MainForm.
        For Each closeDialog As Action(Of CharSelect) In {Sub(dialog As CharSelect) dialog.Button2.PerformClick(), Sub(dialog As CharSelect) dialog.Close()}
            Dim dialog As CharSelect = OpenCharSelect()
            dialog.lstChars.SelectedItem = "mouse"

            closeDialog(dialog)

            Assert.True(dialog.IsDisposed)
            AssertPreviewRemoved()
        Next
    End Sub
End Class
