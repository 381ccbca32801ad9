<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MinouHistory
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
        Me.xMinouButton = New System.Windows.Forms.Button()
        Me.xLocationButton = New System.Windows.Forms.Button()
        Me.xExitButton = New System.Windows.Forms.Button()
        Me.xResultsButton = New System.Windows.Forms.Button()
        Me.xMinouPictureBox = New System.Windows.Forms.PictureBox()
        Me.xLocationPictureBox = New System.Windows.Forms.PictureBox()
        Me.xResultsPictureBox = New System.Windows.Forms.PictureBox()
        Me.xClearButton = New System.Windows.Forms.Button()
        Me.xTreeButton = New System.Windows.Forms.Button()
        Me.xTreePictureBox = New System.Windows.Forms.PictureBox()
        Me.xSequentialButton = New System.Windows.Forms.Button()
        Me.xSequentialPictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.xMinouPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xLocationPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xResultsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTreePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xSequentialPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xMinouButton
        '
        Me.xMinouButton.Location = New System.Drawing.Point(577, 216)
        Me.xMinouButton.Name = "xMinouButton"
        Me.xMinouButton.Size = New System.Drawing.Size(76, 23)
        Me.xMinouButton.TabIndex = 10
        Me.xMinouButton.Text = "&Minou"
        Me.xMinouButton.UseVisualStyleBackColor = True
        '
        'xLocationButton
        '
        Me.xLocationButton.Location = New System.Drawing.Point(577, 244)
        Me.xLocationButton.Name = "xLocationButton"
        Me.xLocationButton.Size = New System.Drawing.Size(76, 23)
        Me.xLocationButton.TabIndex = 11
        Me.xLocationButton.Text = "&Location"
        Me.xLocationButton.UseVisualStyleBackColor = True
        '
        'xExitButton
        '
        Me.xExitButton.Location = New System.Drawing.Point(577, 384)
        Me.xExitButton.Name = "xExitButton"
        Me.xExitButton.Size = New System.Drawing.Size(76, 23)
        Me.xExitButton.TabIndex = 47
        Me.xExitButton.Text = "&Return"
        Me.xExitButton.UseVisualStyleBackColor = True
        '
        'xResultsButton
        '
        Me.xResultsButton.Location = New System.Drawing.Point(577, 272)
        Me.xResultsButton.Name = "xResultsButton"
        Me.xResultsButton.Size = New System.Drawing.Size(76, 23)
        Me.xResultsButton.TabIndex = 48
        Me.xResultsButton.Text = "&Results"
        Me.xResultsButton.UseVisualStyleBackColor = True
        '
        'xMinouPictureBox
        '
        Me.xMinouPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xMinouPictureBox.Image = My.Resources.Resources.Minou_History
        Me.xMinouPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.xMinouPictureBox.Name = "xMinouPictureBox"
        Me.xMinouPictureBox.Size = New System.Drawing.Size(557, 395)
        Me.xMinouPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.xMinouPictureBox.TabIndex = 49
        Me.xMinouPictureBox.TabStop = False
        Me.xMinouPictureBox.Visible = False
        '
        'xLocationPictureBox
        '
        Me.xLocationPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xLocationPictureBox.Image = My.Resources.Resources.Metric_History
        Me.xLocationPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.xLocationPictureBox.Name = "xLocationPictureBox"
        Me.xLocationPictureBox.Size = New System.Drawing.Size(559, 353)
        Me.xLocationPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.xLocationPictureBox.TabIndex = 50
        Me.xLocationPictureBox.TabStop = False
        Me.xLocationPictureBox.Visible = False
        '
        'xResultsPictureBox
        '
        Me.xResultsPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xResultsPictureBox.Image = My.Resources.Resources.Metric_Results
        Me.xResultsPictureBox.Location = New System.Drawing.Point(12, 14)
        Me.xResultsPictureBox.Name = "xResultsPictureBox"
        Me.xResultsPictureBox.Size = New System.Drawing.Size(559, 415)
        Me.xResultsPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.xResultsPictureBox.TabIndex = 51
        Me.xResultsPictureBox.TabStop = False
        Me.xResultsPictureBox.Visible = False
        '
        'xClearButton
        '
        Me.xClearButton.Location = New System.Drawing.Point(577, 356)
        Me.xClearButton.Name = "xClearButton"
        Me.xClearButton.Size = New System.Drawing.Size(76, 23)
        Me.xClearButton.TabIndex = 52
        Me.xClearButton.Text = "&Clear"
        Me.xClearButton.UseVisualStyleBackColor = True
        '
        'xTreeButton
        '
        Me.xTreeButton.Location = New System.Drawing.Point(577, 300)
        Me.xTreeButton.Name = "xTreeButton"
        Me.xTreeButton.Size = New System.Drawing.Size(76, 23)
        Me.xTreeButton.TabIndex = 53
        Me.xTreeButton.Text = "&Trees"
        Me.xTreeButton.UseVisualStyleBackColor = True
        '
        'xTreePictureBox
        '
        Me.xTreePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xTreePictureBox.Image = My.Resources.Resources.Metric_Tree
        Me.xTreePictureBox.Location = New System.Drawing.Point(12, 12)
        Me.xTreePictureBox.Name = "xTreePictureBox"
        Me.xTreePictureBox.Size = New System.Drawing.Size(559, 395)
        Me.xTreePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.xTreePictureBox.TabIndex = 55
        Me.xTreePictureBox.TabStop = False
        Me.xTreePictureBox.Visible = False
        '
        'xSequentialButton
        '
        Me.xSequentialButton.Location = New System.Drawing.Point(577, 328)
        Me.xSequentialButton.Name = "xSequentialButton"
        Me.xSequentialButton.Size = New System.Drawing.Size(76, 23)
        Me.xSequentialButton.TabIndex = 56
        Me.xSequentialButton.Text = "&Sequential"
        Me.xSequentialButton.UseVisualStyleBackColor = True
        '
        'xSequentialPictureBox
        '
        Me.xSequentialPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.xSequentialPictureBox.Image = My.Resources.Resources.SL_Number
        Me.xSequentialPictureBox.Location = New System.Drawing.Point(23, 12)
        Me.xSequentialPictureBox.Name = "xSequentialPictureBox"
        Me.xSequentialPictureBox.Size = New System.Drawing.Size(537, 417)
        Me.xSequentialPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.xSequentialPictureBox.TabIndex = 57
        Me.xSequentialPictureBox.TabStop = False
        Me.xSequentialPictureBox.Visible = False
        '
        'MinouHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.minou1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(675, 491)
        Me.Controls.Add(Me.xSequentialPictureBox)
        Me.Controls.Add(Me.xSequentialButton)
        Me.Controls.Add(Me.xTreePictureBox)
        Me.Controls.Add(Me.xTreeButton)
        Me.Controls.Add(Me.xClearButton)
        Me.Controls.Add(Me.xResultsPictureBox)
        Me.Controls.Add(Me.xLocationPictureBox)
        Me.Controls.Add(Me.xMinouPictureBox)
        Me.Controls.Add(Me.xResultsButton)
        Me.Controls.Add(Me.xExitButton)
        Me.Controls.Add(Me.xLocationButton)
        Me.Controls.Add(Me.xMinouButton)
        Me.Name = "MinouHistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "History of the Finding Minou Problem"
        CType(Me.xMinouPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xLocationPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xResultsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTreePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xSequentialPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents xMinouButton As System.Windows.Forms.Button
    Friend WithEvents xLocationButton As System.Windows.Forms.Button
    Friend WithEvents xExitButton As System.Windows.Forms.Button
    Friend WithEvents xResultsButton As System.Windows.Forms.Button
    Friend WithEvents xMinouPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents xLocationPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents xResultsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents xClearButton As System.Windows.Forms.Button
    Friend WithEvents xTreeButton As System.Windows.Forms.Button
    Friend WithEvents xTreePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents xSequentialButton As System.Windows.Forms.Button
    Friend WithEvents xSequentialPictureBox As System.Windows.Forms.PictureBox
End Class
