<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MinouWheel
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
        Me.Button0 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.xExitButton = New System.Windows.Forms.Button
        Me.xStartButton = New System.Windows.Forms.Button
        Me.xMinouPictureBox = New System.Windows.Forms.PictureBox
        Me.xGuessesLabel = New System.Windows.Forms.Label
        Me.xTheoryButton = New System.Windows.Forms.Button
        Me.xTheoryPictureBox = New System.Windows.Forms.PictureBox
        CType(Me.xMinouPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTheoryPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button0
        '
        Me.Button0.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button0.Location = New System.Drawing.Point(190, 172)
        Me.Button0.Name = "Button0"
        Me.Button0.Size = New System.Drawing.Size(61, 57)
        Me.Button0.TabIndex = 0
        Me.Button0.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(190, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 57)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(303, 59)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 57)
        Me.Button2.TabIndex = 2
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(350, 172)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(61, 57)
        Me.Button3.TabIndex = 3
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(303, 285)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(61, 57)
        Me.Button4.TabIndex = 4
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(190, 332)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(61, 57)
        Me.Button5.TabIndex = 5
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(77, 285)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(61, 57)
        Me.Button6.TabIndex = 6
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(30, 172)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(61, 57)
        Me.Button7.TabIndex = 7
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(77, 59)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(61, 57)
        Me.Button8.TabIndex = 8
        Me.Button8.UseVisualStyleBackColor = False
        '
        'xExitButton
        '
        Me.xExitButton.Location = New System.Drawing.Point(483, 426)
        Me.xExitButton.Name = "xExitButton"
        Me.xExitButton.Size = New System.Drawing.Size(75, 23)
        Me.xExitButton.TabIndex = 9
        Me.xExitButton.Text = "&Return"
        Me.xExitButton.UseVisualStyleBackColor = True
        '
        'xStartButton
        '
        Me.xStartButton.Location = New System.Drawing.Point(483, 368)
        Me.xStartButton.Name = "xStartButton"
        Me.xStartButton.Size = New System.Drawing.Size(75, 23)
        Me.xStartButton.TabIndex = 10
        Me.xStartButton.Text = "&Play Again"
        Me.xStartButton.UseVisualStyleBackColor = True
        '
        'xMinouPictureBox
        '
        Me.xMinouPictureBox.Image = My.Resources.Resources.Nora_Head
        Me.xMinouPictureBox.Location = New System.Drawing.Point(390, 309)
        Me.xMinouPictureBox.Name = "xMinouPictureBox"
        Me.xMinouPictureBox.Size = New System.Drawing.Size(61, 58)
        Me.xMinouPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.xMinouPictureBox.TabIndex = 11
        Me.xMinouPictureBox.TabStop = False
        Me.xMinouPictureBox.Visible = False
        '
        'xGuessesLabel
        '
        Me.xGuessesLabel.BackColor = System.Drawing.Color.White
        Me.xGuessesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xGuessesLabel.Location = New System.Drawing.Point(39, 395)
        Me.xGuessesLabel.Name = "xGuessesLabel"
        Me.xGuessesLabel.Size = New System.Drawing.Size(285, 57)
        Me.xGuessesLabel.TabIndex = 12
        Me.xGuessesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.xGuessesLabel.Visible = False
        '
        'xTheoryButton
        '
        Me.xTheoryButton.Location = New System.Drawing.Point(483, 397)
        Me.xTheoryButton.Name = "xTheoryButton"
        Me.xTheoryButton.Size = New System.Drawing.Size(75, 23)
        Me.xTheoryButton.TabIndex = 13
        Me.xTheoryButton.Text = "&Theory"
        Me.xTheoryButton.UseVisualStyleBackColor = True
        '
        'xTheoryPictureBox
        '
        Me.xTheoryPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xTheoryPictureBox.Image = My.Resources.Resources.Minou_Wheel
        Me.xTheoryPictureBox.Location = New System.Drawing.Point(12, 10)
        Me.xTheoryPictureBox.Name = "xTheoryPictureBox"
        Me.xTheoryPictureBox.Size = New System.Drawing.Size(453, 209)
        Me.xTheoryPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.xTheoryPictureBox.TabIndex = 14
        Me.xTheoryPictureBox.TabStop = False
        Me.xTheoryPictureBox.Visible = False
        '
        'MinouWheel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.wheel
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(589, 480)
        Me.Controls.Add(Me.xTheoryPictureBox)
        Me.Controls.Add(Me.xTheoryButton)
        Me.Controls.Add(Me.xGuessesLabel)
        Me.Controls.Add(Me.xMinouPictureBox)
        Me.Controls.Add(Me.Button0)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.xExitButton)
        Me.Controls.Add(Me.xStartButton)
        Me.Name = "MinouWheel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Finding Minou on a Wheel"
        CType(Me.xMinouPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTheoryPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button0 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents xExitButton As System.Windows.Forms.Button
    Friend WithEvents xStartButton As System.Windows.Forms.Button
    Friend WithEvents xMinouPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents xGuessesLabel As System.Windows.Forms.Label
    Friend WithEvents xTheoryButton As System.Windows.Forms.Button
    Friend WithEvents xTheoryPictureBox As System.Windows.Forms.PictureBox
End Class
