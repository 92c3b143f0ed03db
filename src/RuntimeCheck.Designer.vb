<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RuntimeCheck
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RuntimeCheck))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AgentDetectLabel = New System.Windows.Forms.Label()
        Me.MASHDetectLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SamDetectLabel = New System.Windows.Forms.Label()
        Me.RoverCheckLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Runtime Checker"
        '
        'AgentDetectLabel
        '
        Me.AgentDetectLabel.AutoSize = True
        Me.AgentDetectLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.AgentDetectLabel.ForeColor = System.Drawing.Color.White
        Me.AgentDetectLabel.Location = New System.Drawing.Point(14, 78)
        Me.AgentDetectLabel.Name = "AgentDetectLabel"
        Me.AgentDetectLabel.Size = New System.Drawing.Size(38, 13)
        Me.AgentDetectLabel.TabIndex = 1
        Me.AgentDetectLabel.Text = "Label2"
        '
        'MASHDetectLabel
        '
        Me.MASHDetectLabel.AutoSize = True
        Me.MASHDetectLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MASHDetectLabel.ForeColor = System.Drawing.Color.White
        Me.MASHDetectLabel.Location = New System.Drawing.Point(14, 107)
        Me.MASHDetectLabel.Name = "MASHDetectLabel"
        Me.MASHDetectLabel.Size = New System.Drawing.Size(38, 13)
        Me.MASHDetectLabel.TabIndex = 2
        Me.MASHDetectLabel.Text = "Label3"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.runtimeheader
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(373, 56)
        Me.Panel1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.runtimefooter
        Me.Panel2.Location = New System.Drawing.Point(-2, 217)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(373, 56)
        Me.Panel2.TabIndex = 4
        '
        'SamDetectLabel
        '
        Me.SamDetectLabel.AutoSize = True
        Me.SamDetectLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.SamDetectLabel.ForeColor = System.Drawing.Color.White
        Me.SamDetectLabel.Location = New System.Drawing.Point(14, 136)
        Me.SamDetectLabel.Name = "SamDetectLabel"
        Me.SamDetectLabel.Size = New System.Drawing.Size(38, 13)
        Me.SamDetectLabel.TabIndex = 5
        Me.SamDetectLabel.Text = "Label3"
        '
        'RoverCheckLabel
        '
        Me.RoverCheckLabel.AutoSize = True
        Me.RoverCheckLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RoverCheckLabel.ForeColor = System.Drawing.Color.White
        Me.RoverCheckLabel.Location = New System.Drawing.Point(14, 163)
        Me.RoverCheckLabel.Name = "RoverCheckLabel"
        Me.RoverCheckLabel.Size = New System.Drawing.Size(38, 13)
        Me.RoverCheckLabel.TabIndex = 6
        Me.RoverCheckLabel.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(345, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "NOTE: If you are using AgentPatch, run the program as administrator."
        '
        'RuntimeCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.runtimebg
        Me.ClientSize = New System.Drawing.Size(371, 274)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RoverCheckLabel)
        Me.Controls.Add(Me.SamDetectLabel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MASHDetectLabel)
        Me.Controls.Add(Me.AgentDetectLabel)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(391, 317)
        Me.MinimumSize = New System.Drawing.Size(391, 317)
        Me.Name = "RuntimeCheck"
        Me.Text = "Runtime Checker"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents AgentDetectLabel As Label
    Friend WithEvents MASHDetectLabel As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents SamDetectLabel As Label
    Friend WithEvents RoverCheckLabel As Label
    Friend WithEvents Label2 As Label
End Class
