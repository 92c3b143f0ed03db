' Stand-in for Microsoft Agent's character interface (AgentObjects.IAgentCtlCharacterEx): the members
' that the program calls, and Visible, Left and Top, which tell where a character stands.
Public Interface IAgentCtlCharacterEx
    ReadOnly Property Name As String
    ReadOnly Property Description As String
    ReadOnly Property OriginalWidth As Short
    ReadOnly Property OriginalHeight As Short
    Property Width As Short
    Property Height As Short
    ReadOnly Property Visible As Boolean
    ReadOnly Property Left As Short
    ReadOnly Property Top As Short
    Sub Show(Fast As Object)
    Sub Hide(Fast As Object)
    Sub MoveTo(x As Short, y As Short, Speed As Object)
    Sub Play(Animation As String)
End Interface
