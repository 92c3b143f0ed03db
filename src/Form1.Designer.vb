<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.CharSelectButton = New System.Windows.Forms.Button()
        Me.RuntimeCheckButton = New System.Windows.Forms.Button()
        Me.ACSTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'CharSelectButton
        '
        Me.CharSelectButton.Location = New System.Drawing.Point(12, 12)
        Me.CharSelectButton.Name = "CharSelectButton"
        Me.CharSelectButton.Size = New System.Drawing.Size(150, 23)
        Me.CharSelectButton.TabIndex = 0
        Me.CharSelectButton.Text = "Character Select..."
        Me.CharSelectButton.UseVisualStyleBackColor = True
        '
        'RuntimeCheckButton
        '
        Me.RuntimeCheckButton.Location = New System.Drawing.Point(12, 41)
        Me.RuntimeCheckButton.Name = "RuntimeCheckButton"
        Me.RuntimeCheckButton.Size = New System.Drawing.Size(150, 23)
        Me.RuntimeCheckButton.TabIndex = 1
        Me.RuntimeCheckButton.Text = "Runtime Checker..."
        Me.RuntimeCheckButton.UseVisualStyleBackColor = True
        '
        'ACSTimer
        '
        Me.ACSTimer.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(174, 76)
        Me.Controls.Add(Me.RuntimeCheckButton)
        Me.Controls.Add(Me.CharSelectButton)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "RoverSearch"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CharSelectButton As System.Windows.Forms.Button
    Friend WithEvents RuntimeCheckButton As System.Windows.Forms.Button
    Friend WithEvents ACSTimer As System.Windows.Forms.Timer
End Class
