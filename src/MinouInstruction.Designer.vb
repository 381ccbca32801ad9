<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MinouInstruction
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MinouInstruction))
        Me.xHelpLabel = New System.Windows.Forms.Label
        Me.xExitButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'xHelpLabel
        '
        Me.xHelpLabel.BackColor = System.Drawing.Color.Transparent
        Me.xHelpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xHelpLabel.Location = New System.Drawing.Point(27, 24)
        Me.xHelpLabel.Name = "xHelpLabel"
        Me.xHelpLabel.Size = New System.Drawing.Size(538, 383)
        Me.xHelpLabel.TabIndex = 0
        Me.xHelpLabel.Text = resources.GetString("xHelpLabel.Text")
        '
        'xExitButton
        '
        Me.xExitButton.Location = New System.Drawing.Point(475, 454)
        Me.xExitButton.Name = "xExitButton"
        Me.xExitButton.Size = New System.Drawing.Size(90, 23)
        Me.xExitButton.TabIndex = 7
        Me.xExitButton.Text = "&Choose Game"
        Me.xExitButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 491)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(477, 20)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Based on http://games.example/english.htm"
        '
        'MinouInstruction
        '
        Me.AcceptButton = Me.xExitButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Nora_Head_Light
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(610, 513)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.xExitButton)
        Me.Controls.Add(Me.xHelpLabel)
        Me.Name = "MinouInstruction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Finding Minou Instructions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents xHelpLabel As System.Windows.Forms.Label
    Friend WithEvents xExitButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
