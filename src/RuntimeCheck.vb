''' <summary>
''' When the form loads, it checks fixed folder and file paths on the local disk and writes one
''' result into each of four labels. Every label is made bold whether or not its item was found. All
''' four labels share a single bold font built from the agent label's font.
''' </summary>
Public Class RuntimeCheck
    ''' <summary>
    ''' Set once in the load handler and assigned to all four labels, rather than creating one font
    ''' per label.
    ''' </summary>
    Dim boldFont As Font

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub AgentDetectLabel_Click(sender As Object, e As EventArgs) Handles AgentDetectLabel.Click

    End Sub

    Private Sub MASHDetectLabel_Click(sender As Object, e As EventArgs) Handles MASHDetectLabel.Click

    End Sub

    Private Sub RuntimeCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Make text bold
        boldFont = New Font(AgentDetectLabel.Font, FontStyle.Bold)

        'Check for the Microsoft Agent runtime.
        Dim agentFolder As String = "C:\WINDOWS\MSAGENT"
        ' Only the folder's existence is tested, so an empty folder still counts as installed.
        If IO.Directory.Exists(agentFolder) Then
            AgentDetectLabel.Font = boldFont
            AgentDetectLabel.Text = "Microsoft Agent 2.0 is installed."
        Else AgentDetectLabel.Font = boldFont
            AgentDetectLabel.Text = "Microsoft Agent 2.0 is NOT installed."
        End If

        'Check for MASH
        Dim programFilesX86Path = "C:\Program Files (x86)\BellCraft.com\MASH"
        Dim programFilesPath = "C:\Program Files\BellCraft.com\MASH"
        ' Either install location is enough; OrElse skips the second lookup when the first folder
        ' exists.
        If IO.Directory.Exists(programFilesX86Path) OrElse IO.Directory.Exists(programFilesPath) Then
            MASHDetectLabel.Font = boldFont
            MASHDetectLabel.Text = "MASH is installed."
        Else MASHDetectLabel.Font = boldFont
            MASHDetectLabel.Text = "MASH is NOT installed."
        End If

        'Check for Sam engine
        programFilesX86Path = "C:\Program Files (x86)\Common Files\Microsoft Shared\SpeechEngines\TTS\sam.vce"
        programFilesPath = "C:\Program Files\Common Files\Microsoft Shared\SpeechEngines\TTS\sam.vce"
        If IO.File.Exists(programFilesX86Path) OrElse IO.File.Exists(programFilesPath) Then
            SamDetectLabel.Font = boldFont
            SamDetectLabel.Text = "The Sam TTS Engine is installed."
        Else SamDetectLabel.Font = boldFont
            SamDetectLabel.Text = "The Sam TTS Engine is NOT installed."
        End If

        'Check for Rover.ACS
        Dim roverAcsPath As String = "C:\WINDOWS\MSAGENT\CHARS\ROVER.ACS"
        ' This file sits inside the folder tested first, so it can only be reported present when
        ' that folder check also succeeded.
        If IO.File.Exists(roverAcsPath) Then
            RoverCheckLabel.Font = boldFont
            RoverCheckLabel.Text = "rover.acs is installed."
        Else RoverCheckLabel.Font = boldFont
            RoverCheckLabel.Text = "rover.acs is NOT installed."
        End If

    End Sub

End Class
