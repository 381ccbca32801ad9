<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MinouBinaryTree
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
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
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
        Me.Button0.Location = New System.Drawing.Point(285, 25)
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
        Me.Button1.Location = New System.Drawing.Point(135, 110)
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
        Me.Button2.Location = New System.Drawing.Point(435, 110)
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
        Me.Button3.Location = New System.Drawing.Point(60, 195)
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
        Me.Button4.Location = New System.Drawing.Point(210, 195)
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
        Me.Button5.Location = New System.Drawing.Point(360, 195)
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
        Me.Button6.Location = New System.Drawing.Point(510, 195)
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
        Me.Button7.Location = New System.Drawing.Point(22, 280)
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
        Me.Button8.Location = New System.Drawing.Point(97, 280)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(61, 57)
        Me.Button8.TabIndex = 8
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(172, 280)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(61, 57)
        Me.Button9.TabIndex = 9
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(247, 280)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(61, 57)
        Me.Button10.TabIndex = 10
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(322, 280)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(61, 57)
        Me.Button11.TabIndex = 11
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(397, 280)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(61, 57)
        Me.Button12.TabIndex = 12
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(472, 280)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(61, 57)
        Me.Button13.TabIndex = 13
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(547, 280)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(61, 57)
        Me.Button14.TabIndex = 14
        Me.Button14.UseVisualStyleBackColor = False
        '
        'xExitButton
        '
        Me.xExitButton.Location = New System.Drawing.Point(530, 426)
        Me.xExitButton.Name = "xExitButton"
        Me.xExitButton.Size = New System.Drawing.Size(75, 23)
        Me.xExitButton.TabIndex = 15
        Me.xExitButton.Text = "&Return"
        Me.xExitButton.UseVisualStyleBackColor = True
        '
        'xStartButton
        '
        Me.xStartButton.Location = New System.Drawing.Point(530, 368)
        Me.xStartButton.Name = "xStartButton"
        Me.xStartButton.Size = New System.Drawing.Size(75, 23)
        Me.xStartButton.TabIndex = 16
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
        Me.xMinouPictureBox.TabIndex = 17
        Me.xMinouPictureBox.TabStop = False
        Me.xMinouPictureBox.Visible = False
        '
        'xGuessesLabel
        '
        Me.xGuessesLabel.BackColor = System.Drawing.Color.White
        Me.xGuessesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xGuessesLabel.Location = New System.Drawing.Point(39, 380)
        Me.xGuessesLabel.Name = "xGuessesLabel"
        Me.xGuessesLabel.Size = New System.Drawing.Size(285, 57)
        Me.xGuessesLabel.TabIndex = 18
        Me.xGuessesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.xGuessesLabel.Visible = False
        '
        'xTheoryButton
        '
        Me.xTheoryButton.Location = New System.Drawing.Point(530, 397)
        Me.xTheoryButton.Name = "xTheoryButton"
        Me.xTheoryButton.Size = New System.Drawing.Size(75, 23)
        Me.xTheoryButton.TabIndex = 19
        Me.xTheoryButton.Text = "&Theory"
        Me.xTheoryButton.UseVisualStyleBackColor = True
        '
        'xTheoryPictureBox
        '
        Me.xTheoryPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xTheoryPictureBox.Image = My.Resources.Resources.Minou_Tree
        Me.xTheoryPictureBox.Location = New System.Drawing.Point(12, 10)
        Me.xTheoryPictureBox.Name = "xTheoryPictureBox"
        Me.xTheoryPictureBox.Size = New System.Drawing.Size(453, 209)
        Me.xTheoryPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.xTheoryPictureBox.TabIndex = 20
        Me.xTheoryPictureBox.TabStop = False
        Me.xTheoryPictureBox.Visible = False
        '
        'MinouBinaryTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.binarytree
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(630, 460)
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
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.xExitButton)
        Me.Controls.Add(Me.xStartButton)
        Me.Name = "MinouBinaryTree"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Finding Minou on a Binary Tree"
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
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents xExitButton As System.Windows.Forms.Button
    Friend WithEvents xStartButton As System.Windows.Forms.Button
    Friend WithEvents xMinouPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents xGuessesLabel As System.Windows.Forms.Label
    Friend WithEvents xTheoryButton As System.Windows.Forms.Button
    Friend WithEvents xTheoryPictureBox As System.Windows.Forms.PictureBox
End Class
