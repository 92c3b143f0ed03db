' Stand-in for a Microsoft Agent character: it reads the name, description and frame size from the
' header of an .acs file (layout in README.md beside this file), keeps whether it is shown, where it
' stands and its size, and writes each call to standard output instead of drawing.
Public Class AgentCtlCharacter
    Implements IAgentCtlCharacterEx

    Private Const Signature As UInteger = &HABCDABC3UI

    Public ReadOnly Property Name As String Implements IAgentCtlCharacterEx.Name
    Public ReadOnly Property Description As String Implements IAgentCtlCharacterEx.Description
    Public ReadOnly Property OriginalWidth As Short Implements IAgentCtlCharacterEx.OriginalWidth
    Public ReadOnly Property OriginalHeight As Short Implements IAgentCtlCharacterEx.OriginalHeight
    Private _width As Short
    Private _height As Short
    Private _visible As Boolean
    Private _left As Short
    Private _top As Short

    Friend ReadOnly ID As String
    Friend ReadOnly FilePath As String

    Friend Sub New(characterID As String, acsFilePath As String)
        ID = characterID
        FilePath = acsFilePath
        Using reader As New IO.BinaryReader(IO.File.OpenRead(acsFilePath), Text.Encoding.Unicode)
            If reader.ReadUInt32() <> Signature Then
                Throw New IO.InvalidDataException(acsFilePath & " is not a character file.")
            End If
            Dim characterInfoOffset As UInteger = reader.ReadUInt32()

            reader.BaseStream.Position = characterInfoOffset
            reader.ReadUInt16() ' minor version
            reader.ReadUInt16() ' major version
            Dim localizedInfoOffset As UInteger = reader.ReadUInt32()
            reader.ReadUInt32() ' localized info size
            reader.ReadBytes(16) ' GUID
            OriginalWidth = CShort(reader.ReadUInt16())
            OriginalHeight = CShort(reader.ReadUInt16())

            reader.BaseStream.Position = localizedInfoOffset
            reader.ReadUInt16() ' language count
            reader.ReadUInt16() ' LANGID
            Name = ReadString(reader)
            Description = ReadString(reader)
        End Using
        _width = OriginalWidth
        _height = OriginalHeight
    End Sub

    ' A STRING is a count of UTF-16 characters, then those characters and a NUL when the count is not 0.
    Private Shared Function ReadString(reader As IO.BinaryReader) As String
        Dim count As Integer = CInt(reader.ReadUInt32())
        If count = 0 Then
            Return ""
        End If
        Dim value As New String(reader.ReadChars(count))
        reader.ReadChar()
        Return value
    End Function

    Private Sub Report(action As String)
        Console.WriteLine("Agent: " & ID & " " & action)
    End Sub

    Public Property Width As Short Implements IAgentCtlCharacterEx.Width
        Get
            Return _width
        End Get
        Set(value As Short)
            _width = value
            Report("Width " & value)
        End Set
    End Property

    Public Property Height As Short Implements IAgentCtlCharacterEx.Height
        Get
            Return _height
        End Get
        Set(value As Short)
            _height = value
            Report("Height " & value)
        End Set
    End Property

    Public ReadOnly Property Visible As Boolean Implements IAgentCtlCharacterEx.Visible
        Get
            Return _visible
        End Get
    End Property

    Public ReadOnly Property Left As Short Implements IAgentCtlCharacterEx.Left
        Get
            Return _left
        End Get
    End Property

    Public ReadOnly Property Top As Short Implements IAgentCtlCharacterEx.Top
        Get
            Return _top
        End Get
    End Property

    Public Sub Show(Fast As Object) Implements IAgentCtlCharacterEx.Show
        _visible = True
        Report("Show")
    End Sub

    Public Sub Hide(Fast As Object) Implements IAgentCtlCharacterEx.Hide
        _visible = False
        Report("Hide")
    End Sub

    Public Sub MoveTo(x As Short, y As Short, Speed As Object) Implements IAgentCtlCharacterEx.MoveTo
        _left = x
        _top = y
        Report("MoveTo " & x & "," & y)
    End Sub

    Public Sub Play(Animation As String) Implements IAgentCtlCharacterEx.Play
        Report("Play " & Animation)
    End Sub
End Class
