''' <summary>
''' Each test runs in a working folder of its own, laid out as stubs/start lays it out, with the
''' default settings, and leaves My.Settings and the program's open forms as it found them.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Private ReadOnly acsName As String = Settings.AcsName
    Private ReadOnly xpMode As Boolean = Settings.XPMode
    Protected ReadOnly WorkFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        Dim chars As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "chars")
        IO.Directory.CreateDirectory(IO.Path.Combine(WorkFolder, "MSAgent\Chars"))
        IO.Directory.CreateDirectory(IO.Path.Combine(WorkFolder, "C:\WINDOWS\MSAGENT"))
        For Each file As String In IO.Directory.GetFiles(chars, "*.acs")
            IO.File.Copy(file, IO.Path.Combine(WorkFolder, "MSAgent\Chars", IO.Path.GetFileName(file)))
        Next
        IO.File.Copy(IO.Path.Combine(chars, "rover.acs"), IO.Path.Combine(WorkFolder, "C:\WINDOWS\MSAGENT\CHARS\ROVER.ACS"))
        Environment.CurrentDirectory = WorkFolder
        Settings.AcsName = "rover.acs"
        Settings.XPMode = False
    End Sub

    ''' <summary>The program's My.Settings.</summary>
    Friend Shared ReadOnly Property Settings As RoverSearch.My.MySettings
        Get
            Return RoverSearch.My.MySettings.Default
        End Get
    End Property

    ''' <summary>The program's My.Forms, which hold the default instances.</summary>
    Friend Shared ReadOnly Property ProgramForms As RoverSearch.My.MyProject.MyForms
        Get
            Return RoverSearch.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Form1's default instance, as the program starts it.</summary>
    Protected Shared ReadOnly Property MainForm As Form1
        Get
            Return ProgramForms.Form1
        End Get
    End Property

    ''' <summary>Runs the message loop until the timer has ticked and stopped itself.</summary>
    Protected Shared Sub WaitForTick(timer As Timer)
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do While timer.Enabled AndAlso Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.False(timer.Enabled, "the timer did not tick")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Settings.AcsName = acsName
        Settings.XPMode = xpMode
        Settings.Save()
        Environment.CurrentDirectory = startFolder
        IO.Directory.Delete(WorkFolder, True)
    End Sub
End Class
