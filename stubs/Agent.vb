' Stand-in for Microsoft Agent's control (AgentObjects.Agent), a Windows host and renderer reached
' through COM that can't run here. It keeps the loaded characters and draws nothing; each call is
' written to standard output.
Public Class Agent
    Public ReadOnly Property Characters As New Characters()
End Class

Public Class Characters
    Private ReadOnly loaded As New Dictionary(Of String, AgentCtlCharacter)(StringComparer.OrdinalIgnoreCase)

    Public Sub Load(CharacterID As String, LoadKey As Object)
        ' This stub reads LoadKey only as a local file path, while Microsoft Agent also accepts a
        ' URL to a character file.
        Dim fullPath As String = IO.Path.GetFullPath(CStr(LoadKey))
        If loaded.ContainsKey(CharacterID) Then
            Throw New InvalidOperationException("The character ID " & CharacterID & " is already in use.")
        End If
        For Each character As AgentCtlCharacter In loaded.Values
            If String.Equals(character.FilePath, fullPath, StringComparison.OrdinalIgnoreCase) Then
                Throw New InvalidOperationException("The character " & fullPath & " is already loaded as " & character.ID & ".")
            End If
        Next
        loaded.Add(CharacterID, New AgentCtlCharacter(CharacterID, fullPath))
        Console.WriteLine("Agent: " & CharacterID & " Load " & fullPath)
    End Sub

    Public Sub Unload(CharacterID As String)
        If Not loaded.Remove(CharacterID) Then
            Throw New InvalidOperationException("The character ID " & CharacterID & " is not loaded.")
        End If
        Console.WriteLine("Agent: " & CharacterID & " Unload")
    End Sub

    Default Public ReadOnly Property Item(CharacterID As String) As IAgentCtlCharacterEx
        Get
            Dim character As AgentCtlCharacter = Nothing
            If Not loaded.TryGetValue(CharacterID, character) Then
                Throw New InvalidOperationException("The character ID " & CharacterID & " is not loaded.")
            End If
            Return character
        End Get
    End Property
End Class
