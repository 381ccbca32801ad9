<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MinouForm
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
        Me.xHelpButton = New System.Windows.Forms.Button
        Me.xGridButton = New System.Windows.Forms.Button
        Me.xCycleButton = New System.Windows.Forms.Button
        Me.xWheelButton = New System.Windows.Forms.Button
        Me.xBipartiteButton = New System.Windows.Forms.Button
        Me.xBinaryTreeButton = New System.Windows.Forms.Button
        Me.xExitButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.xHistoryButton = New System.Windows.Forms.Button
        Me.xZiZiButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'xHelpButton
        '
        Me.xHelpButton.Location = New System.Drawing.Point(503, 236)
        Me.xHelpButton.Name = "xHelpButton"
        Me.xHelpButton.Size = New System.Drawing.Size(76, 23)
        Me.xHelpButton.TabIndex = 5
        Me.xHelpButton.Text = "&Instructions"
        Me.xHelpButton.UseVisualStyleBackColor = True
        '
        'xGridButton
        '
        Me.xGridButton.Location = New System.Drawing.Point(503, 32)
        Me.xGridButton.Name = "xGridButton"
        Me.xGridButton.Size = New System.Drawing.Size(76, 23)
        Me.xGridButton.TabIndex = 0
        Me.xGridButton.Text = "&Grid Game"
        Me.xGridButton.UseVisualStyleBackColor = True
        '
        'xCycleButton
        '
        Me.xCycleButton.Location = New System.Drawing.Point(503, 100)
        Me.xCycleButton.Name = "xCycleButton"
        Me.xCycleButton.Size = New System.Drawing.Size(76, 23)
        Me.xCycleButton.TabIndex = 1
        Me.xCycleButton.Text = "&Cycle Game"
        Me.xCycleButton.UseVisualStyleBackColor = True
        '
        'xWheelButton
        '
        Me.xWheelButton.Location = New System.Drawing.Point(503, 134)
        Me.xWheelButton.Name = "xWheelButton"
        Me.xWheelButton.Size = New System.Drawing.Size(76, 23)
        Me.xWheelButton.TabIndex = 2
        Me.xWheelButton.Text = "&Wheel Game"
        Me.xWheelButton.UseVisualStyleBackColor = True
        '
        'xBipartiteButton
        '
        Me.xBipartiteButton.Location = New System.Drawing.Point(503, 168)
        Me.xBipartiteButton.Name = "xBipartiteButton"
        Me.xBipartiteButton.Size = New System.Drawing.Size(76, 23)
        Me.xBipartiteButton.TabIndex = 3
        Me.xBipartiteButton.Text = "&Bipartite Game"
        Me.xBipartiteButton.UseVisualStyleBackColor = True
        '
        'xBinaryTreeButton
        '
        Me.xBinaryTreeButton.Location = New System.Drawing.Point(503, 202)
        Me.xBinaryTreeButton.Name = "xBinaryTreeButton"
        Me.xBinaryTreeButton.Size = New System.Drawing.Size(76, 23)
        Me.xBinaryTreeButton.TabIndex = 4
        Me.xBinaryTreeButton.Text = "&Tree Game"
        Me.xBinaryTreeButton.UseVisualStyleBackColor = True
        '
        'xExitButton
        '
        Me.xExitButton.Location = New System.Drawing.Point(503, 304)
        Me.xExitButton.Name = "xExitButton"
        Me.xExitButton.Size = New System.Drawing.Size(76, 23)
        Me.xExitButton.TabIndex = 6
        Me.xExitButton.Text = "E&xit"
        Me.xExitButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(0, 396)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Jane Holloway"
        '
        'xHistoryButton
        '
        Me.xHistoryButton.Location = New System.Drawing.Point(503, 66)
        Me.xHistoryButton.Name = "xHistoryButton"
        Me.xHistoryButton.Size = New System.Drawing.Size(76, 23)
        Me.xHistoryButton.TabIndex = 8
        Me.xHistoryButton.Text = "&History"
        Me.xHistoryButton.UseVisualStyleBackColor = True
        '
        'xZiZiButton
        '
        Me.xZiZiButton.Location = New System.Drawing.Point(503, 270)
        Me.xZiZiButton.Name = "xZiZiButton"
        Me.xZiZiButton.Size = New System.Drawing.Size(76, 23)
        Me.xZiZiButton.TabIndex = 9
        Me.xZiZiButton.Text = "&ZiZi Game"
        Me.xZiZiButton.UseVisualStyleBackColor = True
        '
        'MinouForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Nora_Head
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(631, 513)
        Me.Controls.Add(Me.xZiZiButton)
        Me.Controls.Add(Me.xHistoryButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.xExitButton)
        Me.Controls.Add(Me.xBinaryTreeButton)
        Me.Controls.Add(Me.xBipartiteButton)
        Me.Controls.Add(Me.xWheelButton)
        Me.Controls.Add(Me.xCycleButton)
        Me.Controls.Add(Me.xGridButton)
        Me.Controls.Add(Me.xHelpButton)
        Me.Name = "MinouForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Finding Minou Game"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents xHelpButton As System.Windows.Forms.Button
    Friend WithEvents xGridButton As System.Windows.Forms.Button
    Friend WithEvents xCycleButton As System.Windows.Forms.Button
    Friend WithEvents xWheelButton As System.Windows.Forms.Button
    Friend WithEvents xBipartiteButton As System.Windows.Forms.Button
    Friend WithEvents xBinaryTreeButton As System.Windows.Forms.Button
    Friend WithEvents xExitButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents xHistoryButton As System.Windows.Forms.Button
    Friend WithEvents xZiZiButton As System.Windows.Forms.Button

End Class
