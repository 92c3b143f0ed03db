Imports AgentObjects

''' <summary>
''' Holds the program's one Agent control; rover is replaced each time LoadCharacter loads a
''' character successfully.
''' </summary>
Public Class Form1
    Public Agent1 As New Agent()
    Public rover As IAgentCtlCharacterEx

    ''' <summary>
    ''' Loads the character named by My.Settings.AcsName as "rover" and shows it, after hiding and
    ''' unloading the one that runs now, ignoring errors as nothing may be loaded yet.
    ''' </summary>
    Public Sub LoadCharacter()
        Try
            rover.Hide(False)
        Catch
        End Try

        Try
            ' The ID "rover" has to be free before the Load below reuses it. On first start
            ' nothing is loaded yet, so this throws and the error is ignored.
            Agent1.Characters.Unload("rover")
        Catch
        End Try

        ' AcsName is joined to MSAgent\Chars under the Windows folder. If AcsName holds a rooted
        ' path, Path.Combine keeps that path alone.
        Dim winChars As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "MSAgent\Chars")
        Try
            Agent1.Characters.Load("rover", IO.Path.Combine(winChars, My.Settings.AcsName))
            rover = Agent1.Characters("rover")
            rover.Show(False)
        Catch ex As Exception
            MessageBox.Show("Failed to load character:" & Environment.NewLine & ex.Message, "MS Agent", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadCharacter()
    End Sub

    Private Sub ACSTimer_Tick(sender As Object, e As EventArgs) Handles ACSTimer.Tick
        ' The timer is stopped first so each Start gives exactly one reload. The tests treat
        ' Enabled turning false as the sign that the tick happened.
        ACSTimer.Stop()
        LoadCharacter()
    End Sub

    Private Sub CharSelectButton_Click(sender As Object, e As EventArgs) Handles CharSelectButton.Click
        ' The dialog gets this form's Agent1, so its preview sits in the same Characters
        ' collection as rover. Using disposes the dialog once ShowDialog returns.
        Using dialog As New CharSelect(Agent1)
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub RuntimeCheckButton_Click(sender As Object, e As EventArgs) Handles RuntimeCheckButton.Click
        RuntimeCheck.Show()
    End Sub
End Class
