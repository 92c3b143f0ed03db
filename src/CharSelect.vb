' Lists the .acs character files in the Windows MSAgent\Chars folder and lets the user preview one
' through the Agent control passed to the constructor. Each list selection unloads the previous
' preview, loads the chosen file under the fixed name "PreviewChar", fits it into a bounded box,
' places it over the preview panel and plays its greeting. Confirming saves the file name to
' settings and starts a timer on Form1 or XPWindow, depending on XPMode. Every way of closing
' reaches CleanupPreview through FormClosing, so the preview character does not outlive the
' dialog.
Imports System.IO
Imports System.Reflection
Imports AgentObjects

Public Class CharSelect
    ''' <summary>
    ''' Agent control supplied by the caller; preview characters are loaded into and unloaded from
    ''' its Characters collection.
    ''' </summary>
    Private _agent As Agent
    ''' <summary>
    ''' Stays Nothing until a list item has loaded, and is reset to Nothing before each reload and
    ''' on cleanup.
    ''' </summary>
    Private previewChar As IAgentCtlCharacterEx

    Public Sub New(agent As Agent)
        InitializeComponent()
        Me._agent = agent
    End Sub

    Private Sub CharSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Before anything is selected, the labels show the character currently held in
        ' Form1.rover.
        AgentNameLabel.Text = Form1.rover.Name
        TextBox1.Text = Form1.rover.Description


        Dim winChars As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "MSAgent\Chars")
        If Directory.Exists(winChars) Then
            For Each acsFile As String In Directory.GetFiles(winChars, "*.acs")
                lstChars.Items.Add(Path.GetFileNameWithoutExtension(acsFile))
            Next
        Else
            MessageBox.Show("Character folder not found: " & winChars, "MS Agent", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub lstChars_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstChars.SelectedIndexChanged
        Dim selectedCharName As String = TryCast(lstChars.SelectedItem, String)
        ' A cleared selection yields Nothing, so the current preview is left unchanged.
        If String.IsNullOrEmpty(selectedCharName) Then
            Return
        End If

        Try
            If previewChar IsNot Nothing Then
                Try

                    previewChar.Hide(False)
                Catch
                End Try

                previewChar = Nothing
            End If

            ' Unload runs even when no preview exists yet; any error from it is swallowed, so the
            ' first selection still goes ahead.
            _agent.Characters.Unload("PreviewChar")
        Catch
        End Try

        Dim winChars As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "MSAgent\Chars")
        Dim acsFilePath As String = IO.Path.Combine(winChars, selectedCharName & ".acs")

        Try

            _agent.Characters.Load("PreviewChar", acsFilePath)
            previewChar = _agent.Characters("PreviewChar")
            Dim panelLocationOnScreen As Point = AgentPreviewPanel.PointToScreen(Point.Empty)

            Dim originalCharWidth As Integer = previewChar.OriginalWidth
            Dim originalCharHeight As Integer = previewChar.OriginalHeight

            Dim maxPreviewWidth As Integer = 168
            Dim maxPreviewHeight As Integer = 250

            ' Only oversized characters are shrunk, keeping their aspect ratio by taking the
            ' smaller of the two ratios. For example, 200x300 gives ratios 0.84 and 0.833, so the
            ' character is drawn at 167x250. Smaller characters keep their original size and are
            ' never enlarged.
            If originalCharWidth > maxPreviewWidth OrElse originalCharHeight > maxPreviewHeight Then
                Dim widthRatio As Double = maxPreviewWidth / originalCharWidth
                Dim heightRatio As Double = maxPreviewHeight / originalCharHeight
                Dim scaleFactor As Double = Math.Min(widthRatio, heightRatio)

                Dim scaledWidth As Integer = CInt(originalCharWidth * scaleFactor)
                Dim scaledHeight As Integer = CInt(originalCharHeight * scaleFactor)


                previewChar.Width = CShort(scaledWidth)
                previewChar.Height = CShort(scaledHeight)
            Else
                previewChar.Width = CShort(originalCharWidth)
                previewChar.Height = CShort(originalCharHeight)
            End If

            ' Target is the panel's top-left corner in screen coordinates, because the character
            ' is positioned on the screen rather than inside the form.
            previewChar.MoveTo(CShort(panelLocationOnScreen.X), CShort(panelLocationOnScreen.Y), 0)

            previewChar.Show(True)

            Try
                previewChar.Play("Greet")
            Catch
                ' If playing Greet fails, the character is simply shown instead.
                previewChar.Show(Missing.Value)
            End Try

            AgentNameLabel.Text = previewChar.Name
            TextBox1.Text = previewChar.Description
        Catch ex As Exception
            MessageBox.Show("Failed to preview character:" & Environment.NewLine & ex.Message, "MS Agent", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CleanupPreview()
        Try
            If previewChar IsNot Nothing Then
                Try

                    previewChar.Hide(False)
                Catch
                End Try

                previewChar = Nothing
            End If

            _agent.Characters.Unload("PreviewChar")
        Catch
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim selectedCharName As String = TryCast(lstChars.SelectedItem, String)
        If String.IsNullOrEmpty(selectedCharName) Then
            Me.Close()
            Return
        End If

        ' Only the file name is stored, not the folder path.
        My.Settings.AcsName = lstChars.Text & ".acs"
        My.Settings.Save()

        If My.Settings.XPMode Then
            XPWindow.ACSTimer.Start()

            ' In XP mode the current rover character is hidden and unloaded here, and a failure in
            ' either step is ignored on its own.
            If Form1.rover IsNot Nothing Then
                Try
                    Form1.rover.Hide(Missing.Value)
                Catch
                End Try

                Try
                    _agent.Characters.Unload("rover")
                Catch
                End Try
            End If
        Else
            Form1.ACSTimer.Start()
        End If
        ' Closing raises FormClosing, which clears the preview.
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CleanupPreview()
        Me.Close()
    End Sub

    Private Sub CharSelect_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        CleanupPreview()
    End Sub

    Private Sub lstChars_TextChanged(sender As Object, e As EventArgs) Handles lstChars.TextChanged

    End Sub
End Class
